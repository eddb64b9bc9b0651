' Sets the captions of eight value labels and one group box from the language chosen in the user
' settings, reading them from Sprachen.xml in the startup folder. On load the texts are set in
' profile mode; passing True to ChangePushValueControlTexts switches them to register wording. Any
' failure while reading is shown and logged, not thrown.
Imports System.Xml

Partial Public Class main
    Inherits System.Windows.Forms.Form

#Region "logging"
#End Region

    ''' <summary>
    ''' Form start: creates the logger, takes the language from the user settings and labels the
    ''' addressed profile.
    ''' </summary>
    Private Sub main_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Must come before ChangePushValueControlTexts, whose error handler writes through logger.
        logger = New Global.Log.Log.Logger(Application.StartupPath & "\KonfigurationTool.log")
        Sprache = My.Settings.Sprache
        ChangePushValueControlTexts(False)
    End Sub

    ''' <summary>
    ''' isRegister selects which attribute supplies the captions. For example, if the Messgroesse
    ''' attribute is "X", LMessgroesse3 becomes "X 3:".
    ''' </summary>
    Private Sub ChangePushValueControlTexts(ByVal isRegister As Boolean)
        Try

            Dim xDoc As XmlDocument
            xDoc = New XmlDocument
            xDoc.Load(Application.StartupPath & "\Sprachen.xml")
            ' The element name is the language setting itself, and only the first match is used.
            ' With no match, xNodelist(0) is Nothing, and reading its attributes throws into the
            ' Catch below.
            Dim xNodelist As XmlNodeList = xDoc.GetElementsByTagName(Sprache)

            If isRegister Then
                LMessgroesse1.Text = xNodelist(0).Attributes("Register").Value & " 1:"
                LMessgroesse2.Text = xNodelist(0).Attributes("Register").Value & " 2:"
                LMessgroesse3.Text = xNodelist(0).Attributes("Register").Value & " 3:"
                LMessgroesse4.Text = xNodelist(0).Attributes("Register").Value & " 4:"
                LMessgroesse5.Text = xNodelist(0).Attributes("Register").Value & " 5:"
                LMessgroesse6.Text = xNodelist(0).Attributes("Register").Value & " 6:"
                LMessgroesse7.Text = xNodelist(0).Attributes("Register").Value & " 7:"
                LMessgroesse8.Text = xNodelist(0).Attributes("Register").Value & " 8:"
                ' The group box title switches along with the labels, using a register-specific
                ' attribute.
                GBAdressiertesProfil.Text = xNodelist(0).Attributes("AdressiertesRegister").Value
            Else
                LMessgroesse1.Text = xNodelist(0).Attributes("Messgroesse").Value & " 1:"
                LMessgroesse2.Text = xNodelist(0).Attributes("Messgroesse").Value & " 2:"
                LMessgroesse3.Text = xNodelist(0).Attributes("Messgroesse").Value & " 3:"
                LMessgroesse4.Text = xNodelist(0).Attributes("Messgroesse").Value & " 4:"
                LMessgroesse5.Text = xNodelist(0).Attributes("Messgroesse").Value & " 5:"
                LMessgroesse6.Text = xNodelist(0).Attributes("Messgroesse").Value & " 6:"
                LMessgroesse7.Text = xNodelist(0).Attributes("Messgroesse").Value & " 7:"
                LMessgroesse8.Text = xNodelist(0).Attributes("Messgroesse").Value & " 8:"

                GBAdressiertesProfil.Text = xNodelist(0).Attributes("AdressiertesProfil").Value
            End If
        Catch ex As Exception
            ' Labels assigned before the failing attribute keep their new text, so the form can
            ' show mixed captions.
            MessageBox.Show(ex.Message)
            logger.PrintMessage(Global.Log.Log.Logger.Level.alert, "error switching language of push value comboboxes: " & ex.Message)
        End Try
    End Sub
End Class
