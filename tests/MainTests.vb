Imports Xunit

Public Class MainTests

    ''' <summary>
    ''' Startet Programm.Main mit der Sprache unter mono und liefert seine Ausgabezeilen.
    ''' </summary>
    Private Shared Function Starte(ByVal sprache As String) As String()
        ' Runs the test program in a separate mono process, with the language as its only
        ' argument; the path is quoted in case it contains spaces.
        Dim info As New ProcessStartInfo("mono", """" & IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Tests.exe") & """ " & sprache)
        info.UseShellExecute = False
        info.RedirectStandardOutput = True
        info.RedirectStandardError = True
        Using p As Process = Process.Start(info)
            ' Both streams are read asynchronously before waiting, so a full pipe buffer cannot
            ' stall the child while the test waits for it to exit.
            Dim ausgabe = p.StandardOutput.ReadToEndAsync()
            Dim fehler = p.StandardError.ReadToEndAsync()
            ' A modal message box, like the one shown when loading Sprachen.xml fails, blocks the
            ' process; after 60 seconds the process is killed and the test fails.
            If Not p.WaitForExit(60000) Then
                p.Kill()
                Assert.Fail("Das Fenster hat sich nicht wieder geschlossen (Meldungsfenster?)")
            End If
            If p.ExitCode <> 0 Then Assert.Fail("Das Programm ist mit " & p.ExitCode & " beendet: " & fehler.Result)
            ' Empty lines are dropped, so an empty label text would shift the indices the tests
            ' read.
            Return ausgabe.Result.Split({Environment.NewLine}, StringSplitOptions.RemoveEmptyEntries)
        End Using
    End Function

    <Fact>
    Public Sub Hauptfenster_Oeffnet_Mit_Baum_Und_Menue()
        Dim zeilen = Starte("Deutsch")
        Assert.Equal("Zugang,KM,Teilnehmer", zeilen(0))
        Assert.Equal("Datei,Kommunikationsmodul,Teilnehmer,Einstellung,?", zeilen(1))
    End Sub

    <Theory>
    <InlineData("English", "Measurand", "Addressed profile")>
    <InlineData("Deutsch", "Messgrösse", "Adressiertes Profil")>
    Public Sub Profil_Beschriftung_Kommt_Aus_Sprachen_Xml(ByVal sprache As String, ByVal text As String, ByVal titel As String)
        Dim zeilen = Starte(sprache)
        For i As Integer = 1 To 8
            Assert.Equal(text & " " & i & ":", zeilen(1 + i))
        Next
        Assert.Equal(titel, zeilen(10))
    End Sub

End Class
