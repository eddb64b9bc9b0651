' List of object request entries stored as octet strings; its text form shows each entry's hex
' value on an indented line below a heading.
Imports SML.Sml.Sml_Simple_Types
Imports System.Text

Namespace Sml_Structure_Types
  Public Class Sml_List_of_sml_ObjReqEntry
    Inherits Sml_ListOf
#Region "Eigenschaften"

#End Region

#Region "Konstruktoren"
    Sub New()
    End Sub
#End Region

    Public Overrides Function ToString() As String
      If Not ToCode Then
        Return "(Nicht kodiert)"
      End If
      Dim s As StringBuilder = New StringBuilder
      s.Append("SML_List_Of_ObjReqEntry")
      For i As Integer = 0 To mList.Count - 1
        ' Every entry must be an Sml_OctetString, or DirectCast throws.
        s.AppendFormat("{1}      {0}", DirectCast(mList(i), Sml_OctetString).ValueHEX, Environment.NewLine)
      Next
      Return s.ToString
    End Function
  End Class
End Namespace
