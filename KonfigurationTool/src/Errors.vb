''' <summary>
''' Declares a public class with no fields or methods, so it holds no state.
''' </summary>
Public Class Errors

End Class
