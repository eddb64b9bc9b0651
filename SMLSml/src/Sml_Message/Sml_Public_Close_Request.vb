' Close request message body carrying only a global signature. The constructor passes the close
' request body type to the base class, then routes its argument through the GlobalSignature
' setter, which also places the signature at index 0 of the base's second element.
Imports SML.Sml.Sml_Simple_Types

Namespace Sml_Message
  Public Class Sml_Public_Close_Request
    Inherits Sml_Message_Body

#Region "Eigenschaften"
#Region "GlogalSignature : Signature"
    Private mGlobalSignature As Sml_Signature
    Public Property GlobalSignature As Sml_Signature
      Get
        Return mGlobalSignature
      End Get
      Set(ByVal value As Sml_Signature)
        If Not IsNothing(value) Then
          mGlobalSignature = value
        Else
          ' Nothing is replaced by an empty signature flagged not to be coded, so the setter never
          ' stores Nothing.
          mGlobalSignature = New Sml_Signature
          mGlobalSignature.ToCode = False
        End If
        mSecondElement.SetElement(0, mGlobalSignature)
      End Set
    End Property
#End Region
#End Region

#Region "Konstruktoren"
    Sub New(ByVal globalSignature As Sml_Signature)
      MyBase.New(Sml_Message_Choice.SML_MESSAGE_BODY_TYPE.CLOSE_REQUEST, 1)
      Me.GlobalSignature = globalSignature
    End Sub
#End Region

    Public Overrides Function ToString() As String
      Return String.Format("PublicCloseRequest{0}    GlobalSignature: {1}{0}", Environment.NewLine, GlobalSignature)
    End Function
  End Class
End Namespace
