''' <summary>
''' Public class whose body declares no members, so it keeps no data.
''' </summary>
Public Class Provider_List

End Class
