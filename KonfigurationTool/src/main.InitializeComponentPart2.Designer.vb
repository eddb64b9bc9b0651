Partial Public Class main
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(main))
        '
        'GBAdressiertesProfil
        '
        Me.GBAdressiertesProfil.Size = New System.Drawing.Size(413, 267)
        Me.GBAdressiertesProfil.TabIndex = 50
        Me.GBAdressiertesProfil.TabStop = False
        Me.GBAdressiertesProfil.Text = "Adressiertes Profil"
        '
        'CBServerIDAdressiertesProfil
        '
        Me.CBServerIDAdressiertesProfil.FormattingEnabled = True
        Me.CBServerIDAdressiertesProfil.Location = New System.Drawing.Point(6, 32)
        Me.CBServerIDAdressiertesProfil.Name = "CBServerIDAdressiertesProfil"
        Me.CBServerIDAdressiertesProfil.Size = New System.Drawing.Size(121, 21)
        Me.CBServerIDAdressiertesProfil.TabIndex = 7
        '
        'BCompleteProfile
        '
        Me.BCompleteProfile.Location = New System.Drawing.Point(277, 30)
        Me.BCompleteProfile.Name = "BCompleteProfile"
        Me.BCompleteProfile.Size = New System.Drawing.Size(132, 23)
        Me.BCompleteProfile.TabIndex = 60
        Me.BCompleteProfile.Text = "komplettes Profil"
        Me.BCompleteProfile.UseVisualStyleBackColor = True
        '
        'CBMessgroesse8
        '
        Me.CBMessgroesse8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBMessgroesse8.DropDownWidth = 250
        Me.CBMessgroesse8.FormattingEnabled = True
        Me.CBMessgroesse8.Items.AddRange(New Object() {"NONE", "TOTAL REGISTER PLUS A", "TOTAL REGISTER MINUS A", "TOTAL REGISTER R1", "TOTAL REGISTER R2", "TOTAL REGISTER R3", "TOTAL REGISTER R4", "SIGNATURE PLUS A", "SIGNATURE MINUS A", "SPECIAL TUPLE", "ACTUAL VALUES TUPLE"})
        Me.CBMessgroesse8.Location = New System.Drawing.Point(209, 193)
        Me.CBMessgroesse8.Name = "CBMessgroesse8"
        Me.CBMessgroesse8.Size = New System.Drawing.Size(198, 21)
        Me.CBMessgroesse8.TabIndex = 59
        '
        'LMessgroesse8
        '
        Me.LMessgroesse8.AutoSize = True
        Me.LMessgroesse8.Location = New System.Drawing.Point(206, 177)
        Me.LMessgroesse8.Name = "LMessgroesse8"
        Me.LMessgroesse8.Size = New System.Drawing.Size(75, 13)
        Me.LMessgroesse8.TabIndex = 58
        Me.LMessgroesse8.Text = "Messgrösse 8:"
        '
        'CBMessgroesse7
        '
        Me.CBMessgroesse7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBMessgroesse7.DropDownWidth = 250
        Me.CBMessgroesse7.FormattingEnabled = True
        Me.CBMessgroesse7.Items.AddRange(New Object() {"NONE", "TOTAL REGISTER PLUS A", "TOTAL REGISTER MINUS A", "TOTAL REGISTER R1", "TOTAL REGISTER R2", "TOTAL REGISTER R3", "TOTAL REGISTER R4", "SIGNATURE PLUS A", "SIGNATURE MINUS A", "SPECIAL TUPLE", "ACTUAL VALUES TUPLE"})
        Me.CBMessgroesse7.Location = New System.Drawing.Point(209, 152)
        Me.CBMessgroesse7.Name = "CBMessgroesse7"
        Me.CBMessgroesse7.Size = New System.Drawing.Size(198, 21)
        Me.CBMessgroesse7.TabIndex = 57
        '
        'LMessgroesse7
        '
        Me.LMessgroesse7.AutoSize = True
        Me.LMessgroesse7.Location = New System.Drawing.Point(206, 138)
        Me.LMessgroesse7.Name = "LMessgroesse7"
        Me.LMessgroesse7.Size = New System.Drawing.Size(75, 13)
        Me.LMessgroesse7.TabIndex = 56
        Me.LMessgroesse7.Text = "Messgrösse 7:"
        '
        'CBMessgroesse6
        '
        Me.CBMessgroesse6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBMessgroesse6.DropDownWidth = 250
        Me.CBMessgroesse6.FormattingEnabled = True
        Me.CBMessgroesse6.Items.AddRange(New Object() {"NONE", "TOTAL REGISTER PLUS A", "TOTAL REGISTER MINUS A", "TOTAL REGISTER R1", "TOTAL REGISTER R2", "TOTAL REGISTER R3", "TOTAL REGISTER R4", "SIGNATURE PLUS A", "SIGNATURE MINUS A", "SPECIAL TUPLE", "ACTUAL VALUES TUPLE"})
        Me.CBMessgroesse6.Location = New System.Drawing.Point(209, 114)
        Me.CBMessgroesse6.Name = "CBMessgroesse6"
        Me.CBMessgroesse6.Size = New System.Drawing.Size(198, 21)
        Me.CBMessgroesse6.TabIndex = 55
        '
        'LMessgroesse6
        '
        Me.LMessgroesse6.AutoSize = True
        Me.LMessgroesse6.Location = New System.Drawing.Point(206, 98)
        Me.LMessgroesse6.Name = "LMessgroesse6"
        Me.LMessgroesse6.Size = New System.Drawing.Size(75, 13)
        Me.LMessgroesse6.TabIndex = 54
        Me.LMessgroesse6.Text = "Messgrösse 6:"
        '
        'LServerIDAdressierteProfile
        '
        Me.LServerIDAdressierteProfile.AutoSize = True
        Me.LServerIDAdressierteProfile.Location = New System.Drawing.Point(3, 18)
        Me.LServerIDAdressierteProfile.Name = "LServerIDAdressierteProfile"
        Me.LServerIDAdressierteProfile.Size = New System.Drawing.Size(55, 13)
        Me.LServerIDAdressierteProfile.TabIndex = 53
        Me.LServerIDAdressierteProfile.Text = "Server-ID:"
        '
        'CBMessgroesse5
        '
        Me.CBMessgroesse5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBMessgroesse5.DropDownWidth = 250
        Me.CBMessgroesse5.FormattingEnabled = True
        Me.CBMessgroesse5.Items.AddRange(New Object() {"NONE", "TOTAL REGISTER PLUS A", "TOTAL REGISTER MINUS A", "TOTAL REGISTER R1", "TOTAL REGISTER R2", "TOTAL REGISTER R3", "TOTAL REGISTER R4", "SIGNATURE PLUS A", "SIGNATURE MINUS A", "SPECIAL TUPLE", "ACTUAL VALUES TUPLE"})
        Me.CBMessgroesse5.Location = New System.Drawing.Point(209, 74)
        Me.CBMessgroesse5.Name = "CBMessgroesse5"
        Me.CBMessgroesse5.Size = New System.Drawing.Size(198, 21)
        Me.CBMessgroesse5.TabIndex = 12
        '
        'CBMessgroesse4
        '
        Me.CBMessgroesse4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBMessgroesse4.DropDownWidth = 250
        Me.CBMessgroesse4.FormattingEnabled = True
        Me.CBMessgroesse4.Items.AddRange(New Object() {"NONE", "TOTAL REGISTER PLUS A", "TOTAL REGISTER MINUS A", "TOTAL REGISTER R1", "TOTAL REGISTER R2", "TOTAL REGISTER R3", "TOTAL REGISTER R4", "SIGNATURE PLUS A", "SIGNATURE MINUS A", "SPECIAL TUPLE", "ACTUAL VALUES TUPLE"})
        Me.CBMessgroesse4.Location = New System.Drawing.Point(6, 193)
        Me.CBMessgroesse4.Name = "CBMessgroesse4"
        Me.CBMessgroesse4.Size = New System.Drawing.Size(198, 21)
        Me.CBMessgroesse4.TabIndex = 11
        '
        'LMessgroesse5
        '
        Me.LMessgroesse5.AutoSize = True
        Me.LMessgroesse5.Location = New System.Drawing.Point(206, 59)
        Me.LMessgroesse5.Name = "LMessgroesse5"
        Me.LMessgroesse5.Size = New System.Drawing.Size(75, 13)
        Me.LMessgroesse5.TabIndex = 51
        Me.LMessgroesse5.Text = "Messgrösse 5:"
        '
        'CBMessgroesse3
        '
        Me.CBMessgroesse3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBMessgroesse3.DropDownWidth = 250
        Me.CBMessgroesse3.FormattingEnabled = True
        Me.CBMessgroesse3.Items.AddRange(New Object() {"NONE", "TOTAL REGISTER PLUS A", "TOTAL REGISTER MINUS A", "TOTAL REGISTER R1", "TOTAL REGISTER R2", "TOTAL REGISTER R3", "TOTAL REGISTER R4", "SIGNATURE PLUS A", "SIGNATURE MINUS A", "SPECIAL TUPLE", "ACTUAL VALUES TUPLE"})
        Me.CBMessgroesse3.Location = New System.Drawing.Point(6, 153)
        Me.CBMessgroesse3.Name = "CBMessgroesse3"
        Me.CBMessgroesse3.Size = New System.Drawing.Size(198, 21)
        Me.CBMessgroesse3.TabIndex = 10
        '
        'LMessgroesse4
        '
        Me.LMessgroesse4.AutoSize = True
        Me.LMessgroesse4.Location = New System.Drawing.Point(3, 177)
        Me.LMessgroesse4.Name = "LMessgroesse4"
        Me.LMessgroesse4.Size = New System.Drawing.Size(75, 13)
        Me.LMessgroesse4.TabIndex = 51
        Me.LMessgroesse4.Text = "Messgrösse 4:"
        '
        'CBMessgroesse2
        '
        Me.CBMessgroesse2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBMessgroesse2.DropDownWidth = 250
        Me.CBMessgroesse2.FormattingEnabled = True
        Me.CBMessgroesse2.Items.AddRange(New Object() {"NONE", "TOTAL REGISTER PLUS A", "TOTAL REGISTER MINUS A", "TOTAL REGISTER R1", "TOTAL REGISTER R2", "TOTAL REGISTER R3", "TOTAL REGISTER R4", "SIGNATURE PLUS A", "SIGNATURE MINUS A", "SPECIAL TUPLE", "ACTUAL VALUES TUPLE"})
        Me.CBMessgroesse2.Location = New System.Drawing.Point(6, 113)
        Me.CBMessgroesse2.Name = "CBMessgroesse2"
        Me.CBMessgroesse2.Size = New System.Drawing.Size(198, 21)
        Me.CBMessgroesse2.TabIndex = 9
        '
        'LMessgroesse3
        '
        Me.LMessgroesse3.AutoSize = True
        Me.LMessgroesse3.Location = New System.Drawing.Point(3, 137)
        Me.LMessgroesse3.Name = "LMessgroesse3"
        Me.LMessgroesse3.Size = New System.Drawing.Size(75, 13)
        Me.LMessgroesse3.TabIndex = 51
        Me.LMessgroesse3.Text = "Messgrösse 3:"
        '
        'LMessgroesse2
        '
        Me.LMessgroesse2.AutoSize = True
        Me.LMessgroesse2.Location = New System.Drawing.Point(3, 97)
        Me.LMessgroesse2.Name = "LMessgroesse2"
        Me.LMessgroesse2.Size = New System.Drawing.Size(75, 13)
        Me.LMessgroesse2.TabIndex = 51
        Me.LMessgroesse2.Text = "Messgrösse 2:"
        '
        'CBMessgroesse1
        '
        Me.CBMessgroesse1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBMessgroesse1.DropDownWidth = 250
        Me.CBMessgroesse1.FormattingEnabled = True
        Me.CBMessgroesse1.Items.AddRange(New Object() {"NONE", "TOTAL REGISTER PLUS A", "TOTAL REGISTER MINUS A", "TOTAL REGISTER R1", "TOTAL REGISTER R2", "TOTAL REGISTER R3", "TOTAL REGISTER R4", "SIGNATURE PLUS A", "SIGNATURE MINUS A", "SPECIAL TUPLE", "ACTUAL VALUES TUPLE"})
        Me.CBMessgroesse1.Location = New System.Drawing.Point(6, 73)
        Me.CBMessgroesse1.Name = "CBMessgroesse1"
        Me.CBMessgroesse1.Size = New System.Drawing.Size(198, 21)
        Me.CBMessgroesse1.TabIndex = 8
        '
        'LMessgroesse1
        '
        Me.LMessgroesse1.AutoSize = True
        Me.LMessgroesse1.Location = New System.Drawing.Point(3, 57)
        Me.LMessgroesse1.Name = "LMessgroesse1"
        Me.LMessgroesse1.Size = New System.Drawing.Size(75, 13)
        Me.LMessgroesse1.TabIndex = 0
        Me.LMessgroesse1.Text = "Messgrösse 1:"
        '
        'TBZielPushVorgang
        '
        Me.TBZielPushVorgang.Location = New System.Drawing.Point(6, 152)
        Me.TBZielPushVorgang.Name = "TBZielPushVorgang"
        Me.TBZielPushVorgang.Size = New System.Drawing.Size(136, 20)
        Me.TBZielPushVorgang.TabIndex = 5
        '
        'NUDPushVerzoergerung
        '
        Me.NUDPushVerzoergerung.Location = New System.Drawing.Point(6, 73)
        Me.NUDPushVerzoergerung.Maximum = New Decimal(New Integer() {-1, 0, 0, 0})
        Me.NUDPushVerzoergerung.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUDPushVerzoergerung.Name = "NUDPushVerzoergerung"
        Me.NUDPushVerzoergerung.Size = New System.Drawing.Size(63, 20)
        Me.NUDPushVerzoergerung.TabIndex = 3
        Me.NUDPushVerzoergerung.Tag = "2"
        Me.NUDPushVerzoergerung.Value = New Decimal(New Integer() {1000, 0, 0, 0})
        '
        'NUDPushIntervall
        '
        Me.NUDPushIntervall.Location = New System.Drawing.Point(6, 34)
        Me.NUDPushIntervall.Maximum = New Decimal(New Integer() {-1, 0, 0, 0})
        Me.NUDPushIntervall.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUDPushIntervall.Name = "NUDPushIntervall"
        Me.NUDPushIntervall.Size = New System.Drawing.Size(63, 20)
        Me.NUDPushIntervall.TabIndex = 2
        Me.NUDPushIntervall.Tag = "1"
        Me.NUDPushIntervall.Value = New Decimal(New Integer() {3600, 0, 0, 0})
        '
        'CBDienstPushVorgang
        '
        Me.CBDienstPushVorgang.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBDienstPushVorgang.FormattingEnabled = True
        Me.CBDienstPushVorgang.Items.AddRange(New Object() {"IP-Telemetrie"})
        Me.CBDienstPushVorgang.Location = New System.Drawing.Point(6, 192)
        Me.CBDienstPushVorgang.Name = "CBDienstPushVorgang"
        Me.CBDienstPushVorgang.Size = New System.Drawing.Size(136, 21)
        Me.CBDienstPushVorgang.TabIndex = 6
        Me.CBDienstPushVorgang.Tag = "4"
        '
        'LPushIntervall
        '
        Me.LPushIntervall.AutoSize = True
        Me.LPushIntervall.Location = New System.Drawing.Point(3, 18)
        Me.LPushIntervall.Name = "LPushIntervall"
        Me.LPushIntervall.Size = New System.Drawing.Size(100, 13)
        Me.LPushIntervall.TabIndex = 43
        Me.LPushIntervall.Text = "Push-Intervall (sec):"
        '
        'CBQuellePushVorgang
        '
        Me.CBQuellePushVorgang.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBQuellePushVorgang.FormattingEnabled = True
        Me.CBQuellePushVorgang.Items.AddRange(New Object() {"Auto-Lastgang", "Adressiertes Profil", "Installationparameter"})
        Me.CBQuellePushVorgang.Location = New System.Drawing.Point(6, 112)
        Me.CBQuellePushVorgang.Name = "CBQuellePushVorgang"
        Me.CBQuellePushVorgang.Size = New System.Drawing.Size(136, 21)
        Me.CBQuellePushVorgang.TabIndex = 4
        Me.CBQuellePushVorgang.Tag = "3"
        '
        'LPushVerzogerung
        '
        Me.LPushVerzogerung.AutoSize = True
        Me.LPushVerzogerung.Location = New System.Drawing.Point(3, 57)
        Me.LPushVerzogerung.Name = "LPushVerzogerung"
        Me.LPushVerzogerung.Size = New System.Drawing.Size(123, 13)
        Me.LPushVerzogerung.TabIndex = 44
        Me.LPushVerzogerung.Text = "Push-Verzögerung (sec):"
        '
        'LQuellePushVorgang
        '
        Me.LQuellePushVorgang.AutoSize = True
        Me.LQuellePushVorgang.Location = New System.Drawing.Point(3, 96)
        Me.LQuellePushVorgang.Name = "LQuellePushVorgang"
        Me.LQuellePushVorgang.Size = New System.Drawing.Size(120, 13)
        Me.LQuellePushVorgang.TabIndex = 45
        Me.LQuellePushVorgang.Text = "Typ zum Push-Vorgang:"
        '
        'LDienstPushVorgang
        '
        Me.LDienstPushVorgang.AutoSize = True
        Me.LDienstPushVorgang.Location = New System.Drawing.Point(3, 176)
        Me.LDienstPushVorgang.Name = "LDienstPushVorgang"
        Me.LDienstPushVorgang.Size = New System.Drawing.Size(132, 13)
        Me.LDienstPushVorgang.TabIndex = 48
        Me.LDienstPushVorgang.Text = "Dienst zum Push-Vorgang:"
        '
        'LZielPushVorgang
        '
        Me.LZielPushVorgang.AutoSize = True
        Me.LZielPushVorgang.Location = New System.Drawing.Point(3, 136)
        Me.LZielPushVorgang.Name = "LZielPushVorgang"
        Me.LZielPushVorgang.Size = New System.Drawing.Size(119, 13)
        Me.LZielPushVorgang.TabIndex = 47
        Me.LZielPushVorgang.Text = "Ziel zum Push-Vorgang:"
        '
        'PGSM
        '
        Me.PGSM.Controls.Add(Me.GBErlaubteNetzbetreiber)
        Me.PGSM.Controls.Add(Me.GBAktuelleWerte)
        Me.PGSM.Controls.Add(Me.GBGSMVerbindung)
        Me.PGSM.Controls.Add(Me.GBSIMKarte)
        Me.PGSM.Location = New System.Drawing.Point(12, 128)
        Me.PGSM.Name = "PGSM"
        Me.PGSM.Size = New System.Drawing.Size(89, 56)
        Me.PGSM.TabIndex = 16
        '
        'GBErlaubteNetzbetreiber
        '
        Me.GBErlaubteNetzbetreiber.Controls.Add(Me.CBNetzbetreiberList)
        Me.GBErlaubteNetzbetreiber.Controls.Add(Me.CBRoamingModus)
        Me.GBErlaubteNetzbetreiber.Controls.Add(Me.LRoamingModus)
        Me.GBErlaubteNetzbetreiber.Controls.Add(Me.NUDBetreiberKennung)
        Me.GBErlaubteNetzbetreiber.Controls.Add(Me.LBetreiberKennung)
        Me.GBErlaubteNetzbetreiber.Controls.Add(Me.CBBetreiberNr)
        Me.GBErlaubteNetzbetreiber.Controls.Add(Me.LBetreiberNr)
        Me.GBErlaubteNetzbetreiber.Location = New System.Drawing.Point(204, 12)
        Me.GBErlaubteNetzbetreiber.Name = "GBErlaubteNetzbetreiber"
        Me.GBErlaubteNetzbetreiber.Size = New System.Drawing.Size(171, 222)
        Me.GBErlaubteNetzbetreiber.TabIndex = 3
        Me.GBErlaubteNetzbetreiber.TabStop = False
        Me.GBErlaubteNetzbetreiber.Text = "Erlaubte Netzbetreiber"
        '
        'CBNetzbetreiberList
        '
        Me.CBNetzbetreiberList.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBNetzbetreiberList.FormattingEnabled = True
        Me.CBNetzbetreiberList.Location = New System.Drawing.Point(9, 58)
        Me.CBNetzbetreiberList.Name = "CBNetzbetreiberList"
        Me.CBNetzbetreiberList.Size = New System.Drawing.Size(156, 21)
        Me.CBNetzbetreiberList.TabIndex = 78
        '
        'CBRoamingModus
        '
        Me.CBRoamingModus.FormattingEnabled = True
        Me.CBRoamingModus.Items.AddRange(New Object() {"SIM", "Liste", "Auto"})
        Me.CBRoamingModus.Location = New System.Drawing.Point(9, 158)
        Me.CBRoamingModus.Name = "CBRoamingModus"
        Me.CBRoamingModus.Size = New System.Drawing.Size(113, 21)
        Me.CBRoamingModus.TabIndex = 8
        '
        'LRoamingModus
        '
        Me.LRoamingModus.AutoSize = True
        Me.LRoamingModus.Location = New System.Drawing.Point(6, 141)
        Me.LRoamingModus.Name = "LRoamingModus"
        Me.LRoamingModus.Size = New System.Drawing.Size(87, 13)
        Me.LRoamingModus.TabIndex = 6
        Me.LRoamingModus.Text = "Roaming-Modus:"
        '
        'NUDBetreiberKennung
        '
        Me.NUDBetreiberKennung.Location = New System.Drawing.Point(9, 98)
        Me.NUDBetreiberKennung.Maximum = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.NUDBetreiberKennung.Name = "NUDBetreiberKennung"
        Me.NUDBetreiberKennung.Size = New System.Drawing.Size(113, 20)
        Me.NUDBetreiberKennung.TabIndex = 7
        '
        'LBetreiberKennung
        '
        Me.LBetreiberKennung.AutoSize = True
        Me.LBetreiberKennung.Location = New System.Drawing.Point(6, 82)
        Me.LBetreiberKennung.Name = "LBetreiberKennung"
        Me.LBetreiberKennung.Size = New System.Drawing.Size(98, 13)
        Me.LBetreiberKennung.TabIndex = 4
        Me.LBetreiberKennung.Text = "Betreiber-Kennung:"
        '
        'CBBetreiberNr
        '
        Me.CBBetreiberNr.FormattingEnabled = True
        Me.CBBetreiberNr.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10"})
        Me.CBBetreiberNr.Location = New System.Drawing.Point(9, 31)
        Me.CBBetreiberNr.Name = "CBBetreiberNr"
        Me.CBBetreiberNr.Size = New System.Drawing.Size(50, 21)
        Me.CBBetreiberNr.TabIndex = 6
        '
        'LBetreiberNr
        '
        Me.LBetreiberNr.AutoSize = True
        Me.LBetreiberNr.Location = New System.Drawing.Point(6, 16)
        Me.LBetreiberNr.Name = "LBetreiberNr"
        Me.LBetreiberNr.Size = New System.Drawing.Size(69, 13)
        Me.LBetreiberNr.TabIndex = 0
        Me.LBetreiberNr.Text = "Betreiber Nr.:"
        '
        'GBAktuelleWerte
        '
        Me.GBAktuelleWerte.Controls.Add(Me.TBAktuellerZellenidentifier)
        Me.GBAktuelleWerte.Controls.Add(Me.LAktuelleFeldstaerke)
        Me.GBAktuelleWerte.Controls.Add(Me.LAktuelleZellenidentifier)
        Me.GBAktuelleWerte.Controls.Add(Me.TBAktuelleFeldstaerke)
        Me.GBAktuelleWerte.Controls.Add(Me.TBAktuelleProvideridentifier)
        Me.GBAktuelleWerte.Controls.Add(Me.TBEigeneTelefonnummerSIM)
        Me.GBAktuelleWerte.Controls.Add(Me.LAktuelleProvideridentifier)
        Me.GBAktuelleWerte.Controls.Add(Me.TBAktuellerLocationAreaCode)
        Me.GBAktuelleWerte.Controls.Add(Me.IMSI)
        Me.GBAktuelleWerte.Controls.Add(Me.LAktuellerLocationAreaCode)
        Me.GBAktuelleWerte.Controls.Add(Me.TBIMSI)
        Me.GBAktuelleWerte.Controls.Add(Me.EigeneTelefonnummerSIM)
        Me.GBAktuelleWerte.Controls.Add(Me.IMEI)
        Me.GBAktuelleWerte.Controls.Add(Me.TBIMEI)
        Me.GBAktuelleWerte.Controls.Add(Me.SIMIdentifier)
        Me.GBAktuelleWerte.Controls.Add(Me.TBSIMIdentifier)
        Me.GBAktuelleWerte.Location = New System.Drawing.Point(384, 12)
        Me.GBAktuelleWerte.Name = "GBAktuelleWerte"
        Me.GBAktuelleWerte.Size = New System.Drawing.Size(180, 337)
        Me.GBAktuelleWerte.TabIndex = 2
        Me.GBAktuelleWerte.TabStop = False
        Me.GBAktuelleWerte.Text = "Aktuelle Werte"
        '
        'TBAktuellerZellenidentifier
        '
        Me.TBAktuellerZellenidentifier.Location = New System.Drawing.Point(9, 112)
        Me.TBAktuellerZellenidentifier.Name = "TBAktuellerZellenidentifier"
        Me.TBAktuellerZellenidentifier.ReadOnly = True
        Me.TBAktuellerZellenidentifier.Size = New System.Drawing.Size(62, 20)
        Me.TBAktuellerZellenidentifier.TabIndex = 25
        Me.TBAktuellerZellenidentifier.TabStop = False
        '
        'LAktuelleFeldstaerke
        '
        Me.LAktuelleFeldstaerke.AutoSize = True
        Me.LAktuelleFeldstaerke.Location = New System.Drawing.Point(6, 16)
        Me.LAktuelleFeldstaerke.Name = "LAktuelleFeldstaerke"
        Me.LAktuelleFeldstaerke.Size = New System.Drawing.Size(68, 13)
        Me.LAktuelleFeldstaerke.TabIndex = 55
        Me.LAktuelleFeldstaerke.Text = "Signalstärke:"
        '
        'LAktuelleZellenidentifier
        '
        Me.LAktuelleZellenidentifier.AutoSize = True
        Me.LAktuelleZellenidentifier.Location = New System.Drawing.Point(6, 96)
        Me.LAktuelleZellenidentifier.Name = "LAktuelleZellenidentifier"
        Me.LAktuelleZellenidentifier.Size = New System.Drawing.Size(85, 13)
        Me.LAktuelleZellenidentifier.TabIndex = 24
        Me.LAktuelleZellenidentifier.Text = "Zellen-Kennung:"
        '
        'TBAktuelleFeldstaerke
        '
        Me.TBAktuelleFeldstaerke.Location = New System.Drawing.Point(9, 32)
        Me.TBAktuelleFeldstaerke.Name = "TBAktuelleFeldstaerke"
        Me.TBAktuelleFeldstaerke.ReadOnly = True
        Me.TBAktuelleFeldstaerke.Size = New System.Drawing.Size(87, 20)
        Me.TBAktuelleFeldstaerke.TabIndex = 56
        Me.TBAktuelleFeldstaerke.TabStop = False
        '
        'TBAktuelleProvideridentifier
        '
        Me.TBAktuelleProvideridentifier.Location = New System.Drawing.Point(9, 151)
        Me.TBAktuelleProvideridentifier.Name = "TBAktuelleProvideridentifier"
        Me.TBAktuelleProvideridentifier.ReadOnly = True
        Me.TBAktuelleProvideridentifier.Size = New System.Drawing.Size(157, 20)
        Me.TBAktuelleProvideridentifier.TabIndex = 23
        Me.TBAktuelleProvideridentifier.TabStop = False
        '
        'TBEigeneTelefonnummerSIM
        '
        Me.TBEigeneTelefonnummerSIM.Location = New System.Drawing.Point(9, 307)
        Me.TBEigeneTelefonnummerSIM.Name = "TBEigeneTelefonnummerSIM"
        Me.TBEigeneTelefonnummerSIM.ReadOnly = True
        Me.TBEigeneTelefonnummerSIM.Size = New System.Drawing.Size(157, 20)
        Me.TBEigeneTelefonnummerSIM.TabIndex = 69
        Me.TBEigeneTelefonnummerSIM.TabStop = False
        '
        'LAktuelleProvideridentifier
        '
        Me.LAktuelleProvideridentifier.AutoSize = True
        Me.LAktuelleProvideridentifier.Location = New System.Drawing.Point(6, 135)
        Me.LAktuelleProvideridentifier.Name = "LAktuelleProvideridentifier"
        Me.LAktuelleProvideridentifier.Size = New System.Drawing.Size(98, 13)
        Me.LAktuelleProvideridentifier.TabIndex = 22
        Me.LAktuelleProvideridentifier.Text = "Betreiber-Kennung:"
        '
        'TBAktuellerLocationAreaCode
        '
        Me.TBAktuellerLocationAreaCode.Location = New System.Drawing.Point(9, 71)
        Me.TBAktuellerLocationAreaCode.Name = "TBAktuellerLocationAreaCode"
        Me.TBAktuellerLocationAreaCode.ReadOnly = True
        Me.TBAktuellerLocationAreaCode.Size = New System.Drawing.Size(125, 20)
        Me.TBAktuellerLocationAreaCode.TabIndex = 21
        Me.TBAktuellerLocationAreaCode.TabStop = False
        '
        'IMSI
        '
        Me.IMSI.AutoSize = True
        Me.IMSI.Location = New System.Drawing.Point(6, 174)
        Me.IMSI.Name = "IMSI"
        Me.IMSI.Size = New System.Drawing.Size(32, 13)
        Me.IMSI.TabIndex = 57
        Me.IMSI.Text = "IMSI:"
        '
        'LAktuellerLocationAreaCode
        '
        Me.LAktuellerLocationAreaCode.AutoSize = True
        Me.LAktuellerLocationAreaCode.Location = New System.Drawing.Point(6, 55)
        Me.LAktuellerLocationAreaCode.Name = "LAktuellerLocationAreaCode"
        Me.LAktuellerLocationAreaCode.Size = New System.Drawing.Size(104, 13)
        Me.LAktuellerLocationAreaCode.TabIndex = 20
        Me.LAktuellerLocationAreaCode.Text = "Location Area Code:"
        '
        'TBIMSI
        '
        Me.TBIMSI.Location = New System.Drawing.Point(9, 190)
        Me.TBIMSI.Name = "TBIMSI"
        Me.TBIMSI.ReadOnly = True
        Me.TBIMSI.Size = New System.Drawing.Size(157, 20)
        Me.TBIMSI.TabIndex = 58
        Me.TBIMSI.TabStop = False
        '
        'EigeneTelefonnummerSIM
        '
        Me.EigeneTelefonnummerSIM.AutoSize = True
        Me.EigeneTelefonnummerSIM.Location = New System.Drawing.Point(6, 291)
        Me.EigeneTelefonnummerSIM.Name = "EigeneTelefonnummerSIM"
        Me.EigeneTelefonnummerSIM.Size = New System.Drawing.Size(64, 13)
        Me.EigeneTelefonnummerSIM.TabIndex = 68
        Me.EigeneTelefonnummerSIM.Text = "Rufnummer:"
        '
        'IMEI
        '
        Me.IMEI.AutoSize = True
        Me.IMEI.Location = New System.Drawing.Point(6, 213)
        Me.IMEI.Name = "IMEI"
        Me.IMEI.Size = New System.Drawing.Size(32, 13)
        Me.IMEI.TabIndex = 59
        Me.IMEI.Text = "IMEI:"
        '
        'TBIMEI
        '
        Me.TBIMEI.Location = New System.Drawing.Point(9, 229)
        Me.TBIMEI.Name = "TBIMEI"
        Me.TBIMEI.ReadOnly = True
        Me.TBIMEI.Size = New System.Drawing.Size(157, 20)
        Me.TBIMEI.TabIndex = 60
        Me.TBIMEI.TabStop = False
        '
        'SIMIdentifier
        '
        Me.SIMIdentifier.AutoSize = True
        Me.SIMIdentifier.Location = New System.Drawing.Point(6, 252)
        Me.SIMIdentifier.Name = "SIMIdentifier"
        Me.SIMIdentifier.Size = New System.Drawing.Size(41, 13)
        Me.SIMIdentifier.TabIndex = 61
        Me.SIMIdentifier.Text = "ICC-ID:"
        '
        'TBSIMIdentifier
        '
        Me.TBSIMIdentifier.Location = New System.Drawing.Point(9, 268)
        Me.TBSIMIdentifier.Name = "TBSIMIdentifier"
        Me.TBSIMIdentifier.ReadOnly = True
        Me.TBSIMIdentifier.Size = New System.Drawing.Size(157, 20)
        Me.TBSIMIdentifier.TabIndex = 62
        Me.TBSIMIdentifier.TabStop = False
        '
        'GBGSMVerbindung
        '
        Me.GBGSMVerbindung.Controls.Add(Me.CBGSMBearerServiceType)
        Me.GBGSMVerbindung.Controls.Add(Me.NUDAnzahlKlingeltoeneGPRS)
        Me.GBGSMVerbindung.Controls.Add(Me.NUDMinmaleDauerIdleTimeGSMPSTNVerbindung)
        Me.GBGSMVerbindung.Controls.Add(Me.AnzahlKlingeltoneGPRS)
        Me.GBGSMVerbindung.Controls.Add(Me.NUDMaximalesDauerGSMPSTNVerbindung)
        Me.GBGSMVerbindung.Controls.Add(Me.LMinDauer)
        Me.GBGSMVerbindung.Controls.Add(Me.LGSMBearerServiceType)
        Me.GBGSMVerbindung.Controls.Add(Me.LMaxDauer)
        Me.GBGSMVerbindung.Location = New System.Drawing.Point(11, 85)
        Me.GBGSMVerbindung.Name = "GBGSMVerbindung"
        Me.GBGSMVerbindung.Size = New System.Drawing.Size(184, 183)
        Me.GBGSMVerbindung.TabIndex = 1
        Me.GBGSMVerbindung.TabStop = False
        Me.GBGSMVerbindung.Text = "GSM-Verbindung"
        '
        'CBGSMBearerServiceType
        '
        Me.CBGSMBearerServiceType.FormattingEnabled = True
        Me.CBGSMBearerServiceType.Items.AddRange(New Object() {"0", "7", "71"})
        Me.CBGSMBearerServiceType.Location = New System.Drawing.Point(9, 154)
        Me.CBGSMBearerServiceType.Name = "CBGSMBearerServiceType"
        Me.CBGSMBearerServiceType.Size = New System.Drawing.Size(51, 21)
        Me.CBGSMBearerServiceType.TabIndex = 5
        '
        'NUDAnzahlKlingeltoeneGPRS
        '
        Me.NUDAnzahlKlingeltoeneGPRS.Location = New System.Drawing.Point(9, 32)
        Me.NUDAnzahlKlingeltoeneGPRS.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NUDAnzahlKlingeltoeneGPRS.Name = "NUDAnzahlKlingeltoeneGPRS"
        Me.NUDAnzahlKlingeltoeneGPRS.Size = New System.Drawing.Size(51, 20)
        Me.NUDAnzahlKlingeltoeneGPRS.TabIndex = 2
        '
        'NUDMinmaleDauerIdleTimeGSMPSTNVerbindung
        '
        Me.NUDMinmaleDauerIdleTimeGSMPSTNVerbindung.Location = New System.Drawing.Point(9, 115)
        Me.NUDMinmaleDauerIdleTimeGSMPSTNVerbindung.Maximum = New Decimal(New Integer() {32767, 0, 0, 0})
        Me.NUDMinmaleDauerIdleTimeGSMPSTNVerbindung.Name = "NUDMinmaleDauerIdleTimeGSMPSTNVerbindung"
        Me.NUDMinmaleDauerIdleTimeGSMPSTNVerbindung.Size = New System.Drawing.Size(69, 20)
        Me.NUDMinmaleDauerIdleTimeGSMPSTNVerbindung.TabIndex = 4
        '
        'AnzahlKlingeltoneGPRS
        '
        Me.AnzahlKlingeltoneGPRS.AutoSize = True
        Me.AnzahlKlingeltoneGPRS.Location = New System.Drawing.Point(6, 16)
        Me.AnzahlKlingeltoneGPRS.Name = "AnzahlKlingeltoneGPRS"
        Me.AnzahlKlingeltoneGPRS.Size = New System.Drawing.Size(134, 13)
        Me.AnzahlKlingeltoneGPRS.TabIndex = 45
        Me.AnzahlKlingeltoneGPRS.Text = "Rufannahme (Rufzeichen):"
        '
        'NUDMaximalesDauerGSMPSTNVerbindung
        '
        Me.NUDMaximalesDauerGSMPSTNVerbindung.Location = New System.Drawing.Point(9, 75)
        Me.NUDMaximalesDauerGSMPSTNVerbindung.Maximum = New Decimal(New Integer() {32767, 0, 0, 0})
        Me.NUDMaximalesDauerGSMPSTNVerbindung.Name = "NUDMaximalesDauerGSMPSTNVerbindung"
        Me.NUDMaximalesDauerGSMPSTNVerbindung.Size = New System.Drawing.Size(69, 20)
        Me.NUDMaximalesDauerGSMPSTNVerbindung.TabIndex = 3
        '
        'LMinDauer
        '
        Me.LMinDauer.Location = New System.Drawing.Point(7, 98)
        Me.LMinDauer.Name = "LMinDauer"
        Me.LMinDauer.Size = New System.Drawing.Size(134, 14)
        Me.LMinDauer.TabIndex = 20
        Me.LMinDauer.Text = "Max. Leerlaufzeit (sec):"
        '
        'LGSMBearerServiceType
        '
        Me.LGSMBearerServiceType.AutoSize = True
        Me.LGSMBearerServiceType.Location = New System.Drawing.Point(7, 138)
        Me.LGSMBearerServiceType.Name = "LGSMBearerServiceType"
        Me.LGSMBearerServiceType.Size = New System.Drawing.Size(134, 13)
        Me.LGSMBearerServiceType.TabIndex = 21
        Me.LGSMBearerServiceType.Text = "GSM-Bearer-Service-Type:"
        '
        'LMaxDauer
        '
        Me.LMaxDauer.AutoSize = True
        Me.LMaxDauer.Location = New System.Drawing.Point(7, 55)
        Me.LMaxDauer.Name = "LMaxDauer"
        Me.LMaxDauer.Size = New System.Drawing.Size(148, 13)
        Me.LMaxDauer.TabIndex = 19
        Me.LMaxDauer.Text = "Max. Verbindungsdauer (sec):"
        '
        'GBSIMKarte
        '
        Me.GBSIMKarte.Controls.Add(Me.TBPINZumZugriffSIMKarte)
        Me.GBSIMKarte.Controls.Add(Me.PINSIMKarte)
        Me.GBSIMKarte.Location = New System.Drawing.Point(11, 12)
        Me.GBSIMKarte.Name = "GBSIMKarte"
        Me.GBSIMKarte.Size = New System.Drawing.Size(184, 64)
        Me.GBSIMKarte.TabIndex = 0
        Me.GBSIMKarte.TabStop = False
        Me.GBSIMKarte.Text = "SIM-Karte"
        '
        'TBPINZumZugriffSIMKarte
        '
        Me.TBPINZumZugriffSIMKarte.Location = New System.Drawing.Point(6, 32)
        Me.TBPINZumZugriffSIMKarte.Name = "TBPINZumZugriffSIMKarte"
        Me.TBPINZumZugriffSIMKarte.Size = New System.Drawing.Size(100, 20)
        Me.TBPINZumZugriffSIMKarte.TabIndex = 1
        '
        'PINSIMKarte
        '
        Me.PINSIMKarte.AutoSize = True
        Me.PINSIMKarte.Location = New System.Drawing.Point(6, 16)
        Me.PINSIMKarte.Name = "PINSIMKarte"
        Me.PINSIMKarte.Size = New System.Drawing.Size(28, 13)
        Me.PINSIMKarte.TabIndex = 54
        Me.PINSIMKarte.Text = "PIN:"
        '
        'PGPRS
        '
        Me.PGPRS.Controls.Add(Me.GBAktuelleWerte2)
        Me.PGPRS.Controls.Add(Me.GBGPRSBetreiber)
        Me.PGPRS.Controls.Add(Me.GBAktuelleWerteGPRS)
        Me.PGPRS.Controls.Add(Me.GBVerbindungsaufbau)
        Me.PGPRS.Location = New System.Drawing.Point(108, 128)
        Me.PGPRS.Name = "PGPRS"
        Me.PGPRS.Size = New System.Drawing.Size(90, 56)
        Me.PGPRS.TabIndex = 4
        '
        'GBAktuelleWerte2
        '
        Me.GBAktuelleWerte2.Controls.Add(Me.TBAktuellerZellenidentifier2)
        Me.GBAktuelleWerte2.Controls.Add(Me.LAktuelleFeldstaerke2)
        Me.GBAktuelleWerte2.Controls.Add(Me.LAktuelleZellenidentifier2)
        Me.GBAktuelleWerte2.Controls.Add(Me.TBAktuelleFeldstaerke2)
        Me.GBAktuelleWerte2.Controls.Add(Me.TBAktuelleProvideridentifier2)
        Me.GBAktuelleWerte2.Controls.Add(Me.TBEigeneTelefonnummerSIM2)
        Me.GBAktuelleWerte2.Controls.Add(Me.LAktuelleProvideridentifier2)
        Me.GBAktuelleWerte2.Controls.Add(Me.TBAktuellerLocationAreaCode2)
        Me.GBAktuelleWerte2.Controls.Add(Me.IMSI2)
        Me.GBAktuelleWerte2.Controls.Add(Me.LAktuellerLocationAreaCode2)
        Me.GBAktuelleWerte2.Controls.Add(Me.TBIMSI2)
        Me.GBAktuelleWerte2.Controls.Add(Me.EigeneTelefonnummerSIM2)
        Me.GBAktuelleWerte2.Controls.Add(Me.IMEI2)
        Me.GBAktuelleWerte2.Controls.Add(Me.TBIMEI2)
        Me.GBAktuelleWerte2.Controls.Add(Me.SIMIdentifier2)
        Me.GBAktuelleWerte2.Controls.Add(Me.TBSIMIdentifier2)
        Me.GBAktuelleWerte2.Location = New System.Drawing.Point(400, 8)
        Me.GBAktuelleWerte2.Name = "GBAktuelleWerte2"
        Me.GBAktuelleWerte2.Size = New System.Drawing.Size(180, 334)
        Me.GBAktuelleWerte2.TabIndex = 91
        Me.GBAktuelleWerte2.TabStop = False
        Me.GBAktuelleWerte2.Text = "Aktuelle Werte"
        '
        'TBAktuellerZellenidentifier2
        '
        Me.TBAktuellerZellenidentifier2.Location = New System.Drawing.Point(9, 112)
        Me.TBAktuellerZellenidentifier2.Name = "TBAktuellerZellenidentifier2"
        Me.TBAktuellerZellenidentifier2.ReadOnly = True
        Me.TBAktuellerZellenidentifier2.Size = New System.Drawing.Size(62, 20)
        Me.TBAktuellerZellenidentifier2.TabIndex = 25
        Me.TBAktuellerZellenidentifier2.TabStop = False
        '
        'LAktuelleFeldstaerke2
        '
        Me.LAktuelleFeldstaerke2.AutoSize = True
        Me.LAktuelleFeldstaerke2.Location = New System.Drawing.Point(6, 16)
        Me.LAktuelleFeldstaerke2.Name = "LAktuelleFeldstaerke2"
        Me.LAktuelleFeldstaerke2.Size = New System.Drawing.Size(68, 13)
        Me.LAktuelleFeldstaerke2.TabIndex = 55
        Me.LAktuelleFeldstaerke2.Text = "Signalstärke:"
        '
        'LAktuelleZellenidentifier2
        '
        Me.LAktuelleZellenidentifier2.AutoSize = True
        Me.LAktuelleZellenidentifier2.Location = New System.Drawing.Point(6, 96)
        Me.LAktuelleZellenidentifier2.Name = "LAktuelleZellenidentifier2"
        Me.LAktuelleZellenidentifier2.Size = New System.Drawing.Size(85, 13)
        Me.LAktuelleZellenidentifier2.TabIndex = 24
        Me.LAktuelleZellenidentifier2.Text = "Zellen-Kennung:"
        '
        'TBAktuelleFeldstaerke2
        '
        Me.TBAktuelleFeldstaerke2.Location = New System.Drawing.Point(9, 32)
        Me.TBAktuelleFeldstaerke2.Name = "TBAktuelleFeldstaerke2"
        Me.TBAktuelleFeldstaerke2.ReadOnly = True
        Me.TBAktuelleFeldstaerke2.Size = New System.Drawing.Size(87, 20)
        Me.TBAktuelleFeldstaerke2.TabIndex = 56
        Me.TBAktuelleFeldstaerke2.TabStop = False
        '
        'TBAktuelleProvideridentifier2
        '
        Me.TBAktuelleProvideridentifier2.Location = New System.Drawing.Point(9, 151)
        Me.TBAktuelleProvideridentifier2.Name = "TBAktuelleProvideridentifier2"
        Me.TBAktuelleProvideridentifier2.ReadOnly = True
        Me.TBAktuelleProvideridentifier2.Size = New System.Drawing.Size(157, 20)
        Me.TBAktuelleProvideridentifier2.TabIndex = 23
        Me.TBAktuelleProvideridentifier2.TabStop = False
        '
        'TBEigeneTelefonnummerSIM2
        '
        Me.TBEigeneTelefonnummerSIM2.Location = New System.Drawing.Point(9, 307)
        Me.TBEigeneTelefonnummerSIM2.Name = "TBEigeneTelefonnummerSIM2"
        Me.TBEigeneTelefonnummerSIM2.ReadOnly = True
        Me.TBEigeneTelefonnummerSIM2.Size = New System.Drawing.Size(157, 20)
        Me.TBEigeneTelefonnummerSIM2.TabIndex = 69
        Me.TBEigeneTelefonnummerSIM2.TabStop = False
        '
        'LAktuelleProvideridentifier2
        '
        Me.LAktuelleProvideridentifier2.AutoSize = True
        Me.LAktuelleProvideridentifier2.Location = New System.Drawing.Point(6, 135)
        Me.LAktuelleProvideridentifier2.Name = "LAktuelleProvideridentifier2"
        Me.LAktuelleProvideridentifier2.Size = New System.Drawing.Size(98, 13)
        Me.LAktuelleProvideridentifier2.TabIndex = 22
        Me.LAktuelleProvideridentifier2.Text = "Betreiber-Kennung:"
        '
        'TBAktuellerLocationAreaCode2
        '
        Me.TBAktuellerLocationAreaCode2.Location = New System.Drawing.Point(9, 71)
        Me.TBAktuellerLocationAreaCode2.Name = "TBAktuellerLocationAreaCode2"
        Me.TBAktuellerLocationAreaCode2.ReadOnly = True
        Me.TBAktuellerLocationAreaCode2.Size = New System.Drawing.Size(125, 20)
        Me.TBAktuellerLocationAreaCode2.TabIndex = 21
        Me.TBAktuellerLocationAreaCode2.TabStop = False
        '
        'IMSI2
        '
        Me.IMSI2.AutoSize = True
        Me.IMSI2.Location = New System.Drawing.Point(6, 174)
        Me.IMSI2.Name = "IMSI2"
        Me.IMSI2.Size = New System.Drawing.Size(32, 13)
        Me.IMSI2.TabIndex = 57
        Me.IMSI2.Text = "IMSI:"
        '
        'LAktuellerLocationAreaCode2
        '
        Me.LAktuellerLocationAreaCode2.AutoSize = True
        Me.LAktuellerLocationAreaCode2.Location = New System.Drawing.Point(6, 55)
        Me.LAktuellerLocationAreaCode2.Name = "LAktuellerLocationAreaCode2"
        Me.LAktuellerLocationAreaCode2.Size = New System.Drawing.Size(104, 13)
        Me.LAktuellerLocationAreaCode2.TabIndex = 20
        Me.LAktuellerLocationAreaCode2.Text = "Location Area Code:"
        '
        'TBIMSI2
        '
        Me.TBIMSI2.Location = New System.Drawing.Point(9, 190)
        Me.TBIMSI2.Name = "TBIMSI2"
        Me.TBIMSI2.ReadOnly = True
        Me.TBIMSI2.Size = New System.Drawing.Size(157, 20)
        Me.TBIMSI2.TabIndex = 58
        Me.TBIMSI2.TabStop = False
        '
        'EigeneTelefonnummerSIM2
        '
        Me.EigeneTelefonnummerSIM2.AutoSize = True
        Me.EigeneTelefonnummerSIM2.Location = New System.Drawing.Point(6, 291)
        Me.EigeneTelefonnummerSIM2.Name = "EigeneTelefonnummerSIM2"
        Me.EigeneTelefonnummerSIM2.Size = New System.Drawing.Size(64, 13)
        Me.EigeneTelefonnummerSIM2.TabIndex = 68
        Me.EigeneTelefonnummerSIM2.Text = "Rufnummer:"
        '
        'IMEI2
        '
        Me.IMEI2.AutoSize = True
        Me.IMEI2.Location = New System.Drawing.Point(6, 213)
        Me.IMEI2.Name = "IMEI2"
        Me.IMEI2.Size = New System.Drawing.Size(32, 13)
        Me.IMEI2.TabIndex = 59
        Me.IMEI2.Text = "IMEI:"
        '
        'TBIMEI2
        '
        Me.TBIMEI2.Location = New System.Drawing.Point(9, 229)
        Me.TBIMEI2.Name = "TBIMEI2"
        Me.TBIMEI2.ReadOnly = True
        Me.TBIMEI2.Size = New System.Drawing.Size(157, 20)
        Me.TBIMEI2.TabIndex = 60
        Me.TBIMEI2.TabStop = False
        '
        'SIMIdentifier2
        '
        Me.SIMIdentifier2.AutoSize = True
        Me.SIMIdentifier2.Location = New System.Drawing.Point(6, 252)
        Me.SIMIdentifier2.Name = "SIMIdentifier2"
        Me.SIMIdentifier2.Size = New System.Drawing.Size(41, 13)
        Me.SIMIdentifier2.TabIndex = 61
        Me.SIMIdentifier2.Text = "ICC-ID:"
        '
        'TBSIMIdentifier2
        '
        Me.TBSIMIdentifier2.Location = New System.Drawing.Point(9, 268)
        Me.TBSIMIdentifier2.Name = "TBSIMIdentifier2"
        Me.TBSIMIdentifier2.ReadOnly = True
        Me.TBSIMIdentifier2.Size = New System.Drawing.Size(157, 20)
        Me.TBSIMIdentifier2.TabIndex = 62
        Me.TBSIMIdentifier2.TabStop = False
        '
        'GBGPRSBetreiber
        '
        Me.GBGPRSBetreiber.Controls.Add(Me.BSearchProvByAPN)
        Me.GBGPRSBetreiber.Controls.Add(Me.BSearchProvByProvName)
        Me.GBGPRSBetreiber.Controls.Add(Me.BNewProvider)
        Me.GBGPRSBetreiber.Controls.Add(Me.CBAPN)
        Me.GBGPRSBetreiber.Controls.Add(Me.CBProviderIdentifier)
        Me.GBGPRSBetreiber.Controls.Add(Me.CBProviderNr)
        Me.GBGPRSBetreiber.Controls.Add(Me.LproviderNr)
        Me.GBGPRSBetreiber.Controls.Add(Me.NUDProviderIdentifier)
        Me.GBGPRSBetreiber.Controls.Add(Me.IPTBTertiaererDNSBetreiber)
        Me.GBGPRSBetreiber.Controls.Add(Me.LProviderIdentifier)
        Me.GBGPRSBetreiber.Controls.Add(Me.IPTBSekundaererDNSBetreiber)
        Me.GBGPRSBetreiber.Controls.Add(Me.TBPPPPasswort)
        Me.GBGPRSBetreiber.Controls.Add(Me.IPTBPrimaererDNSBetreiber)
        Me.GBGPRSBetreiber.Controls.Add(Me.LPPPPasswort)
        Me.GBGPRSBetreiber.Controls.Add(Me.LTertiaererDNS)
        Me.GBGPRSBetreiber.Controls.Add(Me.TBPPPUsername)
        Me.GBGPRSBetreiber.Controls.Add(Me.LSekundaererDNS)
        Me.GBGPRSBetreiber.Controls.Add(Me.LPrimaererDNS)
        Me.GBGPRSBetreiber.Controls.Add(Me.LProviderAccessPointName)
        Me.GBGPRSBetreiber.Controls.Add(Me.LPPPUserName)
        Me.GBGPRSBetreiber.Location = New System.Drawing.Point(8, 8)
        Me.GBGPRSBetreiber.Name = "GBGPRSBetreiber"
        Me.GBGPRSBetreiber.Size = New System.Drawing.Size(207, 371)
        Me.GBGPRSBetreiber.TabIndex = 75
        Me.GBGPRSBetreiber.TabStop = False
        Me.GBGPRSBetreiber.Text = "GPRS Betreiberliste"
        '
        'BSearchProvByAPN
        '
        Me.BSearchProvByAPN.BackgroundImage = CType(resources.GetObject("BSearchProvByAPN.BackgroundImage"), System.Drawing.Image)
        Me.BSearchProvByAPN.Enabled = False
        Me.BSearchProvByAPN.Location = New System.Drawing.Point(179, 148)
        Me.BSearchProvByAPN.Name = "BSearchProvByAPN"
        Me.BSearchProvByAPN.Size = New System.Drawing.Size(23, 23)
        Me.BSearchProvByAPN.TabIndex = 82
        Me.ToolTip1.SetToolTip(Me.BSearchProvByAPN, "ermittle die übrigen Betreiberdaten und setze sie für das aktuelle Profil")
        Me.BSearchProvByAPN.UseVisualStyleBackColor = True
        '
        'BSearchProvByProvName
        '
        Me.BSearchProvByProvName.BackgroundImage = CType(resources.GetObject("BSearchProvByProvName.BackgroundImage"), System.Drawing.Image)
        Me.BSearchProvByProvName.Enabled = False
        Me.BSearchProvByProvName.Location = New System.Drawing.Point(179, 66)
        Me.BSearchProvByProvName.Name = "BSearchProvByProvName"
        Me.BSearchProvByProvName.Size = New System.Drawing.Size(23, 23)
        Me.BSearchProvByProvName.TabIndex = 81
        Me.ToolTip1.SetToolTip(Me.BSearchProvByProvName, "ermittle die übrigen Betreiberdaten und setze sie für das aktuelle Profil")
        Me.BSearchProvByProvName.UseVisualStyleBackColor = True
        '
        'BNewProvider
        '
        Me.BNewProvider.Location = New System.Drawing.Point(97, 30)
        Me.BNewProvider.Name = "BNewProvider"
        Me.BNewProvider.Size = New System.Drawing.Size(76, 23)
        Me.BNewProvider.TabIndex = 79
        Me.BNewProvider.Text = "Betrieber +"
        Me.BNewProvider.UseVisualStyleBackColor = True
        '
        'CBAPN
        '
        Me.CBAPN.FormattingEnabled = True
        Me.CBAPN.Location = New System.Drawing.Point(10, 149)
        Me.CBAPN.Name = "CBAPN"
        Me.CBAPN.Size = New System.Drawing.Size(166, 21)
        Me.CBAPN.TabIndex = 78
        '
        'CBProviderIdentifier
        '
        Me.CBProviderIdentifier.FormattingEnabled = True
        Me.CBProviderIdentifier.Location = New System.Drawing.Point(10, 66)
        Me.CBProviderIdentifier.Name = "CBProviderIdentifier"
        Me.CBProviderIdentifier.Size = New System.Drawing.Size(166, 21)
        Me.CBProviderIdentifier.TabIndex = 77
        '
        'CBProviderNr
        '
        Me.CBProviderNr.BackColor = System.Drawing.SystemColors.Window
        Me.CBProviderNr.Cursor = System.Windows.Forms.Cursors.Default
        Me.CBProviderNr.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
    End Sub
End Class
