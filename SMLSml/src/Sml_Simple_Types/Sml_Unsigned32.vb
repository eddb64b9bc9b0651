Namespace Sml_Simple_Types
    '''<summary>
    '''Element Sml_Unsigned32 --> vorzeichenlose 32-Bit-Zahl
    '''</summary>
    Public Class Sml_Unsigned32
        Inherits Sml_Value

#Region "Konstruktoren"
        Sub New(ByVal value As UInteger)
            ' Always four data bytes, highest byte first: 900 becomes 00 00 03 84, encoded as 65
            ' 00 00 03 84.
            MyBase.New(TYP_UNSIGNED, value, Netzordnung(BitConverter.GetBytes(value)))
        End Sub
#End Region
    End Class
End Namespace
