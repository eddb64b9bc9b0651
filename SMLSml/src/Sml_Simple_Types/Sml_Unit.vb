Namespace Sml_Simple_Types
    '''<summary>
    '''Element Sml_Unit --> Einheit als Sml_Unsigned8
    '''</summary>
    Public Class Sml_Unit
        Inherits Sml_Unsigned8

#Region "Konstruktoren"
        Sub New(ByVal value As Byte)
            MyBase.New(value)
        End Sub
#End Region
    End Class
End Namespace
