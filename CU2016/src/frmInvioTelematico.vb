Imports System.Convert
Imports System.Environment
Imports System.IO
Imports System.Text.StringBuilder
Imports System.Windows.Forms.Form
<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmInvioTelematico
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Components are released only on an explicit Dispose; when disposing is False,
            ' managed objects are left alone.
            If disposing AndAlso components IsNot Nothing Then
                ' The container holds ToolTipInvio, created in InitializeComponent with
                ' Me.components as its owner; controls placed in a Controls collection are
                ' released by the base form's Dispose instead.
                components.Dispose()
            End If
        Finally
            ' Runs in Finally so the base form is still disposed even if disposing the components
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim rptcListaModelli_DesignTimeLayout As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmInvioTelematico))
        Me.UiGroupBox1 = New Janus.Windows.EditControls.UIGroupBox()
        Me.rptcListaModelli = New Janus.Windows.GridEX.GridEX()
        Me.fraPiede = New Janus.Windows.EditControls.UIGroupBox()
        Me.lblAttesa = New System.Windows.Forms.Label()
        Me.cmdStampa = New Janus.Windows.EditControls.UIButton()
        Me.cmdCambioAzienda = New Janus.Windows.EditControls.UIButton()
        Me.cmdTelematico = New Janus.Windows.EditControls.UIButton()
        Me.cmdRichiamaModelli = New Janus.Windows.EditControls.UIButton()
        Me.FolderBrowserDialogFileTelematico = New System.Windows.Forms.FolderBrowserDialog()
        Me.ToolTipInvio = New System.Windows.Forms.ToolTip(Me.components)
        Me.printDocument = New Janus.Windows.GridEX.GridEXPrintDocument()
        Me.optIntermediario2 = New Janus.Windows.EditControls.UIRadioButton()
        Me.optIntermediario1 = New Janus.Windows.EditControls.UIRadioButton()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.chkModelliInviati = New Janus.Windows.EditControls.UICheckBox()
        Me.cmbCF = New Janus.Windows.EditControls.UIComboBox()
        CType(Me.UiGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox1.SuspendLayout()
        CType(Me.rptcListaModelli, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fraPiede, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fraPiede.SuspendLayout()
        Me.SuspendLayout()
        '
        'UiGroupBox1
        '
        Me.UiGroupBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UiGroupBox1.Controls.Add(Me.rptcListaModelli)
        Me.UiGroupBox1.Location = New System.Drawing.Point(3, 46)
        Me.UiGroupBox1.Name = "UiGroupBox1"
        Me.UiGroupBox1.Size = New System.Drawing.Size(862, 369)
        Me.UiGroupBox1.TabIndex = 1
        Me.UiGroupBox1.Text = "Modelli disponibili"
        Me.UiGroupBox1.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2007
        '
        'rptcListaModelli
        '
        Me.rptcListaModelli.AccessibleRole = System.Windows.Forms.AccessibleRole.Document
        Me.rptcListaModelli.AllowColumnDrag = False
        Me.rptcListaModelli.AllowEdit = Janus.Windows.GridEX.InheritableBoolean.[False]
        Me.rptcListaModelli.AlternatingColors = True
        Me.rptcListaModelli.BoundMode = Janus.Windows.GridEX.BoundMode.Bound
        Me.rptcListaModelli.ColumnAutoResize = True
        rptcListaModelli_DesignTimeLayout.LayoutString = resources.GetString("rptcListaModelli_DesignTimeLayout.LayoutString")
        Me.rptcListaModelli.DesignTimeLayout = rptcListaModelli_DesignTimeLayout
        Me.rptcListaModelli.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rptcListaModelli.DynamicFiltering = True
        Me.rptcListaModelli.EnterKeyBehavior = Janus.Windows.GridEX.EnterKeyBehavior.NextCell
        Me.rptcListaModelli.FilterRowButtonStyle = Janus.Windows.GridEX.FilterRowButtonStyle.ConditionalOperator
        Me.rptcListaModelli.FilterRowUpdateMode = Janus.Windows.GridEX.FilterRowUpdateMode.WhenValueChanges
        Me.rptcListaModelli.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.rptcListaModelli.GroupByBoxVisible = False
        Me.rptcListaModelli.Location = New System.Drawing.Point(3, 16)
        Me.rptcListaModelli.Name = "rptcListaModelli"
        Me.rptcListaModelli.RecordNavigator = True
        Me.rptcListaModelli.SettingsKey = "rptcListaModelli"
        Me.rptcListaModelli.Size = New System.Drawing.Size(856, 350)
        Me.rptcListaModelli.TabIndex = 1
        Me.rptcListaModelli.UseCompatibleTextRendering = True
        Me.rptcListaModelli.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'fraPiede
        '
        Me.fraPiede.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.fraPiede.Controls.Add(Me.lblAttesa)
        Me.fraPiede.Controls.Add(Me.cmdStampa)
        Me.fraPiede.Controls.Add(Me.cmdCambioAzienda)
        Me.fraPiede.Controls.Add(Me.cmdTelematico)
        Me.fraPiede.Location = New System.Drawing.Point(3, 421)
        Me.fraPiede.Name = "fraPiede"
        Me.fraPiede.Size = New System.Drawing.Size(861, 51)
        Me.fraPiede.TabIndex = 2
        Me.fraPiede.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2007
        '
        'lblAttesa
        '
        Me.lblAttesa.AutoSize = True
        Me.lblAttesa.Location = New System.Drawing.Point(293, 24)
        Me.lblAttesa.Name = "lblAttesa"
        Me.lblAttesa.Size = New System.Drawing.Size(171, 13)
        Me.lblAttesa.TabIndex = 7
        Me.lblAttesa.Text = "Creazione file in corso. Attendere..."
        Me.lblAttesa.Visible = False
        '
        'cmdStampa
        '
        Me.cmdStampa.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdStampa.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdStampa.Image = CType(resources.GetObject("cmdStampa.Image"), System.Drawing.Image)
        Me.cmdStampa.Location = New System.Drawing.Point(145, 14)
        Me.cmdStampa.Name = "cmdStampa"
        Me.cmdStampa.Size = New System.Drawing.Size(130, 28)
        Me.cmdStampa.TabIndex = 5
        Me.cmdStampa.Text = "Stampa elenco"
        Me.cmdStampa.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'cmdCambioAzienda
        '
        Me.cmdCambioAzienda.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdCambioAzienda.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdCambioAzienda.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCambioAzienda.Image = CType(resources.GetObject("cmdCambioAzienda.Image"), System.Drawing.Image)
        Me.cmdCambioAzienda.Location = New System.Drawing.Point(9, 14)
        Me.cmdCambioAzienda.Name = "cmdCambioAzienda"
        Me.cmdCambioAzienda.Size = New System.Drawing.Size(130, 28)
        Me.cmdCambioAzienda.TabIndex = 3
        Me.cmdCambioAzienda.Text = "Elenco Aziende"
        Me.cmdCambioAzienda.ToolTipText = "Elenco Aziende"
        Me.cmdCambioAzienda.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'cmdTelematico
        '
        Me.cmdTelematico.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdTelematico.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTelematico.Image = CType(resources.GetObject("cmdTelematico.Image"), System.Drawing.Image)
        Me.cmdTelematico.Location = New System.Drawing.Point(710, 17)
        Me.cmdTelematico.Name = "cmdTelematico"
        Me.cmdTelematico.Size = New System.Drawing.Size(145, 28)
        Me.cmdTelematico.TabIndex = 6
        Me.cmdTelematico.Text = "Crea File"
        Me.cmdTelematico.ToolTipText = "Crea File"
        Me.cmdTelematico.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'cmdRichiamaModelli
        '
        Me.cmdRichiamaModelli.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdRichiamaModelli.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdRichiamaModelli.Image = CType(resources.GetObject("cmdRichiamaModelli.Image"), System.Drawing.Image)
        Me.cmdRichiamaModelli.Location = New System.Drawing.Point(713, 19)
        Me.cmdRichiamaModelli.Name = "cmdRichiamaModelli"
        Me.cmdRichiamaModelli.Size = New System.Drawing.Size(130, 28)
        Me.cmdRichiamaModelli.TabIndex = 5
        Me.cmdRichiamaModelli.Text = "Aggiorna elenco"
        Me.cmdRichiamaModelli.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'FolderBrowserDialogFileTelematico
        '
        Me.FolderBrowserDialogFileTelematico.Description = "Cartella destinazione file telematico"
        '
        'ToolTipInvio
        '
        Me.ToolTipInvio.ToolTipTitle = "Telematico (file pronto per la firma e la spedizione all'agenzia delle dogane trami" & _
            "te Intr@web online)"
        '
        'printDocument
        '
        Me.printDocument.CardColumnsPerPage = 7
        Me.printDocument.ExpandFarColumn = False
        Me.printDocument.FitColumns = Janus.Windows.GridEX.FitColumnsMode.SizingColumns
        Me.printDocument.GridEX = Me.rptcListaModelli
        Me.printDocument.PrintCellBackground = False
        '
        'optIntermediario2
        '
        Me.optIntermediario2.Location = New System.Drawing.Point(105, 24)
        Me.optIntermediario2.Name = "optIntermediario2"
        Me.optIntermediario2.Size = New System.Drawing.Size(93, 16)
        Me.optIntermediario2.TabIndex = 11
        Me.optIntermediario2.Text = "Contribuente"
        Me.optIntermediario2.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'optIntermediario1
        '
        Me.optIntermediario1.Checked = True
        Me.optIntermediario1.Location = New System.Drawing.Point(6, 24)
        Me.optIntermediario1.Name = "optIntermediario1"
        Me.optIntermediario1.Size = New System.Drawing.Size(93, 16)
        Me.optIntermediario1.TabIndex = 10
        Me.optIntermediario1.TabStop = True
        Me.optIntermediario1.Text = "Intermediario"
        Me.optIntermediario1.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(206, 9)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(166, 13)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "Codice fiscale soggetto che invia:"
        '
        'chkModelliInviati
        '
        Me.chkModelliInviati.Location = New System.Drawing.Point(577, 28)
        Me.chkModelliInviati.Name = "chkModelliInviati"
        Me.chkModelliInviati.Size = New System.Drawing.Size(120, 17)
        Me.chkModelliInviati.TabIndex = 0
        Me.chkModelliInviati.Text = "Elenca modelli inviati"
        Me.chkModelliInviati.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'cmbCF
        '
        Me.cmbCF.ComboStyle = Janus.Windows.EditControls.ComboStyle.DropDownList
        Me.cmbCF.Location = New System.Drawing.Point(209, 25)
        Me.cmbCF.Name = "cmbCF"
        Me.cmbCF.Size = New System.Drawing.Size(351, 20)
        Me.cmbCF.TabIndex = 12
        Me.cmbCF.VisualStyle = Janus.Windows.UI.VisualStyle.Office2007
        '
        'frmInvioTelematico
        '
        Me.AcceptButton = Me.cmdRichiamaModelli
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.White
        Me.CancelButton = Me.cmdCambioAzienda
        Me.ClientSize = New System.Drawing.Size(869, 475)
        Me.Controls.Add(Me.cmbCF)
        Me.Controls.Add(Me.chkModelliInviati)
        Me.Controls.Add(Me.optIntermediario2)
        Me.Controls.Add(Me.cmdRichiamaModelli)
        Me.Controls.Add(Me.optIntermediario1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.fraPiede)
        Me.Controls.Add(Me.UiGroupBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(714, 502)
        Me.Name = "frmInvioTelematico"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Invio telematico"
        CType(Me.UiGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox1.ResumeLayout(False)
        CType(Me.rptcListaModelli, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fraPiede, System.ComponentModel.ISupportInitialize).EndInit()
        Me.fraPiede.ResumeLayout(False)
        Me.fraPiede.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    ''' <summary>
    ''' Anchored on all four sides, so this group box and the grid docked to fill it grow and shrink
    ''' with the form.
    ''' </summary>
    Friend WithEvents UiGroupBox1 As Janus.Windows.EditControls.UIGroupBox
    ''' <summary>
    ''' A bound grid with editing turned off; its column layout is loaded from the form's resources,
    ''' and printDocument prints this grid.
    ''' </summary>
    Friend WithEvents rptcListaModelli As Janus.Windows.GridEX.GridEX
    Friend WithEvents fraPiede As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents cmdTelematico As Janus.Windows.EditControls.UIButton
    ''' <summary>
    ''' Set as the form's AcceptButton, so pressing Enter clicks it.
    ''' </summary>
    Friend WithEvents cmdRichiamaModelli As Janus.Windows.EditControls.UIButton
    Friend WithEvents FolderBrowserDialogFileTelematico As System.Windows.Forms.FolderBrowserDialog
    ''' <summary>
    ''' Set as the CancelButton with DialogResult Cancel, so Esc or a click closes the form with
    ''' Cancel when it is shown modally.
    ''' </summary>
    Friend WithEvents cmdCambioAzienda As Janus.Windows.EditControls.UIButton
    Friend WithEvents ToolTipInvio As System.Windows.Forms.ToolTip
    Friend WithEvents cmdStampa As Janus.Windows.EditControls.UIButton
    Protected WithEvents printDocument As Janus.Windows.GridEX.GridEXPrintDocument
    Friend WithEvents optIntermediario2 As Janus.Windows.EditControls.UIRadioButton
    ''' <summary>
    ''' Starts checked, so Intermediario is selected over optIntermediario2 until the user changes
    ''' it.
    ''' </summary>
    Friend WithEvents optIntermediario1 As Janus.Windows.EditControls.UIRadioButton
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents chkModelliInviati As Janus.Windows.EditControls.UICheckBox
    ''' <summary>
    ''' Starts hidden, so the file-creation wait message appears only when code makes it visible.
    ''' </summary>
    Friend WithEvents lblAttesa As System.Windows.Forms.Label
    ''' <summary>
    ''' The DropDownList style lets the user pick only from listed entries, not type free text.
    ''' </summary>
    Friend WithEvents cmbCF As Janus.Windows.EditControls.UIComboBox


#Region " Variabili private"

    ' Variabili private
    Private wNomeFile As StreamWriter  ' oggetto per eseguire le operazioni di scrittura
    ''' <summary>
    ''' These counters start at 0 for each new instance of the form.
    ''' </summary>
    Private TotInvii As Long = 0
    Private ProgrInvio As Long = 0
    Private NRecordScritto As Long = 0
    ''' <summary>
    ''' Has no initializer, so it stays 0 until code assigns it.
    ''' </summary>
    Private LimiteRecordXFile As Long


#End Region

    ''' <summary>
    ''' InitializeComponent must run first; until it does, every control field above is Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
