Namespace Sml_Simple_Types
    '''<summary>
    '''Element Sml_Signature --> Signatur als Oktettstring
    '''</summary>
    Public Class Sml_Signature
        Inherits Sml_OctetString

#Region "Konstruktoren"
        Sub New()
        End Sub
#End Region
    End Class
End Namespace
