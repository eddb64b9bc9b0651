' Declares the state of the main window form: its controls, references to secondary windows, a
' logic component with thread-signalling fields, user-visible message texts, settings values and
' flags. No field is initialized where it is declared. Each object and array field therefore
' starts as Nothing, each number as zero and each Boolean as False until it is assigned. The
' controls are WithEvents fields that event handlers attach to, while the private fields hold
' state carried between handlers. The two Public logging fields can be reached by any code that
' holds a reference to the form.
#Region "Imports"
Imports KonfigurationTool.Logic.Logic
Imports System.Windows.Forms.TreeNode
Imports System.Runtime.Serialization.Formatters.Binary
Imports System.Threading
Imports System.Xml.XPath
Imports Log.Log
Imports KonfigurationTool.Logic
#End Region

''' <summary>
''' Main Class
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class main
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Controls are declared WithEvents, so a Handles clause naming one binds to whatever instance
    ''' the field holds at the time. Assigning another control to the field detaches those handlers
    ''' from the old control and attaches them to the new one. Friend access makes each control
    ''' reachable from the whole assembly.
    ''' </summary>
    Friend WithEvents TreeView1 As System.Windows.Forms.TreeView
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents TBServerID As System.Windows.Forms.TextBox
    Friend WithEvents TBZugangspasswort As System.Windows.Forms.TextBox
    Friend WithEvents LZugangpassword As System.Windows.Forms.Label
    Friend WithEvents GBLokaleWan As System.Windows.Forms.GroupBox
    Friend WithEvents TBVirtuelleTel As System.Windows.Forms.TextBox
    Friend WithEvents RBWAN As System.Windows.Forms.RadioButton
    Friend WithEvents RBLokal As System.Windows.Forms.RadioButton
    Friend WithEvents ServerID As System.Windows.Forms.Label
    Friend WithEvents PTLZInstallation As System.Windows.Forms.Panel
    Friend WithEvents LListeFWAbschnitte As System.Windows.Forms.Label
    Friend WithEvents TBGerateHersteller As System.Windows.Forms.TextBox
    Friend WithEvents LGeraeteHersteller As System.Windows.Forms.Label
    Friend WithEvents TBGerateKlasse As System.Windows.Forms.TextBox
    Friend WithEvents LGeraeteKlasse As System.Windows.Forms.Label
    Friend WithEvents PAllgemein As System.Windows.Forms.Panel
    ''' <summary>
    ''' NumericUpDown values are Decimal and are kept between the control's Minimum and Maximum, so
    ''' storing one in an integer field needs an explicit conversion.
    ''' </summary>
    Friend WithEvents NUDPeriodAutoReboot As System.Windows.Forms.NumericUpDown
    Friend WithEvents TBZugangspasswortEbene1 As System.Windows.Forms.TextBox
    Friend WithEvents LZugangspasswortEbene1 As System.Windows.Forms.Label
    Friend WithEvents TBZugriffspasswortEbene1 As System.Windows.Forms.TextBox
    Friend WithEvents LZugriffspasswortEbene1 As System.Windows.Forms.Label
    Friend WithEvents LIPAdresseNTPServer1 As System.Windows.Forms.Label
    Friend WithEvents TBSchnittstellenName As System.Windows.Forms.TextBox
    Friend WithEvents SchnittstellenName As System.Windows.Forms.Label
    Friend WithEvents PeriodeReboot As System.Windows.Forms.Label
    Friend WithEvents PeriodeLogBuch As System.Windows.Forms.Label
    Friend WithEvents TBGlobalesStatuswort As System.Windows.Forms.TextBox
    Friend WithEvents GlobalesStatuswort As System.Windows.Forms.Label
    Friend WithEvents PPSTN As System.Windows.Forms.Panel
    Friend WithEvents NUDAnzahlKlingeltoenePSTN As System.Windows.Forms.NumericUpDown
    Friend WithEvents TBFWVersionWeitverkehrsadapterPSTN As System.Windows.Forms.TextBox
    Friend WithEvents FWVersionWANAdapterPSTN As System.Windows.Forms.Label
    Friend WithEvents TBTypeWANAdapterPSTN As System.Windows.Forms.TextBox
    Friend WithEvents LTypeWANAdapter As System.Windows.Forms.Label
    Friend WithEvents AnzahlKlingeltonePSTN As System.Windows.Forms.Label
    Friend WithEvents PGPRS As System.Windows.Forms.Panel
    Friend WithEvents GPRSQualityOfService As System.Windows.Forms.Label
    Friend WithEvents PLAN As System.Windows.Forms.Panel
    Friend WithEvents TBTypeWANAdapterLAN As System.Windows.Forms.TextBox
    Friend WithEvents TypeWANAdapterLAN As System.Windows.Forms.Label
    Friend WithEvents TBPPPoEPasswort As System.Windows.Forms.TextBox
    Friend WithEvents PPPoEPasswort As System.Windows.Forms.Label
    Friend WithEvents TBPPPoEUsername As System.Windows.Forms.TextBox
    Friend WithEvents PPPoEUsername As System.Windows.Forms.Label
    Friend WithEvents PPPoEModus As System.Windows.Forms.Label
    Friend WithEvents CBPPPoESchalter As System.Windows.Forms.CheckBox
    Friend WithEvents TBRechnername As System.Windows.Forms.TextBox
    Friend WithEvents Rechnername As System.Windows.Forms.Label
    Friend WithEvents PIPT As System.Windows.Forms.Panel
    Friend WithEvents IPTBEigeneIPAdresseWAN As IPTextBox.IPTextBox
    Friend WithEvents PAutoLastgang As System.Windows.Forms.Panel
    Friend WithEvents CBQuellePushVorgang As System.Windows.Forms.ComboBox
    Friend WithEvents LDienstPushVorgang As System.Windows.Forms.Label
    Friend WithEvents LZielPushVorgang As System.Windows.Forms.Label
    Friend WithEvents LQuellePushVorgang As System.Windows.Forms.Label
    Friend WithEvents LPushVerzogerung As System.Windows.Forms.Label
    Friend WithEvents LPushIntervall As System.Windows.Forms.Label
    Friend WithEvents PSynchronisation As System.Windows.Forms.Panel
    Friend WithEvents NUDVersatVersendungSyncToken As System.Windows.Forms.NumericUpDown
    Friend WithEvents NUDPeriodeVersendungSyncToken As System.Windows.Forms.NumericUpDown
    Friend WithEvents TBBetriebssekunden As System.Windows.Forms.TextBox
    Friend WithEvents Betriebssekunden As System.Windows.Forms.Label
    Friend WithEvents CBZugriffNTPServer As System.Windows.Forms.CheckBox
    Friend WithEvents VersatzVersendung As System.Windows.Forms.Label
    Friend WithEvents PeriodeVersendungSyncToken As System.Windows.Forms.Label
    Friend WithEvents PFWDownload As System.Windows.Forms.Panel
    Friend WithEvents BUebernehmen As System.Windows.Forms.Button
    Friend WithEvents NUDGPRSQualityOfService As System.Windows.Forms.NumericUpDown
    Friend WithEvents NUDPPPoEModus As System.Windows.Forms.NumericUpDown
    Friend WithEvents LZugriffpasswort As System.Windows.Forms.Label
    Friend WithEvents TBZugriffpasswort As System.Windows.Forms.TextBox
    Friend WithEvents TBIPAdresseNTPServer1 As System.Windows.Forms.TextBox
    Friend WithEvents TBBaurateSchnittstelle As System.Windows.Forms.TextBox
    Friend WithEvents BaudrateSchnittstelle As System.Windows.Forms.Label
    Friend WithEvents ZuletztGeladeneFirmwareAktivierenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VorletzteGeladeneFirmwareAktivierenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LogbuchAuslesenToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BetriebslogbuchLoeschenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CBAPN As System.Windows.Forms.ComboBox
    Friend WithEvents BNewProvider As System.Windows.Forms.Button
    Friend WithEvents LogToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents BCompleteProfile As System.Windows.Forms.Button
    Friend WithEvents FirmwareAbfragenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BSearchProvByAPN As System.Windows.Forms.Button
    Friend WithEvents BSearchProvByProvName As System.Windows.Forms.Button
    ''' <summary>
    ''' A single ToolTip component serves every control on the form; the text for each control is
    ''' set on this component rather than on the control itself.
    ''' </summary>
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents bCheckPassword As System.Windows.Forms.Button
    Friend WithEvents lTestMode As System.Windows.Forms.Label
    Friend WithEvents CBServerIDAdressiertesProfil As System.Windows.Forms.ComboBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBoxPrireVik As System.Windows.Forms.PictureBox
    Friend WithEvents LabelFrontText As System.Windows.Forms.Label
    Friend WithEvents PictureBoxMelvenia As System.Windows.Forms.PictureBox

