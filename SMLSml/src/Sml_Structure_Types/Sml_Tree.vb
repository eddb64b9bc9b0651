Namespace Sml_Structure_Types
    '''<summary>
    '''Element Sml_Tree --> Knoten eines Parameterbaums
    '''</summary>
    Public Class Sml_Tree
        Inherits Sml_ListOf

#Region "Konstruktoren"
        Sub New()
        End Sub
#End Region
    End Class
End Namespace
