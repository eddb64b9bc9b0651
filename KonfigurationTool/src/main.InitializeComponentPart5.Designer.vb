Partial Class main
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(main))
        '
        'LMaxGSMPSTNVerbindung
        '
        Me.LMaxGSMPSTNVerbindung.Size = New System.Drawing.Size(148, 13)
        Me.LMaxGSMPSTNVerbindung.TabIndex = 46
        Me.LMaxGSMPSTNVerbindung.Text = "Max. Verbindungsdauer (sec):"
        '
        'NUDAnzahlKlingeltoenePSTN
        '
        Me.NUDAnzahlKlingeltoenePSTN.Location = New System.Drawing.Point(12, 41)
        Me.NUDAnzahlKlingeltoenePSTN.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.NUDAnzahlKlingeltoenePSTN.Name = "NUDAnzahlKlingeltoenePSTN"
        Me.NUDAnzahlKlingeltoenePSTN.Size = New System.Drawing.Size(51, 20)
        Me.NUDAnzahlKlingeltoenePSTN.TabIndex = 0
        '
        'AnzahlKlingeltonePSTN
        '
        Me.AnzahlKlingeltonePSTN.AutoSize = True
        Me.AnzahlKlingeltonePSTN.Location = New System.Drawing.Point(9, 24)
        Me.AnzahlKlingeltonePSTN.Name = "AnzahlKlingeltonePSTN"
        Me.AnzahlKlingeltonePSTN.Size = New System.Drawing.Size(134, 13)
        Me.AnzahlKlingeltonePSTN.TabIndex = 39
        Me.AnzahlKlingeltonePSTN.Text = "Rufannahme (Rufzeichen):"
        '
        'TypeWANAdapterLAN
        '
        Me.TypeWANAdapterLAN.AutoSize = True
        Me.TypeWANAdapterLAN.Location = New System.Drawing.Point(-91, -37)
        Me.TypeWANAdapterLAN.Name = "TypeWANAdapterLAN"
        Me.TypeWANAdapterLAN.Size = New System.Drawing.Size(224, 13)
        Me.TypeWANAdapterLAN.TabIndex = 49
        Me.TypeWANAdapterLAN.Text = "Typ des verwendenten WAN-Adapter (ASCII):"
        '
        'TBTypeWANAdapterLAN
        '
        Me.TBTypeWANAdapterLAN.Location = New System.Drawing.Point(-88, -21)
        Me.TBTypeWANAdapterLAN.Name = "TBTypeWANAdapterLAN"
        Me.TBTypeWANAdapterLAN.ReadOnly = True
        Me.TBTypeWANAdapterLAN.Size = New System.Drawing.Size(208, 20)
        Me.TBTypeWANAdapterLAN.TabIndex = 50
        '
        'PLAN
        '
        Me.PLAN.Controls.Add(Me.GBAktuelleWerteLAN)
        Me.PLAN.Controls.Add(Me.GBWeitereFunktionen)
        Me.PLAN.Controls.Add(Me.GBDSLVerbindung)
        Me.PLAN.Controls.Add(Me.GBLANVerbindung)
        Me.PLAN.Location = New System.Drawing.Point(12, 67)
        Me.PLAN.Name = "PLAN"
        Me.PLAN.Size = New System.Drawing.Size(89, 55)
        Me.PLAN.TabIndex = 5
        '
        'GBAktuelleWerteLAN
        '
        Me.GBAktuelleWerteLAN.Controls.Add(Me.LIPAdresseWANTest)
        Me.GBAktuelleWerteLAN.Controls.Add(Me.IPTBDefaultGatewayzWAN)
        Me.GBAktuelleWerteLAN.Controls.Add(Me.PrimaererDNS)
        Me.GBAktuelleWerteLAN.Controls.Add(Me.IPTBEigeneSubnetmaskezWAN)
        Me.GBAktuelleWerteLAN.Controls.Add(Me.SecundarerDNS)
        Me.GBAktuelleWerteLAN.Controls.Add(Me.LDefaultGatewayIPWAN)
        Me.GBAktuelleWerteLAN.Controls.Add(Me.TertiarerDNS)
        Me.GBAktuelleWerteLAN.Controls.Add(Me.LEigeneSubnetzmaskeWAN)
        Me.GBAktuelleWerteLAN.Controls.Add(Me.IPTBPrimarerDNSzWAN)
        Me.GBAktuelleWerteLAN.Controls.Add(Me.IPTBEigeneIPAdresseWAN)
        Me.GBAktuelleWerteLAN.Controls.Add(Me.IPTBSecundarerDNSzWAN)
        Me.GBAktuelleWerteLAN.Controls.Add(Me.IPTBTertiarerDNSzWAN)
        Me.GBAktuelleWerteLAN.Location = New System.Drawing.Point(341, 15)
        Me.GBAktuelleWerteLAN.Name = "GBAktuelleWerteLAN"
        Me.GBAktuelleWerteLAN.Size = New System.Drawing.Size(200, 282)
        Me.GBAktuelleWerteLAN.TabIndex = 92
        Me.GBAktuelleWerteLAN.TabStop = False
        Me.GBAktuelleWerteLAN.Text = "Aktuelle Werte"
        '
        'LIPAdresseWANTest
        '
        Me.LIPAdresseWANTest.AutoSize = True
        Me.LIPAdresseWANTest.Location = New System.Drawing.Point(6, 17)
        Me.LIPAdresseWANTest.Name = "LIPAdresseWANTest"
        Me.LIPAdresseWANTest.Size = New System.Drawing.Size(148, 13)
        Me.LIPAdresseWANTest.TabIndex = 97
        Me.LIPAdresseWANTest.Text = "Eigene IP-Adresse zum WAN:"
        '
        'PrimaererDNS
        '
        Me.PrimaererDNS.AutoSize = True
        Me.PrimaererDNS.Location = New System.Drawing.Point(6, 151)
        Me.PrimaererDNS.Name = "PrimaererDNS"
        Me.PrimaererDNS.Size = New System.Drawing.Size(74, 13)
        Me.PrimaererDNS.TabIndex = 76
        Me.PrimaererDNS.Text = "Primärer DNS:"
        '
        'SecundarerDNS
        '
        Me.SecundarerDNS.AutoSize = True
        Me.SecundarerDNS.Location = New System.Drawing.Point(5, 191)
        Me.SecundarerDNS.Name = "SecundarerDNS"
        Me.SecundarerDNS.Size = New System.Drawing.Size(91, 13)
        Me.SecundarerDNS.TabIndex = 77
        Me.SecundarerDNS.Text = "Sekundärer DNS:"
        '
        'LDefaultGatewayIPWAN
        '
        Me.LDefaultGatewayIPWAN.AutoSize = True
        Me.LDefaultGatewayIPWAN.Location = New System.Drawing.Point(5, 96)
        Me.LDefaultGatewayIPWAN.Name = "LDefaultGatewayIPWAN"
        Me.LDefaultGatewayIPWAN.Size = New System.Drawing.Size(116, 13)
        Me.LDefaultGatewayIPWAN.TabIndex = 94
        Me.LDefaultGatewayIPWAN.Text = "Gateway IP zum WAN:"
        '
        'TertiarerDNS
        '
        Me.TertiarerDNS.AutoSize = True
        Me.TertiarerDNS.Location = New System.Drawing.Point(6, 230)
        Me.TertiarerDNS.Name = "TertiarerDNS"
        Me.TertiarerDNS.Size = New System.Drawing.Size(75, 13)
        Me.TertiarerDNS.TabIndex = 78
        Me.TertiarerDNS.Text = "Tertiärer DNS:"
        '
        'LEigeneSubnetzmaskeWAN
        '
        Me.LEigeneSubnetzmaskeWAN.AutoSize = True
        Me.LEigeneSubnetzmaskeWAN.Location = New System.Drawing.Point(5, 56)
        Me.LEigeneSubnetzmaskeWAN.Name = "LEigeneSubnetzmaskeWAN"
        Me.LEigeneSubnetzmaskeWAN.Size = New System.Drawing.Size(131, 13)
        Me.LEigeneSubnetzmaskeWAN.TabIndex = 93
        Me.LEigeneSubnetzmaskeWAN.Text = "Subnetzmaske zum WAN:"
        '
        'GBWeitereFunktionen
        '
        Me.GBWeitereFunktionen.Controls.Add(Me.CBDHCPEinAusschalten)
        Me.GBWeitereFunktionen.Controls.Add(Me.CBICMPBeanworten)
        Me.GBWeitereFunktionen.Controls.Add(Me.TBRechnername)
        Me.GBWeitereFunktionen.Controls.Add(Me.Rechnername)
        Me.GBWeitereFunktionen.Location = New System.Drawing.Point(179, 187)
        Me.GBWeitereFunktionen.Name = "GBWeitereFunktionen"
        Me.GBWeitereFunktionen.Size = New System.Drawing.Size(153, 110)
        Me.GBWeitereFunktionen.TabIndex = 91
        Me.GBWeitereFunktionen.TabStop = False
        Me.GBWeitereFunktionen.Text = "Weitere Funktionen"
        '
        'CBDHCPEinAusschalten
        '
        Me.CBDHCPEinAusschalten.AutoSize = True
        Me.CBDHCPEinAusschalten.Location = New System.Drawing.Point(10, 61)
        Me.CBDHCPEinAusschalten.Name = "CBDHCPEinAusschalten"
        Me.CBDHCPEinAusschalten.Size = New System.Drawing.Size(56, 17)
        Me.CBDHCPEinAusschalten.TabIndex = 12
        Me.CBDHCPEinAusschalten.Tag = "12"
        Me.CBDHCPEinAusschalten.Text = "DHCP"
        Me.CBDHCPEinAusschalten.UseVisualStyleBackColor = True
        '
        'CBICMPBeanworten
        '
        Me.CBICMPBeanworten.AutoSize = True
        Me.CBICMPBeanworten.Location = New System.Drawing.Point(10, 84)
        Me.CBICMPBeanworten.Name = "CBICMPBeanworten"
        Me.CBICMPBeanworten.Size = New System.Drawing.Size(52, 17)
        Me.CBICMPBeanworten.TabIndex = 13
        Me.CBICMPBeanworten.Tag = "13"
        Me.CBICMPBeanworten.Text = "ICMP"
        Me.CBICMPBeanworten.UseVisualStyleBackColor = True
        '
        'TBRechnername
        '
        Me.TBRechnername.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TBRechnername.Location = New System.Drawing.Point(9, 36)
        Me.TBRechnername.Name = "TBRechnername"
        Me.TBRechnername.Size = New System.Drawing.Size(131, 20)
        Me.TBRechnername.TabIndex = 1
        Me.TBRechnername.Tag = "11"
        '
        'Rechnername
        '
        Me.Rechnername.AutoSize = True
        Me.Rechnername.Location = New System.Drawing.Point(6, 19)
        Me.Rechnername.Name = "Rechnername"
        Me.Rechnername.Size = New System.Drawing.Size(77, 13)
        Me.Rechnername.TabIndex = 40
        Me.Rechnername.Text = "Rechnername:"
        '
        'GBDSLVerbindung
        '
        Me.GBDSLVerbindung.Controls.Add(Me.CBPPPoESchalter)
        Me.GBDSLVerbindung.Controls.Add(Me.PPPoEModus)
        Me.GBDSLVerbindung.Controls.Add(Me.NUDPPPoEModus)
        Me.GBDSLVerbindung.Controls.Add(Me.PPPoEPasswort)
        Me.GBDSLVerbindung.Controls.Add(Me.PPPoEUsername)
        Me.GBDSLVerbindung.Controls.Add(Me.TBPPPoEUsername)
        Me.GBDSLVerbindung.Controls.Add(Me.TBPPPoEPasswort)
        Me.GBDSLVerbindung.Location = New System.Drawing.Point(179, 15)
        Me.GBDSLVerbindung.Name = "GBDSLVerbindung"
        Me.GBDSLVerbindung.Size = New System.Drawing.Size(153, 166)
        Me.GBDSLVerbindung.TabIndex = 90
        Me.GBDSLVerbindung.TabStop = False
        Me.GBDSLVerbindung.Text = "DSL-Verbindung"
        '
        'CBPPPoESchalter
        '
        Me.CBPPPoESchalter.AutoSize = True
        Me.CBPPPoESchalter.Location = New System.Drawing.Point(9, 16)
        Me.CBPPPoESchalter.Name = "CBPPPoESchalter"
        Me.CBPPPoESchalter.Size = New System.Drawing.Size(83, 17)
        Me.CBPPPoESchalter.TabIndex = 7
        Me.CBPPPoESchalter.Tag = "7"
        Me.CBPPPoESchalter.Text = "DSL-Betrieb"
        Me.CBPPPoESchalter.UseVisualStyleBackColor = True
        '
        'PPPoEModus
        '
        Me.PPPoEModus.AutoSize = True
        Me.PPPoEModus.Location = New System.Drawing.Point(6, 36)
        Me.PPPoEModus.Name = "PPPoEModus"
        Me.PPPoEModus.Size = New System.Drawing.Size(69, 13)
        Me.PPPoEModus.TabIndex = 43
        Me.PPPoEModus.Text = "DSL-Modus: "
        '
        'NUDPPPoEModus
        '
        Me.NUDPPPoEModus.Location = New System.Drawing.Point(9, 52)
        Me.NUDPPPoEModus.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NUDPPPoEModus.Name = "NUDPPPoEModus"
        Me.NUDPPPoEModus.Size = New System.Drawing.Size(51, 20)
        Me.NUDPPPoEModus.TabIndex = 8
        Me.NUDPPPoEModus.Tag = "8"
        '
        'PPPoEPasswort
        '
        Me.PPPoEPasswort.AutoSize = True
        Me.PPPoEPasswort.Location = New System.Drawing.Point(7, 120)
        Me.PPPoEPasswort.Name = "PPPoEPasswort"
        Me.PPPoEPasswort.Size = New System.Drawing.Size(90, 13)
        Me.PPPoEPasswort.TabIndex = 47
        Me.PPPoEPasswort.Text = "PPPoE-Passwort:"
        '
        'PPPoEUsername
        '
        Me.PPPoEUsername.AutoSize = True
        Me.PPPoEUsername.Location = New System.Drawing.Point(6, 80)
        Me.PPPoEUsername.Name = "PPPoEUsername"
        Me.PPPoEUsername.Size = New System.Drawing.Size(115, 13)
        Me.PPPoEUsername.TabIndex = 45
        Me.PPPoEUsername.Text = "PPPoE-Benutzername:"
        '
        'TBPPPoEUsername
        '
        Me.TBPPPoEUsername.Location = New System.Drawing.Point(10, 97)
        Me.TBPPPoEUsername.Name = "TBPPPoEUsername"
        Me.TBPPPoEUsername.Size = New System.Drawing.Size(131, 20)
        Me.TBPPPoEUsername.TabIndex = 9
        Me.TBPPPoEUsername.Tag = "9"
        '
        'TBPPPoEPasswort
        '
        Me.TBPPPoEPasswort.Location = New System.Drawing.Point(10, 137)
        Me.TBPPPoEPasswort.Name = "TBPPPoEPasswort"
        Me.TBPPPoEPasswort.Size = New System.Drawing.Size(131, 20)
        Me.TBPPPoEPasswort.TabIndex = 10
        Me.TBPPPoEPasswort.Tag = "10"
        '
        'GBLANVerbindung
        '
        Me.GBLANVerbindung.Controls.Add(Me.IPTBKonfigurierteIPAdresseZumWAN)
        Me.GBLANVerbindung.Controls.Add(Me.IPTBKonfigurierteGatewayzWAN)
        Me.GBLANVerbindung.Controls.Add(Me.IPTBKonfigurierteSubnetmaskezWAN)
        Me.GBLANVerbindung.Controls.Add(Me.LKonfigurierteIPAdresseZumWAN)
        Me.GBLANVerbindung.Controls.Add(Me.LKonfigurierteGatewayIPWAN)
        Me.GBLANVerbindung.Controls.Add(Me.LKonfigurierteSubnetzmaskeWAN)
        Me.GBLANVerbindung.Controls.Add(Me.LKonfigurierterPrimaererDNS)
        Me.GBLANVerbindung.Controls.Add(Me.LKonfigurierterSecundarerDNS)
        Me.GBLANVerbindung.Controls.Add(Me.IPTBKonfigurierterTertiarerDNSzWAN)
        Me.GBLANVerbindung.Controls.Add(Me.LKonfigurierterTertiaererDNS)
        Me.GBLANVerbindung.Controls.Add(Me.IPTBKonfigurierterSecundarerDNSzWAN)
        Me.GBLANVerbindung.Controls.Add(Me.IPTBKonfigurierterPrimarerDNSzWAN)
        Me.GBLANVerbindung.Location = New System.Drawing.Point(12, 15)
        Me.GBLANVerbindung.Name = "GBLANVerbindung"
        Me.GBLANVerbindung.Size = New System.Drawing.Size(161, 282)
        Me.GBLANVerbindung.TabIndex = 89
        Me.GBLANVerbindung.TabStop = False
        Me.GBLANVerbindung.Text = "LAN-Verbindung"
        '
        'LKonfigurierteIPAdresseZumWAN
        '
        Me.LKonfigurierteIPAdresseZumWAN.AutoSize = True
        Me.LKonfigurierteIPAdresseZumWAN.Location = New System.Drawing.Point(6, 17)
        Me.LKonfigurierteIPAdresseZumWAN.Name = "LKonfigurierteIPAdresseZumWAN"
        Me.LKonfigurierteIPAdresseZumWAN.Size = New System.Drawing.Size(97, 13)
        Me.LKonfigurierteIPAdresseZumWAN.TabIndex = 66
        Me.LKonfigurierteIPAdresseZumWAN.Text = "Eigene IP-Adresse:"
        '
        'LKonfigurierteGatewayIPWAN
        '
        Me.LKonfigurierteGatewayIPWAN.AutoSize = True
        Me.LKonfigurierteGatewayIPWAN.Location = New System.Drawing.Point(6, 96)
        Me.LKonfigurierteGatewayIPWAN.Name = "LKonfigurierteGatewayIPWAN"
        Me.LKonfigurierteGatewayIPWAN.Size = New System.Drawing.Size(93, 13)
        Me.LKonfigurierteGatewayIPWAN.TabIndex = 89
        Me.LKonfigurierteGatewayIPWAN.Text = "Aktuelle Gateway:"
        '
        'LKonfigurierteSubnetzmaskeWAN
        '
        Me.LKonfigurierteSubnetzmaskeWAN.AutoSize = True
        Me.LKonfigurierteSubnetzmaskeWAN.Location = New System.Drawing.Point(5, 56)
        Me.LKonfigurierteSubnetzmaskeWAN.Name = "LKonfigurierteSubnetzmaskeWAN"
        Me.LKonfigurierteSubnetzmaskeWAN.Size = New System.Drawing.Size(121, 13)
        Me.LKonfigurierteSubnetzmaskeWAN.TabIndex = 88
        Me.LKonfigurierteSubnetzmaskeWAN.Text = "Aktuelle Subnetzmaske:"
        '
        'LKonfigurierterPrimaererDNS
        '
        Me.LKonfigurierterPrimaererDNS.AutoSize = True
        Me.LKonfigurierterPrimaererDNS.Location = New System.Drawing.Point(6, 151)
        Me.LKonfigurierterPrimaererDNS.Name = "LKonfigurierterPrimaererDNS"
        Me.LKonfigurierterPrimaererDNS.Size = New System.Drawing.Size(74, 13)
        Me.LKonfigurierterPrimaererDNS.TabIndex = 82
        Me.LKonfigurierterPrimaererDNS.Text = "Primärer DNS:"
        '
        'LKonfigurierterSecundarerDNS
        '
        Me.LKonfigurierterSecundarerDNS.AutoSize = True
        Me.LKonfigurierterSecundarerDNS.Location = New System.Drawing.Point(5, 191)
        Me.LKonfigurierterSecundarerDNS.Name = "LKonfigurierterSecundarerDNS"
        Me.LKonfigurierterSecundarerDNS.Size = New System.Drawing.Size(91, 13)
        Me.LKonfigurierterSecundarerDNS.TabIndex = 83
        Me.LKonfigurierterSecundarerDNS.Text = "Sekundärer DNS:"
        '
        'LKonfigurierterTertiaererDNS
        '
        Me.LKonfigurierterTertiaererDNS.AutoSize = True
        Me.LKonfigurierterTertiaererDNS.Location = New System.Drawing.Point(6, 230)
        Me.LKonfigurierterTertiaererDNS.Name = "LKonfigurierterTertiaererDNS"
        Me.LKonfigurierterTertiaererDNS.Size = New System.Drawing.Size(75, 13)
        Me.LKonfigurierterTertiaererDNS.TabIndex = 84
        Me.LKonfigurierterTertiaererDNS.Text = "Tertiärer DNS:"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DateiToolStripMenuItem, Me.AktionToolStripMenuItem, Me.TeilnehmerToolStripMenuItem, Me.EinstellungToolStripMenuItem, Me.ToolStripMenuItem1})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(748, 24)
        Me.MenuStrip1.TabIndex = 2
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'DateiToolStripMenuItem
        '
        Me.DateiToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EinstellungSpeichernToolStripMenuItem, Me.EinstellungLadenToolStripMenuItem, Me.SchliessenToolStripMenuItem})
        Me.DateiToolStripMenuItem.Name = "DateiToolStripMenuItem"
        Me.DateiToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.DateiToolStripMenuItem.Text = "Datei"
        '
        'EinstellungSpeichernToolStripMenuItem
        '
        Me.EinstellungSpeichernToolStripMenuItem.Name = "EinstellungSpeichernToolStripMenuItem"
        Me.EinstellungSpeichernToolStripMenuItem.Size = New System.Drawing.Size(197, 22)
        Me.EinstellungSpeichernToolStripMenuItem.Text = "Einstellung speichern..."
        '
        'EinstellungLadenToolStripMenuItem
        '
        Me.EinstellungLadenToolStripMenuItem.Name = "EinstellungLadenToolStripMenuItem"
        Me.EinstellungLadenToolStripMenuItem.Size = New System.Drawing.Size(197, 22)
        Me.EinstellungLadenToolStripMenuItem.Text = "Einstellung laden..."
        '
        'SchliessenToolStripMenuItem
        '
        Me.SchliessenToolStripMenuItem.Name = "SchliessenToolStripMenuItem"
        Me.SchliessenToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.F4), System.Windows.Forms.Keys)
        Me.SchliessenToolStripMenuItem.Size = New System.Drawing.Size(197, 22)
        Me.SchliessenToolStripMenuItem.Text = "Schließen"
        '
        'AktionToolStripMenuItem
        '
        Me.AktionToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AnsichtAktualisierenToolStripMenuItem, Me.VerbindungToolStripMenuItem, Me.SyncrhrontokenSendenToolStripMenuItem, Me.StatuswortZuruecksetzenToolStripMenuItem, Me.FirmwareVerwaltenToolStripMenuItem, Me.BetriebslogbuchVerwaltenToolStripMenuItem, Me.HerstellerLogAuslesenToolStripMenuItem, Me.ResetToolStripMenuItem})
        Me.AktionToolStripMenuItem.Name = "AktionToolStripMenuItem"
        Me.AktionToolStripMenuItem.Size = New System.Drawing.Size(123, 20)
        Me.AktionToolStripMenuItem.Text = "Kommunikationsmodul"
        '
        'AnsichtAktualisierenToolStripMenuItem
        '
        Me.AnsichtAktualisierenToolStripMenuItem.Name = "AnsichtAktualisierenToolStripMenuItem"
        Me.AnsichtAktualisierenToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F5
        Me.AnsichtAktualisierenToolStripMenuItem.Size = New System.Drawing.Size(226, 22)
        Me.AnsichtAktualisierenToolStripMenuItem.Text = "Ansicht aktualisieren"
        '
        'VerbindungToolStripMenuItem
        '
        Me.VerbindungToolStripMenuItem.Name = "VerbindungToolStripMenuItem"
        Me.VerbindungToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.L), System.Windows.Forms.Keys)
        Me.VerbindungToolStripMenuItem.Size = New System.Drawing.Size(226, 22)
        Me.VerbindungToolStripMenuItem.Text = "Verbindung herstellen"
        '
        'SyncrhrontokenSendenToolStripMenuItem
        '
        Me.SyncrhrontokenSendenToolStripMenuItem.Name = "SyncrhrontokenSendenToolStripMenuItem"
        Me.SyncrhrontokenSendenToolStripMenuItem.Size = New System.Drawing.Size(226, 22)
        Me.SyncrhrontokenSendenToolStripMenuItem.Text = "Synchron-Token senden"
        '
        'StatuswortZuruecksetzenToolStripMenuItem
        '
        Me.StatuswortZuruecksetzenToolStripMenuItem.Name = "StatuswortZuruecksetzenToolStripMenuItem"
        Me.StatuswortZuruecksetzenToolStripMenuItem.Size = New System.Drawing.Size(226, 22)
        Me.StatuswortZuruecksetzenToolStripMenuItem.Text = "Statuswort zurücksetzen"
        '
        'FirmwareVerwaltenToolStripMenuItem
        '
        Me.FirmwareVerwaltenToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FirmwareInGeraetLadenToolStripMenuItem, Me.ZuletzteGeladeneFirmwareAktivierenToolStripMenuItem, Me.VorletzteGeladenFirmwareAktivierenToolStripMenuItem})
        Me.FirmwareVerwaltenToolStripMenuItem.Name = "FirmwareVerwaltenToolStripMenuItem"
        Me.FirmwareVerwaltenToolStripMenuItem.Size = New System.Drawing.Size(226, 22)
        Me.FirmwareVerwaltenToolStripMenuItem.Text = "Firmware verwalten"
        '
        'FirmwareInGeraetLadenToolStripMenuItem
        '
        Me.FirmwareInGeraetLadenToolStripMenuItem.Name = "FirmwareInGeraetLadenToolStripMenuItem"
        Me.FirmwareInGeraetLadenToolStripMenuItem.Size = New System.Drawing.Size(272, 22)
        Me.FirmwareInGeraetLadenToolStripMenuItem.Text = "Firmware in Gerät laden"
        '
        'ZuletzteGeladeneFirmwareAktivierenToolStripMenuItem
        '
        Me.ZuletzteGeladeneFirmwareAktivierenToolStripMenuItem.Name = "ZuletzteGeladeneFirmwareAktivierenToolStripMenuItem"
        Me.ZuletzteGeladeneFirmwareAktivierenToolStripMenuItem.Size = New System.Drawing.Size(272, 22)
        Me.ZuletzteGeladeneFirmwareAktivierenToolStripMenuItem.Text = "Zuletzt geladene Firmware aktivieren"
        '
        'VorletzteGeladenFirmwareAktivierenToolStripMenuItem
        '
        Me.VorletzteGeladenFirmwareAktivierenToolStripMenuItem.Name = "VorletzteGeladenFirmwareAktivierenToolStripMenuItem"
        Me.VorletzteGeladenFirmwareAktivierenToolStripMenuItem.Size = New System.Drawing.Size(272, 22)
        Me.VorletzteGeladenFirmwareAktivierenToolStripMenuItem.Text = "Vorletzte geladene Firmware aktivieren"
        '
        'BetriebslogbuchVerwaltenToolStripMenuItem
        '
        Me.BetriebslogbuchVerwaltenToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BetriebslogbuchLadenToolStripMenuItem, Me.BetriebslogbuchLoeschenToolStripMenuItem})
        Me.BetriebslogbuchVerwaltenToolStripMenuItem.Name = "BetriebslogbuchVerwaltenToolStripMenuItem"
        Me.BetriebslogbuchVerwaltenToolStripMenuItem.Size = New System.Drawing.Size(226, 22)
        Me.BetriebslogbuchVerwaltenToolStripMenuItem.Text = "Betriebslogbuch verwalten"
        '
        'BetriebslogbuchLadenToolStripMenuItem
        '
        Me.BetriebslogbuchLadenToolStripMenuItem.Name = "BetriebslogbuchLadenToolStripMenuItem"
        Me.BetriebslogbuchLadenToolStripMenuItem.Size = New System.Drawing.Size(206, 22)
        Me.BetriebslogbuchLadenToolStripMenuItem.Text = "Betriebslogbuch auslesen"
        '
        'BetriebslogbuchLoeschenToolStripMenuItem
        '
        Me.BetriebslogbuchLoeschenToolStripMenuItem.Name = "BetriebslogbuchLoeschenToolStripMenuItem"
        Me.BetriebslogbuchLoeschenToolStripMenuItem.Size = New System.Drawing.Size(206, 22)
        Me.BetriebslogbuchLoeschenToolStripMenuItem.Text = "Betriebslogbuch löschen"
        '
        'HerstellerLogAuslesenToolStripMenuItem
        '
        Me.HerstellerLogAuslesenToolStripMenuItem.Name = "HerstellerLogAuslesenToolStripMenuItem"
        Me.HerstellerLogAuslesenToolStripMenuItem.Size = New System.Drawing.Size(226, 22)
        Me.HerstellerLogAuslesenToolStripMenuItem.Text = "Hersteller-Log auslesen"
        '
        'ResetToolStripMenuItem
        '
        Me.ResetToolStripMenuItem.Name = "ResetToolStripMenuItem"
        Me.ResetToolStripMenuItem.Size = New System.Drawing.Size(226, 22)
        Me.ResetToolStripMenuItem.Text = "Neustart auslösen"
        '
        'TeilnehmerToolStripMenuItem
        '
        Me.TeilnehmerToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ZeitbezugToolStripMenuItem, Me.LastgangToolStripMenuItem, Me.LEDEinstellungStripMenuItem, Me.MomentanwerteToolStripMenuItem, Me.IWKonfigurationToolStripMenuItem, Me.TeilnehmerTabelleExportierenToolStripMenuItem, Me.FirmwareVerwaltenToolStripMenuItem1, Me.LogbuchAuslesenToolStripMenuItem1})
        Me.TeilnehmerToolStripMenuItem.Name = "TeilnehmerToolStripMenuItem"
        Me.TeilnehmerToolStripMenuItem.Size = New System.Drawing.Size(71, 20)
        Me.TeilnehmerToolStripMenuItem.Text = "Teilnehmer"
        '
        'ZeitbezugToolStripMenuItem
        '
        Me.ZeitbezugToolStripMenuItem.Name = "ZeitbezugToolStripMenuItem"
        Me.ZeitbezugToolStripMenuItem.Size = New System.Drawing.Size(236, 22)
        Me.ZeitbezugToolStripMenuItem.Text = "Zeitbezug"
        '
        'LastgangToolStripMenuItem
        '
        Me.LastgangToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LastgangAuslesenToolStripMenuItem, Me.LastgangLoeschenToolStripMenuItem})
        Me.LastgangToolStripMenuItem.Name = "LastgangToolStripMenuItem"
        Me.LastgangToolStripMenuItem.Size = New System.Drawing.Size(236, 22)
        Me.LastgangToolStripMenuItem.Text = "Lastgang"
        '
        'LastgangAuslesenToolStripMenuItem
        '
        Me.LastgangAuslesenToolStripMenuItem.Name = "LastgangAuslesenToolStripMenuItem"
        Me.LastgangAuslesenToolStripMenuItem.Size = New System.Drawing.Size(174, 22)
        Me.LastgangAuslesenToolStripMenuItem.Text = "Lastgang auslesen"
        '
        'LastgangLoeschenToolStripMenuItem
        '
        Me.LastgangLoeschenToolStripMenuItem.Name = "LastgangLoeschenToolStripMenuItem"
        Me.LastgangLoeschenToolStripMenuItem.Size = New System.Drawing.Size(174, 22)
        Me.LastgangLoeschenToolStripMenuItem.Text = "Lastgang löschen"
        '
        'LEDEinstellungStripMenuItem
        '
        Me.LEDEinstellungStripMenuItem.Name = "LEDEinstellungStripMenuItem"
        Me.LEDEinstellungStripMenuItem.Size = New System.Drawing.Size(236, 22)
        Me.LEDEinstellungStripMenuItem.Text = "LED Einstellung"
        '
        'MomentanwerteToolStripMenuItem
        '
        Me.MomentanwerteToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MomentanwerteAuslesenToolStripMenuItem, Me.MomentanwerteSpeichernToolStripMenuItem})
        Me.MomentanwerteToolStripMenuItem.Name = "MomentanwerteToolStripMenuItem"
        Me.MomentanwerteToolStripMenuItem.Size = New System.Drawing.Size(236, 22)
        Me.MomentanwerteToolStripMenuItem.Text = "Momentanwerte"
        '
        'MomentanwerteAuslesenToolStripMenuItem
        '
        Me.MomentanwerteAuslesenToolStripMenuItem.Name = "MomentanwerteAuslesenToolStripMenuItem"
        Me.MomentanwerteAuslesenToolStripMenuItem.Size = New System.Drawing.Size(212, 22)
        Me.MomentanwerteAuslesenToolStripMenuItem.Text = "Momentanwerte auslesen"
        '
        'MomentanwerteSpeichernToolStripMenuItem
        '
        Me.MomentanwerteSpeichernToolStripMenuItem.Name = "MomentanwerteSpeichernToolStripMenuItem"
        Me.MomentanwerteSpeichernToolStripMenuItem.Size = New System.Drawing.Size(212, 22)
        Me.MomentanwerteSpeichernToolStripMenuItem.Text = "Momentanwerte speichern"
        '
        'IWKonfigurationToolStripMenuItem
        '
        Me.IWKonfigurationToolStripMenuItem.Name = "IWKonfigurationToolStripMenuItem"
        Me.IWKonfigurationToolStripMenuItem.Size = New System.Drawing.Size(236, 22)
        Me.IWKonfigurationToolStripMenuItem.Text = "IW Konfiguration auslesen"
        '
        'TeilnehmerTabelleExportierenToolStripMenuItem
        '
        Me.TeilnehmerTabelleExportierenToolStripMenuItem.Name = "TeilnehmerTabelleExportierenToolStripMenuItem"
        Me.TeilnehmerTabelleExportierenToolStripMenuItem.Size = New System.Drawing.Size(236, 22)
        Me.TeilnehmerTabelleExportierenToolStripMenuItem.Text = "Teilnehmer-Tabelle exportieren"
        '
        'FirmwareVerwaltenToolStripMenuItem1
        '
        Me.FirmwareVerwaltenToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FirmwareAbfragenToolStripMenuItem, Me.FirmwareInGeraetLadenToolStripMenuItem1, Me.ZuletztGeladeneFirmwareAktivierenToolStripMenuItem, Me.VorletzteGeladeneFirmwareAktivierenToolStripMenuItem})
        Me.FirmwareVerwaltenToolStripMenuItem1.Name = "FirmwareVerwaltenToolStripMenuItem1"
        Me.FirmwareVerwaltenToolStripMenuItem1.Size = New System.Drawing.Size(236, 22)
        Me.FirmwareVerwaltenToolStripMenuItem1.Text = "Basismodul-Firmware verwalten"
        '
        'FirmwareAbfragenToolStripMenuItem
        '
        Me.FirmwareAbfragenToolStripMenuItem.Name = "FirmwareAbfragenToolStripMenuItem"
        Me.FirmwareAbfragenToolStripMenuItem.Size = New System.Drawing.Size(272, 22)
        Me.FirmwareAbfragenToolStripMenuItem.Text = "Firmware abfragen"
        '
        'FirmwareInGeraetLadenToolStripMenuItem1
        '
        Me.FirmwareInGeraetLadenToolStripMenuItem1.Name = "FirmwareInGeraetLadenToolStripMenuItem1"
        Me.FirmwareInGeraetLadenToolStripMenuItem1.Size = New System.Drawing.Size(272, 22)
        Me.FirmwareInGeraetLadenToolStripMenuItem1.Text = "Firmware in Gerät laden"
        '
        'ZuletztGeladeneFirmwareAktivierenToolStripMenuItem
        '
        Me.ZuletztGeladeneFirmwareAktivierenToolStripMenuItem.Name = "ZuletztGeladeneFirmwareAktivierenToolStripMenuItem"
        Me.ZuletztGeladeneFirmwareAktivierenToolStripMenuItem.Size = New System.Drawing.Size(272, 22)
        Me.ZuletztGeladeneFirmwareAktivierenToolStripMenuItem.Text = "Zuletzt geladene Firmware aktivieren"
        '
        'VorletzteGeladeneFirmwareAktivierenToolStripMenuItem
        '
        Me.VorletzteGeladeneFirmwareAktivierenToolStripMenuItem.Name = "VorletzteGeladeneFirmwareAktivierenToolStripMenuItem"
        Me.VorletzteGeladeneFirmwareAktivierenToolStripMenuItem.Size = New System.Drawing.Size(272, 22)
        Me.VorletzteGeladeneFirmwareAktivierenToolStripMenuItem.Text = "Vorletzte geladene Firmware aktivieren"
        Me.VorletzteGeladeneFirmwareAktivierenToolStripMenuItem.Visible = False
        '
        'LogbuchAuslesenToolStripMenuItem1
        '
        Me.LogbuchAuslesenToolStripMenuItem1.Name = "LogbuchAuslesenToolStripMenuItem1"
        Me.LogbuchAuslesenToolStripMenuItem1.Size = New System.Drawing.Size(236, 22)
        Me.LogbuchAuslesenToolStripMenuItem1.Text = "Basismodul-Logbuch auslesen"
        '
        'EinstellungToolStripMenuItem
        '
        Me.EinstellungToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SoftwareEinstellungToolStripMenuItem, Me.LogToolStripMenuItem})
        Me.EinstellungToolStripMenuItem.Name = "EinstellungToolStripMenuItem"
        Me.EinstellungToolStripMenuItem.Size = New System.Drawing.Size(70, 20)
        Me.EinstellungToolStripMenuItem.Text = "Einstellung"
        '
        'SoftwareEinstellungToolStripMenuItem
        '
        Me.SoftwareEinstellungToolStripMenuItem.Name = "SoftwareEinstellungToolStripMenuItem"
        Me.SoftwareEinstellungToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.E), System.Windows.Forms.Keys)
        Me.SoftwareEinstellungToolStripMenuItem.Size = New System.Drawing.Size(234, 22)
        Me.SoftwareEinstellungToolStripMenuItem.Text = "Software-Einstellung..."
        '
        'LogToolStripMenuItem
        '
        Me.LogToolStripMenuItem.Name = "LogToolStripMenuItem"
        Me.LogToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.L), System.Windows.Forms.Keys)
        Me.LogToolStripMenuItem.Size = New System.Drawing.Size(234, 22)
        Me.LogToolStripMenuItem.Text = "Log"
        Me.LogToolStripMenuItem.Visible = False
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutToolStripMenuItem})
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(24, 20)
        Me.ToolStripMenuItem1.Text = "?"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F1
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(133, 22)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'SaveDialog
        '
        Me.SaveDialog.FileName = "*"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "*"
        '
        'SplitContainer2
        '
        Me.SplitContainer2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer2.IsSplitterFixed = True
        Me.SplitContainer2.Location = New System.Drawing.Point(0, 24)
        Me.SplitContainer2.Name = "SplitContainer2"
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.Controls.Add(Me.SplitContainer3)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.SplitContainer1)
        Me.SplitContainer2.Size = New System.Drawing.Size(748, 546)
        Me.SplitContainer2.SplitterDistance = 145
        Me.SplitContainer2.TabIndex = 3
        '
        'SplitContainer3
        '
        Me.SplitContainer3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer3.IsSplitterFixed = True
        Me.SplitContainer3.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer3.Margin = New System.Windows.Forms.Padding(1)
        Me.SplitContainer3.Name = "SplitContainer3"
        Me.SplitContainer3.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer3.Panel1
        '
        Me.SplitContainer3.Panel1.Controls.Add(Me.TreeView1)
        '
        'SplitContainer3.Panel2
        '
        Me.SplitContainer3.Panel2.Controls.Add(Me.PictureBox3)
        Me.SplitContainer3.Panel2.Controls.Add(Me.PictureBox2)
        Me.SplitContainer3.Size = New System.Drawing.Size(141, 542)
        Me.SplitContainer3.SplitterDistance = 436
        Me.SplitContainer3.SplitterWidth = 1
        Me.SplitContainer3.TabIndex = 0
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(1, 2)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(141, 58)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 95
        Me.PictureBox3.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(1, 60)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(141, 45)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 0
        Me.PictureBox2.TabStop = False
        '
        'IPTBTertiaererDNSBetreiber
        '
        Me.IPTBTertiaererDNSBetreiber.Location = New System.Drawing.Point(10, 345)
        Me.IPTBTertiaererDNSBetreiber.Name = "IPTBTertiaererDNSBetreiber"
        Me.IPTBTertiaererDNSBetreiber.Size = New System.Drawing.Size(135, 20)
        Me.IPTBTertiaererDNSBetreiber.TabIndex = 8
        Me.IPTBTertiaererDNSBetreiber.Tag = "8"
        '
        'IPTBSekundaererDNSBetreiber
        '
        Me.IPTBSekundaererDNSBetreiber.Location = New System.Drawing.Point(10, 306)
        Me.IPTBSekundaererDNSBetreiber.Name = "IPTBSekundaererDNSBetreiber"
        Me.IPTBSekundaererDNSBetreiber.Size = New System.Drawing.Size(135, 20)
        Me.IPTBSekundaererDNSBetreiber.TabIndex = 7
        Me.IPTBSekundaererDNSBetreiber.Tag = "7"
        '
        'IPTBPrimaererDNSBetreiber
        '
        Me.IPTBPrimaererDNSBetreiber.Location = New System.Drawing.Point(10, 267)
        Me.IPTBPrimaererDNSBetreiber.Name = "IPTBPrimaererDNSBetreiber"
        Me.IPTBPrimaererDNSBetreiber.Size = New System.Drawing.Size(135, 20)
        Me.IPTBPrimaererDNSBetreiber.TabIndex = 6
        Me.IPTBPrimaererDNSBetreiber.Tag = "6"
        '
        'IPTBEigeneIPAdressZumWANGPRS
        '
        Me.IPTBEigeneIPAdressZumWANGPRS.Enabled = False
        Me.IPTBEigeneIPAdressZumWANGPRS.Location = New System.Drawing.Point(10, 37)
        Me.IPTBEigeneIPAdressZumWANGPRS.Name = "IPTBEigeneIPAdressZumWANGPRS"
        Me.IPTBEigeneIPAdressZumWANGPRS.Size = New System.Drawing.Size(136, 20)
        Me.IPTBEigeneIPAdressZumWANGPRS.TabIndex = 10
        Me.IPTBEigeneIPAdressZumWANGPRS.Tag = "10"
        '
        'IPTBTertiaererDNSGPRS
        '
        Me.IPTBTertiaererDNSGPRS.Enabled = False
        Me.IPTBTertiaererDNSGPRS.Location = New System.Drawing.Point(10, 155)
        Me.IPTBTertiaererDNSGPRS.Name = "IPTBTertiaererDNSGPRS"
        Me.IPTBTertiaererDNSGPRS.Size = New System.Drawing.Size(136, 20)
        Me.IPTBTertiaererDNSGPRS.TabIndex = 13
        Me.IPTBTertiaererDNSGPRS.Tag = "13"
        '
        'IPTBSekundaererDNSGPRS
        '
        Me.IPTBSekundaererDNSGPRS.Enabled = False
        Me.IPTBSekundaererDNSGPRS.Location = New System.Drawing.Point(10, 116)
        Me.IPTBSekundaererDNSGPRS.Name = "IPTBSekundaererDNSGPRS"
        Me.IPTBSekundaererDNSGPRS.Size = New System.Drawing.Size(136, 20)
        Me.IPTBSekundaererDNSGPRS.TabIndex = 12
        Me.IPTBSekundaererDNSGPRS.Tag = "12"
        '
        'IPTBPrimaererDNSGPRS
        '
        Me.IPTBPrimaererDNSGPRS.Enabled = False
        Me.IPTBPrimaererDNSGPRS.Location = New System.Drawing.Point(10, 77)
        Me.IPTBPrimaererDNSGPRS.Name = "IPTBPrimaererDNSGPRS"
        Me.IPTBPrimaererDNSGPRS.Size = New System.Drawing.Size(136, 20)
        Me.IPTBPrimaererDNSGPRS.TabIndex = 11
        Me.IPTBPrimaererDNSGPRS.Tag = "11"
        '
        'IPTBZielIPAdresseSekundarenIPTMaster
        '
        Me.IPTBZielIPAdresseSekundarenIPTMaster.Location = New System.Drawing.Point(9, 33)
        Me.IPTBZielIPAdresseSekundarenIPTMaster.Name = "IPTBZielIPAdresseSekundarenIPTMaster"
        Me.IPTBZielIPAdresseSekundarenIPTMaster.Size = New System.Drawing.Size(136, 20)
        Me.IPTBZielIPAdresseSekundarenIPTMaster.TabIndex = 6
        '
        'IPTBZielIPAdressePrimarenIPTMaster
        '
        Me.IPTBZielIPAdressePrimarenIPTMaster.Location = New System.Drawing.Point(10, 33)
        Me.IPTBZielIPAdressePrimarenIPTMaster.Name = "IPTBZielIPAdressePrimarenIPTMaster"
        Me.IPTBZielIPAdressePrimarenIPTMaster.Size = New System.Drawing.Size(136, 20)
        Me.IPTBZielIPAdressePrimarenIPTMaster.TabIndex = 1
        '
        'IPTBDefaultGatewayzWAN
        '
        Me.IPTBDefaultGatewayzWAN.Enabled = False
        Me.IPTBDefaultGatewayzWAN.Location = New System.Drawing.Point(8, 113)
        Me.IPTBDefaultGatewayzWAN.Name = "IPTBDefaultGatewayzWAN"
        Me.IPTBDefaultGatewayzWAN.Size = New System.Drawing.Size(136, 20)
        Me.IPTBDefaultGatewayzWAN.TabIndex = 96
        Me.IPTBDefaultGatewayzWAN.TabStop = False
        '
        'IPTBEigeneSubnetmaskezWAN
        '
        Me.IPTBEigeneSubnetmaskezWAN.Enabled = False
        Me.IPTBEigeneSubnetmaskezWAN.Location = New System.Drawing.Point(8, 73)
        Me.IPTBEigeneSubnetmaskezWAN.Name = "IPTBEigeneSubnetmaskezWAN"
        Me.IPTBEigeneSubnetmaskezWAN.Size = New System.Drawing.Size(136, 20)
        Me.IPTBEigeneSubnetmaskezWAN.TabIndex = 95
        Me.IPTBEigeneSubnetmaskezWAN.TabStop = False
        '
        'IPTBPrimarerDNSzWAN
        '
        Me.IPTBPrimarerDNSzWAN.Enabled = False
        Me.IPTBPrimarerDNSzWAN.Location = New System.Drawing.Point(9, 168)
        Me.IPTBPrimarerDNSzWAN.Name = "IPTBPrimarerDNSzWAN"
        Me.IPTBPrimarerDNSzWAN.Size = New System.Drawing.Size(136, 20)
        Me.IPTBPrimarerDNSzWAN.TabIndex = 79
        '
    End Sub

End Class
