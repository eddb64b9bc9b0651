' List of Sml_Tree entries that renders itself as text, with one indented entry per line.
Imports System.Text

Namespace Sml_Structure_Types
  Public Class Sml_List_of_Sml_Tree
    Inherits Sml_ListOf

#Region "Konstruktoren"
    Sub New()

    End Sub
#End Region

    Public Overrides Function ToString() As String
      ' A list marked not to be coded prints only a placeholder.
      If Not ToCode Then
        Return "(Nicht kodiert)"
      End If
      Dim s As StringBuilder = New StringBuilder
      s.Append("SML_List_SML_Tree")
      For i As Integer = 0 To mList.Count - 1
        ' DirectCast throws if an entry is not an Sml_Tree.
        s.AppendFormat("{1}      {0}", DirectCast(mList(i), Sml_Tree).ToString, Environment.NewLine)
      Next
      Return s.ToString
    End Function
  End Class
End Namespace
