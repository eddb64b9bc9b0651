''' <summary>
''' Empty public class: nothing is declared in its body, so it holds no state.
''' </summary>
Public Class Processing

End Class
