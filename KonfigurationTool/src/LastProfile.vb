''' <summary>
''' Public class with an empty body, so it has no state and no behaviour.
''' </summary>
Public Class LastProfile

End Class
