Partial Class main
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(main))
        Me.CBProviderNr.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBProviderNr.FormattingEnabled = True
        Me.CBProviderNr.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10"})
        Me.CBProviderNr.Location = New System.Drawing.Point(10, 32)
        Me.CBProviderNr.Name = "CBProviderNr"
        Me.CBProviderNr.Size = New System.Drawing.Size(60, 21)
        Me.CBProviderNr.TabIndex = 1
        Me.CBProviderNr.Tag = "1"
        '
        'LproviderNr
        '
        Me.LproviderNr.AutoSize = True
        Me.LproviderNr.Location = New System.Drawing.Point(7, 17)
        Me.LproviderNr.Name = "LproviderNr"
        Me.LproviderNr.Size = New System.Drawing.Size(47, 13)
        Me.LproviderNr.TabIndex = 76
        Me.LproviderNr.Text = "Profil Nr:"
        '
        'NUDProviderIdentifier
        '
        Me.NUDProviderIdentifier.Location = New System.Drawing.Point(10, 111)
        Me.NUDProviderIdentifier.Maximum = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.NUDProviderIdentifier.Name = "NUDProviderIdentifier"
        Me.NUDProviderIdentifier.Size = New System.Drawing.Size(103, 20)
        Me.NUDProviderIdentifier.TabIndex = 2
        Me.NUDProviderIdentifier.Tag = "2"
        '
        'LProviderIdentifier
        '
        Me.LProviderIdentifier.AutoSize = True
        Me.LProviderIdentifier.Location = New System.Drawing.Point(6, 95)
        Me.LProviderIdentifier.Name = "LProviderIdentifier"
        Me.LProviderIdentifier.Size = New System.Drawing.Size(98, 13)
        Me.LProviderIdentifier.TabIndex = 7
        Me.LProviderIdentifier.Text = "Betreiber-Kennung:"
        '
        'TBPPPPasswort
        '
        Me.TBPPPPasswort.Location = New System.Drawing.Point(10, 227)
        Me.TBPPPPasswort.Name = "TBPPPPasswort"
        Me.TBPPPPasswort.Size = New System.Drawing.Size(135, 20)
        Me.TBPPPPasswort.TabIndex = 5
        Me.TBPPPPasswort.Tag = "5"
        '
        'LPPPPasswort
        '
        Me.LPPPPasswort.AutoSize = True
        Me.LPPPPasswort.Location = New System.Drawing.Point(7, 211)
        Me.LPPPPasswort.Name = "LPPPPasswort"
        Me.LPPPPasswort.Size = New System.Drawing.Size(53, 13)
        Me.LPPPPasswort.TabIndex = 5
        Me.LPPPPasswort.Text = "Passwort:"
        '
        'LTertiaererDNS
        '
        Me.LTertiaererDNS.AutoSize = True
        Me.LTertiaererDNS.Location = New System.Drawing.Point(6, 329)
        Me.LTertiaererDNS.Name = "LTertiaererDNS"
        Me.LTertiaererDNS.Size = New System.Drawing.Size(75, 13)
        Me.LTertiaererDNS.TabIndex = 71
        Me.LTertiaererDNS.Text = "Tertiärer DNS:"
        '
        'TBPPPUsername
        '
        Me.TBPPPUsername.Location = New System.Drawing.Point(10, 188)
        Me.TBPPPUsername.Name = "TBPPPUsername"
        Me.TBPPPUsername.Size = New System.Drawing.Size(135, 20)
        Me.TBPPPUsername.TabIndex = 4
        Me.TBPPPUsername.Tag = "4"
        '
        'LSekundaererDNS
        '
        Me.LSekundaererDNS.AutoSize = True
        Me.LSekundaererDNS.Location = New System.Drawing.Point(5, 290)
        Me.LSekundaererDNS.Name = "LSekundaererDNS"
        Me.LSekundaererDNS.Size = New System.Drawing.Size(91, 13)
        Me.LSekundaererDNS.TabIndex = 70
        Me.LSekundaererDNS.Text = "Sekundärer DNS:"
        '
        'LPrimaererDNS
        '
        Me.LPrimaererDNS.AutoSize = True
        Me.LPrimaererDNS.Location = New System.Drawing.Point(6, 250)
        Me.LPrimaererDNS.Name = "LPrimaererDNS"
        Me.LPrimaererDNS.Size = New System.Drawing.Size(74, 13)
        Me.LPrimaererDNS.TabIndex = 69
        Me.LPrimaererDNS.Text = "Primärer DNS:"
        '
        'LProviderAccessPointName
        '
        Me.LProviderAccessPointName.AutoSize = True
        Me.LProviderAccessPointName.Location = New System.Drawing.Point(7, 134)
        Me.LProviderAccessPointName.Name = "LProviderAccessPointName"
        Me.LProviderAccessPointName.Size = New System.Drawing.Size(32, 13)
        Me.LProviderAccessPointName.TabIndex = 2
        Me.LProviderAccessPointName.Text = "APN:"
        '
        'LPPPUserName
        '
        Me.LPPPUserName.AutoSize = True
        Me.LPPPUserName.Location = New System.Drawing.Point(7, 172)
        Me.LPPPUserName.Name = "LPPPUserName"
        Me.LPPPUserName.Size = New System.Drawing.Size(78, 13)
        Me.LPPPUserName.TabIndex = 1
        Me.LPPPUserName.Text = "Benutzername:"
        '
        'GBAktuelleWerteGPRS
        '
        Me.GBAktuelleWerteGPRS.Controls.Add(Me.LEigeneIPAdresseZumWANGPRS)
        Me.GBAktuelleWerteGPRS.Controls.Add(Me.IPTBEigeneIPAdressZumWANGPRS)
        Me.GBAktuelleWerteGPRS.Controls.Add(Me.LPrimaererDNSGPRS)
        Me.GBAktuelleWerteGPRS.Controls.Add(Me.LSekundaererDNSGPRS)
        Me.GBAktuelleWerteGPRS.Controls.Add(Me.IPTBTertiaererDNSGPRS)
        Me.GBAktuelleWerteGPRS.Controls.Add(Me.LTertiaererDNSGPRS)
        Me.GBAktuelleWerteGPRS.Controls.Add(Me.IPTBSekundaererDNSGPRS)
        Me.GBAktuelleWerteGPRS.Controls.Add(Me.IPTBPrimaererDNSGPRS)
        Me.GBAktuelleWerteGPRS.Location = New System.Drawing.Point(223, 84)
        Me.GBAktuelleWerteGPRS.Name = "GBAktuelleWerteGPRS"
        Me.GBAktuelleWerteGPRS.Size = New System.Drawing.Size(170, 190)
        Me.GBAktuelleWerteGPRS.TabIndex = 90
        Me.GBAktuelleWerteGPRS.TabStop = False
        Me.GBAktuelleWerteGPRS.Text = "Aktuelle Werte"
        '
        'LEigeneIPAdresseZumWANGPRS
        '
        Me.LEigeneIPAdresseZumWANGPRS.AutoSize = True
        Me.LEigeneIPAdresseZumWANGPRS.Location = New System.Drawing.Point(7, 21)
        Me.LEigeneIPAdresseZumWANGPRS.Name = "LEigeneIPAdresseZumWANGPRS"
        Me.LEigeneIPAdresseZumWANGPRS.Size = New System.Drawing.Size(148, 13)
        Me.LEigeneIPAdresseZumWANGPRS.TabIndex = 88
        Me.LEigeneIPAdresseZumWANGPRS.Text = "Eigene IP-Adresse zum WAN:"
        '
        'LPrimaererDNSGPRS
        '
        Me.LPrimaererDNSGPRS.AutoSize = True
        Me.LPrimaererDNSGPRS.Location = New System.Drawing.Point(7, 60)
        Me.LPrimaererDNSGPRS.Name = "LPrimaererDNSGPRS"
        Me.LPrimaererDNSGPRS.Size = New System.Drawing.Size(74, 13)
        Me.LPrimaererDNSGPRS.TabIndex = 82
        Me.LPrimaererDNSGPRS.Text = "Primärer DNS:"
        '
        'LSekundaererDNSGPRS
        '
        Me.LSekundaererDNSGPRS.AutoSize = True
        Me.LSekundaererDNSGPRS.Location = New System.Drawing.Point(6, 100)
        Me.LSekundaererDNSGPRS.Name = "LSekundaererDNSGPRS"
        Me.LSekundaererDNSGPRS.Size = New System.Drawing.Size(91, 13)
        Me.LSekundaererDNSGPRS.TabIndex = 83
        Me.LSekundaererDNSGPRS.Text = "Sekundärer DNS:"
        '
        'LTertiaererDNSGPRS
        '
        Me.LTertiaererDNSGPRS.AutoSize = True
        Me.LTertiaererDNSGPRS.Location = New System.Drawing.Point(7, 139)
        Me.LTertiaererDNSGPRS.Name = "LTertiaererDNSGPRS"
        Me.LTertiaererDNSGPRS.Size = New System.Drawing.Size(75, 13)
        Me.LTertiaererDNSGPRS.TabIndex = 84
        Me.LTertiaererDNSGPRS.Text = "Tertiärer DNS:"
        '
        'GBVerbindungsaufbau
        '
        Me.GBVerbindungsaufbau.Controls.Add(Me.GPRSQualityOfService)
        Me.GBVerbindungsaufbau.Controls.Add(Me.NUDGPRSQualityOfService)
        Me.GBVerbindungsaufbau.Location = New System.Drawing.Point(223, 8)
        Me.GBVerbindungsaufbau.Name = "GBVerbindungsaufbau"
        Me.GBVerbindungsaufbau.Size = New System.Drawing.Size(170, 70)
        Me.GBVerbindungsaufbau.TabIndex = 76
        Me.GBVerbindungsaufbau.TabStop = False
        Me.GBVerbindungsaufbau.Text = "GPRS Verbindung"
        '
        'GPRSQualityOfService
        '
        Me.GPRSQualityOfService.AutoSize = True
        Me.GPRSQualityOfService.Location = New System.Drawing.Point(7, 17)
        Me.GPRSQualityOfService.Name = "GPRSQualityOfService"
        Me.GPRSQualityOfService.Size = New System.Drawing.Size(126, 13)
        Me.GPRSQualityOfService.TabIndex = 70
        Me.GPRSQualityOfService.Text = "GPRS-Quality of Service:"
        '
        'NUDGPRSQualityOfService
        '
        Me.NUDGPRSQualityOfService.Location = New System.Drawing.Point(10, 33)
        Me.NUDGPRSQualityOfService.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NUDGPRSQualityOfService.Name = "NUDGPRSQualityOfService"
        Me.NUDGPRSQualityOfService.Size = New System.Drawing.Size(51, 20)
        Me.NUDGPRSQualityOfService.TabIndex = 9
        Me.NUDGPRSQualityOfService.Tag = "9"
        '
        'PAllgemein
        '
        Me.PAllgemein.Controls.Add(Me.GBVerwendeterWANAdapter)
        Me.PAllgemein.Controls.Add(Me.GBSyMPasswoerter)
        Me.PAllgemein.Controls.Add(Me.GBBetriebslogbuch)
        Me.PAllgemein.Controls.Add(Me.GBSMLWANSchnittstelle)
        Me.PAllgemein.Controls.Add(Me.GBEinstellungServiceschnittstelle)
        Me.PAllgemein.Controls.Add(Me.GBStatusInformationen)
        Me.PAllgemein.Location = New System.Drawing.Point(12, 189)
        Me.PAllgemein.Name = "PAllgemein"
        Me.PAllgemein.Size = New System.Drawing.Size(89, 53)
        Me.PAllgemein.TabIndex = 2
        '
        'GBVerwendeterWANAdapter
        '
        Me.GBVerwendeterWANAdapter.Controls.Add(Me.LTypeWANAdapter)
        Me.GBVerwendeterWANAdapter.Controls.Add(Me.PeriodeReboot)
        Me.GBVerwendeterWANAdapter.Controls.Add(Me.TBFWVersionWeitverkehrsadapterPSTN)
        Me.GBVerwendeterWANAdapter.Controls.Add(Me.NUDPeriodAutoReboot)
        Me.GBVerwendeterWANAdapter.Controls.Add(Me.TBTypeWANAdapterPSTN)
        Me.GBVerwendeterWANAdapter.Controls.Add(Me.FWVersionWANAdapterPSTN)
        Me.GBVerwendeterWANAdapter.Location = New System.Drawing.Point(233, 89)
        Me.GBVerwendeterWANAdapter.Name = "GBVerwendeterWANAdapter"
        Me.GBVerwendeterWANAdapter.Size = New System.Drawing.Size(249, 153)
        Me.GBVerwendeterWANAdapter.TabIndex = 79
        Me.GBVerwendeterWANAdapter.TabStop = False
        Me.GBVerwendeterWANAdapter.Text = "Verwendeter WAN-Adapter"
        '
        'LTypeWANAdapter
        '
        Me.LTypeWANAdapter.AutoSize = True
        Me.LTypeWANAdapter.Location = New System.Drawing.Point(9, 15)
        Me.LTypeWANAdapter.Name = "LTypeWANAdapter"
        Me.LTypeWANAdapter.Size = New System.Drawing.Size(28, 13)
        Me.LTypeWANAdapter.TabIndex = 40
        Me.LTypeWANAdapter.Text = "Typ:"
        '
        'PeriodeReboot
        '
        Me.PeriodeReboot.AutoSize = True
        Me.PeriodeReboot.Location = New System.Drawing.Point(9, 100)
        Me.PeriodeReboot.Name = "PeriodeReboot"
        Me.PeriodeReboot.Size = New System.Drawing.Size(160, 13)
        Me.PeriodeReboot.TabIndex = 55
        Me.PeriodeReboot.Text = "Periode für autom. Reboot (sec):"
        '
        'TBFWVersionWeitverkehrsadapterPSTN
        '
        Me.TBFWVersionWeitverkehrsadapterPSTN.Location = New System.Drawing.Point(12, 77)
        Me.TBFWVersionWeitverkehrsadapterPSTN.Name = "TBFWVersionWeitverkehrsadapterPSTN"
        Me.TBFWVersionWeitverkehrsadapterPSTN.ReadOnly = True
        Me.TBFWVersionWeitverkehrsadapterPSTN.Size = New System.Drawing.Size(205, 20)
        Me.TBFWVersionWeitverkehrsadapterPSTN.TabIndex = 43
        Me.TBFWVersionWeitverkehrsadapterPSTN.TabStop = False
        '
        'NUDPeriodAutoReboot
        '
        Me.NUDPeriodAutoReboot.Location = New System.Drawing.Point(12, 116)
        Me.NUDPeriodAutoReboot.Maximum = New Decimal(New Integer() {0, 1, 0, 0})
        Me.NUDPeriodAutoReboot.Name = "NUDPeriodAutoReboot"
        Me.NUDPeriodAutoReboot.Size = New System.Drawing.Size(87, 20)
        Me.NUDPeriodAutoReboot.TabIndex = 4
        Me.NUDPeriodAutoReboot.Tag = "4"
        '
        'TBTypeWANAdapterPSTN
        '
        Me.TBTypeWANAdapterPSTN.Location = New System.Drawing.Point(12, 36)
        Me.TBTypeWANAdapterPSTN.Name = "TBTypeWANAdapterPSTN"
        Me.TBTypeWANAdapterPSTN.ReadOnly = True
        Me.TBTypeWANAdapterPSTN.Size = New System.Drawing.Size(205, 20)
        Me.TBTypeWANAdapterPSTN.TabIndex = 41
        Me.TBTypeWANAdapterPSTN.TabStop = False
        '
        'FWVersionWANAdapterPSTN
        '
        Me.FWVersionWANAdapterPSTN.AutoSize = True
        Me.FWVersionWANAdapterPSTN.Location = New System.Drawing.Point(9, 60)
        Me.FWVersionWANAdapterPSTN.Name = "FWVersionWANAdapterPSTN"
        Me.FWVersionWANAdapterPSTN.Size = New System.Drawing.Size(86, 13)
        Me.FWVersionWANAdapterPSTN.TabIndex = 42
        Me.FWVersionWANAdapterPSTN.Text = "Firmwareversion:"
        '
        'GBSyMPasswoerter
        '
        Me.GBSyMPasswoerter.Controls.Add(Me.LZugriffspasswortEbene1)
        Me.GBSyMPasswoerter.Controls.Add(Me.TBZugriffspasswortEbene1)
        Me.GBSyMPasswoerter.Controls.Add(Me.LZugangspasswortEbene1)
        Me.GBSyMPasswoerter.Controls.Add(Me.TBZugangspasswortEbene1)
        Me.GBSyMPasswoerter.Location = New System.Drawing.Point(233, 248)
        Me.GBSyMPasswoerter.Name = "GBSyMPasswoerter"
        Me.GBSyMPasswoerter.Size = New System.Drawing.Size(248, 120)
        Me.GBSyMPasswoerter.TabIndex = 78
        Me.GBSyMPasswoerter.TabStop = False
        Me.GBSyMPasswoerter.Text = "SyM2 Passwörter"
        '
        'LZugriffspasswortEbene1
        '
        Me.LZugriffspasswortEbene1.AutoSize = True
        Me.LZugriffspasswortEbene1.Location = New System.Drawing.Point(8, 75)
        Me.LZugriffspasswortEbene1.Name = "LZugriffspasswortEbene1"
        Me.LZugriffspasswortEbene1.Size = New System.Drawing.Size(151, 13)
        Me.LZugriffspasswortEbene1.TabIndex = 67
        Me.LZugriffspasswortEbene1.Text = "Zugriffspasswort für Ebene - 1:"
        '
        'TBZugriffspasswortEbene1
        '
        Me.TBZugriffspasswortEbene1.Location = New System.Drawing.Point(11, 91)
        Me.TBZugriffspasswortEbene1.Name = "TBZugriffspasswortEbene1"
        Me.TBZugriffspasswortEbene1.Size = New System.Drawing.Size(160, 20)
        Me.TBZugriffspasswortEbene1.TabIndex = 6
        Me.TBZugriffspasswortEbene1.Tag = "6"
        '
        'LZugangspasswortEbene1
        '
        Me.LZugangspasswortEbene1.AutoSize = True
        Me.LZugangspasswortEbene1.Location = New System.Drawing.Point(8, 20)
        Me.LZugangspasswortEbene1.Name = "LZugangspasswortEbene1"
        Me.LZugangspasswortEbene1.Size = New System.Drawing.Size(152, 13)
        Me.LZugangspasswortEbene1.TabIndex = 69
        Me.LZugangspasswortEbene1.Text = "Zugangspasswort für Ebene-1:"
        '
        'TBZugangspasswortEbene1
        '
        Me.TBZugangspasswortEbene1.Location = New System.Drawing.Point(11, 37)
        Me.TBZugangspasswortEbene1.Name = "TBZugangspasswortEbene1"
        Me.TBZugangspasswortEbene1.Size = New System.Drawing.Size(160, 20)
        Me.TBZugangspasswortEbene1.TabIndex = 5
        Me.TBZugangspasswortEbene1.Tag = "5"
        '
        'GBBetriebslogbuch
        '
        Me.GBBetriebslogbuch.Controls.Add(Me.NUDPeriodeAufzeichnungBetriebslogbuch)
        Me.GBBetriebslogbuch.Controls.Add(Me.PeriodeLogBuch)
        Me.GBBetriebslogbuch.Location = New System.Drawing.Point(233, 6)
        Me.GBBetriebslogbuch.Name = "GBBetriebslogbuch"
        Me.GBBetriebslogbuch.Size = New System.Drawing.Size(249, 77)
        Me.GBBetriebslogbuch.TabIndex = 77
        Me.GBBetriebslogbuch.TabStop = False
        Me.GBBetriebslogbuch.Text = "Betriebslogbuch"
        '
        'NUDPeriodeAufzeichnungBetriebslogbuch
        '
        Me.NUDPeriodeAufzeichnungBetriebslogbuch.Location = New System.Drawing.Point(9, 48)
        Me.NUDPeriodeAufzeichnungBetriebslogbuch.Maximum = New Decimal(New Integer() {3600, 0, 0, 0})
        Me.NUDPeriodeAufzeichnungBetriebslogbuch.Name = "NUDPeriodeAufzeichnungBetriebslogbuch"
        Me.NUDPeriodeAufzeichnungBetriebslogbuch.Size = New System.Drawing.Size(70, 20)
        Me.NUDPeriodeAufzeichnungBetriebslogbuch.TabIndex = 3
        Me.NUDPeriodeAufzeichnungBetriebslogbuch.Tag = "3"
        '
        'PeriodeLogBuch
        '
        Me.PeriodeLogBuch.Location = New System.Drawing.Point(6, 16)
        Me.PeriodeLogBuch.Name = "PeriodeLogBuch"
        Me.PeriodeLogBuch.Size = New System.Drawing.Size(160, 29)
        Me.PeriodeLogBuch.TabIndex = 54
        Me.PeriodeLogBuch.Text = "Periode z. Aufzeichnung v. Betriebslogbuch-Einträge (sec):"
        '
        'GBSMLWANSchnittstelle
        '
        Me.GBSMLWANSchnittstelle.Controls.Add(Me.LMaxTimeoutSMLCloseOpen)
        Me.GBSMLWANSchnittstelle.Controls.Add(Me.NUDMaximalesTimeouCloseReqOpenRes)
        Me.GBSMLWANSchnittstelle.Controls.Add(Me.LMaxIntercharacterTimeout)
        Me.GBSMLWANSchnittstelle.Controls.Add(Me.NUDMaximalesIntercharacterTimeout)
        Me.GBSMLWANSchnittstelle.Location = New System.Drawing.Point(5, 248)
        Me.GBSMLWANSchnittstelle.Name = "GBSMLWANSchnittstelle"
        Me.GBSMLWANSchnittstelle.Size = New System.Drawing.Size(222, 120)
        Me.GBSMLWANSchnittstelle.TabIndex = 76
        Me.GBSMLWANSchnittstelle.TabStop = False
        Me.GBSMLWANSchnittstelle.Text = "SML auf WAN-Schnittstelle"
        '
        'LMaxTimeoutSMLCloseOpen
        '
        Me.LMaxTimeoutSMLCloseOpen.Location = New System.Drawing.Point(7, 60)
        Me.LMaxTimeoutSMLCloseOpen.Name = "LMaxTimeoutSMLCloseOpen"
        Me.LMaxTimeoutSMLCloseOpen.Size = New System.Drawing.Size(203, 30)
        Me.LMaxTimeoutSMLCloseOpen.TabIndex = 77
        Me.LMaxTimeoutSMLCloseOpen.Text = "Max. Timeout zwischen SML_CloseReq u. SML_OpenRes (sec):"
        '
        'NUDMaximalesTimeouCloseReqOpenRes
        '
        Me.NUDMaximalesTimeouCloseReqOpenRes.Location = New System.Drawing.Point(10, 91)
        Me.NUDMaximalesTimeouCloseReqOpenRes.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NUDMaximalesTimeouCloseReqOpenRes.Name = "NUDMaximalesTimeouCloseReqOpenRes"
        Me.NUDMaximalesTimeouCloseReqOpenRes.Size = New System.Drawing.Size(50, 20)
        Me.NUDMaximalesTimeouCloseReqOpenRes.TabIndex = 2
        Me.NUDMaximalesTimeouCloseReqOpenRes.Tag = "2"
        '
        'LMaxIntercharacterTimeout
        '
        Me.LMaxIntercharacterTimeout.AutoSize = True
        Me.LMaxIntercharacterTimeout.Location = New System.Drawing.Point(6, 21)
        Me.LMaxIntercharacterTimeout.Name = "LMaxIntercharacterTimeout"
        Me.LMaxIntercharacterTimeout.Size = New System.Drawing.Size(169, 13)
        Me.LMaxIntercharacterTimeout.TabIndex = 77
        Me.LMaxIntercharacterTimeout.Text = "Max. Intercharacter-Timeout (sec):"
        '
        'NUDMaximalesIntercharacterTimeout
        '
        Me.NUDMaximalesIntercharacterTimeout.Location = New System.Drawing.Point(10, 37)
        Me.NUDMaximalesIntercharacterTimeout.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NUDMaximalesIntercharacterTimeout.Minimum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NUDMaximalesIntercharacterTimeout.Name = "NUDMaximalesIntercharacterTimeout"
        Me.NUDMaximalesIntercharacterTimeout.Size = New System.Drawing.Size(50, 20)
        Me.NUDMaximalesIntercharacterTimeout.TabIndex = 1
        Me.NUDMaximalesIntercharacterTimeout.Tag = "1"
        Me.NUDMaximalesIntercharacterTimeout.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'GBEinstellungServiceschnittstelle
        '
        Me.GBEinstellungServiceschnittstelle.Controls.Add(Me.BaudrateSchnittstelle)
        Me.GBEinstellungServiceschnittstelle.Controls.Add(Me.TBBaurateSchnittstelle)
        Me.GBEinstellungServiceschnittstelle.Location = New System.Drawing.Point(5, 167)
        Me.GBEinstellungServiceschnittstelle.Name = "GBEinstellungServiceschnittstelle"
        Me.GBEinstellungServiceschnittstelle.Size = New System.Drawing.Size(222, 75)
        Me.GBEinstellungServiceschnittstelle.TabIndex = 75
        Me.GBEinstellungServiceschnittstelle.TabStop = False
        Me.GBEinstellungServiceschnittstelle.Text = "Service-Schnittstelle"
        '
        'BaudrateSchnittstelle
        '
        Me.BaudrateSchnittstelle.AutoSize = True
        Me.BaudrateSchnittstelle.Location = New System.Drawing.Point(6, 16)
        Me.BaudrateSchnittstelle.Name = "BaudrateSchnittstelle"
        Me.BaudrateSchnittstelle.Size = New System.Drawing.Size(53, 13)
        Me.BaudrateSchnittstelle.TabIndex = 56
        Me.BaudrateSchnittstelle.Text = "Baudrate:"
        '
        'TBBaurateSchnittstelle
        '
        Me.TBBaurateSchnittstelle.Location = New System.Drawing.Point(9, 33)
        Me.TBBaurateSchnittstelle.Name = "TBBaurateSchnittstelle"
        Me.TBBaurateSchnittstelle.ReadOnly = True
        Me.TBBaurateSchnittstelle.Size = New System.Drawing.Size(170, 20)
        Me.TBBaurateSchnittstelle.TabIndex = 57
        Me.TBBaurateSchnittstelle.TabStop = False
        '
        'GBStatusInformationen
        '
        Me.GBStatusInformationen.Controls.Add(Me.Betriebssekunden)
        Me.GBStatusInformationen.Controls.Add(Me.TBBetriebssekunden)
        Me.GBStatusInformationen.Controls.Add(Me.SchnittstellenName)
        Me.GBStatusInformationen.Controls.Add(Me.TBSchnittstellenName)
        Me.GBStatusInformationen.Controls.Add(Me.GlobalesStatuswort)
        Me.GBStatusInformationen.Controls.Add(Me.TBGlobalesStatuswort)
        Me.GBStatusInformationen.Location = New System.Drawing.Point(5, 6)
        Me.GBStatusInformationen.Name = "GBStatusInformationen"
        Me.GBStatusInformationen.Size = New System.Drawing.Size(222, 155)
        Me.GBStatusInformationen.TabIndex = 74
        Me.GBStatusInformationen.TabStop = False
        Me.GBStatusInformationen.Text = "Status-Informationen"
        '
        'Betriebssekunden
        '
        Me.Betriebssekunden.AutoSize = True
        Me.Betriebssekunden.Location = New System.Drawing.Point(4, 25)
        Me.Betriebssekunden.Name = "Betriebssekunden"
        Me.Betriebssekunden.Size = New System.Drawing.Size(123, 13)
        Me.Betriebssekunden.TabIndex = 45
        Me.Betriebssekunden.Text = "Betriebssekundenzähler:"
        '
        'TBBetriebssekunden
        '
        Me.TBBetriebssekunden.Location = New System.Drawing.Point(7, 41)
        Me.TBBetriebssekunden.Name = "TBBetriebssekunden"
        Me.TBBetriebssekunden.ReadOnly = True
        Me.TBBetriebssekunden.Size = New System.Drawing.Size(113, 20)
        Me.TBBetriebssekunden.TabIndex = 46
        Me.TBBetriebssekunden.TabStop = False
        '
        'SchnittstellenName
        '
        Me.SchnittstellenName.AutoSize = True
        Me.SchnittstellenName.Location = New System.Drawing.Point(4, 64)
        Me.SchnittstellenName.Name = "SchnittstellenName"
        Me.SchnittstellenName.Size = New System.Drawing.Size(104, 13)
        Me.SchnittstellenName.TabIndex = 58
        Me.SchnittstellenName.Text = "Schnittstellen-Name:"
        '
        'TBSchnittstellenName
        '
        Me.TBSchnittstellenName.Location = New System.Drawing.Point(7, 81)
        Me.TBSchnittstellenName.Name = "TBSchnittstellenName"
        Me.TBSchnittstellenName.ReadOnly = True
        Me.TBSchnittstellenName.Size = New System.Drawing.Size(203, 20)
        Me.TBSchnittstellenName.TabIndex = 59
        Me.TBSchnittstellenName.TabStop = False
        '
        'GlobalesStatuswort
        '
        Me.GlobalesStatuswort.AutoSize = True
        Me.GlobalesStatuswort.Location = New System.Drawing.Point(4, 108)
        Me.GlobalesStatuswort.Name = "GlobalesStatuswort"
        Me.GlobalesStatuswort.Size = New System.Drawing.Size(104, 13)
        Me.GlobalesStatuswort.TabIndex = 40
        Me.GlobalesStatuswort.Text = "Globales Statuswort:"
        '
        'TBGlobalesStatuswort
        '
        Me.TBGlobalesStatuswort.Location = New System.Drawing.Point(7, 125)
        Me.TBGlobalesStatuswort.Name = "TBGlobalesStatuswort"
        Me.TBGlobalesStatuswort.ReadOnly = True
        Me.TBGlobalesStatuswort.Size = New System.Drawing.Size(139, 20)
        Me.TBGlobalesStatuswort.TabIndex = 41
        Me.TBGlobalesStatuswort.TabStop = False
        '
        'PTLZInstallation
        '
        Me.PTLZInstallation.Controls.Add(Me.LabelFrontText)
        Me.PTLZInstallation.Controls.Add(Me.lTestMode)
        Me.PTLZInstallation.Controls.Add(Me.PictureBoxMelvenia)
        Me.PTLZInstallation.Controls.Add(Me.PictureBoxPrireVik)
        Me.PTLZInstallation.Location = New System.Drawing.Point(204, 5)
        Me.PTLZInstallation.Name = "PTLZInstallation"
        Me.PTLZInstallation.Size = New System.Drawing.Size(383, 265)
        Me.PTLZInstallation.TabIndex = 1
        '
        'LabelFrontText
        '
        Me.LabelFrontText.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelFrontText.AutoSize = True
        Me.LabelFrontText.BackColor = System.Drawing.Color.White
        Me.LabelFrontText.Font = New System.Drawing.Font("Sylfaen", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelFrontText.ForeColor = System.Drawing.Color.DarkGray
        Me.LabelFrontText.Location = New System.Drawing.Point(132, 171)
        Me.LabelFrontText.Name = "LabelFrontText"
        Me.LabelFrontText.Size = New System.Drawing.Size(124, 27)
        Me.LabelFrontText.TabIndex = 2
        Me.LabelFrontText.Text = "SyM²control"
        '
        'lTestMode
        '
        Me.lTestMode.AutoSize = True
        Me.lTestMode.BackColor = System.Drawing.Color.White
        Me.lTestMode.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lTestMode.ForeColor = System.Drawing.Color.Tomato
        Me.lTestMode.Location = New System.Drawing.Point(239, 353)
        Me.lTestMode.Name = "lTestMode"
        Me.lTestMode.Size = New System.Drawing.Size(166, 31)
        Me.lTestMode.TabIndex = 1
        Me.lTestMode.Text = "Test Modus"
        Me.lTestMode.Visible = False
        '
        'PictureBoxMelvenia
        '
        Me.PictureBoxMelvenia.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBoxMelvenia.Image = CType(resources.GetObject("PictureBoxMelvenia.Image"), System.Drawing.Image)
        Me.PictureBoxMelvenia.Location = New System.Drawing.Point(2, 132)
        Me.PictureBoxMelvenia.Name = "PictureBoxMelvenia"
        Me.PictureBoxMelvenia.Size = New System.Drawing.Size(379, 130)
        Me.PictureBoxMelvenia.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxMelvenia.TabIndex = 3
        Me.PictureBoxMelvenia.TabStop = False
        '
        'PictureBoxPrireVik
        '
        Me.PictureBoxPrireVik.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBoxPrireVik.Image = CType(resources.GetObject("PictureBoxPrireVik.Image"), System.Drawing.Image)
        Me.PictureBoxPrireVik.Location = New System.Drawing.Point(2, 1)
        Me.PictureBoxPrireVik.Name = "PictureBoxPrireVik"
        Me.PictureBoxPrireVik.Size = New System.Drawing.Size(379, 130)
        Me.PictureBoxPrireVik.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxPrireVik.TabIndex = 0
        Me.PictureBoxPrireVik.TabStop = False
        '
        'PIPT
        '
        Me.PIPT.Controls.Add(Me.GBVerbindungAufbau)
        Me.PIPT.Controls.Add(Me.GBAktuelleIPTMaster)
        Me.PIPT.Controls.Add(Me.GBSekundaererIPTMaster)
        Me.PIPT.Controls.Add(Me.GBPrimaererIPTMaster)
        Me.PIPT.Location = New System.Drawing.Point(108, 189)
        Me.PIPT.Name = "PIPT"
        Me.PIPT.Size = New System.Drawing.Size(90, 53)
        Me.PIPT.TabIndex = 6
        '
        'GBVerbindungAufbau
        '
        Me.GBVerbindungAufbau.Controls.Add(Me.NUDWartezeitWiederholungTCPKommunikation)
        Me.GBVerbindungAufbau.Controls.Add(Me.NUDAnzahlWiederholungTCPKommunikation)
        Me.GBVerbindungAufbau.Controls.Add(Me.LWartezeit)
        Me.GBVerbindungAufbau.Controls.Add(Me.LAnzahlWiderholungen)
        Me.GBVerbindungAufbau.Location = New System.Drawing.Point(11, 244)
        Me.GBVerbindungAufbau.Name = "GBVerbindungAufbau"
        Me.GBVerbindungAufbau.Size = New System.Drawing.Size(472, 83)
        Me.GBVerbindungAufbau.TabIndex = 3
        Me.GBVerbindungAufbau.TabStop = False
        Me.GBVerbindungAufbau.Text = "IPT Verbindung"
        '
        'NUDWartezeitWiederholungTCPKommunikation
        '
        Me.NUDWartezeitWiederholungTCPKommunikation.Location = New System.Drawing.Point(251, 40)
        Me.NUDWartezeitWiederholungTCPKommunikation.Maximum = New Decimal(New Integer() {-1, 0, 0, 0})
        Me.NUDWartezeitWiederholungTCPKommunikation.Name = "NUDWartezeitWiederholungTCPKommunikation"
        Me.NUDWartezeitWiederholungTCPKommunikation.Size = New System.Drawing.Size(85, 20)
        Me.NUDWartezeitWiederholungTCPKommunikation.TabIndex = 12
        '
        'NUDAnzahlWiederholungTCPKommunikation
        '
        Me.NUDAnzahlWiederholungTCPKommunikation.Location = New System.Drawing.Point(41, 40)
        Me.NUDAnzahlWiederholungTCPKommunikation.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NUDAnzahlWiederholungTCPKommunikation.Name = "NUDAnzahlWiederholungTCPKommunikation"
        Me.NUDAnzahlWiederholungTCPKommunikation.Size = New System.Drawing.Size(52, 20)
        Me.NUDAnzahlWiederholungTCPKommunikation.TabIndex = 11
        '
        'LWartezeit
        '
        Me.LWartezeit.AutoSize = True
        Me.LWartezeit.Location = New System.Drawing.Point(248, 24)
        Me.LWartezeit.Name = "LWartezeit"
        Me.LWartezeit.Size = New System.Drawing.Size(166, 13)
        Me.LWartezeit.TabIndex = 20
        Me.LWartezeit.Text = "Wartezeit bis Wiederholung (sec):"
        '
        'LAnzahlWiderholungen
        '
        Me.LAnzahlWiderholungen.AutoSize = True
        Me.LAnzahlWiderholungen.Location = New System.Drawing.Point(38, 24)
        Me.LAnzahlWiderholungen.Name = "LAnzahlWiderholungen"
        Me.LAnzahlWiderholungen.Size = New System.Drawing.Size(123, 13)
        Me.LAnzahlWiderholungen.TabIndex = 21
        Me.LAnzahlWiderholungen.Text = "Anzahl Wiederholungen:"
        Me.LAnzahlWiderholungen.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'GBAktuelleIPTMaster
        '
        Me.GBAktuelleIPTMaster.Controls.Add(Me.TBQuellPortAktuellenIPTMaster)
        Me.GBAktuelleIPTMaster.Controls.Add(Me.LQuellPortAktuelleIPTMaster)
        Me.GBAktuelleIPTMaster.Controls.Add(Me.TBZielPortAktuellenIPTMaster)
        Me.GBAktuelleIPTMaster.Controls.Add(Me.LZielIPAdresseAktuelleIPTMaster)
        Me.GBAktuelleIPTMaster.Controls.Add(Me.TBZielIPAktuellenIPTMaster)
        Me.GBAktuelleIPTMaster.Controls.Add(Me.LZielPortAktuelleIPTMaster)
        Me.GBAktuelleIPTMaster.Location = New System.Drawing.Point(329, 9)
        Me.GBAktuelleIPTMaster.Name = "GBAktuelleIPTMaster"
        Me.GBAktuelleIPTMaster.Size = New System.Drawing.Size(154, 228)
        Me.GBAktuelleIPTMaster.TabIndex = 2
        Me.GBAktuelleIPTMaster.TabStop = False
        Me.GBAktuelleIPTMaster.Text = "Aktueller IPT-Master"
        '
        'TBQuellPortAktuellenIPTMaster
        '
        Me.TBQuellPortAktuellenIPTMaster.Location = New System.Drawing.Point(9, 112)
        Me.TBQuellPortAktuellenIPTMaster.Name = "TBQuellPortAktuellenIPTMaster"
        Me.TBQuellPortAktuellenIPTMaster.ReadOnly = True
        Me.TBQuellPortAktuellenIPTMaster.Size = New System.Drawing.Size(72, 20)
        Me.TBQuellPortAktuellenIPTMaster.TabIndex = 45
        Me.TBQuellPortAktuellenIPTMaster.TabStop = False
        '
        'LQuellPortAktuelleIPTMaster
        '
        Me.LQuellPortAktuelleIPTMaster.AutoSize = True
        Me.LQuellPortAktuelleIPTMaster.Location = New System.Drawing.Point(6, 95)
        Me.LQuellPortAktuelleIPTMaster.Name = "LQuellPortAktuelleIPTMaster"
        Me.LQuellPortAktuelleIPTMaster.Size = New System.Drawing.Size(56, 13)
        Me.LQuellPortAktuelleIPTMaster.TabIndex = 42
        Me.LQuellPortAktuelleIPTMaster.Text = "Quell-Port:"
        '
        'TBZielPortAktuellenIPTMaster
        '
        Me.TBZielPortAktuellenIPTMaster.Location = New System.Drawing.Point(9, 73)
        Me.TBZielPortAktuellenIPTMaster.Name = "TBZielPortAktuellenIPTMaster"
        Me.TBZielPortAktuellenIPTMaster.ReadOnly = True
        Me.TBZielPortAktuellenIPTMaster.Size = New System.Drawing.Size(72, 20)
        Me.TBZielPortAktuellenIPTMaster.TabIndex = 44
        Me.TBZielPortAktuellenIPTMaster.TabStop = False
        '
        'LZielIPAdresseAktuelleIPTMaster
        '
        Me.LZielIPAdresseAktuelleIPTMaster.AutoSize = True
        Me.LZielIPAdresseAktuelleIPTMaster.Location = New System.Drawing.Point(6, 16)
        Me.LZielIPAdresseAktuelleIPTMaster.Name = "LZielIPAdresseAktuelleIPTMaster"
        Me.LZielIPAdresseAktuelleIPTMaster.Size = New System.Drawing.Size(81, 13)
        Me.LZielIPAdresseAktuelleIPTMaster.TabIndex = 40
        Me.LZielIPAdresseAktuelleIPTMaster.Text = "Ziel-IP-Adresse:"
        '
        'TBZielIPAktuellenIPTMaster
        '
        Me.TBZielIPAktuellenIPTMaster.Enabled = False
        Me.TBZielIPAktuellenIPTMaster.Location = New System.Drawing.Point(9, 32)
        Me.TBZielIPAktuellenIPTMaster.Name = "TBZielIPAktuellenIPTMaster"
        Me.TBZielIPAktuellenIPTMaster.ReadOnly = True
        Me.TBZielIPAktuellenIPTMaster.Size = New System.Drawing.Size(136, 20)
        Me.TBZielIPAktuellenIPTMaster.TabIndex = 43
        Me.TBZielIPAktuellenIPTMaster.TabStop = False
        Me.TBZielIPAktuellenIPTMaster.Text = "  255  .  255  .  255  .  255"
        '
        'LZielPortAktuelleIPTMaster
        '
        Me.LZielPortAktuelleIPTMaster.AutoSize = True
        Me.LZielPortAktuelleIPTMaster.Location = New System.Drawing.Point(6, 56)
        Me.LZielPortAktuelleIPTMaster.Name = "LZielPortAktuelleIPTMaster"
        Me.LZielPortAktuelleIPTMaster.Size = New System.Drawing.Size(49, 13)
        Me.LZielPortAktuelleIPTMaster.TabIndex = 41
        Me.LZielPortAktuelleIPTMaster.Text = "Ziel-Port:"
        '
        'GBSekundaererIPTMaster
        '
        Me.GBSekundaererIPTMaster.Controls.Add(Me.TBPasswordSekundaerenIPTMaster)
        Me.GBSekundaererIPTMaster.Controls.Add(Me.NUDQuellPortSekundaerenIPTMaster)
        Me.GBSekundaererIPTMaster.Controls.Add(Me.LPasswordSekundaerenIPTMaster)
        Me.GBSekundaererIPTMaster.Controls.Add(Me.LZielIPAdresseSekundarenIPTMaster)
        Me.GBSekundaererIPTMaster.Controls.Add(Me.TBUsernameSekundarenIPTMaster)
        Me.GBSekundaererIPTMaster.Controls.Add(Me.NUDZielPortSekundaerenIPTMaster)
        Me.GBSekundaererIPTMaster.Controls.Add(Me.LUsernameSekundarenIPTMaster)
        Me.GBSekundaererIPTMaster.Controls.Add(Me.LZielPortSekundarenIPTMaster)
        Me.GBSekundaererIPTMaster.Controls.Add(Me.IPTBZielIPAdresseSekundarenIPTMaster)
        Me.GBSekundaererIPTMaster.Controls.Add(Me.LQuellPortSekundarenIPTMaster)
        Me.GBSekundaererIPTMaster.Location = New System.Drawing.Point(170, 9)
        Me.GBSekundaererIPTMaster.Name = "GBSekundaererIPTMaster"
        Me.GBSekundaererIPTMaster.Size = New System.Drawing.Size(153, 228)
        Me.GBSekundaererIPTMaster.TabIndex = 1
        Me.GBSekundaererIPTMaster.TabStop = False
        Me.GBSekundaererIPTMaster.Text = "Sekundärer IPT-Master"
        '
        'TBPasswordSekundaerenIPTMaster
        '
        Me.TBPasswordSekundaerenIPTMaster.Location = New System.Drawing.Point(9, 192)
        Me.TBPasswordSekundaerenIPTMaster.Name = "TBPasswordSekundaerenIPTMaster"
        Me.TBPasswordSekundaerenIPTMaster.Size = New System.Drawing.Size(136, 20)
        Me.TBPasswordSekundaerenIPTMaster.TabIndex = 10
        '
        'NUDQuellPortSekundaerenIPTMaster
        '
        Me.NUDQuellPortSekundaerenIPTMaster.Location = New System.Drawing.Point(9, 112)
        Me.NUDQuellPortSekundaerenIPTMaster.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NUDQuellPortSekundaerenIPTMaster.Name = "NUDQuellPortSekundaerenIPTMaster"
        Me.NUDQuellPortSekundaerenIPTMaster.Size = New System.Drawing.Size(72, 20)
        Me.NUDQuellPortSekundaerenIPTMaster.TabIndex = 8
        '
        'LPasswordSekundaerenIPTMaster
        '
        Me.LPasswordSekundaerenIPTMaster.AutoSize = True
        Me.LPasswordSekundaerenIPTMaster.Location = New System.Drawing.Point(6, 175)
        Me.LPasswordSekundaerenIPTMaster.Name = "LPasswordSekundaerenIPTMaster"
        Me.LPasswordSekundaerenIPTMaster.Size = New System.Drawing.Size(53, 13)
        Me.LPasswordSekundaerenIPTMaster.TabIndex = 42
        Me.LPasswordSekundaerenIPTMaster.Text = "Passwort:"
        '
        'LZielIPAdresseSekundarenIPTMaster
        '
        Me.LZielIPAdresseSekundarenIPTMaster.AutoSize = True
        Me.LZielIPAdresseSekundarenIPTMaster.Location = New System.Drawing.Point(6, 16)
        Me.LZielIPAdresseSekundarenIPTMaster.Name = "LZielIPAdresseSekundarenIPTMaster"
        Me.LZielIPAdresseSekundarenIPTMaster.Size = New System.Drawing.Size(81, 13)
        Me.LZielIPAdresseSekundarenIPTMaster.TabIndex = 37
        Me.LZielIPAdresseSekundarenIPTMaster.Text = "Ziel-IP-Adresse:"
        '
        'TBUsernameSekundarenIPTMaster
        '
        Me.TBUsernameSekundarenIPTMaster.Location = New System.Drawing.Point(9, 152)
        Me.TBUsernameSekundarenIPTMaster.Name = "TBUsernameSekundarenIPTMaster"
        Me.TBUsernameSekundarenIPTMaster.Size = New System.Drawing.Size(136, 20)
        Me.TBUsernameSekundarenIPTMaster.TabIndex = 9
        '
        'NUDZielPortSekundaerenIPTMaster
        '
        Me.NUDZielPortSekundaerenIPTMaster.Location = New System.Drawing.Point(9, 73)
        Me.NUDZielPortSekundaerenIPTMaster.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NUDZielPortSekundaerenIPTMaster.Name = "NUDZielPortSekundaerenIPTMaster"
        Me.NUDZielPortSekundaerenIPTMaster.Size = New System.Drawing.Size(72, 20)
        Me.NUDZielPortSekundaerenIPTMaster.TabIndex = 7
        '
        'LUsernameSekundarenIPTMaster
        '
        Me.LUsernameSekundarenIPTMaster.AutoSize = True
        Me.LUsernameSekundarenIPTMaster.Location = New System.Drawing.Point(6, 135)
        Me.LUsernameSekundarenIPTMaster.Name = "LUsernameSekundarenIPTMaster"
        Me.LUsernameSekundarenIPTMaster.Size = New System.Drawing.Size(78, 13)
        Me.LUsernameSekundarenIPTMaster.TabIndex = 40
        Me.LUsernameSekundarenIPTMaster.Text = "Benutzername:"
        '
        'LZielPortSekundarenIPTMaster
        '
        Me.LZielPortSekundarenIPTMaster.AutoSize = True
        Me.LZielPortSekundarenIPTMaster.Location = New System.Drawing.Point(6, 56)
        Me.LZielPortSekundarenIPTMaster.Name = "LZielPortSekundarenIPTMaster"
        Me.LZielPortSekundarenIPTMaster.Size = New System.Drawing.Size(49, 13)
        Me.LZielPortSekundarenIPTMaster.TabIndex = 38
        Me.LZielPortSekundarenIPTMaster.Text = "Ziel-Port:"
        '
        'LQuellPortSekundarenIPTMaster
        '
        Me.LQuellPortSekundarenIPTMaster.AutoSize = True
        Me.LQuellPortSekundarenIPTMaster.Location = New System.Drawing.Point(6, 96)
        Me.LQuellPortSekundarenIPTMaster.Name = "LQuellPortSekundarenIPTMaster"
        Me.LQuellPortSekundarenIPTMaster.Size = New System.Drawing.Size(56, 13)
        Me.LQuellPortSekundarenIPTMaster.TabIndex = 39
        Me.LQuellPortSekundarenIPTMaster.Text = "Quell-Port:"
        '
        'GBPrimaererIPTMaster
        '
        Me.GBPrimaererIPTMaster.Controls.Add(Me.TBPasswordPrimaerenIPTMaster)
        Me.GBPrimaererIPTMaster.Controls.Add(Me.NUDQuellPortPrimaerenIPTMaster)
        Me.GBPrimaererIPTMaster.Controls.Add(Me.LPasswordPrimaerenIPTMaster)
        Me.GBPrimaererIPTMaster.Controls.Add(Me.LZielIPAdressePrimarenIPTMaster)
        Me.GBPrimaererIPTMaster.Controls.Add(Me.TBUsernamePrimarenIPTMaster)
        Me.GBPrimaererIPTMaster.Controls.Add(Me.NUDZielPortPrimaerenIPTMaster)
        Me.GBPrimaererIPTMaster.Controls.Add(Me.LUsernamePrimarenIPTMaster)
        Me.GBPrimaererIPTMaster.Controls.Add(Me.LZielPortPrimarenIPTMaster)
        Me.GBPrimaererIPTMaster.Controls.Add(Me.IPTBZielIPAdressePrimarenIPTMaster)
        Me.GBPrimaererIPTMaster.Controls.Add(Me.LQuellPortPrimarenIPTMaster)
        Me.GBPrimaererIPTMaster.Location = New System.Drawing.Point(11, 9)
        Me.GBPrimaererIPTMaster.Name = "GBPrimaererIPTMaster"
        Me.GBPrimaererIPTMaster.Size = New System.Drawing.Size(153, 228)
        Me.GBPrimaererIPTMaster.TabIndex = 0
        Me.GBPrimaererIPTMaster.TabStop = False
        Me.GBPrimaererIPTMaster.Text = "Primärer IPT-Master"
        '
        'TBPasswordPrimaerenIPTMaster
        '
        Me.TBPasswordPrimaerenIPTMaster.Location = New System.Drawing.Point(8, 192)
        Me.TBPasswordPrimaerenIPTMaster.Name = "TBPasswordPrimaerenIPTMaster"
        Me.TBPasswordPrimaerenIPTMaster.Size = New System.Drawing.Size(138, 20)
        Me.TBPasswordPrimaerenIPTMaster.TabIndex = 5
        '
        'NUDQuellPortPrimaerenIPTMaster
        '
        Me.NUDQuellPortPrimaerenIPTMaster.Location = New System.Drawing.Point(10, 112)
        Me.NUDQuellPortPrimaerenIPTMaster.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NUDQuellPortPrimaerenIPTMaster.Name = "NUDQuellPortPrimaerenIPTMaster"
        Me.NUDQuellPortPrimaerenIPTMaster.Size = New System.Drawing.Size(72, 20)
        Me.NUDQuellPortPrimaerenIPTMaster.TabIndex = 3
        '
        'LPasswordPrimaerenIPTMaster
        '
        Me.LPasswordPrimaerenIPTMaster.AutoSize = True
        Me.LPasswordPrimaerenIPTMaster.Location = New System.Drawing.Point(5, 175)
        Me.LPasswordPrimaerenIPTMaster.Name = "LPasswordPrimaerenIPTMaster"
        Me.LPasswordPrimaerenIPTMaster.Size = New System.Drawing.Size(53, 13)
        Me.LPasswordPrimaerenIPTMaster.TabIndex = 40
        Me.LPasswordPrimaerenIPTMaster.Text = "Passwort:"
        '
        'LZielIPAdressePrimarenIPTMaster
        '
        Me.LZielIPAdressePrimarenIPTMaster.AutoSize = True
        Me.LZielIPAdressePrimarenIPTMaster.Location = New System.Drawing.Point(7, 16)
        Me.LZielIPAdressePrimarenIPTMaster.Name = "LZielIPAdressePrimarenIPTMaster"
        Me.LZielIPAdressePrimarenIPTMaster.Size = New System.Drawing.Size(81, 13)
        Me.LZielIPAdressePrimarenIPTMaster.TabIndex = 35
        Me.LZielIPAdressePrimarenIPTMaster.Text = "Ziel-IP-Adresse:"
        '
        'TBUsernamePrimarenIPTMaster
        '
        Me.TBUsernamePrimarenIPTMaster.Location = New System.Drawing.Point(8, 152)
        Me.TBUsernamePrimarenIPTMaster.Name = "TBUsernamePrimarenIPTMaster"
        Me.TBUsernamePrimarenIPTMaster.Size = New System.Drawing.Size(138, 20)
        Me.TBUsernamePrimarenIPTMaster.TabIndex = 4
        '
        'NUDZielPortPrimaerenIPTMaster
        '
        Me.NUDZielPortPrimaerenIPTMaster.Location = New System.Drawing.Point(10, 72)
        Me.NUDZielPortPrimaerenIPTMaster.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NUDZielPortPrimaerenIPTMaster.Name = "NUDZielPortPrimaerenIPTMaster"
        Me.NUDZielPortPrimaerenIPTMaster.Size = New System.Drawing.Size(72, 20)
        Me.NUDZielPortPrimaerenIPTMaster.TabIndex = 2
        '
        'LUsernamePrimarenIPTMaster
        '
        Me.LUsernamePrimarenIPTMaster.AutoSize = True
        Me.LUsernamePrimarenIPTMaster.Location = New System.Drawing.Point(5, 135)
        Me.LUsernamePrimarenIPTMaster.Name = "LUsernamePrimarenIPTMaster"
        Me.LUsernamePrimarenIPTMaster.Size = New System.Drawing.Size(78, 13)
        Me.LUsernamePrimarenIPTMaster.TabIndex = 38
        Me.LUsernamePrimarenIPTMaster.Text = "Benutzername:"
        '
        'LZielPortPrimarenIPTMaster
        '
        Me.LZielPortPrimarenIPTMaster.AutoSize = True
        Me.LZielPortPrimarenIPTMaster.Location = New System.Drawing.Point(7, 56)
        Me.LZielPortPrimarenIPTMaster.Name = "LZielPortPrimarenIPTMaster"
        Me.LZielPortPrimarenIPTMaster.Size = New System.Drawing.Size(49, 13)
        Me.LZielPortPrimarenIPTMaster.TabIndex = 36
        Me.LZielPortPrimarenIPTMaster.Text = "Ziel-Port:"
        '
        'LQuellPortPrimarenIPTMaster
        '
        Me.LQuellPortPrimarenIPTMaster.AutoSize = True
        Me.LQuellPortPrimarenIPTMaster.Location = New System.Drawing.Point(7, 96)
        Me.LQuellPortPrimarenIPTMaster.Name = "LQuellPortPrimarenIPTMaster"
        Me.LQuellPortPrimarenIPTMaster.Size = New System.Drawing.Size(56, 13)
        Me.LQuellPortPrimarenIPTMaster.TabIndex = 37
        Me.LQuellPortPrimarenIPTMaster.Text = "Quell-Port:"
        '
        'PBasisModule
        '
        Me.PBasisModule.Controls.Add(Me.LBMStatuswort)
        Me.PBasisModule.Controls.Add(Me.TBBMStatuswort)
        Me.PBasisModule.Controls.Add(Me.TBWinkelIL3UL3)
        Me.PBasisModule.Controls.Add(Me.LWinkelIL3UL3)
        Me.PBasisModule.Controls.Add(Me.TBWinkelIL2UL2)
        Me.PBasisModule.Controls.Add(Me.LWinkelIL2UL2)
        Me.PBasisModule.Controls.Add(Me.TBWinkelIL1UL1)
        Me.PBasisModule.Controls.Add(Me.LWinkelIL1UL1)
        Me.PBasisModule.Controls.Add(Me.TBWinkelUL3UL1)
        Me.PBasisModule.Controls.Add(Me.LWinkelUL3UL1)
        Me.PBasisModule.Controls.Add(Me.TBWinkelUL2UL1)
        Me.PBasisModule.Controls.Add(Me.LWinkelUL2UL1)
        Me.PBasisModule.Controls.Add(Me.TBEffektivwertUL3)
        Me.PBasisModule.Controls.Add(Me.LEffektivwertUL3)
        Me.PBasisModule.Controls.Add(Me.TBEffektivwertUL2)
        Me.PBasisModule.Controls.Add(Me.LEffektivwertUL2)
        Me.PBasisModule.Controls.Add(Me.TBEffektivwertUL1)
        Me.PBasisModule.Controls.Add(Me.LEffektivwertUL1)
        Me.PBasisModule.Controls.Add(Me.TBEffektivwertILN)
        Me.PBasisModule.Controls.Add(Me.LEffektivwertILN)
        Me.PBasisModule.Controls.Add(Me.TBEffektivwertIL3)
        Me.PBasisModule.Controls.Add(Me.LEffektivwertIL3)
        Me.PBasisModule.Controls.Add(Me.TBEffektivwertIL2)
        Me.PBasisModule.Controls.Add(Me.LEffektivwertIL2)
        Me.PBasisModule.Controls.Add(Me.TBEffektivwertIL1)
        Me.PBasisModule.Controls.Add(Me.LEffektivwertIL1)
        Me.PBasisModule.Controls.Add(Me.TBWirkleistungL3)
        Me.PBasisModule.Controls.Add(Me.LWirkleistungL3)
        Me.PBasisModule.Controls.Add(Me.TBWirkleistungL2)
        Me.PBasisModule.Controls.Add(Me.LWirkleistungL2)
        Me.PBasisModule.Controls.Add(Me.TBWirkleistungL1)
    End Sub

End Class
