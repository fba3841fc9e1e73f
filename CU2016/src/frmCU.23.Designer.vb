Partial Class frmCU
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart24()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCU))
        Me.txtAU001101.Name = "txtAU001101"
        Me.txtAU001101.Size = New System.Drawing.Size(160, 20)
        Me.txtAU001101.TabIndex = 1
        Me.txtAU001101.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Me.UiGroupBox46.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox46.Controls.Add(Me.Label291)
        Me.UiGroupBox46.Controls.Add(Me.txtAU001073)
        Me.UiGroupBox46.Controls.Add(Me.Label290)
        Me.UiGroupBox46.Controls.Add(Me.txtAU001072)
        Me.UiGroupBox46.Controls.Add(Me.Label289)
        Me.UiGroupBox46.Controls.Add(Me.txtAU001071)
        Me.UiGroupBox46.Location = New System.Drawing.Point(7, 3)
        Me.UiGroupBox46.Name = "UiGroupBox46"
        Me.UiGroupBox46.Size = New System.Drawing.Size(844, 72)
        Me.UiGroupBox46.TabIndex = 0
        Me.UiGroupBox46.Text = "Casi particolari Operazioni straordinarie"
        Me.UiGroupBox46.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2007
        Me.Label291.Location = New System.Drawing.Point(373, 16)
        Me.Label291.Name = "Label291"
        Me.Label291.Size = New System.Drawing.Size(163, 27)
        Me.Label291.TabIndex = 4
        Me.Label291.Text = "73 - Codice fiscale (sezione indennità di esproprio)"
        Me.txtAU001073.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtAU001073.Location = New System.Drawing.Point(376, 46)
        Me.txtAU001073.MaxLength = 16
        Me.txtAU001073.Name = "txtAU001073"
        Me.txtAU001073.Size = New System.Drawing.Size(160, 20)
        Me.txtAU001073.TabIndex = 5
        Me.txtAU001073.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Me.Label290.Location = New System.Drawing.Point(190, 16)
        Me.Label290.Name = "Label290"
        Me.Label290.Size = New System.Drawing.Size(163, 27)
        Me.Label290.TabIndex = 2
        Me.Label290.Text = "72 - Codice fiscale (sezione pignoramento presso terzi)"
        Me.txtAU001072.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtAU001072.Location = New System.Drawing.Point(193, 46)
        Me.txtAU001072.MaxLength = 16
        Me.txtAU001072.Name = "txtAU001072"
        Me.txtAU001072.Size = New System.Drawing.Size(160, 20)
        Me.txtAU001072.TabIndex = 3
        Me.txtAU001072.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Me.Label289.Location = New System.Drawing.Point(6, 16)
        Me.Label289.Name = "Label289"
        Me.Label289.Size = New System.Drawing.Size(178, 27)
        Me.Label289.TabIndex = 0
        Me.Label289.Text = "71 - Codice fiscale (sezione lavoro autonomo e redditi diversi)"
        Me.txtAU001071.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtAU001071.Location = New System.Drawing.Point(6, 46)
        Me.txtAU001071.MaxLength = 16
        Me.txtAU001071.Name = "txtAU001071"
        Me.txtAU001071.Size = New System.Drawing.Size(160, 20)
        Me.txtAU001071.TabIndex = 1
        Me.txtAU001071.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Me.cmdCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdCancel.Location = New System.Drawing.Point(109, 617)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(91, 21)
        Me.cmdCancel.TabIndex = 2
        Me.cmdCancel.Text = "&Annulla"
        Me.cmdCancel.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        Me.cmdOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdOK.Location = New System.Drawing.Point(12, 618)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(91, 21)
        Me.cmdOK.TabIndex = 1
        Me.cmdOK.Text = "&Ok"
        Me.cmdOK.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        Me.OfficeFormAdorner1.Form = Me
        Me.OfficeFormAdorner1.VisualStyle = Janus.Windows.Ribbon.VisualStyle.Office2007
        Me.JanusSuperTip1.AutoPopDelay = 2000
        Me.JanusSuperTip1.ImageList = Nothing
        Me.AcceptButton = Me.cmdOK
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(868, 645)
        Me.ControlBox = False
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.cmdOK)
        Me.Controls.Add(Me.tabCertificazione)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmCU"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Certificazione Unica 2016"
        CType(Me.tabCertificazione, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabCertificazione.ResumeLayout(False)
        Me.tabPercipiente.ResumeLayout(False)
        CType(Me.grpTIPOINVIO, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpTIPOINVIO.ResumeLayout(False)
        Me.grpTIPOINVIO.PerformLayout()
        CType(Me.UiGroupBox38, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox38.ResumeLayout(False)
        Me.UiGroupBox38.PerformLayout()
        CType(Me.UiGroupBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox5.ResumeLayout(False)
        Me.UiGroupBox5.PerformLayout()
        CType(Me.UiGroupBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox4.ResumeLayout(False)
        Me.UiGroupBox4.PerformLayout()
        CType(Me.UiGroupBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox3.ResumeLayout(False)
        Me.UiGroupBox3.PerformLayout()
        CType(Me.UiGroupBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox2.ResumeLayout(False)
        Me.UiGroupBox2.PerformLayout()
        CType(Me.UiGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox1.ResumeLayout(False)
        Me.UiGroupBox1.PerformLayout()
        Me.tabG.ResumeLayout(False)
        CType(Me.UiTabPageG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiTabPageG.ResumeLayout(False)
        Me.UiTabPageG1.ResumeLayout(False)
        CType(Me.UiGroupBox9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox9.ResumeLayout(False)
        Me.UiGroupBox9.PerformLayout()
        CType(Me.UiGroupBox7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox7.ResumeLayout(False)
        Me.UiGroupBox7.PerformLayout()
        CType(Me.UiGroupBox41, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox41.ResumeLayout(False)
        Me.UiGroupBox41.PerformLayout()
        Me.UiTabPageG2.ResumeLayout(False)
        CType(Me.UiGroupBox52, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox52.ResumeLayout(False)
        Me.UiGroupBox52.PerformLayout()
        Me.UiTabPageG3.ResumeLayout(False)
        CType(Me.UiGroupBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox6.ResumeLayout(False)
        Me.UiGroupBox6.PerformLayout()
        CType(Me.UiGroupBox13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox13.ResumeLayout(False)
        Me.UiGroupBox13.PerformLayout()
        Me.UiTabPageG4.ResumeLayout(False)
        CType(Me.UiGroupBox8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox8.ResumeLayout(False)
        Me.UiGroupBox8.PerformLayout()
        CType(Me.UiGroupBox20, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox20.ResumeLayout(False)
        Me.UiGroupBox20.PerformLayout()
        Me.UiTabPageG5.ResumeLayout(False)
        CType(Me.UiGroupBox22, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox22.ResumeLayout(False)
        Me.UiGroupBox22.PerformLayout()
        CType(Me.UiGroupBox16, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox16.ResumeLayout(False)
        Me.UiGroupBox16.PerformLayout()
        Me.UiTabPageG6.ResumeLayout(False)
        CType(Me.UiGroupBox23, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox23.ResumeLayout(False)
        Me.UiGroupBox23.PerformLayout()
        CType(Me.UiGroupBox29, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox29.ResumeLayout(False)
        Me.UiGroupBox29.PerformLayout()
        Me.UiTabPageG7.ResumeLayout(False)
        CType(Me.UiGroupBox30, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox30.ResumeLayout(False)
        Me.UiGroupBox30.PerformLayout()
        Me.UiTabPageG8.ResumeLayout(False)
        CType(Me.UiGroupBox15, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox15.ResumeLayout(False)
        Me.UiGroupBox15.PerformLayout()
        CType(Me.UiGroupBox10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox10.ResumeLayout(False)
        Me.UiGroupBox10.PerformLayout()
        Me.UiTabPageG9.ResumeLayout(False)
        CType(Me.UiGroupBox33, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox33.ResumeLayout(False)
        Me.UiGroupBox33.PerformLayout()
        Me.UiTabPageG10.ResumeLayout(False)
        CType(Me.UiGroupBox34, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox34.ResumeLayout(False)
        CType(Me.UiGroupBox37, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox37.ResumeLayout(False)
        Me.UiGroupBox37.PerformLayout()
        CType(Me.UiGroupBox36, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox36.ResumeLayout(False)
        Me.UiGroupBox36.PerformLayout()
        CType(Me.UiGroupBox35, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox35.ResumeLayout(False)
        CType(Me.UiGroupBox26, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox26.ResumeLayout(False)
        Me.UiGroupBox26.PerformLayout()
        Me.UiTabPageG11.ResumeLayout(False)
        CType(Me.UiGroupBox17, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox17.ResumeLayout(False)
        Me.UiGroupBox17.PerformLayout()
        CType(Me.UiGroupBox39, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox39.ResumeLayout(False)
        Me.UiGroupBox39.PerformLayout()
        Me.UiTabPageG12.ResumeLayout(False)
        CType(Me.UiGroupBox18, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox18.ResumeLayout(False)
        Me.UiGroupBox18.PerformLayout()
        CType(Me.UiGroupBox11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox11.ResumeLayout(False)
        Me.UiGroupBox11.PerformLayout()
        CType(Me.UiGroupBox14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox14.ResumeLayout(False)
        Me.UiGroupBox14.PerformLayout()
        Me.UiTabPageG13.ResumeLayout(False)
        CType(Me.UiGroupBox21, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox21.ResumeLayout(False)
        Me.UiGroupBox21.PerformLayout()
        CType(Me.UiGroupBox19, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox19.ResumeLayout(False)
        Me.UiGroupBox19.PerformLayout()
        Me.UiTabPageG14.ResumeLayout(False)
        CType(Me.UiGroupBox53, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox53.ResumeLayout(False)
        Me.UiGroupBox53.PerformLayout()
        CType(Me.UiGroupBox51, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox51.ResumeLayout(False)
        Me.UiGroupBox51.PerformLayout()
        CType(Me.UiGroupBox50, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox50.ResumeLayout(False)
        Me.UiGroupBox50.PerformLayout()
        CType(Me.UiGroupBox28, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox28.ResumeLayout(False)
        Me.UiGroupBox28.PerformLayout()
        CType(Me.UiGroupBox27, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox27.ResumeLayout(False)
        Me.UiGroupBox27.PerformLayout()
        CType(Me.UiGroupBox25, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox25.ResumeLayout(False)
        Me.UiGroupBox25.PerformLayout()
        Me.UiTabPageG15.ResumeLayout(False)
        CType(Me.UiGroupBox24, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox24.ResumeLayout(False)
        Me.UiGroupBox24.PerformLayout()
        CType(Me.UiGroupBox31, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox31.ResumeLayout(False)
        Me.UiGroupBox31.PerformLayout()
        Me.tabH.ResumeLayout(False)
        CType(Me.UiTabPageH, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiTabPageH.ResumeLayout(False)
        Me.UiTabPageH1.ResumeLayout(False)
        CType(Me.UiGroupBox42, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox42.ResumeLayout(False)
        CType(Me.UiGroupBox40, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox40.ResumeLayout(False)
        Me.UiGroupBox40.PerformLayout()
        CType(Me.UiGroupBox12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox12.ResumeLayout(False)
        Me.UiGroupBox12.PerformLayout()
        Me.UiTabPageH2.ResumeLayout(False)
        CType(Me.UiGroupBox45, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox45.ResumeLayout(False)
        Me.UiGroupBox45.PerformLayout()
        CType(Me.UiGroupBox44, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox44.ResumeLayout(False)
        Me.UiGroupBox44.PerformLayout()
        CType(Me.UiGroupBox43, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox43.ResumeLayout(False)
        Me.UiGroupBox43.PerformLayout()
        Me.UiTabPageH3.ResumeLayout(False)
        CType(Me.UiGroupBox48, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox48.ResumeLayout(False)
        Me.UiGroupBox48.PerformLayout()
        CType(Me.UiGroupBox47, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox47.ResumeLayout(False)
        Me.UiGroupBox47.PerformLayout()
        CType(Me.UiGroupBox49, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox49.ResumeLayout(False)
        Me.UiGroupBox49.PerformLayout()
        CType(Me.UiGroupBox46, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox46.ResumeLayout(False)
        Me.UiGroupBox46.PerformLayout()
        CType(Me.OfficeFormAdorner1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
