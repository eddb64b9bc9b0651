' Close response message body carrying only a global signature; the constructor fixes the close
' response body type and sends its argument through the setter, which mirrors the signature into
' index 0 of the base's second element.
Imports SML.Sml.Sml_Simple_Types

Namespace Sml_Message
  Public Class Sml_Public_Close_Response
    Inherits Sml_Message_Body

#Region "Eigenschaften"
    Private mGlobalSignature As Sml_Signature
    Public Property GlobalSignature As Sml_Signature
      Get
        Return mGlobalSignature
      End Get
      Set(ByVal value As Sml_Signature)
        If Not IsNothing(value) Then
          mGlobalSignature = value
        Else
          ' Nothing becomes a new empty signature, and its ToCode flag is left unchanged here.
          mGlobalSignature = New Sml_Signature
        End If
        mSecondElement.SetElement(0, mGlobalSignature)
      End Set
    End Property
#End Region

#Region "Konstruktoren"
    Sub New(ByVal globalSignature As Sml_Signature)
      MyBase.New(Sml_Message_Choice.SML_MESSAGE_BODY_TYPE.CLOSE_RESPONSE, 1)
      Me.GlobalSignature = globalSignature
    End Sub
#End Region

    Public Overrides Function ToString() As String
      Return String.Format("PublicCloseResponse{0}    GlobalSignature: {1}{0}", Environment.NewLine, GlobalSignature)
    End Function
  End Class
End Namespace
