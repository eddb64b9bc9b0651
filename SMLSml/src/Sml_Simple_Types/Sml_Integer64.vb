Namespace Sml_Simple_Types
    '''<summary>
    '''Element Sml_Integer64 --> 64-Bit-Zahl mit Vorzeichen
    '''</summary>
    Public Class Sml_Integer64
        Inherits Sml_Value

#Region "Konstruktoren"
        Sub New(ByVal value As Long)
            MyBase.New(TYP_INTEGER, value, Netzordnung(BitConverter.GetBytes(value)))
        End Sub
#End Region
    End Class
End Namespace
