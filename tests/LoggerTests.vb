Imports Log.Log
Imports Xunit

Public Class LoggerTests

    <Fact>
    Public Sub PrintMessage_Haengt_Eine_Zeile_An()
        ' GetTempFileName creates an empty file, so only the two appended lines are read back.
        Dim datei As String = IO.Path.GetTempFileName()
        Try
            Dim logger As New Logger(datei)
            logger.PrintMessage(Logger.Level.alert, "eins")
            logger.PrintMessage(Logger.Level.alert, "zwei")
            Dim zeilen As String() = IO.File.ReadAllLines(datei)
            Assert.Equal(2, zeilen.Length)
            ' Checks the second line against the Logger's time format, level name and text.
            Assert.Matches("^\d{4}-\d{2}-\d{2} \d{2}:\d{2}:\d{2} alert: zwei$", zeilen(1))
        Finally
            ' The file is deleted in Finally, so a failed assertion leaves no temporary file
            ' behind.
            IO.File.Delete(datei)
        End Try
    End Sub

End Class
