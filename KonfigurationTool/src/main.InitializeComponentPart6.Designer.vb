Partial Class main
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        '
        'IPTBPrimarerDNSzWAN
        '
        Me.IPTBPrimarerDNSzWAN.TabStop = False
        '
        'IPTBEigeneIPAdresseWAN
        '
        Me.IPTBEigeneIPAdresseWAN.Enabled = False
        Me.IPTBEigeneIPAdresseWAN.Location = New System.Drawing.Point(8, 33)
        Me.IPTBEigeneIPAdresseWAN.Name = "IPTBEigeneIPAdresseWAN"
        Me.IPTBEigeneIPAdresseWAN.Size = New System.Drawing.Size(136, 20)
        Me.IPTBEigeneIPAdresseWAN.TabIndex = 65
        Me.IPTBEigeneIPAdresseWAN.TabStop = False
        '
        'IPTBSecundarerDNSzWAN
        '
        Me.IPTBSecundarerDNSzWAN.Enabled = False
        Me.IPTBSecundarerDNSzWAN.Location = New System.Drawing.Point(9, 207)
        Me.IPTBSecundarerDNSzWAN.Name = "IPTBSecundarerDNSzWAN"
        Me.IPTBSecundarerDNSzWAN.Size = New System.Drawing.Size(136, 20)
        Me.IPTBSecundarerDNSzWAN.TabIndex = 80
        Me.IPTBSecundarerDNSzWAN.TabStop = False
        '
        'IPTBTertiarerDNSzWAN
        '
        Me.IPTBTertiarerDNSzWAN.Enabled = False
        Me.IPTBTertiarerDNSzWAN.Location = New System.Drawing.Point(9, 246)
        Me.IPTBTertiarerDNSzWAN.Name = "IPTBTertiarerDNSzWAN"
        Me.IPTBTertiarerDNSzWAN.Size = New System.Drawing.Size(136, 20)
        Me.IPTBTertiarerDNSzWAN.TabIndex = 81
        Me.IPTBTertiarerDNSzWAN.TabStop = False
        '
        'IPTBKonfigurierteIPAdresseZumWAN
        '
        Me.IPTBKonfigurierteIPAdresseZumWAN.Location = New System.Drawing.Point(8, 33)
        Me.IPTBKonfigurierteIPAdresseZumWAN.Name = "IPTBKonfigurierteIPAdresseZumWAN"
        Me.IPTBKonfigurierteIPAdresseZumWAN.Size = New System.Drawing.Size(136, 20)
        Me.IPTBKonfigurierteIPAdresseZumWAN.TabIndex = 1
        Me.IPTBKonfigurierteIPAdresseZumWAN.Tag = "1"
        '
        'IPTBKonfigurierteGatewayzWAN
        '
        Me.IPTBKonfigurierteGatewayzWAN.Location = New System.Drawing.Point(9, 113)
        Me.IPTBKonfigurierteGatewayzWAN.Name = "IPTBKonfigurierteGatewayzWAN"
        Me.IPTBKonfigurierteGatewayzWAN.Size = New System.Drawing.Size(136, 20)
        Me.IPTBKonfigurierteGatewayzWAN.TabIndex = 3
        Me.IPTBKonfigurierteGatewayzWAN.Tag = "3"
        '
        'IPTBKonfigurierteSubnetmaskezWAN
        '
        Me.IPTBKonfigurierteSubnetmaskezWAN.Location = New System.Drawing.Point(8, 73)
        Me.IPTBKonfigurierteSubnetmaskezWAN.Name = "IPTBKonfigurierteSubnetmaskezWAN"
        Me.IPTBKonfigurierteSubnetmaskezWAN.Size = New System.Drawing.Size(136, 20)
        Me.IPTBKonfigurierteSubnetmaskezWAN.TabIndex = 2
        Me.IPTBKonfigurierteSubnetmaskezWAN.Tag = "2"
        '
        'IPTBKonfigurierterTertiarerDNSzWAN
        '
        Me.IPTBKonfigurierterTertiarerDNSzWAN.Location = New System.Drawing.Point(9, 246)
        Me.IPTBKonfigurierterTertiarerDNSzWAN.Name = "IPTBKonfigurierterTertiarerDNSzWAN"
        Me.IPTBKonfigurierterTertiarerDNSzWAN.Size = New System.Drawing.Size(136, 20)
        Me.IPTBKonfigurierterTertiarerDNSzWAN.TabIndex = 6
        Me.IPTBKonfigurierterTertiarerDNSzWAN.Tag = "6"
        '
        'IPTBKonfigurierterSecundarerDNSzWAN
        '
        Me.IPTBKonfigurierterSecundarerDNSzWAN.Location = New System.Drawing.Point(9, 207)
        Me.IPTBKonfigurierterSecundarerDNSzWAN.Name = "IPTBKonfigurierterSecundarerDNSzWAN"
        Me.IPTBKonfigurierterSecundarerDNSzWAN.Size = New System.Drawing.Size(136, 20)
        Me.IPTBKonfigurierterSecundarerDNSzWAN.TabIndex = 5
        Me.IPTBKonfigurierterSecundarerDNSzWAN.Tag = "5"
        '
        'IPTBKonfigurierterPrimarerDNSzWAN
        '
        Me.IPTBKonfigurierterPrimarerDNSzWAN.Location = New System.Drawing.Point(9, 168)
        Me.IPTBKonfigurierterPrimarerDNSzWAN.Name = "IPTBKonfigurierterPrimarerDNSzWAN"
        Me.IPTBKonfigurierterPrimarerDNSzWAN.Size = New System.Drawing.Size(136, 20)
        Me.IPTBKonfigurierterPrimarerDNSzWAN.TabIndex = 4
        Me.IPTBKonfigurierterPrimarerDNSzWAN.Tag = "4"
        '
        'main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(748, 570)
        Me.Controls.Add(Me.SplitContainer2)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Location = New System.Drawing.Point(50, 50)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "main"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "SyM²-Konfigurationstool"
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.Panel2.PerformLayout()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        Me.GBZugangsdatenKonfigurationsmodul.ResumeLayout(False)
        Me.GBZugangsdatenKonfigurationsmodul.PerformLayout()
        Me.GBLokaleWan.ResumeLayout(False)
        Me.GBLokaleWan.PerformLayout()
        Me.PAutoLastgang.ResumeLayout(False)
        Me.PAutoLastgang.PerformLayout()
        Me.GBPushVorgang.ResumeLayout(False)
        Me.GBPushVorgang.PerformLayout()
        Me.GBAdressiertesProfil.ResumeLayout(False)
        Me.GBAdressiertesProfil.PerformLayout()
        CType(Me.NUDPushVerzoergerung, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUDPushIntervall, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PGSM.ResumeLayout(False)
        Me.GBErlaubteNetzbetreiber.ResumeLayout(False)
        Me.GBErlaubteNetzbetreiber.PerformLayout()
        CType(Me.NUDBetreiberKennung, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GBAktuelleWerte.ResumeLayout(False)
        Me.GBAktuelleWerte.PerformLayout()
        Me.GBGSMVerbindung.ResumeLayout(False)
        Me.GBGSMVerbindung.PerformLayout()
        CType(Me.NUDAnzahlKlingeltoeneGPRS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUDMinmaleDauerIdleTimeGSMPSTNVerbindung, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUDMaximalesDauerGSMPSTNVerbindung, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GBSIMKarte.ResumeLayout(False)
        Me.GBSIMKarte.PerformLayout()
        Me.PGPRS.ResumeLayout(False)
        Me.GBAktuelleWerte2.ResumeLayout(False)
        Me.GBAktuelleWerte2.PerformLayout()
        Me.GBGPRSBetreiber.ResumeLayout(False)
        Me.GBGPRSBetreiber.PerformLayout()
        CType(Me.NUDProviderIdentifier, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GBAktuelleWerteGPRS.ResumeLayout(False)
        Me.GBAktuelleWerteGPRS.PerformLayout()
        Me.GBVerbindungsaufbau.ResumeLayout(False)
        Me.GBVerbindungsaufbau.PerformLayout()
        CType(Me.NUDGPRSQualityOfService, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PAllgemein.ResumeLayout(False)
        Me.GBVerwendeterWANAdapter.ResumeLayout(False)
        Me.GBVerwendeterWANAdapter.PerformLayout()
        CType(Me.NUDPeriodAutoReboot, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GBSyMPasswoerter.ResumeLayout(False)
        Me.GBSyMPasswoerter.PerformLayout()
        Me.GBBetriebslogbuch.ResumeLayout(False)
        CType(Me.NUDPeriodeAufzeichnungBetriebslogbuch, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GBSMLWANSchnittstelle.ResumeLayout(False)
        Me.GBSMLWANSchnittstelle.PerformLayout()
        CType(Me.NUDMaximalesTimeouCloseReqOpenRes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUDMaximalesIntercharacterTimeout, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GBEinstellungServiceschnittstelle.ResumeLayout(False)
        Me.GBEinstellungServiceschnittstelle.PerformLayout()
        Me.GBStatusInformationen.ResumeLayout(False)
        Me.GBStatusInformationen.PerformLayout()
        Me.PTLZInstallation.ResumeLayout(False)
        Me.PTLZInstallation.PerformLayout()
        CType(Me.PictureBoxMelvenia, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxPrireVik, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PIPT.ResumeLayout(False)
        Me.GBVerbindungAufbau.ResumeLayout(False)
        Me.GBVerbindungAufbau.PerformLayout()
        CType(Me.NUDWartezeitWiederholungTCPKommunikation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUDAnzahlWiederholungTCPKommunikation, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GBAktuelleIPTMaster.ResumeLayout(False)
        Me.GBAktuelleIPTMaster.PerformLayout()
        Me.GBSekundaererIPTMaster.ResumeLayout(False)
        Me.GBSekundaererIPTMaster.PerformLayout()
        CType(Me.NUDQuellPortSekundaerenIPTMaster, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUDZielPortSekundaerenIPTMaster, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GBPrimaererIPTMaster.ResumeLayout(False)
        Me.GBPrimaererIPTMaster.PerformLayout()
        CType(Me.NUDQuellPortPrimaerenIPTMaster, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUDZielPortPrimaerenIPTMaster, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PBasisModule.ResumeLayout(False)
        Me.PBasisModule.PerformLayout()
        Me.PSynchronisation.ResumeLayout(False)
        Me.GBPeriodischerSynchrotoken.ResumeLayout(False)
        Me.GBPeriodischerSynchrotoken.PerformLayout()
        CType(Me.NUDVersatVersendungSyncToken, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUDPeriodeVersendungSyncToken, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GBNTPServer.ResumeLayout(False)
        Me.GBNTPServer.PerformLayout()
        Me.PFWDownload.ResumeLayout(False)
        Me.PFWDownload.PerformLayout()
        Me.PIWModule.ResumeLayout(False)
        Me.GBIWModule.ResumeLayout(False)
        Me.GBIWModule.PerformLayout()
        Me.GBIKAktuelleWerte.ResumeLayout(False)
        Me.GBIKAktuelleWerte.PerformLayout()
        Me.GBSetzbareImpulskonstante.ResumeLayout(False)
        Me.GBSetzbareImpulskonstante.PerformLayout()
        CType(Me.NUDIKR4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUDIKR3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUDIKR2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUDIKR1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUDIKAminus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUDIKAplus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUDIKLaengerRP, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PWeitereModule.ResumeLayout(False)
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.PPSTN.ResumeLayout(False)
        Me.PPSTN.PerformLayout()
        Me.GBPSTNVerbindung.ResumeLayout(False)
        Me.GBPSTNVerbindung.PerformLayout()
        CType(Me.NUDMinmaleDauerIdleTimeGSMPSTNVerbindung_PSTN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUDMaximalesDauerGSMPSTNVerbindung_PSTN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUDAnzahlKlingeltoenePSTN, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PLAN.ResumeLayout(False)
        Me.GBAktuelleWerteLAN.ResumeLayout(False)
        Me.GBAktuelleWerteLAN.PerformLayout()
        Me.GBWeitereFunktionen.ResumeLayout(False)
        Me.GBWeitereFunktionen.PerformLayout()
        Me.GBDSLVerbindung.ResumeLayout(False)
        Me.GBDSLVerbindung.PerformLayout()
        CType(Me.NUDPPPoEModus, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GBLANVerbindung.ResumeLayout(False)
        Me.GBLANVerbindung.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer2.ResumeLayout(False)
        Me.SplitContainer3.Panel1.ResumeLayout(False)
        Me.SplitContainer3.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer3.ResumeLayout(False)
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
