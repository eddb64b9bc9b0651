Namespace Sml_Simple_Types
    '''<summary>
    '''Element Sml_Unsigned64 --> vorzeichenlose 64-Bit-Zahl
    '''</summary>
    Public Class Sml_Unsigned64
        Inherits Sml_Value

#Region "Konstruktoren"
        Sub New(ByVal value As ULong)
            ' Always eight data bytes; a length of 8 plus one TL byte gives 69, so 0 encodes as 69
            ' followed by eight zero bytes.
            MyBase.New(TYP_UNSIGNED, value, Netzordnung(BitConverter.GetBytes(value)))
        End Sub
#End Region
    End Class
End Namespace
