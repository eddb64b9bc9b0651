''' <summary>
''' Empty public class declaring no fields or methods, so it holds no state.
''' </summary>
Public Class Sofware_Einstellung

End Class
