Namespace Sml_Structure_Types
    '''<summary>
    '''Element Sml_Tree_Path --> Pfad im Parameterbaum, eine Liste von Oktettstrings
    '''</summary>
    Public Class Sml_Tree_Path
        Inherits Sml_ListOf

#Region "Konstruktoren"
        Sub New()
        End Sub
#End Region
    End Class
End Namespace
