''' <summary>
''' Empty public class: its body declares nothing, so it has no behaviour.
''' </summary>
Public Class Zeitbezug

End Class
