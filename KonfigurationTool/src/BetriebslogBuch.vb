''' <summary>
''' Empty public class with no members, so it stores nothing and does nothing.
''' </summary>
Public Class BetriebslogBuch

End Class
