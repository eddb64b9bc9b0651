' Value entry held as a two-slot list, with the value at 0 and the value signature at 1; each
' setter writes its field into that slot after the constructor sets up the base with 2.
Imports SML.Sml.Sml_Simple_Types

Namespace Sml_Structure_Types
  Public Class Sml_Value_Entry
    Inherits Sml_ListOf

#Region "Eigenschaften"
    Private mValue As Sml_Value
    Public Property Value As Sml_Value
      Get
        Return mValue
      End Get
      Set(ByVal value As Sml_Value)
        SetRef(mValue, value)
        mList(0) = mValue
      End Set
    End Property

    Private mValueSignature As Sml_Signature
    Public Property ValueSignature As Sml_Signature
      Get
        Return mValueSignature
      End Get
      Set(ByVal value As Sml_Signature)
        If Not IsNothing(value) Then
          mValueSignature = value
        Else
          ' Nothing becomes a new empty signature, so this setter never puts Nothing in slot 1.
          mValueSignature = New Sml_Signature
        End If
        mList(1) = mValueSignature
      End Set
    End Property
#End Region

#Region "Konstruktoren"
    Sub New(ByVal value As Sml_Value, ByVal valueSignature As Sml_Signature)
      MyBase.New(2)
      Me.Value = value
      Me.ValueSignature = valueSignature
    End Sub
#End Region
  End Class
End Namespace
