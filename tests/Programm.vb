Imports System.Windows.Forms

''' <summary>
''' Startet das Hauptfenster in einem eigenen Prozess, dessen Startordner wie beim Tool
''' Sprachen.xml enthält, mit der Sprache aus args(0), und gibt Zeile für Zeile aus: die
''' Knoten des Baums, die Einträge des Menüs, die acht Beschriftungen und den Titel des
''' adressierten Profils.
''' </summary>
Public Module Programm

    Public Sub Main(ByVal args As String())
        KonfigurationTool.My.Settings.Sprache = args(0)
        Using form As New KonfigurationTool.main
            form.Show()
            Dim baum As TreeView = form.Controls.Find("TreeView1", True)(0)
            Console.WriteLine(String.Join(",", baum.Nodes.Cast(Of TreeNode).Select(Function(n) n.Text)))
            Console.WriteLine(String.Join(",", form.MainMenuStrip.Items.Cast(Of ToolStripItem).Select(Function(m) m.Text)))
            For i As Integer = 1 To 8
                Console.WriteLine(form.Controls.Find("LMessgroesse" & i, True)(0).Text)
            Next
            Console.WriteLine(form.Controls.Find("GBAdressiertesProfil", True)(0).Text)
        End Using
    End Sub

End Module
