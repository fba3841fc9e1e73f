<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmFitroStampa
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmFitroStampa))
        Me.OfficeFormAdorner1 = New Janus.Windows.Ribbon.OfficeFormAdorner(Me.components)
        Me.fraFiltro = New Janus.Windows.EditControls.UIGroupBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.cmbRaggruppamento = New Janus.Windows.EditControls.UIComboBox()
        Me.optOrdineCI = New Janus.Windows.EditControls.UIRadioButton()
        Me.optOrdineCognome = New Janus.Windows.EditControls.UIRadioButton()
        Me.optOrdineCF = New Janus.Windows.EditControls.UIRadioButton()
        Me.cmdCancel = New Janus.Windows.EditControls.UIButton()
        Me.cmdOK = New Janus.Windows.EditControls.UIButton()
        CType(Me.OfficeFormAdorner1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraFiltro, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraFiltro.SuspendLayout()
        Me.SuspendLayout()
        '
        'OfficeFormAdorner1
        '
        Me.OfficeFormAdorner1.Form = Me
        Me.OfficeFormAdorner1.VisualStyle = Janus.Windows.Ribbon.VisualStyle.Office2010
        '
        'fraFiltro
        '
        Me.fraFiltro.Controls.Add(Me.Label20)
        Me.fraFiltro.Controls.Add(Me.cmbRaggruppamento)
        Me.fraFiltro.Controls.Add(Me.optOrdineCI)
        Me.fraFiltro.Controls.Add(Me.optOrdineCognome)
        Me.fraFiltro.Controls.Add(Me.optOrdineCF)
        Me.fraFiltro.Location = New System.Drawing.Point(12, 12)
        Me.fraFiltro.Name = "fraFiltro"
        Me.fraFiltro.Size = New System.Drawing.Size(285, 128)
        Me.fraFiltro.TabIndex = 3
        Me.fraFiltro.Text = "Ordinamento stampa"
        Me.fraFiltro.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2010
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(6, 82)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(150, 13)
        Me.Label20.TabIndex = 15
        Me.Label20.Text = "Raggruppamento da stampare"
        '
        'cmbRaggruppamento
        '
        Me.cmbRaggruppamento.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        Me.cmbRaggruppamento.Enabled = False
        Me.cmbRaggruppamento.Location = New System.Drawing.Point(6, 98)
        Me.cmbRaggruppamento.Name = "cmbRaggruppamento"
        Me.cmbRaggruppamento.Size = New System.Drawing.Size(273, 20)
        Me.cmbRaggruppamento.TabIndex = 16
        Me.cmbRaggruppamento.VisualStyle = Janus.Windows.UI.VisualStyle.Office2010
        '
        'optOrdineCI
        '
        Me.optOrdineCI.Location = New System.Drawing.Point(6, 63)
        Me.optOrdineCI.Name = "optOrdineCI"
        Me.optOrdineCI.Size = New System.Drawing.Size(158, 16)
        Me.optOrdineCI.TabIndex = 14
        Me.optOrdineCI.Text = "Raggruppamento"
        Me.optOrdineCI.VisualStyle = Janus.Windows.UI.VisualStyle.Office2010
        '
        'optOrdineCognome
        '
        Me.optOrdineCognome.Location = New System.Drawing.Point(6, 41)
        Me.optOrdineCognome.Name = "optOrdineCognome"
        Me.optOrdineCognome.Size = New System.Drawing.Size(189, 16)
        Me.optOrdineCognome.TabIndex = 12
        Me.optOrdineCognome.Text = "Cognome/Denominazione"
        Me.optOrdineCognome.VisualStyle = Janus.Windows.UI.VisualStyle.Office2010
        '
        'optOrdineCF
        '
        Me.optOrdineCF.Checked = True
        Me.optOrdineCF.Location = New System.Drawing.Point(6, 19)
        Me.optOrdineCF.Name = "optOrdineCF"
        Me.optOrdineCF.Size = New System.Drawing.Size(93, 16)
        Me.optOrdineCF.TabIndex = 11
        Me.optOrdineCF.TabStop = True
        Me.optOrdineCF.Text = "Codice Fiscale"
        Me.optOrdineCF.VisualStyle = Janus.Windows.UI.VisualStyle.Office2010
        '
        'cmdCancel
        '
        Me.cmdCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdCancel.Location = New System.Drawing.Point(118, 146)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(91, 21)
        Me.cmdCancel.TabIndex = 5
        Me.cmdCancel.Text = "&Annulla"
        Me.cmdCancel.VisualStyle = Janus.Windows.UI.VisualStyle.Office2010
        '
        'cmdOK
        '
        Me.cmdOK.Location = New System.Drawing.Point(12, 146)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.Size = New System.Drawing.Size(91, 21)
        Me.cmdOK.TabIndex = 4
        Me.cmdOK.Text = "&Ok"
        Me.cmdOK.VisualStyle = Janus.Windows.UI.VisualStyle.Office2010
        '
        'frmFitroStampa
        '
        Me.AcceptButton = Me.cmdOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.CancelButton = Me.cmdCancel
        Me.ClientSize = New System.Drawing.Size(309, 180)
        Me.ControlBox = False
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.cmdOK)
        Me.Controls.Add(Me.fraFiltro)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmFitroStampa"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Stampa certificazione unica 2016 (modello ordinario)"
        CType(Me.OfficeFormAdorner1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraFiltro, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraFiltro.ResumeLayout(False)
        Me.fraFiltro.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents OfficeFormAdorner1 As Janus.Windows.Ribbon.OfficeFormAdorner
    Friend WithEvents fraFiltro As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents optOrdineCI As Janus.Windows.EditControls.UIRadioButton
    Friend WithEvents optOrdineCognome As Janus.Windows.EditControls.UIRadioButton
    Friend WithEvents optOrdineCF As Janus.Windows.EditControls.UIRadioButton
    Friend WithEvents cmdOK As Janus.Windows.EditControls.UIButton
    Friend WithEvents cmdCancel As Janus.Windows.EditControls.UIButton
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents cmbRaggruppamento As Janus.Windows.EditControls.UIComboBox
End Class
