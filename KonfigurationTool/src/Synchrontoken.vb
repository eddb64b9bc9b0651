''' <summary>
''' Public class with no declared members, so it stores no state.
''' </summary>
Public Class Synchrontoken

End Class