#Region "Declarations"
#Region "Class declarations"
    ''' <summary>
    ''' Secondary windows are held in fields, so one instance per window type can be kept and
    ''' reused. Each is Nothing until created, so code that shows one must create it or check it
    ''' first.
    ''' </summary>
    Private SoftwareEinstellung As Sofware_Einstellung
    Private About_win As About
    Private zeitbezug_win As Zeitbezug
    Private wind As Processing
    Private errors As Errors
    Private syncwin As Synchrontoken
    Private betriebslogbuch As BetriebslogBuch
    Private passwortWin As Passwortgeaendert
    Private lastpro_win As LastProfile
    Private ledeins_win As LEDEinstellung

    'Logic-Kompontente un entsprechende Variablen
    Private logic As Logic.Logic.APL
    ''' <summary>
    ''' A ManualResetEvent stays signalled after Set until Reset is called, so every wait issued in
    ''' between returns at once. It must be reset before it is waited on again for a new event.
    ''' </summary>
    Private mWeiter As Threading.ManualResetEvent
    Private mFehler As Threading.ManualResetEvent
    ''' <summary>
    ''' WaitHandle.WaitAny and WaitAll take an array of handles like this one. The array is Nothing
    ''' until filled, and WaitAny returns the index of the signalled element, so the order of
    ''' handles in the array decides what that index means.
    ''' </summary>
    Private eventarr() As Threading.ManualResetEvent
    ''' <summary>
    ''' These lists are Nothing until they are constructed; calling Add or Clear before then throws
    ''' NullReferenceException.
    ''' </summary>
    Private mFehlerListe As List(Of ENUM_PARAMETERS)
    Private mFehlerParameter As List(Of ENUM_PARAMETERS)
    Private mIWParameter As List(Of ENUM_PARAMETERS)
    ''' <summary>
    ''' Values are stored as Object, so value types are boxed on Add and must be cast back to their
    ''' own type when read.
    ''' </summary>
    Private mIWValues As List(Of Object)

