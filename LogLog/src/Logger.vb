Imports System.IO

''' <summary>
''' Schreibt Meldungen des Tools zeilenweise in seine Logdatei.
''' </summary>
Public Class Logger

#Region "Enums"
    ''' <summary>
    ''' Stufe einer Meldung.
    ''' </summary>
    Public Enum Level
        alert
    End Enum
#End Region

#Region "Variablen"
    Private mDatei As String
#End Region

#Region "Konstruktoren"
    Public Sub New(ByVal datei As String)
        mDatei = datei
    End Sub
#End Region

    ''' <summary>
    ''' Hängt eine Zeile mit Zeit, Stufe und Text an die Logdatei an.
    ''' </summary>
    Public Sub PrintMessage(ByVal stufe As Level, ByVal text As String)
        File.AppendAllText(mDatei, String.Format("{0:yyyy-MM-dd HH:mm:ss} {1}: {2}{3}", DateTime.Now, stufe, text, Environment.NewLine))
    End Sub

End Class
