Public Partial Class main
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim TreeNode1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Zugang")
        Dim TreeNode2 As System.Windows.Forms.TreeNode
        Dim TreeNode7 As System.Windows.Forms.TreeNode
        Dim TreeNode8 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("PSTN")
        Dim TreeNode9 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("GSM")
        Dim TreeNode10 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("GPRS")
        Dim TreeNode11 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("LAN/DSL")
        Dim TreeNode12 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("IPT")
        Dim TreeNode13 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Synchronisation")
        Dim TreeNode14 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Push-Betrieb")
        Dim TreeNode15 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Firmware")
        Dim TreeNode6 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Sonstiges")
        TreeNode2 = New System.Windows.Forms.TreeNode("KM", New System.Windows.Forms.TreeNode() {TreeNode8, TreeNode9, TreeNode10, TreeNode11, TreeNode12, TreeNode13, TreeNode14, TreeNode15, TreeNode6})
        Dim TreeNode3 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Basis Module")
        Dim TreeNode4 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("IW Module")
        Dim TreeNode5 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Weitere Module")
        TreeNode7 = New System.Windows.Forms.TreeNode("Teilnehmer", New System.Windows.Forms.TreeNode() {TreeNode3, TreeNode4, TreeNode5})
        Me.TreeView1 = New System.Windows.Forms.TreeView
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.bCheckPassword = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.BConnect = New System.Windows.Forms.Button
        Me.GBZugangsdatenKonfigurationsmodul = New System.Windows.Forms.GroupBox
        Me.TBZugangspasswort = New System.Windows.Forms.TextBox
        Me.TBGerateKlasse = New System.Windows.Forms.TextBox
        Me.LZugriffpasswort = New System.Windows.Forms.Label
        Me.ServerID = New System.Windows.Forms.Label
        Me.TBZugriffpasswort = New System.Windows.Forms.TextBox
        Me.LGeraeteKlasse = New System.Windows.Forms.Label
        Me.LZugangpassword = New System.Windows.Forms.Label
        Me.TBGerateHersteller = New System.Windows.Forms.TextBox
        Me.TBServerID = New System.Windows.Forms.TextBox
        Me.LGeraeteHersteller = New System.Windows.Forms.Label
        Me.GBLokaleWan = New System.Windows.Forms.GroupBox
        Me.TBVirtuelleTel = New System.Windows.Forms.TextBox
        Me.RBWAN = New System.Windows.Forms.RadioButton
        Me.RBLokal = New System.Windows.Forms.RadioButton
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel
        Me.PAutoLastgang = New System.Windows.Forms.Panel
        Me.CBPushVorgangAktiv = New System.Windows.Forms.ComboBox
        Me.LPushVorgang = New System.Windows.Forms.Label
        Me.CBPushVorgang = New System.Windows.Forms.ComboBox
        Me.GBPushVorgang = New System.Windows.Forms.GroupBox
        Me.GBAdressiertesProfil = New System.Windows.Forms.GroupBox
        Me.CBServerIDAdressiertesProfil = New System.Windows.Forms.ComboBox
        Me.BCompleteProfile = New System.Windows.Forms.Button
        Me.CBMessgroesse8 = New System.Windows.Forms.ComboBox
        Me.LMessgroesse8 = New System.Windows.Forms.Label
        Me.CBMessgroesse7 = New System.Windows.Forms.ComboBox
        Me.LMessgroesse7 = New System.Windows.Forms.Label
        Me.CBMessgroesse6 = New System.Windows.Forms.ComboBox
        Me.LMessgroesse6 = New System.Windows.Forms.Label
        Me.LServerIDAdressierteProfile = New System.Windows.Forms.Label
        Me.CBMessgroesse5 = New System.Windows.Forms.ComboBox
        Me.CBMessgroesse4 = New System.Windows.Forms.ComboBox
        Me.LMessgroesse5 = New System.Windows.Forms.Label
        Me.CBMessgroesse3 = New System.Windows.Forms.ComboBox
        Me.LMessgroesse4 = New System.Windows.Forms.Label
        Me.CBMessgroesse2 = New System.Windows.Forms.ComboBox
        Me.LMessgroesse3 = New System.Windows.Forms.Label
        Me.LMessgroesse2 = New System.Windows.Forms.Label
        Me.CBMessgroesse1 = New System.Windows.Forms.ComboBox
        Me.LMessgroesse1 = New System.Windows.Forms.Label
        Me.TBZielPushVorgang = New System.Windows.Forms.TextBox
        Me.NUDPushVerzoergerung = New System.Windows.Forms.NumericUpDown
        Me.NUDPushIntervall = New System.Windows.Forms.NumericUpDown
        Me.CBDienstPushVorgang = New System.Windows.Forms.ComboBox
        Me.LPushIntervall = New System.Windows.Forms.Label
        Me.CBQuellePushVorgang = New System.Windows.Forms.ComboBox
        Me.LPushVerzogerung = New System.Windows.Forms.Label
        Me.LQuellePushVorgang = New System.Windows.Forms.Label
        Me.LDienstPushVorgang = New System.Windows.Forms.Label
        Me.LZielPushVorgang = New System.Windows.Forms.Label
        Me.PGSM = New System.Windows.Forms.Panel
        Me.GBErlaubteNetzbetreiber = New System.Windows.Forms.GroupBox
        Me.CBNetzbetreiberList = New System.Windows.Forms.ComboBox
        Me.CBRoamingModus = New System.Windows.Forms.ComboBox
        Me.LRoamingModus = New System.Windows.Forms.Label
        Me.NUDBetreiberKennung = New System.Windows.Forms.NumericUpDown
        Me.LBetreiberKennung = New System.Windows.Forms.Label
        Me.CBBetreiberNr = New System.Windows.Forms.ComboBox
        Me.LBetreiberNr = New System.Windows.Forms.Label
        Me.GBAktuelleWerte = New System.Windows.Forms.GroupBox
        Me.TBAktuellerZellenidentifier = New System.Windows.Forms.TextBox
        Me.LAktuelleFeldstaerke = New System.Windows.Forms.Label
        Me.LAktuelleZellenidentifier = New System.Windows.Forms.Label
        Me.TBAktuelleFeldstaerke = New System.Windows.Forms.TextBox
        Me.TBAktuelleProvideridentifier = New System.Windows.Forms.TextBox
        Me.TBEigeneTelefonnummerSIM = New System.Windows.Forms.TextBox
        Me.LAktuelleProvideridentifier = New System.Windows.Forms.Label
        Me.TBAktuellerLocationAreaCode = New System.Windows.Forms.TextBox
        Me.IMSI = New System.Windows.Forms.Label
        Me.LAktuellerLocationAreaCode = New System.Windows.Forms.Label
        Me.TBIMSI = New System.Windows.Forms.TextBox
        Me.EigeneTelefonnummerSIM = New System.Windows.Forms.Label
        Me.IMEI = New System.Windows.Forms.Label
        Me.TBIMEI = New System.Windows.Forms.TextBox
        Me.SIMIdentifier = New System.Windows.Forms.Label
        Me.TBSIMIdentifier = New System.Windows.Forms.TextBox
        Me.GBGSMVerbindung = New System.Windows.Forms.GroupBox
        Me.CBGSMBearerServiceType = New System.Windows.Forms.ComboBox
        Me.NUDAnzahlKlingeltoeneGPRS = New System.Windows.Forms.NumericUpDown
        Me.NUDMinmaleDauerIdleTimeGSMPSTNVerbindung = New System.Windows.Forms.NumericUpDown
        Me.AnzahlKlingeltoneGPRS = New System.Windows.Forms.Label
        Me.NUDMaximalesDauerGSMPSTNVerbindung = New System.Windows.Forms.NumericUpDown
        Me.LMinDauer = New System.Windows.Forms.Label
        Me.LGSMBearerServiceType = New System.Windows.Forms.Label
        Me.LMaxDauer = New System.Windows.Forms.Label
        Me.GBSIMKarte = New System.Windows.Forms.GroupBox
        Me.TBPINZumZugriffSIMKarte = New System.Windows.Forms.TextBox
        Me.PINSIMKarte = New System.Windows.Forms.Label
        Me.PGPRS = New System.Windows.Forms.Panel
        Me.GBAktuelleWerte2 = New System.Windows.Forms.GroupBox
        Me.TBAktuellerZellenidentifier2 = New System.Windows.Forms.TextBox
        Me.LAktuelleFeldstaerke2 = New System.Windows.Forms.Label
        Me.LAktuelleZellenidentifier2 = New System.Windows.Forms.Label
        Me.TBAktuelleFeldstaerke2 = New System.Windows.Forms.TextBox
        Me.TBAktuelleProvideridentifier2 = New System.Windows.Forms.TextBox
        Me.TBEigeneTelefonnummerSIM2 = New System.Windows.Forms.TextBox
        Me.LAktuelleProvideridentifier2 = New System.Windows.Forms.Label
        Me.TBAktuellerLocationAreaCode2 = New System.Windows.Forms.TextBox
        Me.IMSI2 = New System.Windows.Forms.Label
        Me.LAktuellerLocationAreaCode2 = New System.Windows.Forms.Label
        Me.TBIMSI2 = New System.Windows.Forms.TextBox
        Me.EigeneTelefonnummerSIM2 = New System.Windows.Forms.Label
        Me.IMEI2 = New System.Windows.Forms.Label
        Me.TBIMEI2 = New System.Windows.Forms.TextBox
        Me.SIMIdentifier2 = New System.Windows.Forms.Label
        Me.TBSIMIdentifier2 = New System.Windows.Forms.TextBox
        Me.GBGPRSBetreiber = New System.Windows.Forms.GroupBox
        Me.BSearchProvByAPN = New System.Windows.Forms.Button
        Me.BSearchProvByProvName = New System.Windows.Forms.Button
        Me.BNewProvider = New System.Windows.Forms.Button
        Me.CBAPN = New System.Windows.Forms.ComboBox
        Me.CBProviderIdentifier = New System.Windows.Forms.ComboBox
        Me.CBProviderNr = New System.Windows.Forms.ComboBox
        Me.LproviderNr = New System.Windows.Forms.Label
        Me.NUDProviderIdentifier = New System.Windows.Forms.NumericUpDown
        Me.LProviderIdentifier = New System.Windows.Forms.Label
        Me.TBPPPPasswort = New System.Windows.Forms.TextBox
        Me.LPPPPasswort = New System.Windows.Forms.Label
        Me.LTertiaererDNS = New System.Windows.Forms.Label
        Me.TBPPPUsername = New System.Windows.Forms.TextBox
        Me.LSekundaererDNS = New System.Windows.Forms.Label
        Me.LPrimaererDNS = New System.Windows.Forms.Label
        Me.LProviderAccessPointName = New System.Windows.Forms.Label
        Me.LPPPUserName = New System.Windows.Forms.Label
        Me.GBAktuelleWerteGPRS = New System.Windows.Forms.GroupBox
        Me.LEigeneIPAdresseZumWANGPRS = New System.Windows.Forms.Label
        Me.LPrimaererDNSGPRS = New System.Windows.Forms.Label
        Me.LSekundaererDNSGPRS = New System.Windows.Forms.Label
        Me.LTertiaererDNSGPRS = New System.Windows.Forms.Label
        Me.GBVerbindungsaufbau = New System.Windows.Forms.GroupBox
        Me.GPRSQualityOfService = New System.Windows.Forms.Label
        Me.NUDGPRSQualityOfService = New System.Windows.Forms.NumericUpDown
        Me.PAllgemein = New System.Windows.Forms.Panel
        Me.GBVerwendeterWANAdapter = New System.Windows.Forms.GroupBox
        Me.LTypeWANAdapter = New System.Windows.Forms.Label
        Me.PeriodeReboot = New System.Windows.Forms.Label
        Me.TBFWVersionWeitverkehrsadapterPSTN = New System.Windows.Forms.TextBox
        Me.NUDPeriodAutoReboot = New System.Windows.Forms.NumericUpDown
        Me.TBTypeWANAdapterPSTN = New System.Windows.Forms.TextBox
        Me.FWVersionWANAdapterPSTN = New System.Windows.Forms.Label
        Me.GBSyMPasswoerter = New System.Windows.Forms.GroupBox
        Me.LZugriffspasswortEbene1 = New System.Windows.Forms.Label
        Me.TBZugriffspasswortEbene1 = New System.Windows.Forms.TextBox
        Me.LZugangspasswortEbene1 = New System.Windows.Forms.Label
        Me.TBZugangspasswortEbene1 = New System.Windows.Forms.TextBox
        Me.GBBetriebslogbuch = New System.Windows.Forms.GroupBox
        Me.NUDPeriodeAufzeichnungBetriebslogbuch = New System.Windows.Forms.NumericUpDown
        Me.PeriodeLogBuch = New System.Windows.Forms.Label
        Me.GBSMLWANSchnittstelle = New System.Windows.Forms.GroupBox
        Me.LMaxTimeoutSMLCloseOpen = New System.Windows.Forms.Label
        Me.NUDMaximalesTimeouCloseReqOpenRes = New System.Windows.Forms.NumericUpDown
        Me.LMaxIntercharacterTimeout = New System.Windows.Forms.Label
        Me.NUDMaximalesIntercharacterTimeout = New System.Windows.Forms.NumericUpDown
        Me.GBEinstellungServiceschnittstelle = New System.Windows.Forms.GroupBox
        Me.BaudrateSchnittstelle = New System.Windows.Forms.Label
        Me.TBBaurateSchnittstelle = New System.Windows.Forms.TextBox
        Me.GBStatusInformationen = New System.Windows.Forms.GroupBox
        Me.Betriebssekunden = New System.Windows.Forms.Label
        Me.TBBetriebssekunden = New System.Windows.Forms.TextBox
        Me.SchnittstellenName = New System.Windows.Forms.Label
        Me.TBSchnittstellenName = New System.Windows.Forms.TextBox
        Me.GlobalesStatuswort = New System.Windows.Forms.Label
        Me.TBGlobalesStatuswort = New System.Windows.Forms.TextBox
        Me.PTLZInstallation = New System.Windows.Forms.Panel
        Me.LabelFrontText = New System.Windows.Forms.Label
        Me.lTestMode = New System.Windows.Forms.Label
        Me.PictureBoxMelvenia = New System.Windows.Forms.PictureBox
        Me.PictureBoxPrireVik = New System.Windows.Forms.PictureBox
        Me.PIPT = New System.Windows.Forms.Panel
        Me.GBVerbindungAufbau = New System.Windows.Forms.GroupBox
        Me.NUDWartezeitWiederholungTCPKommunikation = New System.Windows.Forms.NumericUpDown
        Me.NUDAnzahlWiederholungTCPKommunikation = New System.Windows.Forms.NumericUpDown
        Me.LWartezeit = New System.Windows.Forms.Label
        Me.LAnzahlWiderholungen = New System.Windows.Forms.Label
        Me.GBAktuelleIPTMaster = New System.Windows.Forms.GroupBox
        Me.TBQuellPortAktuellenIPTMaster = New System.Windows.Forms.TextBox
        Me.LQuellPortAktuelleIPTMaster = New System.Windows.Forms.Label
        Me.TBZielPortAktuellenIPTMaster = New System.Windows.Forms.TextBox
        Me.LZielIPAdresseAktuelleIPTMaster = New System.Windows.Forms.Label
        Me.TBZielIPAktuellenIPTMaster = New System.Windows.Forms.TextBox
        Me.LZielPortAktuelleIPTMaster = New System.Windows.Forms.Label
        Me.GBSekundaererIPTMaster = New System.Windows.Forms.GroupBox
        Me.TBPasswordSekundaerenIPTMaster = New System.Windows.Forms.TextBox
        Me.NUDQuellPortSekundaerenIPTMaster = New System.Windows.Forms.NumericUpDown
        Me.LPasswordSekundaerenIPTMaster = New System.Windows.Forms.Label
        Me.LZielIPAdresseSekundarenIPTMaster = New System.Windows.Forms.Label
        Me.TBUsernameSekundarenIPTMaster = New System.Windows.Forms.TextBox
        Me.NUDZielPortSekundaerenIPTMaster = New System.Windows.Forms.NumericUpDown
        Me.LUsernameSekundarenIPTMaster = New System.Windows.Forms.Label
        Me.LZielPortSekundarenIPTMaster = New System.Windows.Forms.Label
        Me.LQuellPortSekundarenIPTMaster = New System.Windows.Forms.Label
        Me.GBPrimaererIPTMaster = New System.Windows.Forms.GroupBox
        Me.TBPasswordPrimaerenIPTMaster = New System.Windows.Forms.TextBox
        Me.NUDQuellPortPrimaerenIPTMaster = New System.Windows.Forms.NumericUpDown
        Me.LPasswordPrimaerenIPTMaster = New System.Windows.Forms.Label
        Me.LZielIPAdressePrimarenIPTMaster = New System.Windows.Forms.Label
        Me.TBUsernamePrimarenIPTMaster = New System.Windows.Forms.TextBox
        Me.NUDZielPortPrimaerenIPTMaster = New System.Windows.Forms.NumericUpDown
        Me.LUsernamePrimarenIPTMaster = New System.Windows.Forms.Label
        Me.LZielPortPrimarenIPTMaster = New System.Windows.Forms.Label
        Me.LQuellPortPrimarenIPTMaster = New System.Windows.Forms.Label
        Me.PBasisModule = New System.Windows.Forms.Panel
        Me.LBMStatuswort = New System.Windows.Forms.Label
        Me.TBBMStatuswort = New System.Windows.Forms.TextBox
        Me.TBWinkelIL3UL3 = New System.Windows.Forms.TextBox
        Me.LWinkelIL3UL3 = New System.Windows.Forms.Label
        Me.TBWinkelIL2UL2 = New System.Windows.Forms.TextBox
        Me.LWinkelIL2UL2 = New System.Windows.Forms.Label
        Me.TBWinkelIL1UL1 = New System.Windows.Forms.TextBox
        Me.LWinkelIL1UL1 = New System.Windows.Forms.Label
        Me.TBWinkelUL3UL1 = New System.Windows.Forms.TextBox
        Me.LWinkelUL3UL1 = New System.Windows.Forms.Label
        Me.TBWinkelUL2UL1 = New System.Windows.Forms.TextBox
        Me.LWinkelUL2UL1 = New System.Windows.Forms.Label
        Me.TBEffektivwertUL3 = New System.Windows.Forms.TextBox
        Me.LEffektivwertUL3 = New System.Windows.Forms.Label
        Me.TBEffektivwertUL2 = New System.Windows.Forms.TextBox
        Me.LEffektivwertUL2 = New System.Windows.Forms.Label
        Me.TBEffektivwertUL1 = New System.Windows.Forms.TextBox
        Me.LEffektivwertUL1 = New System.Windows.Forms.Label
        Me.TBEffektivwertILN = New System.Windows.Forms.TextBox
        Me.LEffektivwertILN = New System.Windows.Forms.Label
        Me.TBEffektivwertIL3 = New System.Windows.Forms.TextBox
        Me.LEffektivwertIL3 = New System.Windows.Forms.Label
        Me.TBEffektivwertIL2 = New System.Windows.Forms.TextBox
        Me.LEffektivwertIL2 = New System.Windows.Forms.Label
        Me.TBEffektivwertIL1 = New System.Windows.Forms.TextBox
        Me.LEffektivwertIL1 = New System.Windows.Forms.Label
        Me.TBWirkleistungL3 = New System.Windows.Forms.TextBox
        Me.LWirkleistungL3 = New System.Windows.Forms.Label
        Me.TBWirkleistungL2 = New System.Windows.Forms.TextBox
        Me.LWirkleistungL2 = New System.Windows.Forms.Label
        Me.TBWirkleistungL1 = New System.Windows.Forms.TextBox
        Me.LWirkleistungL1 = New System.Windows.Forms.Label
        Me.TBWirkleistungssumme = New System.Windows.Forms.TextBox
        Me.LWirkleistungssumme = New System.Windows.Forms.Label
        Me.LWBasisModule = New System.Windows.Forms.ListView
        Me.Geraeterklasee = New System.Windows.Forms.ColumnHeader
        Me.Hersteller = New System.Windows.Forms.ColumnHeader
        Me.ServerIdentifikation = New System.Windows.Forms.ColumnHeader
        Me.PSynchronisation = New System.Windows.Forms.Panel
        Me.GBPeriodischerSynchrotoken = New System.Windows.Forms.GroupBox
        Me.PeriodeVersendungSyncToken = New System.Windows.Forms.Label
        Me.CBZugriffNTPServer = New System.Windows.Forms.CheckBox
        Me.VersatzVersendung = New System.Windows.Forms.Label
        Me.NUDVersatVersendungSyncToken = New System.Windows.Forms.NumericUpDown
        Me.NUDPeriodeVersendungSyncToken = New System.Windows.Forms.NumericUpDown
        Me.GBNTPServer = New System.Windows.Forms.GroupBox
        Me.TBIPAdresseNTPServer5 = New System.Windows.Forms.TextBox
        Me.LIPAdresseNTPServer1 = New System.Windows.Forms.Label
        Me.LIPAdresseNTPServer5 = New System.Windows.Forms.Label
        Me.TBIPAdresseNTPServer4 = New System.Windows.Forms.TextBox
        Me.TBIPAdresseNTPServer1 = New System.Windows.Forms.TextBox
        Me.LIPAdresseNTPServer2 = New System.Windows.Forms.Label
        Me.LIPAdresseNTPServer4 = New System.Windows.Forms.Label
        Me.TBIPAdresseNTPServer2 = New System.Windows.Forms.TextBox
        Me.LIPAdresseNTPServer3 = New System.Windows.Forms.Label
        Me.TBIPAdresseNTPServer3 = New System.Windows.Forms.TextBox
        Me.PFWDownload = New System.Windows.Forms.Panel
        Me.LWFirmware = New System.Windows.Forms.ListView
        Me.ColumnHeader10 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader11 = New System.Windows.Forms.ColumnHeader
        Me.LListeFWAbschnitte = New System.Windows.Forms.Label
        Me.PIWModule = New System.Windows.Forms.Panel
        Me.GBIWModule = New System.Windows.Forms.GroupBox
        Me.LIWStatuswort = New System.Windows.Forms.Label
        Me.TBIWStatuswort = New System.Windows.Forms.TextBox
        Me.GBIKAktuelleWerte = New System.Windows.Forms.GroupBox
        Me.TBIKAktuelleR4 = New System.Windows.Forms.TextBox
        Me.LIKAktuelleR4 = New System.Windows.Forms.Label
        Me.TBIKAktuelleR3 = New System.Windows.Forms.TextBox
        Me.LIKAktuelleR3 = New System.Windows.Forms.Label
        Me.TBIKAktuelleR2 = New System.Windows.Forms.TextBox
        Me.LIKAktuelleR2 = New System.Windows.Forms.Label
        Me.TBIKAktuelleR1 = New System.Windows.Forms.TextBox
        Me.LIKAktuelleR1 = New System.Windows.Forms.Label
        Me.TBIKAktuelleAminus = New System.Windows.Forms.TextBox
        Me.LIKAktuelleAMinus = New System.Windows.Forms.Label
        Me.TBIKAktuelleAPlus = New System.Windows.Forms.TextBox
        Me.LIKAktuelleAPlus = New System.Windows.Forms.Label
        Me.GBSetzbareImpulskonstante = New System.Windows.Forms.GroupBox
        Me.NUDIKR4 = New System.Windows.Forms.NumericUpDown
        Me.LIKR4 = New System.Windows.Forms.Label
        Me.NUDIKR3 = New System.Windows.Forms.NumericUpDown
        Me.LIKR3 = New System.Windows.Forms.Label
        Me.NUDIKR2 = New System.Windows.Forms.NumericUpDown
        Me.LIKR2 = New System.Windows.Forms.Label
        Me.NUDIKR1 = New System.Windows.Forms.NumericUpDown
        Me.LIKR1 = New System.Windows.Forms.Label
        Me.NUDIKAminus = New System.Windows.Forms.NumericUpDown
        Me.LIKAMinus = New System.Windows.Forms.Label
        Me.NUDIKAplus = New System.Windows.Forms.NumericUpDown
        Me.LIKAPlus = New System.Windows.Forms.Label
        Me.CBImpulskonstantenAusBM = New System.Windows.Forms.CheckBox
        Me.NUDIKLaengerRP = New System.Windows.Forms.NumericUpDown
        Me.LLaengeRP = New System.Windows.Forms.Label
        Me.LWIWModule = New System.Windows.Forms.ListView
        Me.ColumnHeader4 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader5 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader6 = New System.Windows.Forms.ColumnHeader
        Me.BUebernehmen = New System.Windows.Forms.Button
        Me.PWeitereModule = New System.Windows.Forms.Panel
        Me.LWWeitereModule = New System.Windows.Forms.ListView
        Me.ColumnHeader7 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader8 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader9 = New System.Windows.Forms.ColumnHeader
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.TSTPBProgressBass = New System.Windows.Forms.ToolStripProgressBar
        Me.TSTLabel = New System.Windows.Forms.ToolStripStatusLabel
        Me.TSSLSeparator = New System.Windows.Forms.ToolStripStatusLabel
        Me.TSTLStatus = New System.Windows.Forms.ToolStripStatusLabel
        Me.PPSTN = New System.Windows.Forms.Panel
        Me.GBPSTNVerbindung = New System.Windows.Forms.GroupBox
        Me.NUDMinmaleDauerIdleTimeGSMPSTNVerbindung_PSTN = New System.Windows.Forms.NumericUpDown
        Me.NUDMaximalesDauerGSMPSTNVerbindung_PSTN = New System.Windows.Forms.NumericUpDown
        Me.LMinPSTNVerbindung = New System.Windows.Forms.Label
        Me.LMaxGSMPSTNVerbindung = New System.Windows.Forms.Label
        Me.NUDAnzahlKlingeltoenePSTN = New System.Windows.Forms.NumericUpDown
        Me.AnzahlKlingeltonePSTN = New System.Windows.Forms.Label
        Me.TypeWANAdapterLAN = New System.Windows.Forms.Label
        Me.TBTypeWANAdapterLAN = New System.Windows.Forms.TextBox
        Me.PLAN = New System.Windows.Forms.Panel
        Me.GBAktuelleWerteLAN = New System.Windows.Forms.GroupBox
        Me.LIPAdresseWANTest = New System.Windows.Forms.Label
        Me.PrimaererDNS = New System.Windows.Forms.Label
        Me.SecundarerDNS = New System.Windows.Forms.Label
        Me.LDefaultGatewayIPWAN = New System.Windows.Forms.Label
        Me.TertiarerDNS = New System.Windows.Forms.Label
        Me.LEigeneSubnetzmaskeWAN = New System.Windows.Forms.Label
        Me.GBWeitereFunktionen = New System.Windows.Forms.GroupBox
        Me.CBDHCPEinAusschalten = New System.Windows.Forms.CheckBox
        Me.CBICMPBeanworten = New System.Windows.Forms.CheckBox
        Me.TBRechnername = New System.Windows.Forms.TextBox
        Me.Rechnername = New System.Windows.Forms.Label
        Me.GBDSLVerbindung = New System.Windows.Forms.GroupBox
        Me.CBPPPoESchalter = New System.Windows.Forms.CheckBox
        Me.PPPoEModus = New System.Windows.Forms.Label
        Me.NUDPPPoEModus = New System.Windows.Forms.NumericUpDown
        Me.PPPoEPasswort = New System.Windows.Forms.Label
        Me.PPPoEUsername = New System.Windows.Forms.Label
        Me.TBPPPoEUsername = New System.Windows.Forms.TextBox
        Me.TBPPPoEPasswort = New System.Windows.Forms.TextBox
        Me.GBLANVerbindung = New System.Windows.Forms.GroupBox
        Me.LKonfigurierteIPAdresseZumWAN = New System.Windows.Forms.Label
        Me.LKonfigurierteGatewayIPWAN = New System.Windows.Forms.Label
        Me.LKonfigurierteSubnetzmaskeWAN = New System.Windows.Forms.Label
        Me.LKonfigurierterPrimaererDNS = New System.Windows.Forms.Label
        Me.LKonfigurierterSecundarerDNS = New System.Windows.Forms.Label
        Me.LKonfigurierterTertiaererDNS = New System.Windows.Forms.Label
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.DateiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EinstellungSpeichernToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EinstellungLadenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SchliessenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AktionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AnsichtAktualisierenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.VerbindungToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SyncrhrontokenSendenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.StatuswortZuruecksetzenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FirmwareVerwaltenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FirmwareInGeraetLadenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ZuletzteGeladeneFirmwareAktivierenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.VorletzteGeladenFirmwareAktivierenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BetriebslogbuchVerwaltenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BetriebslogbuchLadenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BetriebslogbuchLoeschenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HerstellerLogAuslesenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ResetToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TeilnehmerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ZeitbezugToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LastgangToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LastgangAuslesenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LastgangLoeschenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LEDEinstellungStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MomentanwerteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MomentanwerteAuslesenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MomentanwerteSpeichernToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.IWKonfigurationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TeilnehmerTabelleExportierenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FirmwareVerwaltenToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.FirmwareAbfragenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FirmwareInGeraetLadenToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ZuletztGeladeneFirmwareAktivierenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.VorletzteGeladeneFirmwareAktivierenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LogbuchAuslesenToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.EinstellungToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SoftwareEinstellungToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LogToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SaveDialog = New System.Windows.Forms.SaveFileDialog
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer
        Me.SplitContainer3 = New System.Windows.Forms.SplitContainer
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.IPTBTertiaererDNSBetreiber = New IPTextBox.IPTextBox
        Me.IPTBSekundaererDNSBetreiber = New IPTextBox.IPTextBox
        Me.IPTBPrimaererDNSBetreiber = New IPTextBox.IPTextBox
        Me.IPTBEigeneIPAdressZumWANGPRS = New IPTextBox.IPTextBox
        Me.IPTBTertiaererDNSGPRS = New IPTextBox.IPTextBox
        Me.IPTBSekundaererDNSGPRS = New IPTextBox.IPTextBox
        Me.IPTBPrimaererDNSGPRS = New IPTextBox.IPTextBox
        Me.IPTBZielIPAdresseSekundarenIPTMaster = New IPTextBox.IPTextBox
        Me.IPTBZielIPAdressePrimarenIPTMaster = New IPTextBox.IPTextBox
        Me.IPTBDefaultGatewayzWAN = New IPTextBox.IPTextBox
        Me.IPTBEigeneSubnetmaskezWAN = New IPTextBox.IPTextBox
        Me.IPTBPrimarerDNSzWAN = New IPTextBox.IPTextBox
        Me.IPTBEigeneIPAdresseWAN = New IPTextBox.IPTextBox
        Me.IPTBSecundarerDNSzWAN = New IPTextBox.IPTextBox
        Me.IPTBTertiarerDNSzWAN = New IPTextBox.IPTextBox
        Me.IPTBKonfigurierteIPAdresseZumWAN = New IPTextBox.IPTextBox
        Me.IPTBKonfigurierteGatewayzWAN = New IPTextBox.IPTextBox
        Me.IPTBKonfigurierteSubnetmaskezWAN = New IPTextBox.IPTextBox
        Me.IPTBKonfigurierterTertiarerDNSzWAN = New IPTextBox.IPTextBox
        Me.IPTBKonfigurierterSecundarerDNSzWAN = New IPTextBox.IPTextBox
        Me.IPTBKonfigurierterPrimarerDNSzWAN = New IPTextBox.IPTextBox
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.GBZugangsdatenKonfigurationsmodul.SuspendLayout()
        Me.GBLokaleWan.SuspendLayout()
        Me.PAutoLastgang.SuspendLayout()
        Me.GBPushVorgang.SuspendLayout()
        Me.GBAdressiertesProfil.SuspendLayout()
        CType(Me.NUDPushVerzoergerung, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUDPushIntervall, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PGSM.SuspendLayout()
        Me.GBErlaubteNetzbetreiber.SuspendLayout()
        CType(Me.NUDBetreiberKennung, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GBAktuelleWerte.SuspendLayout()
        Me.GBGSMVerbindung.SuspendLayout()
        CType(Me.NUDAnzahlKlingeltoeneGPRS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUDMinmaleDauerIdleTimeGSMPSTNVerbindung, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUDMaximalesDauerGSMPSTNVerbindung, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GBSIMKarte.SuspendLayout()
        Me.PGPRS.SuspendLayout()
        Me.GBAktuelleWerte2.SuspendLayout()
        Me.GBGPRSBetreiber.SuspendLayout()
        CType(Me.NUDProviderIdentifier, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GBAktuelleWerteGPRS.SuspendLayout()
        Me.GBVerbindungsaufbau.SuspendLayout()
        CType(Me.NUDGPRSQualityOfService, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PAllgemein.SuspendLayout()
        Me.GBVerwendeterWANAdapter.SuspendLayout()
        CType(Me.NUDPeriodAutoReboot, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GBSyMPasswoerter.SuspendLayout()
        Me.GBBetriebslogbuch.SuspendLayout()
        CType(Me.NUDPeriodeAufzeichnungBetriebslogbuch, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GBSMLWANSchnittstelle.SuspendLayout()
        CType(Me.NUDMaximalesTimeouCloseReqOpenRes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUDMaximalesIntercharacterTimeout, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GBEinstellungServiceschnittstelle.SuspendLayout()
        Me.GBStatusInformationen.SuspendLayout()
        Me.PTLZInstallation.SuspendLayout()
        CType(Me.PictureBoxMelvenia, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxPrireVik, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PIPT.SuspendLayout()
        Me.GBVerbindungAufbau.SuspendLayout()
        CType(Me.NUDWartezeitWiederholungTCPKommunikation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUDAnzahlWiederholungTCPKommunikation, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GBAktuelleIPTMaster.SuspendLayout()
        Me.GBSekundaererIPTMaster.SuspendLayout()
        CType(Me.NUDQuellPortSekundaerenIPTMaster, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUDZielPortSekundaerenIPTMaster, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GBPrimaererIPTMaster.SuspendLayout()
        CType(Me.NUDQuellPortPrimaerenIPTMaster, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUDZielPortPrimaerenIPTMaster, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PBasisModule.SuspendLayout()
        Me.PSynchronisation.SuspendLayout()
        Me.GBPeriodischerSynchrotoken.SuspendLayout()
        CType(Me.NUDVersatVersendungSyncToken, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUDPeriodeVersendungSyncToken, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GBNTPServer.SuspendLayout()
        Me.PFWDownload.SuspendLayout()
        Me.PIWModule.SuspendLayout()
        Me.GBIWModule.SuspendLayout()
        Me.GBIKAktuelleWerte.SuspendLayout()
        Me.GBSetzbareImpulskonstante.SuspendLayout()
        CType(Me.NUDIKR4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUDIKR3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUDIKR2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUDIKR1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUDIKAminus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUDIKAplus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUDIKLaengerRP, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PWeitereModule.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.PPSTN.SuspendLayout()
        Me.GBPSTNVerbindung.SuspendLayout()
        CType(Me.NUDMinmaleDauerIdleTimeGSMPSTNVerbindung_PSTN, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUDMaximalesDauerGSMPSTNVerbindung_PSTN, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUDAnzahlKlingeltoenePSTN, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PLAN.SuspendLayout()
        Me.GBAktuelleWerteLAN.SuspendLayout()
        Me.GBWeitereFunktionen.SuspendLayout()
        Me.GBDSLVerbindung.SuspendLayout()
        CType(Me.NUDPPPoEModus, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GBLANVerbindung.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        CType(Me.SplitContainer3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer3.Panel1.SuspendLayout()
        Me.SplitContainer3.Panel2.SuspendLayout()
        Me.SplitContainer3.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TreeView1
        '
        Me.TreeView1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TreeView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TreeView1.Location = New System.Drawing.Point(0, 0)
        Me.TreeView1.Name = "TreeView1"
        TreeNode1.Name = "Zugang"
        TreeNode1.Text = "Zugang"
        TreeNode8.Name = "PSTN"
        TreeNode8.Text = "PSTN"
        TreeNode9.Name = "GSM"
        TreeNode9.Text = "GSM"
        TreeNode10.Name = "GPRS"
        TreeNode10.Text = "GPRS"
        TreeNode11.Name = "LANDSL"
        TreeNode11.Text = "LAN/DSL"
        TreeNode12.Name = "IPT"
        TreeNode12.Text = "IPT"
        TreeNode13.Name = "Synchronisation"
        TreeNode13.Text = "Synchronisation"
        TreeNode14.Name = "PushBetrieb"
        TreeNode14.Text = "Push-Betrieb"
        TreeNode15.Name = "Firmware"
        TreeNode15.Text = "Firmware"
        TreeNode6.Name = "Sonstiges"
        TreeNode6.Text = "Sonstiges"
        TreeNode2.Name = "KM"
        TreeNode2.Text = "KM"
        TreeNode3.Name = "BasisModule"
        TreeNode3.Text = "Basis Module"
        TreeNode4.Name = "IWModule"
        TreeNode4.Text = "IW Module"
        TreeNode5.Name = "WeitereModule"
        TreeNode5.Text = "Weitere Module"
        TreeNode7.Name = "Module"
        TreeNode7.Text = "Teilnehmer"
        Me.TreeView1.Nodes.AddRange(New System.Windows.Forms.TreeNode() {TreeNode1, TreeNode2, TreeNode7})
        Me.TreeView1.Size = New System.Drawing.Size(141, 436)
        Me.TreeView1.TabIndex = 0
        '
        'SplitContainer1
        '
        Me.SplitContainer1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.ForeColor = System.Drawing.Color.Black
        Me.SplitContainer1.IsSplitterFixed = True
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.BackColor = System.Drawing.Color.LightGray
        Me.SplitContainer1.Panel1.Controls.Add(Me.bCheckPassword)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Button1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.BConnect)
        Me.SplitContainer1.Panel1.Controls.Add(Me.GBZugangsdatenKonfigurationsmodul)
        Me.SplitContainer1.Panel1.Controls.Add(Me.GBLokaleWan)
        Me.SplitContainer1.Panel1.Controls.Add(Me.FlowLayoutPanel1)
        Me.SplitContainer1.Panel1.ForeColor = System.Drawing.Color.Black
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.PAutoLastgang)
        Me.SplitContainer1.Panel2.Controls.Add(Me.PGSM)
        Me.SplitContainer1.Panel2.Controls.Add(Me.PGPRS)
        Me.SplitContainer1.Panel2.Controls.Add(Me.PAllgemein)
        Me.SplitContainer1.Panel2.Controls.Add(Me.PTLZInstallation)
        Me.SplitContainer1.Panel2.Controls.Add(Me.PIPT)
        Me.SplitContainer1.Panel2.Controls.Add(Me.PBasisModule)
        Me.SplitContainer1.Panel2.Controls.Add(Me.PSynchronisation)
        Me.SplitContainer1.Panel2.Controls.Add(Me.PFWDownload)
        Me.SplitContainer1.Panel2.Controls.Add(Me.PIWModule)
        Me.SplitContainer1.Panel2.Controls.Add(Me.BUebernehmen)
        Me.SplitContainer1.Panel2.Controls.Add(Me.PWeitereModule)
        Me.SplitContainer1.Panel2.Controls.Add(Me.StatusStrip1)
        Me.SplitContainer1.Panel2.Controls.Add(Me.PPSTN)
        Me.SplitContainer1.Panel2.Controls.Add(Me.PLAN)
        Me.SplitContainer1.Size = New System.Drawing.Size(599, 546)
        Me.SplitContainer1.SplitterDistance = 124
        Me.SplitContainer1.SplitterWidth = 1
        Me.SplitContainer1.TabIndex = 1
        '
        'bCheckPassword
        '
        Me.bCheckPassword.Enabled = False
        Me.bCheckPassword.Location = New System.Drawing.Point(517, 54)
        Me.bCheckPassword.Name = "bCheckPassword"
        Me.bCheckPassword.Size = New System.Drawing.Size(74, 41)
        Me.bCheckPassword.TabIndex = 41
        Me.bCheckPassword.Text = "Passwort prüfen"
        Me.bCheckPassword.UseVisualStyleBackColor = True
        Me.bCheckPassword.Visible = False
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(516, 1)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 51
        Me.Button1.Text = "debug"
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Visible = False
        '
        'BConnect
        '
        Me.BConnect.Location = New System.Drawing.Point(516, 25)
        Me.BConnect.Name = "BConnect"
        Me.BConnect.Size = New System.Drawing.Size(75, 23)
        Me.BConnect.TabIndex = 0
        Me.BConnect.Text = "verbinden"
        Me.BConnect.UseVisualStyleBackColor = True
        '
        'GBZugangsdatenKonfigurationsmodul
        '
        Me.GBZugangsdatenKonfigurationsmodul.BackColor = System.Drawing.Color.LightGray
        Me.GBZugangsdatenKonfigurationsmodul.Controls.Add(Me.TBZugangspasswort)
        Me.GBZugangsdatenKonfigurationsmodul.Controls.Add(Me.TBGerateKlasse)
        Me.GBZugangsdatenKonfigurationsmodul.Controls.Add(Me.LZugriffpasswort)
        Me.GBZugangsdatenKonfigurationsmodul.Controls.Add(Me.ServerID)
        Me.GBZugangsdatenKonfigurationsmodul.Controls.Add(Me.TBZugriffpasswort)
        Me.GBZugangsdatenKonfigurationsmodul.Controls.Add(Me.LGeraeteKlasse)
        Me.GBZugangsdatenKonfigurationsmodul.Controls.Add(Me.LZugangpassword)
        Me.GBZugangsdatenKonfigurationsmodul.Controls.Add(Me.TBGerateHersteller)
        Me.GBZugangsdatenKonfigurationsmodul.Controls.Add(Me.TBServerID)
        Me.GBZugangsdatenKonfigurationsmodul.Controls.Add(Me.LGeraeteHersteller)
        Me.GBZugangsdatenKonfigurationsmodul.Location = New System.Drawing.Point(6, 9)
        Me.GBZugangsdatenKonfigurationsmodul.Name = "GBZugangsdatenKonfigurationsmodul"
        Me.GBZugangsdatenKonfigurationsmodul.Size = New System.Drawing.Size(350, 95)
        Me.GBZugangsdatenKonfigurationsmodul.TabIndex = 10
        Me.GBZugangsdatenKonfigurationsmodul.TabStop = False
        Me.GBZugangsdatenKonfigurationsmodul.Text = "Kommunikationsmodul"
        '
        'TBZugangspasswort
        '
        Me.TBZugangspasswort.Location = New System.Drawing.Point(118, 31)
        Me.TBZugangspasswort.Name = "TBZugangspasswort"
        Me.TBZugangspasswort.Size = New System.Drawing.Size(102, 20)
        Me.TBZugangspasswort.TabIndex = 30
        '
        'TBGerateKlasse
        '
        Me.TBGerateKlasse.ForeColor = System.Drawing.Color.Black
        Me.TBGerateKlasse.Location = New System.Drawing.Point(226, 68)
        Me.TBGerateKlasse.Name = "TBGerateKlasse"
        Me.TBGerateKlasse.ReadOnly = True
        Me.TBGerateKlasse.Size = New System.Drawing.Size(114, 20)
        Me.TBGerateKlasse.TabIndex = 11
        '
        'LZugriffpasswort
        '
        Me.LZugriffpasswort.AutoSize = True
        Me.LZugriffpasswort.Location = New System.Drawing.Point(118, 52)
        Me.LZugriffpasswort.Name = "LZugriffpasswort"
        Me.LZugriffpasswort.Size = New System.Drawing.Size(87, 13)
        Me.LZugriffpasswort.TabIndex = 21
        Me.LZugriffpasswort.Text = "Zugriffspasswort:"
        '
        'ServerID
        '
        Me.ServerID.AutoSize = True
        Me.ServerID.Location = New System.Drawing.Point(3, 14)
        Me.ServerID.Name = "ServerID"
        Me.ServerID.Size = New System.Drawing.Size(55, 13)
        Me.ServerID.TabIndex = 12
        Me.ServerID.Text = "Server-ID:"
        '
        'TBZugriffpasswort
        '
        Me.TBZugriffpasswort.Location = New System.Drawing.Point(118, 68)
        Me.TBZugriffpasswort.Name = "TBZugriffpasswort"
        Me.TBZugriffpasswort.Size = New System.Drawing.Size(102, 20)
        Me.TBZugriffpasswort.TabIndex = 40
        '
        'LGeraeteKlasse
        '
        Me.LGeraeteKlasse.AutoSize = True
        Me.LGeraeteKlasse.Location = New System.Drawing.Point(226, 52)
        Me.LGeraeteKlasse.Name = "LGeraeteKlasse"
        Me.LGeraeteKlasse.Size = New System.Drawing.Size(72, 13)
        Me.LGeraeteKlasse.TabIndex = 10
        Me.LGeraeteKlasse.Text = "Geräteklasse:"
        '
        'LZugangpassword
        '
        Me.LZugangpassword.AutoSize = True
        Me.LZugangpassword.Location = New System.Drawing.Point(118, 14)
        Me.LZugangpassword.Name = "LZugangpassword"
        Me.LZugangpassword.Size = New System.Drawing.Size(94, 13)
        Me.LZugangpassword.TabIndex = 17
        Me.LZugangpassword.Text = "Zugangspasswort:"
        '
        'TBGerateHersteller
        '
        Me.TBGerateHersteller.BackColor = System.Drawing.SystemColors.Control
        Me.TBGerateHersteller.ForeColor = System.Drawing.Color.Black
        Me.TBGerateHersteller.Location = New System.Drawing.Point(226, 31)
        Me.TBGerateHersteller.Name = "TBGerateHersteller"
        Me.TBGerateHersteller.ReadOnly = True
        Me.TBGerateHersteller.Size = New System.Drawing.Size(114, 20)
        Me.TBGerateHersteller.TabIndex = 13
        '
        'TBServerID
        '
        Me.TBServerID.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TBServerID.Location = New System.Drawing.Point(6, 31)
        Me.TBServerID.MaxLength = 12
        Me.TBServerID.Name = "TBServerID"
        Me.TBServerID.Size = New System.Drawing.Size(106, 20)
        Me.TBServerID.TabIndex = 20
        Me.TBServerID.Tag = "0"
        Me.TBServerID.Text = "000000000000"
        '
        'LGeraeteHersteller
        '
        Me.LGeraeteHersteller.AutoSize = True
        Me.LGeraeteHersteller.Location = New System.Drawing.Point(226, 15)
        Me.LGeraeteHersteller.Name = "LGeraeteHersteller"
        Me.LGeraeteHersteller.Size = New System.Drawing.Size(89, 13)
        Me.LGeraeteHersteller.TabIndex = 12
        Me.LGeraeteHersteller.Text = "Geräte Hersteller:"
        '
        'GBLokaleWan
        '
        Me.GBLokaleWan.Controls.Add(Me.TBVirtuelleTel)
        Me.GBLokaleWan.Controls.Add(Me.RBWAN)
        Me.GBLokaleWan.Controls.Add(Me.RBLokal)
        Me.GBLokaleWan.Location = New System.Drawing.Point(364, 9)
        Me.GBLokaleWan.Name = "GBLokaleWan"
        Me.GBLokaleWan.Size = New System.Drawing.Size(145, 95)
        Me.GBLokaleWan.TabIndex = 50
        Me.GBLokaleWan.TabStop = False
        Me.GBLokaleWan.Text = "Bedienung"
        '
        'TBVirtuelleTel
        '
        Me.TBVirtuelleTel.Location = New System.Drawing.Point(24, 66)
        Me.TBVirtuelleTel.Name = "TBVirtuelleTel"
        Me.TBVirtuelleTel.Size = New System.Drawing.Size(112, 20)
        Me.TBVirtuelleTel.TabIndex = 80
        '
        'RBWAN
        '
        Me.RBWAN.AutoSize = True
        Me.RBWAN.Location = New System.Drawing.Point(8, 43)
        Me.RBWAN.Name = "RBWAN"
        Me.RBWAN.Size = New System.Drawing.Size(79, 17)
        Me.RBWAN.TabIndex = 70
        Me.RBWAN.Text = "Rufnummer"
        Me.RBWAN.UseVisualStyleBackColor = True
        '
        'RBLokal
        '
        Me.RBLokal.AutoSize = True
        Me.RBLokal.Checked = True
        Me.RBLokal.Location = New System.Drawing.Point(8, 19)
        Me.RBLokal.Name = "RBLokal"
        Me.RBLokal.Size = New System.Drawing.Size(111, 17)
        Me.RBLokal.TabIndex = 60
        Me.RBLokal.TabStop = True
        Me.RBLokal.Text = "Lokale Bedienung"
        Me.RBLokal.UseVisualStyleBackColor = True
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(112, Byte), Integer))
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(0, 110)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(615, 11)
        Me.FlowLayoutPanel1.TabIndex = 22
        '
        'PAutoLastgang
        '
        Me.PAutoLastgang.Controls.Add(Me.CBPushVorgangAktiv)
        Me.PAutoLastgang.Controls.Add(Me.LPushVorgang)
        Me.PAutoLastgang.Controls.Add(Me.CBPushVorgang)
        Me.PAutoLastgang.Controls.Add(Me.GBPushVorgang)
        Me.PAutoLastgang.Location = New System.Drawing.Point(12, 6)
        Me.PAutoLastgang.Name = "PAutoLastgang"
        Me.PAutoLastgang.Size = New System.Drawing.Size(89, 55)
        Me.PAutoLastgang.TabIndex = 7
        '
        'CBPushVorgangAktiv
        '
        Me.CBPushVorgangAktiv.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBPushVorgangAktiv.FormattingEnabled = True
        Me.CBPushVorgangAktiv.Items.AddRange(New Object() {"Deaktiviert", "Aktiviert"})
        Me.CBPushVorgangAktiv.Location = New System.Drawing.Point(152, 23)
        Me.CBPushVorgangAktiv.Name = "CBPushVorgangAktiv"
        Me.CBPushVorgangAktiv.Size = New System.Drawing.Size(87, 21)
        Me.CBPushVorgangAktiv.TabIndex = 1
        '
        'LPushVorgang
        '
        Me.LPushVorgang.AutoSize = True
        Me.LPushVorgang.Location = New System.Drawing.Point(2, 7)
        Me.LPushVorgang.Name = "LPushVorgang"
        Me.LPushVorgang.Size = New System.Drawing.Size(77, 13)
        Me.LPushVorgang.TabIndex = 55
        Me.LPushVorgang.Text = "Push-Vorgang:"
        '
        'CBPushVorgang
        '
        Me.CBPushVorgang.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBPushVorgang.FormattingEnabled = True
        Me.CBPushVorgang.Items.AddRange(New Object() {"Push-Vorgang 1", "Push-Vorgang 2", "Push-Vorgang 3", "Push-Vorgang 4", "Push-Vorgang 5", "Push-Vorgang 6", "Push-Vorgang 7", "Push-Vorgang 8", "Push-Vorgang 9", "Push-Vorgang 10", "Push-Vorgang 11", "Push-Vorgang 12", "Push-Vorgang 13", "Push-Vorgang 14", "Push-Vorgang 15", "Push-Vorgang 16", "Push-Vorgang 17", "Push-Vorgang 18", "Push-Vorgang 19", "Push-Vorgang 20", "Push-Vorgang 21", "Push-Vorgang 22", "Push-Vorgang 23", "Push-Vorgang 24", "Push-Vorgang 25", "Push-Vorgang 26", "Push-Vorgang 27", "Push-Vorgang 28", "Push-Vorgang 29", "Push-Vorgang 30", "Push-Vorgang 31", "Push-Vorgang 32"})
        Me.CBPushVorgang.Location = New System.Drawing.Point(5, 23)
        Me.CBPushVorgang.Name = "CBPushVorgang"
        Me.CBPushVorgang.Size = New System.Drawing.Size(111, 21)
        Me.CBPushVorgang.TabIndex = 0
        '
        'GBPushVorgang
        '
        Me.GBPushVorgang.Controls.Add(Me.GBAdressiertesProfil)
        Me.GBPushVorgang.Controls.Add(Me.TBZielPushVorgang)
        Me.GBPushVorgang.Controls.Add(Me.NUDPushVerzoergerung)
        Me.GBPushVorgang.Controls.Add(Me.NUDPushIntervall)
        Me.GBPushVorgang.Controls.Add(Me.CBDienstPushVorgang)
        Me.GBPushVorgang.Controls.Add(Me.LPushIntervall)
        Me.GBPushVorgang.Controls.Add(Me.CBQuellePushVorgang)
        Me.GBPushVorgang.Controls.Add(Me.LPushVerzogerung)
        Me.GBPushVorgang.Controls.Add(Me.LQuellePushVorgang)
        Me.GBPushVorgang.Controls.Add(Me.LDienstPushVorgang)
        Me.GBPushVorgang.Controls.Add(Me.LZielPushVorgang)
        Me.GBPushVorgang.Location = New System.Drawing.Point(3, 58)
        Me.GBPushVorgang.Name = "GBPushVorgang"
        Me.GBPushVorgang.Size = New System.Drawing.Size(572, 296)
        Me.GBPushVorgang.TabIndex = 53
        Me.GBPushVorgang.TabStop = False
        Me.GBPushVorgang.Text = "Eigenschaften"
        '
        'GBAdressiertesProfil
        '
        Me.GBAdressiertesProfil.Controls.Add(Me.CBServerIDAdressiertesProfil)
        Me.GBAdressiertesProfil.Controls.Add(Me.BCompleteProfile)
        Me.GBAdressiertesProfil.Controls.Add(Me.CBMessgroesse8)
        Me.GBAdressiertesProfil.Controls.Add(Me.LMessgroesse8)
        Me.GBAdressiertesProfil.Controls.Add(Me.CBMessgroesse7)
        Me.GBAdressiertesProfil.Controls.Add(Me.LMessgroesse7)
        Me.GBAdressiertesProfil.Controls.Add(Me.CBMessgroesse6)
        Me.GBAdressiertesProfil.Controls.Add(Me.LMessgroesse6)
        Me.GBAdressiertesProfil.Controls.Add(Me.LServerIDAdressierteProfile)
        Me.GBAdressiertesProfil.Controls.Add(Me.CBMessgroesse5)
        Me.GBAdressiertesProfil.Controls.Add(Me.CBMessgroesse4)
        Me.GBAdressiertesProfil.Controls.Add(Me.LMessgroesse5)
        Me.GBAdressiertesProfil.Controls.Add(Me.CBMessgroesse3)
        Me.GBAdressiertesProfil.Controls.Add(Me.LMessgroesse4)
        Me.GBAdressiertesProfil.Controls.Add(Me.CBMessgroesse2)
        Me.GBAdressiertesProfil.Controls.Add(Me.LMessgroesse3)
        Me.GBAdressiertesProfil.Controls.Add(Me.LMessgroesse2)
        Me.GBAdressiertesProfil.Controls.Add(Me.CBMessgroesse1)
        Me.GBAdressiertesProfil.Controls.Add(Me.LMessgroesse1)
        Me.GBAdressiertesProfil.Location = New System.Drawing.Point(146, 18)
        Me.GBAdressiertesProfil.Name = "GBAdressiertesProfil"
        Call InitializeComponentPart2()
        Call InitializeComponentPart3()
        Call InitializeComponentPart4()
        Call InitializeComponentPart5()
        Call InitializeComponentPart6()
    End Sub
End Class