#End Region

#Region "Variablen"
    'Variablen für Menüpunkte
    Private fenster_text As String
    ''' <summary>
    ''' The window index is kept as a String, not a number, so comparisons against it are text
    ''' comparisons.
    ''' </summary>
    Private fenster_index As String
    Private about_index As String

    'Variable für die aktuelle Index des Kontextmenüs
    Private SelectedNode As String

    'Variablen für change_cancel-Modul der ehemaligen IK- Konfiguration
    Private mConnectText() As String
    Private mDisconnectText() As String
    ''' <summary>
    ''' These connection and loading flags start False, so the form begins not connected and not
    ''' loading until code sets them.
    ''' </summary>
    Private connected As Boolean
    Private disconnectedBySw As Boolean
    Private loadingConfig As Boolean

    'Variablen für übersetzbare Statusmeldungen
    Private mSonstigesText As String
    ''' <summary>
    ''' Each text is Nothing until assigned. In VB, concatenating Nothing with &amp; yields the
    ''' other operand alone, so an unassigned text shows as empty rather than throwing.
    ''' </summary>
    Private mBereit As String
    Private mParameterWerdenGelesenString As String
    Private mParameterWerdenGeaendertString As String
    Private mZeitbezugBefehlWirdUebertradenString As String
    Private mLastgangLoeschenBefehlWirdUebertragenString As String
    Private mMomentanwerteWerdenGelesenString As String
    Private mFirmwareWirdGeladenString As String
    Private mFirmwareWirdAktiviertString As String
    Private mSynchronTokenBefehlWirdUebertragenString As String
    Private mResetBefehlWirdUebertragenString As String
    Private mLEDEinstellungWirdGeaendertString As String
    Private mLastgangprofileWirdAusgeleseString As String
    Private mBetriebslogbuchwirdGelesenString As String
    Private mBetriebslogbuchWirdGeloechtString As String
    Private mIWModulKonfigurationWirdGelesenString As String
    Private mZeitpunktString As String
    Private mRestzeitString As String
    Private mKeineEinzigenEintragString As String
    Private mUngueltigeZeitperiodeString As String
    Private mPasswortMessageString As String
    Private mSchliessenString As String
    Private mSindSieSicherString As String
    Private mHertellerLogWirdGelesenString As String

    'Variablen für Push-Vorgang + Lastgang
    Private mPushVorgang As UShort
    ''' <summary>
    ''' The push arrays have no fixed length here. Reading an element before an array is assigned,
    ''' for example with ReDim, throws NullReferenceException, and an index past the assigned length
    ''' throws IndexOutOfRangeException.
    ''' </summary>
    Private mPushIntervallArr() As UInteger
    Private mPushVerzoergerungArr() As UInteger
    Private mQuellePushVorgangArr() As Short
    Private mZielPushVorgangArr() As String
    Private mDienstPushVorgangArr() As Integer
    Private mPushVorgangAktiv() As Integer

    'Variablen für Lastgänge
    Private mMessGroesse1() As String
    Private mMessGroesse2() As String
    Private mMessGroesse3() As String
    Private mMessGroesse4() As String
    Private mMessGroesse5() As String
    Private mMessGroesse6() As String
    Private mMessGroesse7() As String
    Private mMessGroesse8() As String
    Private mServerID() As String
    ''' <summary>
    ''' An unset DateTime is DateTime.MinValue, not Nothing, so a check for an unassigned time must
    ''' compare against that value.
    ''' </summary>
    Private mTime As DateTime
    ''' <summary>
    ''' As a UInteger the index runs from 0 to 4294967295. With VB's default overflow checking,
    ''' decrementing it below 0 throws OverflowException instead of wrapping.
    ''' </summary>
    Private mSekundenIndex As UInteger

    'Variablen für Firmware-Download
    Private FirmwareAbschnitt As Int16

    'Variable für Lock auf Serial-Port Connection
    Private SyncObj As Object

    'Variable für neue Datenübertragung (Daten, die vom Server kommen)
    Private updateControls As Boolean

    'Variablen aus dem Dialog der Benutzereinstellungen

    Private Provider As Int32
    Private COMPortNumber As String
    Private Baudrate As Int32
    Private Sprache As String
    Private MaximaleIntermessageTimeout As Int32
    Private MaxTimeoutCloseOpen As Int32
    ''' <summary>
    ''' This field is a Byte, not a Boolean, so it holds 0 to 255 and tests on it compare a number.
    ''' </summary>
    Private AbortOnError As Byte
    Private mModemInitString As String
    Private mModemInitSenden As Boolean
    ''' <summary>
    ''' UInt16 allows 0 to 65535; assigning a negative value or one above that range throws
    ''' OverflowException.
    ''' </summary>
    Private mEinstellungSpeichern As UInt16
    Private mModemTimeout As Double

    'Variablen die aus den HErstellerlog gebraucht wird, um da neue GerätKlasse und Hersteller anzuzeigen undvinder Anzeige alte Treeview eine neue Geräteklasse aufzubauen
    Private mLastGeraeterklasse As String
    Private LastInformationZumHerteller As String
    Private mLastServerIdentifikation As String
    'Variable die Auskunft gibt, ob die Geräteklasee in die Konfiguarion Recognize sich befinden
    Private GesamteGeraeterId As Boolean
    'Variable die beim erfolgreichen Zeitbezug auf TRUE gesetzt wird
    Private mZeitbezug As Boolean
    Private mMomentanwerteSpeichern As Boolean

    'Variablen für GPRS Ausgabe
    Private ProviderGPRS As Int32


    ''' <summary>
    ''' These seven provider arrays are separate, so nothing in their declarations keeps their
    ''' lengths equal. Code that reads the same index across them must check each length or size
    ''' them together.
    ''' </summary>
    Private ProviderIdentifier() As UInt32
    Private ProviderAccesspointName() As String
    Private ProviderPPPUsername() As String
    Private ProviderPPPPasswort() As String
    Private PrimaererDNSZumWAN() As String
    Private SekundaererDNSZumWAN() As String
    Private TertiaererDNSZumWAN() As String

    'Varianblen für NewProviderList
    Private mProviderList As Provider_List

    'Variablen für GSM-Verbindung
    Private Betreiber As UInt32
    ''' <summary>
    ''' ZulaessigeProvider uses UInt32 like ProviderIdentifier and Betreiber, so values from them
    ''' compare without conversion.
    ''' </summary>
    Private ZulaessigeProvider() As UInt32
    Private MessageCounter As Integer

    'Variablen zum Zurücksetzen des GesamtGeraetId

    Private GeraeteKlasse As String

    'Variable für die AktionÜbernehmen-Button
    Private AktionUebernehmen As Boolean

    'Variable für FehlerAbruch
    Private errorcase As Logic.Logic.FEHLER

    ''' <summary>
    ''' These operation flags start False. Each is a single Boolean, so two overlapping operations
    ''' of the same kind cannot be told apart by it.
    ''' </summary>
    Private mBetriebLogBuchFlag As Boolean
    Private mFirmwareUpload As Boolean
    Private mLastProfileFlag As Boolean
    Private mMomentarWerteFlag As Boolean

    'Variable für Firmware-Upload
    Private DialogShown As Boolean


    ' Variable für das Auslesen des BLB !
    Private mBMStatuswort As Int64

    'Variable für die Erkennung der IW-ServerId
    Private mBMServerId As String
    ''' <summary>
    ''' Server ids are kept as text, so leading zeros and letters are preserved. Comparing them with
    ''' = follows the Option Compare setting, which is case-sensitive under the default Binary mode.
    ''' </summary>
    Private mIWServerId As String

    Private mCounter As Integer

    'Variablen für die Wiederholungen
    Private mTreeNode() As TreeNode

    'Variablen für Statusleistenanzeige
    Private mSTSLStatusMessages As String

    'Variablen für Progressbar anzeige :
    Private mProgressbar As Boolean

    'Variablen für Passwort Dialog
    Private mPasswortFlag As Boolean


    'Variable für disconnect by User
    Private mTrennen As Boolean

    'Variable für Debug-Zwecke
    Private mDebugSync As Object

    'Variblen merker ob Daten, die vo Wandler geschickt wird, für die IW Konfiguration sind oder nicht !
    Private mIWStatuswort As Boolean

    Private mFirmwareAbfrage As Boolean

    Private mFilepath As String
    Private mFirmwareName As String
    ''' <summary>
    ''' Both block fields are Int32 and start at 0, so a loop from 1 to mAnzahlBloecke does nothing
    ''' until a count is stored.
    ''' </summary>
    Private mAnzahlBloecke As Int32
    Private mLetzteBlock As Int32
    Private mDNTLogbuch As Boolean
    Private mTestMode As Boolean
    Private mCheckPasswort As Boolean

    'Liste für BetriebsbuechlogChecklist
    ' Dictionary(Of EventNummer, Meldung)
    Private mBLBEvents As Dictionary(Of String, String)

    ' Dictionary(Et-Nummer, Rec id)
    Private mBLBPeers As Dictionary(Of String, String)

    'Listen für die Firmware und FirmwareVersion
    Private fwName As List(Of String)
    ''' <summary>
    ''' fwName and fwVer are two separate lists, so a name and its version share an index only if
    ''' every insertion adds to both lists in the same order.
    ''' </summary>
    Private fwVer As List(Of String)

    Private showBmFw As Boolean

#End Region

#Region "Logger"
    ''' <summary>
    ''' The logging fields are Public, so other classes can read or replace them. Both are Nothing
    ''' until assigned, so any log call made before then throws NullReferenceException.
    ''' </summary>
    Public logger As Logger
    Public log As LogDaten
#End Region


#End Region

End Class
