''' <summary>
''' Empty public class: no members are declared, so it carries no data.
''' </summary>
Public Class LEDEinstellung

End Class
