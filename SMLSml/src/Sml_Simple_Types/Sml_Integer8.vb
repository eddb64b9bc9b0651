Namespace Sml_Simple_Types
    '''<summary>
    '''Element Sml_Integer8 --> 8-Bit-Zahl mit Vorzeichen
    '''</summary>
    Public Class Sml_Integer8
        Inherits Sml_Value

#Region "Konstruktoren"
        Sub New(ByVal value As SByte)
            MyBase.New(TYP_INTEGER, value, New Byte() {CByte(value And &HFF)})
        End Sub
#End Region
    End Class
End Namespace
