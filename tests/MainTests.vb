Imports System.Windows.Forms
Imports Xunit

Public Class MainTests

    Private Shared Function Finde(Of T As Control)(ByVal form As Form, ByVal name As String) As T
        Return DirectCast(form.Controls.Find(name, True)(0), T)
    End Function

    <Fact>
    Public Sub Hauptfenster_Oeffnet_Mit_Baum_Und_Menue()
        Using form As New KonfigurationTool.main
            form.Show()
            Dim baum As TreeView = Finde(Of TreeView)(form, "TreeView1")
            Assert.Equal({"Zugang", "KM", "Teilnehmer"}, baum.Nodes.Cast(Of TreeNode).Select(Function(n) n.Text))
            Assert.True(form.MainMenuStrip.Items.Count > 0)
        End Using
    End Sub

End Class
