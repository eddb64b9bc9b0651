' List type for profile object header entries, adding no members.
Namespace Sml_Structure_Types
  Public Class Sml_List_of_sml_ProfObjHeaderEntry
    Inherits Sml_ListOf
#Region "Eigenschaften"

#End Region

#Region "Konstruktoren"
    Sub New()
    End Sub
#End Region

  End Class
End Namespace
