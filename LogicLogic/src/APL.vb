''' <summary>
''' Logic-Komponente des Konfigurationstools.
''' </summary>
Public Class APL

End Class
