Partial Class main
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()

        Me.PBasisModule.Controls.Add(Me.LWirkleistungL1)
        Me.PBasisModule.Controls.Add(Me.TBWirkleistungssumme)
        Me.PBasisModule.Controls.Add(Me.LWirkleistungssumme)
        Me.PBasisModule.Controls.Add(Me.LWBasisModule)
        Me.PBasisModule.Location = New System.Drawing.Point(12, 311)
        Me.PBasisModule.Name = "PBasisModule"
        Me.PBasisModule.Size = New System.Drawing.Size(89, 55)
        Me.PBasisModule.TabIndex = 11
        '
        'LBMStatuswort
        '
        Me.LBMStatuswort.AutoSize = True
        Me.LBMStatuswort.Location = New System.Drawing.Point(9, 171)
        Me.LBMStatuswort.Name = "LBMStatuswort"
        Me.LBMStatuswort.Size = New System.Drawing.Size(60, 13)
        Me.LBMStatuswort.TabIndex = 76
        Me.LBMStatuswort.Text = "Statuswort:"
        '
        'TBBMStatuswort
        '
        Me.TBBMStatuswort.Location = New System.Drawing.Point(75, 167)
        Me.TBBMStatuswort.Name = "TBBMStatuswort"
        Me.TBBMStatuswort.ReadOnly = True
        Me.TBBMStatuswort.Size = New System.Drawing.Size(160, 20)
        Me.TBBMStatuswort.TabIndex = 75
        Me.TBBMStatuswort.TabStop = False
        '
        'TBWinkelIL3UL3
        '
        Me.TBWinkelIL3UL3.Location = New System.Drawing.Point(439, 325)
        Me.TBWinkelIL3UL3.Name = "TBWinkelIL3UL3"
        Me.TBWinkelIL3UL3.ReadOnly = True
        Me.TBWinkelIL3UL3.Size = New System.Drawing.Size(128, 20)
        Me.TBWinkelIL3UL3.TabIndex = 74
        Me.TBWinkelIL3UL3.TabStop = False
        '
        'LWinkelIL3UL3
        '
        Me.LWinkelIL3UL3.AutoSize = True
        Me.LWinkelIL3UL3.Location = New System.Drawing.Point(436, 309)
        Me.LWinkelIL3UL3.Name = "LWinkelIL3UL3"
        Me.LWinkelIL3UL3.Size = New System.Drawing.Size(87, 13)
        Me.LWinkelIL3UL3.TabIndex = 73
        Me.LWinkelIL3UL3.Text = "Winkel IL3  UL3:"
        '
        'TBWinkelIL2UL2
        '
        Me.TBWinkelIL2UL2.Location = New System.Drawing.Point(439, 287)
        Me.TBWinkelIL2UL2.Name = "TBWinkelIL2UL2"
        Me.TBWinkelIL2UL2.ReadOnly = True
        Me.TBWinkelIL2UL2.Size = New System.Drawing.Size(128, 20)
        Me.TBWinkelIL2UL2.TabIndex = 72
        Me.TBWinkelIL2UL2.TabStop = False
        '
        'LWinkelIL2UL2
        '
        Me.LWinkelIL2UL2.AutoSize = True
        Me.LWinkelIL2UL2.Location = New System.Drawing.Point(436, 270)
        Me.LWinkelIL2UL2.Name = "LWinkelIL2UL2"
        Me.LWinkelIL2UL2.Size = New System.Drawing.Size(87, 13)
        Me.LWinkelIL2UL2.TabIndex = 71
        Me.LWinkelIL2UL2.Text = "Winkel IL2  UL2:"
        '
        'TBWinkelIL1UL1
        '
        Me.TBWinkelIL1UL1.Location = New System.Drawing.Point(439, 247)
        Me.TBWinkelIL1UL1.Name = "TBWinkelIL1UL1"
        Me.TBWinkelIL1UL1.ReadOnly = True
        Me.TBWinkelIL1UL1.Size = New System.Drawing.Size(128, 20)
        Me.TBWinkelIL1UL1.TabIndex = 70
        Me.TBWinkelIL1UL1.TabStop = False
        '
        'LWinkelIL1UL1
        '
        Me.LWinkelIL1UL1.AutoSize = True
        Me.LWinkelIL1UL1.Location = New System.Drawing.Point(436, 231)
        Me.LWinkelIL1UL1.Name = "LWinkelIL1UL1"
        Me.LWinkelIL1UL1.Size = New System.Drawing.Size(87, 13)
        Me.LWinkelIL1UL1.TabIndex = 69
        Me.LWinkelIL1UL1.Text = "Winkel IL1  UL1:"
        '
        'TBWinkelUL3UL1
        '
        Me.TBWinkelUL3UL1.Location = New System.Drawing.Point(439, 208)
        Me.TBWinkelUL3UL1.Name = "TBWinkelUL3UL1"
        Me.TBWinkelUL3UL1.ReadOnly = True
        Me.TBWinkelUL3UL1.Size = New System.Drawing.Size(128, 20)
        Me.TBWinkelUL3UL1.TabIndex = 68
        Me.TBWinkelUL3UL1.TabStop = False
        '
        'LWinkelUL3UL1
        '
        Me.LWinkelUL3UL1.AutoSize = True
        Me.LWinkelUL3UL1.Location = New System.Drawing.Point(436, 192)
        Me.LWinkelUL3UL1.Name = "LWinkelUL3UL1"
        Me.LWinkelUL3UL1.Size = New System.Drawing.Size(92, 13)
        Me.LWinkelUL3UL1.TabIndex = 67
        Me.LWinkelUL3UL1.Text = "Winkel UL3  UL1:"
        '
        'TBWinkelUL2UL1
        '
        Me.TBWinkelUL2UL1.Location = New System.Drawing.Point(296, 325)
        Me.TBWinkelUL2UL1.Name = "TBWinkelUL2UL1"
        Me.TBWinkelUL2UL1.ReadOnly = True
        Me.TBWinkelUL2UL1.Size = New System.Drawing.Size(128, 20)
        Me.TBWinkelUL2UL1.TabIndex = 66
        Me.TBWinkelUL2UL1.TabStop = False
        '
        'LWinkelUL2UL1
        '
        Me.LWinkelUL2UL1.AutoSize = True
        Me.LWinkelUL2UL1.Location = New System.Drawing.Point(293, 309)
        Me.LWinkelUL2UL1.Name = "LWinkelUL2UL1"
        Me.LWinkelUL2UL1.Size = New System.Drawing.Size(92, 13)
        Me.LWinkelUL2UL1.TabIndex = 65
        Me.LWinkelUL2UL1.Text = "Winkel UL2  UL1:"
        '
        'TBEffektivwertUL3
        '
        Me.TBEffektivwertUL3.Location = New System.Drawing.Point(296, 286)
        Me.TBEffektivwertUL3.Name = "TBEffektivwertUL3"
        Me.TBEffektivwertUL3.ReadOnly = True
        Me.TBEffektivwertUL3.Size = New System.Drawing.Size(128, 20)
        Me.TBEffektivwertUL3.TabIndex = 64
        Me.TBEffektivwertUL3.TabStop = False
        '
        'LEffektivwertUL3
        '
        Me.LEffektivwertUL3.AutoSize = True
        Me.LEffektivwertUL3.Location = New System.Drawing.Point(293, 270)
        Me.LEffektivwertUL3.Name = "LEffektivwertUL3"
        Me.LEffektivwertUL3.Size = New System.Drawing.Size(89, 13)
        Me.LEffektivwertUL3.TabIndex = 63
        Me.LEffektivwertUL3.Text = "Effektivwert UL3:"
        '
        'TBEffektivwertUL2
        '
        Me.TBEffektivwertUL2.Location = New System.Drawing.Point(296, 247)
        Me.TBEffektivwertUL2.Name = "TBEffektivwertUL2"
        Me.TBEffektivwertUL2.ReadOnly = True
        Me.TBEffektivwertUL2.Size = New System.Drawing.Size(128, 20)
        Me.TBEffektivwertUL2.TabIndex = 62
        Me.TBEffektivwertUL2.TabStop = False
        '
        'LEffektivwertUL2
        '
        Me.LEffektivwertUL2.AutoSize = True
        Me.LEffektivwertUL2.Location = New System.Drawing.Point(293, 231)
        Me.LEffektivwertUL2.Name = "LEffektivwertUL2"
        Me.LEffektivwertUL2.Size = New System.Drawing.Size(89, 13)
        Me.LEffektivwertUL2.TabIndex = 61
        Me.LEffektivwertUL2.Text = "Effektivwert UL2:"
        '
        'TBEffektivwertUL1
        '
        Me.TBEffektivwertUL1.Location = New System.Drawing.Point(296, 208)
        Me.TBEffektivwertUL1.Name = "TBEffektivwertUL1"
        Me.TBEffektivwertUL1.ReadOnly = True
        Me.TBEffektivwertUL1.Size = New System.Drawing.Size(128, 20)
        Me.TBEffektivwertUL1.TabIndex = 60
        Me.TBEffektivwertUL1.TabStop = False
        '
        'LEffektivwertUL1
        '
        Me.LEffektivwertUL1.AutoSize = True
        Me.LEffektivwertUL1.Location = New System.Drawing.Point(293, 192)
        Me.LEffektivwertUL1.Name = "LEffektivwertUL1"
        Me.LEffektivwertUL1.Size = New System.Drawing.Size(89, 13)
        Me.LEffektivwertUL1.TabIndex = 59
        Me.LEffektivwertUL1.Text = "Effektivwert UL1:"
        '
        'TBEffektivwertILN
        '
        Me.TBEffektivwertILN.Location = New System.Drawing.Point(153, 325)
        Me.TBEffektivwertILN.Name = "TBEffektivwertILN"
        Me.TBEffektivwertILN.ReadOnly = True
        Me.TBEffektivwertILN.Size = New System.Drawing.Size(128, 20)
        Me.TBEffektivwertILN.TabIndex = 58
        Me.TBEffektivwertILN.TabStop = False
        '
        'LEffektivwertILN
        '
        Me.LEffektivwertILN.AutoSize = True
        Me.LEffektivwertILN.Location = New System.Drawing.Point(150, 309)
        Me.LEffektivwertILN.Name = "LEffektivwertILN"
        Me.LEffektivwertILN.Size = New System.Drawing.Size(92, 13)
        Me.LEffektivwertILN.TabIndex = 57
        Me.LEffektivwertILN.Text = "Effektivwert   ILN:"
        '
        'TBEffektivwertIL3
        '
        Me.TBEffektivwertIL3.Location = New System.Drawing.Point(153, 286)
        Me.TBEffektivwertIL3.Name = "TBEffektivwertIL3"
        Me.TBEffektivwertIL3.ReadOnly = True
        Me.TBEffektivwertIL3.Size = New System.Drawing.Size(128, 20)
        Me.TBEffektivwertIL3.TabIndex = 56
        Me.TBEffektivwertIL3.TabStop = False
        '
        'LEffektivwertIL3
        '
        Me.LEffektivwertIL3.AutoSize = True
        Me.LEffektivwertIL3.Location = New System.Drawing.Point(150, 270)
        Me.LEffektivwertIL3.Name = "LEffektivwertIL3"
        Me.LEffektivwertIL3.Size = New System.Drawing.Size(90, 13)
        Me.LEffektivwertIL3.TabIndex = 55
        Me.LEffektivwertIL3.Text = "Effektivwert   IL3:"
        '
        'TBEffektivwertIL2
        '
        Me.TBEffektivwertIL2.Location = New System.Drawing.Point(153, 247)
        Me.TBEffektivwertIL2.Name = "TBEffektivwertIL2"
        Me.TBEffektivwertIL2.ReadOnly = True
        Me.TBEffektivwertIL2.Size = New System.Drawing.Size(128, 20)
        Me.TBEffektivwertIL2.TabIndex = 54
        Me.TBEffektivwertIL2.TabStop = False
        '
        'LEffektivwertIL2
        '
        Me.LEffektivwertIL2.AutoSize = True
        Me.LEffektivwertIL2.Location = New System.Drawing.Point(150, 231)
        Me.LEffektivwertIL2.Name = "LEffektivwertIL2"
        Me.LEffektivwertIL2.Size = New System.Drawing.Size(87, 13)
        Me.LEffektivwertIL2.TabIndex = 53
        Me.LEffektivwertIL2.Text = "Effektivwert  IL2:"
        '
        'TBEffektivwertIL1
        '
        Me.TBEffektivwertIL1.Location = New System.Drawing.Point(153, 208)
        Me.TBEffektivwertIL1.Name = "TBEffektivwertIL1"
        Me.TBEffektivwertIL1.ReadOnly = True
        Me.TBEffektivwertIL1.Size = New System.Drawing.Size(128, 20)
        Me.TBEffektivwertIL1.TabIndex = 52
        Me.TBEffektivwertIL1.TabStop = False
        '
        'LEffektivwertIL1
        '
        Me.LEffektivwertIL1.AutoSize = True
        Me.LEffektivwertIL1.Location = New System.Drawing.Point(150, 192)
        Me.LEffektivwertIL1.Name = "LEffektivwertIL1"
        Me.LEffektivwertIL1.Size = New System.Drawing.Size(90, 13)
        Me.LEffektivwertIL1.TabIndex = 51
        Me.LEffektivwertIL1.Text = "Effektivwert   IL1:"
        '
        'TBWirkleistungL3
        '
        Me.TBWirkleistungL3.Location = New System.Drawing.Point(11, 325)
        Me.TBWirkleistungL3.Name = "TBWirkleistungL3"
        Me.TBWirkleistungL3.ReadOnly = True
        Me.TBWirkleistungL3.Size = New System.Drawing.Size(128, 20)
        Me.TBWirkleistungL3.TabIndex = 50
        Me.TBWirkleistungL3.TabStop = False
        '
        'LWirkleistungL3
        '
        Me.LWirkleistungL3.AutoSize = True
        Me.LWirkleistungL3.Location = New System.Drawing.Point(8, 309)
        Me.LWirkleistungL3.Name = "LWirkleistungL3"
        Me.LWirkleistungL3.Size = New System.Drawing.Size(86, 13)
        Me.LWirkleistungL3.TabIndex = 49
        Me.LWirkleistungL3.Text = "Wirkleistung  L3:"
        '
        'TBWirkleistungL2
        '
        Me.TBWirkleistungL2.Location = New System.Drawing.Point(11, 286)
        Me.TBWirkleistungL2.Name = "TBWirkleistungL2"
        Me.TBWirkleistungL2.ReadOnly = True
        Me.TBWirkleistungL2.Size = New System.Drawing.Size(128, 20)
        Me.TBWirkleistungL2.TabIndex = 48
        Me.TBWirkleistungL2.TabStop = False
        '
        'LWirkleistungL2
        '
        Me.LWirkleistungL2.AutoSize = True
        Me.LWirkleistungL2.Location = New System.Drawing.Point(8, 270)
        Me.LWirkleistungL2.Name = "LWirkleistungL2"
        Me.LWirkleistungL2.Size = New System.Drawing.Size(86, 13)
        Me.LWirkleistungL2.TabIndex = 47
        Me.LWirkleistungL2.Text = "Wirkleistung  L2:"
        '
        'TBWirkleistungL1
        '
        Me.TBWirkleistungL1.Location = New System.Drawing.Point(11, 247)
        Me.TBWirkleistungL1.Name = "TBWirkleistungL1"
        Me.TBWirkleistungL1.ReadOnly = True
        Me.TBWirkleistungL1.Size = New System.Drawing.Size(128, 20)
        Me.TBWirkleistungL1.TabIndex = 46
        Me.TBWirkleistungL1.TabStop = False
        '
        'LWirkleistungL1
        '
        Me.LWirkleistungL1.AutoSize = True
        Me.LWirkleistungL1.Location = New System.Drawing.Point(8, 231)
        Me.LWirkleistungL1.Name = "LWirkleistungL1"
        Me.LWirkleistungL1.Size = New System.Drawing.Size(86, 13)
        Me.LWirkleistungL1.TabIndex = 45
        Me.LWirkleistungL1.Text = "Wirkleistung  L1:"
        '
        'TBWirkleistungssumme
        '
        Me.TBWirkleistungssumme.Location = New System.Drawing.Point(11, 208)
        Me.TBWirkleistungssumme.Name = "TBWirkleistungssumme"
        Me.TBWirkleistungssumme.ReadOnly = True
        Me.TBWirkleistungssumme.Size = New System.Drawing.Size(128, 20)
        Me.TBWirkleistungssumme.TabIndex = 44
        Me.TBWirkleistungssumme.TabStop = False
        '
        'LWirkleistungssumme
        '
        Me.LWirkleistungssumme.AutoSize = True
        Me.LWirkleistungssumme.Location = New System.Drawing.Point(8, 192)
        Me.LWirkleistungssumme.Name = "LWirkleistungssumme"
        Me.LWirkleistungssumme.Size = New System.Drawing.Size(106, 13)
        Me.LWirkleistungssumme.TabIndex = 43
        Me.LWirkleistungssumme.Text = "Wirkleistungssumme:"
        '
        'LWBasisModule
        '
        Me.LWBasisModule.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.Geraeterklasee, Me.Hersteller, Me.ServerIdentifikation})
        Me.LWBasisModule.FullRowSelect = True
        Me.LWBasisModule.HideSelection = False
        Me.LWBasisModule.Location = New System.Drawing.Point(3, 3)
        Me.LWBasisModule.MultiSelect = False
        Me.LWBasisModule.Name = "LWBasisModule"
        Me.LWBasisModule.Size = New System.Drawing.Size(563, 155)
        Me.LWBasisModule.TabIndex = 0
        Me.LWBasisModule.UseCompatibleStateImageBehavior = False
        Me.LWBasisModule.View = System.Windows.Forms.View.Details
        '
        'Geraeterklasee
        '
        Me.Geraeterklasee.Text = "Geräteklasse"
        Me.Geraeterklasee.Width = 208
        '
        'Hersteller
        '
        Me.Hersteller.Text = "Hersteller"
        Me.Hersteller.Width = 200
        '
        'ServerIdentifikation
        '
        Me.ServerIdentifikation.Text = "Server-Identifikation"
        Me.ServerIdentifikation.Width = 141
        '
        'PSynchronisation
        '
        Me.PSynchronisation.Controls.Add(Me.GBPeriodischerSynchrotoken)
        Me.PSynchronisation.Controls.Add(Me.GBNTPServer)
        Me.PSynchronisation.Location = New System.Drawing.Point(108, 6)
        Me.PSynchronisation.Name = "PSynchronisation"
        Me.PSynchronisation.Size = New System.Drawing.Size(90, 55)
        Me.PSynchronisation.TabIndex = 8
        '
        'GBPeriodischerSynchrotoken
        '
        Me.GBPeriodischerSynchrotoken.Controls.Add(Me.PeriodeVersendungSyncToken)
        Me.GBPeriodischerSynchrotoken.Controls.Add(Me.CBZugriffNTPServer)
        Me.GBPeriodischerSynchrotoken.Controls.Add(Me.VersatzVersendung)
        Me.GBPeriodischerSynchrotoken.Controls.Add(Me.NUDVersatVersendungSyncToken)
        Me.GBPeriodischerSynchrotoken.Controls.Add(Me.NUDPeriodeVersendungSyncToken)
        Me.GBPeriodischerSynchrotoken.Location = New System.Drawing.Point(196, 3)
        Me.GBPeriodischerSynchrotoken.Name = "GBPeriodischerSynchrotoken"
        Me.GBPeriodischerSynchrotoken.Size = New System.Drawing.Size(249, 148)
        Me.GBPeriodischerSynchrotoken.TabIndex = 50
        Me.GBPeriodischerSynchrotoken.TabStop = False
        Me.GBPeriodischerSynchrotoken.Text = "Periodischer Synchron-Token"
        '
        'PeriodeVersendungSyncToken
        '
        Me.PeriodeVersendungSyncToken.AutoSize = True
        Me.PeriodeVersendungSyncToken.Location = New System.Drawing.Point(8, 39)
        Me.PeriodeVersendungSyncToken.Name = "PeriodeVersendungSyncToken"
        Me.PeriodeVersendungSyncToken.Size = New System.Drawing.Size(225, 13)
        Me.PeriodeVersendungSyncToken.TabIndex = 42
        Me.PeriodeVersendungSyncToken.Text = "Periode zur Versendung d. Sync.-Token (sec):"
        '
        'CBZugriffNTPServer
        '
        Me.CBZugriffNTPServer.AutoSize = True
        Me.CBZugriffNTPServer.Location = New System.Drawing.Point(11, 19)
        Me.CBZugriffNTPServer.Name = "CBZugriffNTPServer"
        Me.CBZugriffNTPServer.Size = New System.Drawing.Size(62, 17)
        Me.CBZugriffNTPServer.TabIndex = 7
        Me.CBZugriffNTPServer.Tag = "1"
        Me.CBZugriffNTPServer.Text = "An/Aus"
        Me.CBZugriffNTPServer.UseVisualStyleBackColor = True
        '
        'VersatzVersendung
        '
        Me.VersatzVersendung.Location = New System.Drawing.Point(8, 79)
        Me.VersatzVersendung.Name = "VersatzVersendung"
        Me.VersatzVersendung.Size = New System.Drawing.Size(199, 27)
        Me.VersatzVersendung.TabIndex = 43
        Me.VersatzVersendung.Text = "Versatz zur Versendung des Sync.-Token bezogen auf 00:00:00 (sec):"
        '
        'NUDVersatVersendungSyncToken
        '
        Me.NUDVersatVersendungSyncToken.Location = New System.Drawing.Point(11, 109)
        Me.NUDVersatVersendungSyncToken.Maximum = New Decimal(New Integer() {0, 1, 0, 0})
        Me.NUDVersatVersendungSyncToken.Name = "NUDVersatVersendungSyncToken"
        Me.NUDVersatVersendungSyncToken.Size = New System.Drawing.Size(87, 20)
        Me.NUDVersatVersendungSyncToken.TabIndex = 9
        Me.NUDVersatVersendungSyncToken.Tag = "3"
        '
        'NUDPeriodeVersendungSyncToken
        '
        Me.NUDPeriodeVersendungSyncToken.Location = New System.Drawing.Point(11, 55)
        Me.NUDPeriodeVersendungSyncToken.Maximum = New Decimal(New Integer() {0, 1, 0, 0})
        Me.NUDPeriodeVersendungSyncToken.Name = "NUDPeriodeVersendungSyncToken"
        Me.NUDPeriodeVersendungSyncToken.Size = New System.Drawing.Size(87, 20)
        Me.NUDPeriodeVersendungSyncToken.TabIndex = 8
        Me.NUDPeriodeVersendungSyncToken.Tag = "2"
        '
        'GBNTPServer
        '
        Me.GBNTPServer.Controls.Add(Me.TBIPAdresseNTPServer5)
        Me.GBNTPServer.Controls.Add(Me.LIPAdresseNTPServer1)
        Me.GBNTPServer.Controls.Add(Me.LIPAdresseNTPServer5)
        Me.GBNTPServer.Controls.Add(Me.TBIPAdresseNTPServer4)
        Me.GBNTPServer.Controls.Add(Me.TBIPAdresseNTPServer1)
        Me.GBNTPServer.Controls.Add(Me.LIPAdresseNTPServer2)
        Me.GBNTPServer.Controls.Add(Me.LIPAdresseNTPServer4)
        Me.GBNTPServer.Controls.Add(Me.TBIPAdresseNTPServer2)
        Me.GBNTPServer.Controls.Add(Me.LIPAdresseNTPServer3)
        Me.GBNTPServer.Controls.Add(Me.TBIPAdresseNTPServer3)
        Me.GBNTPServer.Location = New System.Drawing.Point(11, 3)
        Me.GBNTPServer.Name = "GBNTPServer"
        Me.GBNTPServer.Size = New System.Drawing.Size(179, 230)
        Me.GBNTPServer.TabIndex = 49
        Me.GBNTPServer.TabStop = False
        Me.GBNTPServer.Text = "NTP-Server"
        '
        'TBIPAdresseNTPServer5
        '
        Me.TBIPAdresseNTPServer5.Location = New System.Drawing.Point(7, 195)
        Me.TBIPAdresseNTPServer5.Name = "TBIPAdresseNTPServer5"
        Me.TBIPAdresseNTPServer5.Size = New System.Drawing.Size(160, 20)
        Me.TBIPAdresseNTPServer5.TabIndex = 5
        Me.TBIPAdresseNTPServer5.Tag = "5"
        '
        'LIPAdresseNTPServer1
        '
        Me.LIPAdresseNTPServer1.AutoSize = True
        Me.LIPAdresseNTPServer1.Location = New System.Drawing.Point(6, 20)
        Me.LIPAdresseNTPServer1.Name = "LIPAdresseNTPServer1"
        Me.LIPAdresseNTPServer1.Size = New System.Drawing.Size(160, 13)
        Me.LIPAdresseNTPServer1.TabIndex = 60
        Me.LIPAdresseNTPServer1.Text = "IP-Adresse des NTP-Servers (1):"
        '
        'LIPAdresseNTPServer5
        '
        Me.LIPAdresseNTPServer5.AutoSize = True
        Me.LIPAdresseNTPServer5.Location = New System.Drawing.Point(6, 179)
        Me.LIPAdresseNTPServer5.Name = "LIPAdresseNTPServer5"
        Me.LIPAdresseNTPServer5.Size = New System.Drawing.Size(160, 13)
        Me.LIPAdresseNTPServer5.TabIndex = 83
        Me.LIPAdresseNTPServer5.Text = "IP-Adresse des NTP-Servers (5):"
        '
        'TBIPAdresseNTPServer4
        '
        Me.TBIPAdresseNTPServer4.Location = New System.Drawing.Point(7, 155)
        Me.TBIPAdresseNTPServer4.Name = "TBIPAdresseNTPServer4"
        Me.TBIPAdresseNTPServer4.Size = New System.Drawing.Size(160, 20)
        Me.TBIPAdresseNTPServer4.TabIndex = 4
        Me.TBIPAdresseNTPServer4.Tag = "4"
        '
        'TBIPAdresseNTPServer1
        '
        Me.TBIPAdresseNTPServer1.Location = New System.Drawing.Point(7, 36)
        Me.TBIPAdresseNTPServer1.Name = "TBIPAdresseNTPServer1"
        Me.TBIPAdresseNTPServer1.Size = New System.Drawing.Size(160, 20)
        Me.TBIPAdresseNTPServer1.TabIndex = 1
        Me.TBIPAdresseNTPServer1.Tag = "1"
        '
        'LIPAdresseNTPServer2
        '
        Me.LIPAdresseNTPServer2.AutoSize = True
        Me.LIPAdresseNTPServer2.Location = New System.Drawing.Point(6, 59)
        Me.LIPAdresseNTPServer2.Name = "LIPAdresseNTPServer2"
        Me.LIPAdresseNTPServer2.Size = New System.Drawing.Size(160, 13)
        Me.LIPAdresseNTPServer2.TabIndex = 77
        Me.LIPAdresseNTPServer2.Text = "IP-Adresse des NTP-Servers (2):"
        '
        'LIPAdresseNTPServer4
        '
        Me.LIPAdresseNTPServer4.AutoSize = True
        Me.LIPAdresseNTPServer4.Location = New System.Drawing.Point(6, 139)
        Me.LIPAdresseNTPServer4.Name = "LIPAdresseNTPServer4"
        Me.LIPAdresseNTPServer4.Size = New System.Drawing.Size(160, 13)
        Me.LIPAdresseNTPServer4.TabIndex = 81
        Me.LIPAdresseNTPServer4.Text = "IP-Adresse des NTP-Servers (4):"
        '
        'TBIPAdresseNTPServer2
        '
        Me.TBIPAdresseNTPServer2.Location = New System.Drawing.Point(7, 75)
        Me.TBIPAdresseNTPServer2.Name = "TBIPAdresseNTPServer2"
        Me.TBIPAdresseNTPServer2.Size = New System.Drawing.Size(160, 20)
        Me.TBIPAdresseNTPServer2.TabIndex = 2
        Me.TBIPAdresseNTPServer2.Tag = "2"
        '
        'LIPAdresseNTPServer3
        '
        Me.LIPAdresseNTPServer3.AutoSize = True
        Me.LIPAdresseNTPServer3.Location = New System.Drawing.Point(6, 98)
        Me.LIPAdresseNTPServer3.Name = "LIPAdresseNTPServer3"
        Me.LIPAdresseNTPServer3.Size = New System.Drawing.Size(160, 13)
        Me.LIPAdresseNTPServer3.TabIndex = 79
        Me.LIPAdresseNTPServer3.Text = "IP-Adresse des NTP-Servers (3):"
        '
        'TBIPAdresseNTPServer3
        '
        Me.TBIPAdresseNTPServer3.Location = New System.Drawing.Point(7, 114)
        Me.TBIPAdresseNTPServer3.Name = "TBIPAdresseNTPServer3"
        Me.TBIPAdresseNTPServer3.Size = New System.Drawing.Size(160, 20)
        Me.TBIPAdresseNTPServer3.TabIndex = 3
        Me.TBIPAdresseNTPServer3.Tag = "3"
        '
        'PFWDownload
        '
        Me.PFWDownload.Controls.Add(Me.LWFirmware)
        Me.PFWDownload.Controls.Add(Me.LListeFWAbschnitte)
        Me.PFWDownload.Location = New System.Drawing.Point(108, 67)
        Me.PFWDownload.Name = "PFWDownload"
        Me.PFWDownload.Size = New System.Drawing.Size(90, 55)
        Me.PFWDownload.TabIndex = 9
        '
        'LWFirmware
        '
        Me.LWFirmware.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader10, Me.ColumnHeader11})
        Me.LWFirmware.FullRowSelect = True
        Me.LWFirmware.Location = New System.Drawing.Point(12, 25)
        Me.LWFirmware.MultiSelect = False
        Me.LWFirmware.Name = "LWFirmware"
        Me.LWFirmware.Size = New System.Drawing.Size(540, 166)
        Me.LWFirmware.TabIndex = 16
        Me.LWFirmware.UseCompatibleStateImageBehavior = False
        Me.LWFirmware.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader10
        '
        Me.ColumnHeader10.Text = "Name"
        Me.ColumnHeader10.Width = 259
        '
        'ColumnHeader11
        '
        Me.ColumnHeader11.Text = "Version"
        Me.ColumnHeader11.Width = 200
        '
        'LListeFWAbschnitte
        '
        Me.LListeFWAbschnitte.AutoSize = True
        Me.LListeFWAbschnitte.Location = New System.Drawing.Point(9, 9)
        Me.LListeFWAbschnitte.Name = "LListeFWAbschnitte"
        Me.LListeFWAbschnitte.Size = New System.Drawing.Size(148, 13)
        Me.LListeFWAbschnitte.TabIndex = 14
        Me.LListeFWAbschnitte.Text = "Liste der Firmware-Abschnitte:"
        '
        'PIWModule
        '
        Me.PIWModule.Controls.Add(Me.GBIWModule)
        Me.PIWModule.Controls.Add(Me.LWIWModule)
        Me.PIWModule.Location = New System.Drawing.Point(108, 311)
        Me.PIWModule.Name = "PIWModule"
        Me.PIWModule.Size = New System.Drawing.Size(90, 53)
        Me.PIWModule.TabIndex = 18
        '
        'GBIWModule
        '
        Me.GBIWModule.Controls.Add(Me.LIWStatuswort)
        Me.GBIWModule.Controls.Add(Me.TBIWStatuswort)
        Me.GBIWModule.Controls.Add(Me.GBIKAktuelleWerte)
        Me.GBIWModule.Controls.Add(Me.GBSetzbareImpulskonstante)
        Me.GBIWModule.Controls.Add(Me.CBImpulskonstantenAusBM)
        Me.GBIWModule.Controls.Add(Me.NUDIKLaengerRP)
        Me.GBIWModule.Controls.Add(Me.LLaengeRP)
        Me.GBIWModule.Location = New System.Drawing.Point(4, 138)
        Me.GBIWModule.Name = "GBIWModule"
        Me.GBIWModule.Size = New System.Drawing.Size(585, 252)
        Me.GBIWModule.TabIndex = 8
        Me.GBIWModule.TabStop = False
        Me.GBIWModule.Text = "IW-Module"
        '
        'LIWStatuswort
        '
        Me.LIWStatuswort.AutoSize = True
        Me.LIWStatuswort.Location = New System.Drawing.Point(284, 38)
        Me.LIWStatuswort.Name = "LIWStatuswort"
        Me.LIWStatuswort.Size = New System.Drawing.Size(60, 13)
        Me.LIWStatuswort.TabIndex = 78
        Me.LIWStatuswort.Text = "Statuswort:"
        '
        'TBIWStatuswort
        '
        Me.TBIWStatuswort.Location = New System.Drawing.Point(350, 34)
        Me.TBIWStatuswort.Name = "TBIWStatuswort"
        Me.TBIWStatuswort.ReadOnly = True
        Me.TBIWStatuswort.Size = New System.Drawing.Size(160, 20)
        Me.TBIWStatuswort.TabIndex = 77
        Me.TBIWStatuswort.TabStop = False
        '
        'GBIKAktuelleWerte
        '
        Me.GBIKAktuelleWerte.Controls.Add(Me.TBIKAktuelleR4)
        Me.GBIKAktuelleWerte.Controls.Add(Me.LIKAktuelleR4)
        Me.GBIKAktuelleWerte.Controls.Add(Me.TBIKAktuelleR3)
        Me.GBIKAktuelleWerte.Controls.Add(Me.LIKAktuelleR3)
        Me.GBIKAktuelleWerte.Controls.Add(Me.TBIKAktuelleR2)
        Me.GBIKAktuelleWerte.Controls.Add(Me.LIKAktuelleR2)
        Me.GBIKAktuelleWerte.Controls.Add(Me.TBIKAktuelleR1)
        Me.GBIKAktuelleWerte.Controls.Add(Me.LIKAktuelleR1)
        Me.GBIKAktuelleWerte.Controls.Add(Me.TBIKAktuelleAminus)
        Me.GBIKAktuelleWerte.Controls.Add(Me.LIKAktuelleAMinus)
        Me.GBIKAktuelleWerte.Controls.Add(Me.TBIKAktuelleAPlus)
        Me.GBIKAktuelleWerte.Controls.Add(Me.LIKAktuelleAPlus)
        Me.GBIKAktuelleWerte.Location = New System.Drawing.Point(7, 66)
        Me.GBIKAktuelleWerte.Name = "GBIKAktuelleWerte"
        Me.GBIKAktuelleWerte.Size = New System.Drawing.Size(248, 143)
        Me.GBIKAktuelleWerte.TabIndex = 6
        Me.GBIKAktuelleWerte.TabStop = False
        Me.GBIKAktuelleWerte.Text = "Aktuelle verwendete Impulskonstanten"
        '
        'TBIKAktuelleR4
        '
        Me.TBIKAktuelleR4.Location = New System.Drawing.Point(131, 113)
        Me.TBIKAktuelleR4.Name = "TBIKAktuelleR4"
        Me.TBIKAktuelleR4.ReadOnly = True
        Me.TBIKAktuelleR4.Size = New System.Drawing.Size(100, 20)
        Me.TBIKAktuelleR4.TabIndex = 11
        Me.TBIKAktuelleR4.TabStop = False
        '
        'LIKAktuelleR4
        '
        Me.LIKAktuelleR4.AutoSize = True
        Me.LIKAktuelleR4.Location = New System.Drawing.Point(128, 97)
        Me.LIKAktuelleR4.Name = "LIKAktuelleR4"
        Me.LIKAktuelleR4.Size = New System.Drawing.Size(21, 13)
        Me.LIKAktuelleR4.TabIndex = 10
        Me.LIKAktuelleR4.Text = "R4"
        '
        'TBIKAktuelleR3
        '
        Me.TBIKAktuelleR3.Location = New System.Drawing.Point(131, 74)
        Me.TBIKAktuelleR3.Name = "TBIKAktuelleR3"
        Me.TBIKAktuelleR3.ReadOnly = True
        Me.TBIKAktuelleR3.Size = New System.Drawing.Size(100, 20)
        Me.TBIKAktuelleR3.TabIndex = 9
        Me.TBIKAktuelleR3.TabStop = False
        '
        'LIKAktuelleR3
        '
        Me.LIKAktuelleR3.AutoSize = True
        Me.LIKAktuelleR3.Location = New System.Drawing.Point(128, 58)
        Me.LIKAktuelleR3.Name = "LIKAktuelleR3"
        Me.LIKAktuelleR3.Size = New System.Drawing.Size(21, 13)
        Me.LIKAktuelleR3.TabIndex = 8
        Me.LIKAktuelleR3.Text = "R3"
        '
        'TBIKAktuelleR2
        '
        Me.TBIKAktuelleR2.Location = New System.Drawing.Point(131, 35)
        Me.TBIKAktuelleR2.Name = "TBIKAktuelleR2"
        Me.TBIKAktuelleR2.ReadOnly = True
        Me.TBIKAktuelleR2.Size = New System.Drawing.Size(100, 20)
        Me.TBIKAktuelleR2.TabIndex = 7
        Me.TBIKAktuelleR2.TabStop = False
        '
        'LIKAktuelleR2
        '
        Me.LIKAktuelleR2.AutoSize = True
        Me.LIKAktuelleR2.Location = New System.Drawing.Point(128, 19)
        Me.LIKAktuelleR2.Name = "LIKAktuelleR2"
        Me.LIKAktuelleR2.Size = New System.Drawing.Size(21, 13)
        Me.LIKAktuelleR2.TabIndex = 6
        Me.LIKAktuelleR2.Text = "R2"
        '
        'TBIKAktuelleR1
        '
        Me.TBIKAktuelleR1.Location = New System.Drawing.Point(11, 113)
        Me.TBIKAktuelleR1.Name = "TBIKAktuelleR1"
        Me.TBIKAktuelleR1.ReadOnly = True
        Me.TBIKAktuelleR1.Size = New System.Drawing.Size(100, 20)
        Me.TBIKAktuelleR1.TabIndex = 5
        Me.TBIKAktuelleR1.TabStop = False
        '
        'LIKAktuelleR1
        '
        Me.LIKAktuelleR1.AutoSize = True
        Me.LIKAktuelleR1.Location = New System.Drawing.Point(8, 97)
        Me.LIKAktuelleR1.Name = "LIKAktuelleR1"
        Me.LIKAktuelleR1.Size = New System.Drawing.Size(21, 13)
        Me.LIKAktuelleR1.TabIndex = 4
        Me.LIKAktuelleR1.Text = "R1"
        '
        'TBIKAktuelleAminus
        '
        Me.TBIKAktuelleAminus.Location = New System.Drawing.Point(11, 74)
        Me.TBIKAktuelleAminus.Name = "TBIKAktuelleAminus"
        Me.TBIKAktuelleAminus.ReadOnly = True
        Me.TBIKAktuelleAminus.Size = New System.Drawing.Size(100, 20)
        Me.TBIKAktuelleAminus.TabIndex = 3
        Me.TBIKAktuelleAminus.TabStop = False
        '
        'LIKAktuelleAMinus
        '
        Me.LIKAktuelleAMinus.AutoSize = True
        Me.LIKAktuelleAMinus.Location = New System.Drawing.Point(8, 58)
        Me.LIKAktuelleAMinus.Name = "LIKAktuelleAMinus"
        Me.LIKAktuelleAMinus.Size = New System.Drawing.Size(17, 13)
        Me.LIKAktuelleAMinus.TabIndex = 2
        Me.LIKAktuelleAMinus.Text = "A-"
        '
        'TBIKAktuelleAPlus
        '
        Me.TBIKAktuelleAPlus.Location = New System.Drawing.Point(11, 35)
        Me.TBIKAktuelleAPlus.Name = "TBIKAktuelleAPlus"
        Me.TBIKAktuelleAPlus.ReadOnly = True
        Me.TBIKAktuelleAPlus.Size = New System.Drawing.Size(100, 20)
        Me.TBIKAktuelleAPlus.TabIndex = 1
        Me.TBIKAktuelleAPlus.TabStop = False
        '
        'LIKAktuelleAPlus
        '
        Me.LIKAktuelleAPlus.AutoSize = True
        Me.LIKAktuelleAPlus.Location = New System.Drawing.Point(8, 19)
        Me.LIKAktuelleAPlus.Name = "LIKAktuelleAPlus"
        Me.LIKAktuelleAPlus.Size = New System.Drawing.Size(20, 13)
        Me.LIKAktuelleAPlus.TabIndex = 0
        Me.LIKAktuelleAPlus.Text = "A+"
        '
        'GBSetzbareImpulskonstante
        '
        Me.GBSetzbareImpulskonstante.Controls.Add(Me.NUDIKR4)
        Me.GBSetzbareImpulskonstante.Controls.Add(Me.LIKR4)
        Me.GBSetzbareImpulskonstante.Controls.Add(Me.NUDIKR3)
        Me.GBSetzbareImpulskonstante.Controls.Add(Me.LIKR3)
        Me.GBSetzbareImpulskonstante.Controls.Add(Me.NUDIKR2)
        Me.GBSetzbareImpulskonstante.Controls.Add(Me.LIKR2)
        Me.GBSetzbareImpulskonstante.Controls.Add(Me.NUDIKR1)
        Me.GBSetzbareImpulskonstante.Controls.Add(Me.LIKR1)
        Me.GBSetzbareImpulskonstante.Controls.Add(Me.NUDIKAminus)
        Me.GBSetzbareImpulskonstante.Controls.Add(Me.LIKAMinus)
        Me.GBSetzbareImpulskonstante.Controls.Add(Me.NUDIKAplus)
        Me.GBSetzbareImpulskonstante.Controls.Add(Me.LIKAPlus)
        Me.GBSetzbareImpulskonstante.Location = New System.Drawing.Point(285, 66)
        Me.GBSetzbareImpulskonstante.Name = "GBSetzbareImpulskonstante"
        Me.GBSetzbareImpulskonstante.Size = New System.Drawing.Size(250, 139)
        Me.GBSetzbareImpulskonstante.TabIndex = 5
        Me.GBSetzbareImpulskonstante.TabStop = False
        Me.GBSetzbareImpulskonstante.Text = "Setzbare Impulskonstanten"
        '
        'NUDIKR4
        '
        Me.NUDIKR4.Location = New System.Drawing.Point(131, 112)
        Me.NUDIKR4.Maximum = New Decimal(New Integer() {-1, 0, 0, 0})
        Me.NUDIKR4.Name = "NUDIKR4"
        Me.NUDIKR4.Size = New System.Drawing.Size(100, 20)
        Me.NUDIKR4.TabIndex = 8
        Me.NUDIKR4.Value = New Decimal(New Integer() {900, 0, 0, 0})
        '
        'LIKR4
        '
        Me.LIKR4.AutoSize = True
        Me.LIKR4.Location = New System.Drawing.Point(128, 96)
        Me.LIKR4.Name = "LIKR4"
        Me.LIKR4.Size = New System.Drawing.Size(21, 13)
        Me.LIKR4.TabIndex = 15
        Me.LIKR4.Text = "R4"
        '
        'NUDIKR3
        '
        Me.NUDIKR3.Location = New System.Drawing.Point(131, 73)
        Me.NUDIKR3.Maximum = New Decimal(New Integer() {-1, 0, 0, 0})
        Me.NUDIKR3.Name = "NUDIKR3"
        Me.NUDIKR3.Size = New System.Drawing.Size(100, 20)
        Me.NUDIKR3.TabIndex = 7
        Me.NUDIKR3.Value = New Decimal(New Integer() {900, 0, 0, 0})
        '
        'LIKR3
        '
        Me.LIKR3.AutoSize = True
        Me.LIKR3.Location = New System.Drawing.Point(128, 57)
        Me.LIKR3.Name = "LIKR3"
        Me.LIKR3.Size = New System.Drawing.Size(21, 13)
        Me.LIKR3.TabIndex = 13
        Me.LIKR3.Text = "R3"
        '
        'NUDIKR2
        '
        Me.NUDIKR2.Location = New System.Drawing.Point(131, 34)
        Me.NUDIKR2.Maximum = New Decimal(New Integer() {-1, 0, 0, 0})
        Me.NUDIKR2.Name = "NUDIKR2"
        Me.NUDIKR2.Size = New System.Drawing.Size(100, 20)
        Me.NUDIKR2.TabIndex = 6
        Me.NUDIKR2.Value = New Decimal(New Integer() {900, 0, 0, 0})
        '
        'LIKR2
        '
        Me.LIKR2.AutoSize = True
        Me.LIKR2.Location = New System.Drawing.Point(128, 18)
        Me.LIKR2.Name = "LIKR2"
        Me.LIKR2.Size = New System.Drawing.Size(21, 13)
        Me.LIKR2.TabIndex = 11
        Me.LIKR2.Text = "R2"
        '
        'NUDIKR1
        '
        Me.NUDIKR1.Location = New System.Drawing.Point(10, 112)
        Me.NUDIKR1.Maximum = New Decimal(New Integer() {-1, 0, 0, 0})
        Me.NUDIKR1.Name = "NUDIKR1"
        Me.NUDIKR1.Size = New System.Drawing.Size(100, 20)
        Me.NUDIKR1.TabIndex = 5
        Me.NUDIKR1.Value = New Decimal(New Integer() {900, 0, 0, 0})
        '
        'LIKR1
        '
        Me.LIKR1.AutoSize = True
        Me.LIKR1.Location = New System.Drawing.Point(7, 96)
        Me.LIKR1.Name = "LIKR1"
        Me.LIKR1.Size = New System.Drawing.Size(21, 13)
        Me.LIKR1.TabIndex = 9
        Me.LIKR1.Text = "R1"
        '
        'NUDIKAminus
        '
        Me.NUDIKAminus.Location = New System.Drawing.Point(10, 73)
        Me.NUDIKAminus.Maximum = New Decimal(New Integer() {-1, 0, 0, 0})
        Me.NUDIKAminus.Name = "NUDIKAminus"
        Me.NUDIKAminus.Size = New System.Drawing.Size(100, 20)
        Me.NUDIKAminus.TabIndex = 4
        Me.NUDIKAminus.Value = New Decimal(New Integer() {900, 0, 0, 0})
        '
        'LIKAMinus
        '
        Me.LIKAMinus.AutoSize = True
        Me.LIKAMinus.Location = New System.Drawing.Point(7, 57)
        Me.LIKAMinus.Name = "LIKAMinus"
        Me.LIKAMinus.Size = New System.Drawing.Size(17, 13)
        Me.LIKAMinus.TabIndex = 7
        Me.LIKAMinus.Text = "A-"
        '
        'NUDIKAplus
        '
        Me.NUDIKAplus.Location = New System.Drawing.Point(10, 34)
        Me.NUDIKAplus.Maximum = New Decimal(New Integer() {-1, 0, 0, 0})
        Me.NUDIKAplus.Name = "NUDIKAplus"
        Me.NUDIKAplus.Size = New System.Drawing.Size(100, 20)
        Me.NUDIKAplus.TabIndex = 3
        Me.NUDIKAplus.Value = New Decimal(New Integer() {900, 0, 0, 0})
        '
        'LIKAPlus
        '
        Me.LIKAPlus.AutoSize = True
        Me.LIKAPlus.Location = New System.Drawing.Point(7, 18)
        Me.LIKAPlus.Name = "LIKAPlus"
        Me.LIKAPlus.Size = New System.Drawing.Size(20, 13)
        Me.LIKAPlus.TabIndex = 0
        Me.LIKAPlus.Text = "A+"
        '
        'CBImpulskonstantenAusBM
        '
        Me.CBImpulskonstantenAusBM.AutoSize = True
        Me.CBImpulskonstantenAusBM.Location = New System.Drawing.Point(113, 37)
        Me.CBImpulskonstantenAusBM.Name = "CBImpulskonstantenAusBM"
        Me.CBImpulskonstantenAusBM.Size = New System.Drawing.Size(148, 17)
        Me.CBImpulskonstantenAusBM.TabIndex = 2
        Me.CBImpulskonstantenAusBM.Text = "Impulskonstanten aus BM"
        Me.CBImpulskonstantenAusBM.UseVisualStyleBackColor = True
        '
        'NUDIKLaengerRP
        '
        Me.NUDIKLaengerRP.Location = New System.Drawing.Point(7, 37)
        Me.NUDIKLaengerRP.Maximum = New Decimal(New Integer() {-1, 0, 0, 0})
        Me.NUDIKLaengerRP.Name = "NUDIKLaengerRP"
        Me.NUDIKLaengerRP.Size = New System.Drawing.Size(100, 20)
        Me.NUDIKLaengerRP.TabIndex = 1
        Me.NUDIKLaengerRP.Value = New Decimal(New Integer() {900, 0, 0, 0})
        '
        'LLaengeRP
        '
        Me.LLaengeRP.AutoSize = True
        Me.LLaengeRP.Location = New System.Drawing.Point(5, 20)
        Me.LLaengeRP.Name = "LLaengeRP"
        Me.LLaengeRP.Size = New System.Drawing.Size(102, 13)
        Me.LLaengeRP.TabIndex = 2
        Me.LLaengeRP.Text = "Länge der RP (sec):"
        '
        'LWIWModule
        '
        Me.LWIWModule.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader4, Me.ColumnHeader5, Me.ColumnHeader6})
        Me.LWIWModule.FullRowSelect = True
        Me.LWIWModule.HideSelection = False
        Me.LWIWModule.Location = New System.Drawing.Point(3, 3)
        Me.LWIWModule.MultiSelect = False
        Me.LWIWModule.Name = "LWIWModule"
        Me.LWIWModule.Size = New System.Drawing.Size(563, 132)
        Me.LWIWModule.TabIndex = 2
        Me.LWIWModule.UseCompatibleStateImageBehavior = False
        Me.LWIWModule.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "Geräteklasse"
        Me.ColumnHeader4.Width = 208
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "Hersteller"
        Me.ColumnHeader5.Width = 200
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "Server-Identifikation"
        Me.ColumnHeader6.Width = 141
        '
        'BUebernehmen
        '
        Me.BUebernehmen.Location = New System.Drawing.Point(491, 360)
        Me.BUebernehmen.Name = "BUebernehmen"
        Me.BUebernehmen.Size = New System.Drawing.Size(92, 23)
        Me.BUebernehmen.TabIndex = 10
        Me.BUebernehmen.Text = "Übernehmen"
        Me.BUebernehmen.UseVisualStyleBackColor = True
        '
        'PWeitereModule
        '
        Me.PWeitereModule.Controls.Add(Me.LWWeitereModule)
        Me.PWeitereModule.Location = New System.Drawing.Point(12, 250)
        Me.PWeitereModule.Name = "PWeitereModule"
        Me.PWeitereModule.Size = New System.Drawing.Size(89, 55)
        Me.PWeitereModule.TabIndex = 19
        '
        'LWWeitereModule
        '
        Me.LWWeitereModule.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader7, Me.ColumnHeader8, Me.ColumnHeader9})
        Me.LWWeitereModule.FullRowSelect = True
        Me.LWWeitereModule.HideSelection = False
        Me.LWWeitereModule.Location = New System.Drawing.Point(3, 3)
        Me.LWWeitereModule.MultiSelect = False
        Me.LWWeitereModule.Name = "LWWeitereModule"
        Me.LWWeitereModule.Size = New System.Drawing.Size(563, 166)
        Me.LWWeitereModule.TabIndex = 3
        Me.LWWeitereModule.UseCompatibleStateImageBehavior = False
        Me.LWWeitereModule.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.Text = "Geräteklasse"
        Me.ColumnHeader7.Width = 208
        '
        'ColumnHeader8
        '
        Me.ColumnHeader8.Text = "Hersteller"
        Me.ColumnHeader8.Width = 200
        '
        'ColumnHeader9
        '
        Me.ColumnHeader9.Text = "Server-Identifikation"
        Me.ColumnHeader9.Width = 141
        '
        'StatusStrip1
        '
        Me.StatusStrip1.BackColor = System.Drawing.Color.LightGray
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSTPBProgressBass, Me.TSTLabel, Me.TSSLSeparator, Me.TSTLStatus})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 395)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StatusStrip1.Size = New System.Drawing.Size(595, 22)
        Me.StatusStrip1.TabIndex = 94
        Me.StatusStrip1.Text = "Bereit"
        '
        'TSTPBProgressBass
        '
        Me.TSTPBProgressBass.Name = "TSTPBProgressBass"
        Me.TSTPBProgressBass.Size = New System.Drawing.Size(200, 16)
        '
        'TSTLabel
        '
        Me.TSTLabel.ForeColor = System.Drawing.Color.Black
        Me.TSTLabel.Name = "TSTLabel"
        Me.TSTLabel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TSTLabel.Size = New System.Drawing.Size(35, 17)
        Me.TSTLabel.Text = "Bereit"
        '
        'TSSLSeparator
        '
        Me.TSSLSeparator.Name = "TSSLSeparator"
        Me.TSSLSeparator.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TSSLSeparator.Size = New System.Drawing.Size(0, 17)
        '
        'TSTLStatus
        '
        Me.TSTLStatus.Name = "TSTLStatus"
        Me.TSTLStatus.Size = New System.Drawing.Size(0, 17)
        '
        'PPSTN
        '
        Me.PPSTN.Controls.Add(Me.GBPSTNVerbindung)
        Me.PPSTN.Controls.Add(Me.TypeWANAdapterLAN)
        Me.PPSTN.Controls.Add(Me.TBTypeWANAdapterLAN)
        Me.PPSTN.Location = New System.Drawing.Point(108, 250)
        Me.PPSTN.Name = "PPSTN"
        Me.PPSTN.Size = New System.Drawing.Size(90, 55)
        Me.PPSTN.TabIndex = 3
        '
        'GBPSTNVerbindung
        '
        Me.GBPSTNVerbindung.Controls.Add(Me.NUDMinmaleDauerIdleTimeGSMPSTNVerbindung_PSTN)
        Me.GBPSTNVerbindung.Controls.Add(Me.NUDMaximalesDauerGSMPSTNVerbindung_PSTN)
        Me.GBPSTNVerbindung.Controls.Add(Me.LMinPSTNVerbindung)
        Me.GBPSTNVerbindung.Controls.Add(Me.LMaxGSMPSTNVerbindung)
        Me.GBPSTNVerbindung.Controls.Add(Me.NUDAnzahlKlingeltoenePSTN)
        Me.GBPSTNVerbindung.Controls.Add(Me.AnzahlKlingeltonePSTN)
        Me.GBPSTNVerbindung.Location = New System.Drawing.Point(8, 13)
        Me.GBPSTNVerbindung.Name = "GBPSTNVerbindung"
        Me.GBPSTNVerbindung.Size = New System.Drawing.Size(169, 154)
        Me.GBPSTNVerbindung.TabIndex = 46
        Me.GBPSTNVerbindung.TabStop = False
        Me.GBPSTNVerbindung.Text = "PSTN-Verbindung"
        '
        'NUDMinmaleDauerIdleTimeGSMPSTNVerbindung_PSTN
        '
        Me.NUDMinmaleDauerIdleTimeGSMPSTNVerbindung_PSTN.Location = New System.Drawing.Point(12, 125)
        Me.NUDMinmaleDauerIdleTimeGSMPSTNVerbindung_PSTN.Maximum = New Decimal(New Integer() {32767, 0, 0, 0})
        Me.NUDMinmaleDauerIdleTimeGSMPSTNVerbindung_PSTN.Name = "NUDMinmaleDauerIdleTimeGSMPSTNVerbindung_PSTN"
        Me.NUDMinmaleDauerIdleTimeGSMPSTNVerbindung_PSTN.Size = New System.Drawing.Size(69, 20)
        Me.NUDMinmaleDauerIdleTimeGSMPSTNVerbindung_PSTN.TabIndex = 2
        '
        'NUDMaximalesDauerGSMPSTNVerbindung_PSTN
        '
        Me.NUDMaximalesDauerGSMPSTNVerbindung_PSTN.Location = New System.Drawing.Point(12, 85)
        Me.NUDMaximalesDauerGSMPSTNVerbindung_PSTN.Maximum = New Decimal(New Integer() {32767, 0, 0, 0})
        Me.NUDMaximalesDauerGSMPSTNVerbindung_PSTN.Name = "NUDMaximalesDauerGSMPSTNVerbindung_PSTN"
        Me.NUDMaximalesDauerGSMPSTNVerbindung_PSTN.Size = New System.Drawing.Size(69, 20)
        Me.NUDMaximalesDauerGSMPSTNVerbindung_PSTN.TabIndex = 1
        '
        'LMinPSTNVerbindung
        '
        Me.LMinPSTNVerbindung.AutoSize = True
        Me.LMinPSTNVerbindung.Location = New System.Drawing.Point(9, 109)
        Me.LMinPSTNVerbindung.Name = "LMinPSTNVerbindung"
        Me.LMinPSTNVerbindung.Size = New System.Drawing.Size(116, 13)
        Me.LMinPSTNVerbindung.TabIndex = 47
        Me.LMinPSTNVerbindung.Text = "Max. Leerlaufzeit (sec):"
        '
        'LMaxGSMPSTNVerbindung
        '
        Me.LMaxGSMPSTNVerbindung.AutoSize = True
        Me.LMaxGSMPSTNVerbindung.Location = New System.Drawing.Point(9, 69)
        Me.LMaxGSMPSTNVerbindung.Name = "LMaxGSMPSTNVerbindung"
    End Sub
End Class
