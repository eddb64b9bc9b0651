''' <summary>
''' Daten des Logs.
''' </summary>
Public Class LogDaten

End Class
