<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmInputAzienda
    Inherits System.Windows.Forms.Form
    Friend WithEvents UiGroupBox1 As Janus.Windows.EditControls.UIGroupBox

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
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

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificato in Progettazione Windows Form.  
    'Non modificarlo nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim rptcLista_DesignTimeLayout As Janus.Windows.GridEX.GridEXLayout = New Janus.Windows.GridEX.GridEXLayout
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmInputAzienda))
        Me.UiGroupBox1 = New Janus.Windows.EditControls.UIGroupBox
        Me.rptcLista = New Janus.Windows.GridEX.GridEX
        Me.UiGroupBox2 = New Janus.Windows.EditControls.UIGroupBox
        Me.cmdImportaAbaco = New Janus.Windows.EditControls.UIButton
        Me.cmdIstruzioni_Ministeriali = New Janus.Windows.EditControls.UIButton
        Me.cmdCSV = New Janus.Windows.EditControls.UIButton
        Me.cmdFaq = New Janus.Windows.EditControls.UIButton
        Me.txtImportCEE = New Janus.Windows.EditControls.UIButton
        Me.cmdTelematico = New Janus.Windows.EditControls.UIButton
        Me.cmdEliminaAzienda = New Janus.Windows.EditControls.UIButton
        Me.cmdHelp = New Janus.Windows.EditControls.UIButton
        Me.cmdNoteOnLine = New Janus.Windows.EditControls.UIButton
        Me.cmdGestioneModello = New Janus.Windows.EditControls.UIButton
        Me.cmdCreaNuova = New Janus.Windows.EditControls.UIButton
        Me.cmdAnnulla = New Janus.Windows.EditControls.UIButton
        Me.ToolTipDoppioClick = New System.Windows.Forms.ToolTip(Me.components)
        Me.OfficeFormAdorner1 = New Janus.Windows.Ribbon.OfficeFormAdorner(Me.components)
        CType(Me.UiGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox1.SuspendLayout()
        CType(Me.rptcLista, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UiGroupBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox2.SuspendLayout()
        CType(Me.OfficeFormAdorner1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'UiGroupBox1
        '
        Me.UiGroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.UiGroupBox1.Controls.Add(Me.rptcLista)
        Me.UiGroupBox1.Location = New System.Drawing.Point(4, 1)
        Me.UiGroupBox1.Name = "UiGroupBox1"
        Me.UiGroupBox1.Size = New System.Drawing.Size(617, 257)
        Me.UiGroupBox1.TabIndex = 0
        Me.UiGroupBox1.Text = "Selezione Certificazione Azienda"
        Me.UiGroupBox1.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2007
        '
        'rptcLista
        '
        Me.rptcLista.AcceptsEscape = False
        Me.rptcLista.AllowColumnDrag = False
        Me.rptcLista.AllowEdit = Janus.Windows.GridEX.InheritableBoolean.True
        Me.rptcLista.AlternatingColors = True
        Me.rptcLista.BoundMode = Janus.Windows.GridEX.BoundMode.Bound
        Me.rptcLista.CenterSingleCard = False
        Me.rptcLista.ColumnAutoResize = True
        Me.rptcLista.ColumnSetHeaders = Janus.Windows.GridEX.InheritableBoolean.True
        rptcLista_DesignTimeLayout.LayoutString = resources.GetString("rptcLista_DesignTimeLayout.LayoutString")
        Me.rptcLista.DesignTimeLayout = rptcLista_DesignTimeLayout
        Me.rptcLista.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rptcLista.DynamicFiltering = True
        Me.rptcLista.EnterKeyBehavior = Janus.Windows.GridEX.EnterKeyBehavior.ControlEnter
        Me.rptcLista.FilterRowButtonStyle = Janus.Windows.GridEX.FilterRowButtonStyle.ConditionOperatorDropDown
        Me.rptcLista.FilterRowUpdateMode = Janus.Windows.GridEX.FilterRowUpdateMode.WhenValueChanges
        Me.rptcLista.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.rptcLista.GroupByBoxVisible = False
        Me.rptcLista.HideSelection = Janus.Windows.GridEX.HideSelection.HighlightInactive
        Me.rptcLista.Location = New System.Drawing.Point(3, 16)
        Me.rptcLista.Name = "rptcLista"
        Me.rptcLista.SettingsKey = "rptcLista"
        Me.rptcLista.Size = New System.Drawing.Size(611, 238)
        Me.rptcLista.TabIndex = 0
        Me.rptcLista.UseCompatibleTextRendering = True
        Me.rptcLista.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        '
        'UiGroupBox2
        '
        Me.UiGroupBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UiGroupBox2.Controls.Add(Me.cmdImportaAbaco)
        Me.UiGroupBox2.Controls.Add(Me.cmdIstruzioni_Ministeriali)
        Me.UiGroupBox2.Controls.Add(Me.cmdCSV)
        Me.UiGroupBox2.Controls.Add(Me.cmdFaq)
        Me.UiGroupBox2.Controls.Add(Me.txtImportCEE)
        Me.UiGroupBox2.Controls.Add(Me.cmdTelematico)
        Me.UiGroupBox2.Controls.Add(Me.cmdEliminaAzienda)
        Me.UiGroupBox2.Controls.Add(Me.cmdHelp)
        Me.UiGroupBox2.Controls.Add(Me.cmdNoteOnLine)
        Me.UiGroupBox2.Controls.Add(Me.cmdGestioneModello)
        Me.UiGroupBox2.Controls.Add(Me.cmdCreaNuova)
        Me.UiGroupBox2.Controls.Add(Me.cmdAnnulla)
        Me.UiGroupBox2.Location = New System.Drawing.Point(4, 266)
        Me.UiGroupBox2.Name = "UiGroupBox2"
        Me.UiGroupBox2.Size = New System.Drawing.Size(614, 135)
        Me.UiGroupBox2.TabIndex = 1
        Me.UiGroupBox2.VisualStyle = Janus.Windows.UI.Dock.PanelVisualStyle.Office2007
        '
        'cmdImportaAbaco
        '
        Me.cmdImportaAbaco.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdImportaAbaco.Image = CType(resources.GetObject("cmdImportaAbaco.Image"), System.Drawing.Image)
        Me.cmdImportaAbaco.Location = New System.Drawing.Point(470, 14)
        Me.cmdImportaAbaco.Name = "cmdImportaAbaco"
        Me.cmdImportaAbaco.Size = New System.Drawing.Size(136, 26)
        Me.cmdImportaAbaco.TabIndex = 11
        Me.cmdImportaAbaco.Text = "Importa da Abaco"
        Me.cmdImportaAbaco.TextHorizontalAlignment = Janus.Windows.EditControls.TextAlignment.Near
        Me.cmdImportaAbaco.ToolTipText = "Importa aziende da Abaco Enterprise"
        Me.cmdImportaAbaco.Visible = False
        Me.cmdImportaAbaco.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'cmdIstruzioni_Ministeriali
        '
        Me.cmdIstruzioni_Ministeriali.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdIstruzioni_Ministeriali.Image = CType(resources.GetObject("cmdIstruzioni_Ministeriali.Image"), System.Drawing.Image)
        Me.cmdIstruzioni_Ministeriali.Location = New System.Drawing.Point(340, 100)
        Me.cmdIstruzioni_Ministeriali.Name = "cmdIstruzioni_Ministeriali"
        Me.cmdIstruzioni_Ministeriali.Size = New System.Drawing.Size(124, 24)
        Me.cmdIstruzioni_Ministeriali.TabIndex = 10
        Me.cmdIstruzioni_Ministeriali.Text = "&Istruzioni Ministeriali"
        Me.cmdIstruzioni_Ministeriali.TextHorizontalAlignment = Janus.Windows.EditControls.TextAlignment.Near
        Me.cmdIstruzioni_Ministeriali.ToolTipText = "Istruzioni Ministeriali"
        Me.cmdIstruzioni_Ministeriali.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'cmdCSV
        '
        Me.cmdCSV.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdCSV.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCSV.Image = CType(resources.GetObject("cmdCSV.Image"), System.Drawing.Image)
        Me.cmdCSV.Location = New System.Drawing.Point(470, 44)
        Me.cmdCSV.Name = "cmdCSV"
        Me.cmdCSV.Size = New System.Drawing.Size(136, 50)
        Me.cmdCSV.TabIndex = 9
        Me.cmdCSV.Text = "Esempio file Excel da importare"
        Me.cmdCSV.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'cmdFaq
        '
        Me.cmdFaq.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdFaq.Image = CType(resources.GetObject("cmdFaq.Image"), System.Drawing.Image)
        Me.cmdFaq.Location = New System.Drawing.Point(340, 44)
        Me.cmdFaq.Name = "cmdFaq"
        Me.cmdFaq.Size = New System.Drawing.Size(124, 24)
        Me.cmdFaq.TabIndex = 8
        Me.cmdFaq.Text = "&Faq"
        Me.cmdFaq.TextHorizontalAlignment = Janus.Windows.EditControls.TextAlignment.Near
        Me.cmdFaq.ToolTipText = "Faq"
        Me.cmdFaq.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'txtImportCEE
        '
        Me.txtImportCEE.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtImportCEE.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtImportCEE.Image = CType(resources.GetObject("txtImportCEE.Image"), System.Drawing.Image)
        Me.txtImportCEE.Location = New System.Drawing.Point(174, 70)
        Me.txtImportCEE.Name = "txtImportCEE"
        Me.txtImportCEE.Size = New System.Drawing.Size(160, 54)
        Me.txtImportCEE.TabIndex = 3
        Me.txtImportCEE.Text = "Importa modello da File Telematico "
        Me.txtImportCEE.TextHorizontalAlignment = Janus.Windows.EditControls.TextAlignment.Near
        Me.txtImportCEE.ToolTipText = "Importa File"
        Me.txtImportCEE.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'cmdTelematico
        '
        Me.cmdTelematico.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdTelematico.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdTelematico.Image = CType(resources.GetObject("cmdTelematico.Image"), System.Drawing.Image)
        Me.cmdTelematico.Location = New System.Drawing.Point(174, 14)
        Me.cmdTelematico.Name = "cmdTelematico"
        Me.cmdTelematico.Size = New System.Drawing.Size(160, 48)
        Me.cmdTelematico.TabIndex = 2
        Me.cmdTelematico.Text = "Crea File Telematico"
        Me.cmdTelematico.TextHorizontalAlignment = Janus.Windows.EditControls.TextAlignment.Near
        Me.cmdTelematico.ToolTipText = "Crea File"
        Me.cmdTelematico.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'cmdEliminaAzienda
        '
        Me.cmdEliminaAzienda.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdEliminaAzienda.Image = CType(resources.GetObject("cmdEliminaAzienda.Image"), System.Drawing.Image)
        Me.cmdEliminaAzienda.Location = New System.Drawing.Point(8, 100)
        Me.cmdEliminaAzienda.Name = "cmdEliminaAzienda"
        Me.cmdEliminaAzienda.Size = New System.Drawing.Size(160, 24)
        Me.cmdEliminaAzienda.TabIndex = 4
        Me.cmdEliminaAzienda.Text = "&Elimina Azienda"
        Me.cmdEliminaAzienda.TextHorizontalAlignment = Janus.Windows.EditControls.TextAlignment.Near
        Me.cmdEliminaAzienda.ToolTipText = "Elimina Azienda"
        Me.cmdEliminaAzienda.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'cmdHelp
        '
        Me.cmdHelp.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdHelp.Image = CType(resources.GetObject("cmdHelp.Image"), System.Drawing.Image)
        Me.cmdHelp.Location = New System.Drawing.Point(340, 16)
        Me.cmdHelp.Name = "cmdHelp"
        Me.cmdHelp.Size = New System.Drawing.Size(124, 24)
        Me.cmdHelp.TabIndex = 6
        Me.cmdHelp.Text = "&Help in linea"
        Me.cmdHelp.TextHorizontalAlignment = Janus.Windows.EditControls.TextAlignment.Near
        Me.cmdHelp.ToolTipText = "Help in linea"
        Me.cmdHelp.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'cmdNoteOnLine
        '
        Me.cmdNoteOnLine.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdNoteOnLine.Image = CType(resources.GetObject("cmdNoteOnLine.Image"), System.Drawing.Image)
        Me.cmdNoteOnLine.Location = New System.Drawing.Point(340, 72)
        Me.cmdNoteOnLine.Name = "cmdNoteOnLine"
        Me.cmdNoteOnLine.Size = New System.Drawing.Size(124, 24)
        Me.cmdNoteOnLine.TabIndex = 7
        Me.cmdNoteOnLine.Text = "&Novità versione"
        Me.cmdNoteOnLine.TextHorizontalAlignment = Janus.Windows.EditControls.TextAlignment.Near
        Me.cmdNoteOnLine.ToolTipText = "Note di rilasco"
        Me.cmdNoteOnLine.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'cmdGestioneModello
        '
        Me.cmdGestioneModello.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdGestioneModello.Enabled = False
        Me.cmdGestioneModello.Image = CType(resources.GetObject("cmdGestioneModello.Image"), System.Drawing.Image)
        Me.cmdGestioneModello.Location = New System.Drawing.Point(8, 14)
        Me.cmdGestioneModello.Name = "cmdGestioneModello"
        Me.cmdGestioneModello.Size = New System.Drawing.Size(160, 48)
        Me.cmdGestioneModello.TabIndex = 0
        Me.cmdGestioneModello.Text = "&Gestione Modello"
        Me.cmdGestioneModello.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'cmdCreaNuova
        '
        Me.cmdCreaNuova.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdCreaNuova.Image = CType(resources.GetObject("cmdCreaNuova.Image"), System.Drawing.Image)
        Me.cmdCreaNuova.Location = New System.Drawing.Point(8, 70)
        Me.cmdCreaNuova.Name = "cmdCreaNuova"
        Me.cmdCreaNuova.Size = New System.Drawing.Size(160, 24)
        Me.cmdCreaNuova.TabIndex = 1
        Me.cmdCreaNuova.Text = "&Crea Nuova Azienda"
        Me.cmdCreaNuova.TextHorizontalAlignment = Janus.Windows.EditControls.TextAlignment.Near
        Me.cmdCreaNuova.ToolTipText = "Crea Nuova Azienda"
        Me.cmdCreaNuova.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'cmdAnnulla
        '
        Me.cmdAnnulla.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdAnnulla.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.cmdAnnulla.Image = CType(resources.GetObject("cmdAnnulla.Image"), System.Drawing.Image)
        Me.cmdAnnulla.Location = New System.Drawing.Point(470, 100)
        Me.cmdAnnulla.Name = "cmdAnnulla"
        Me.cmdAnnulla.Size = New System.Drawing.Size(136, 24)
        Me.cmdAnnulla.TabIndex = 5
        Me.cmdAnnulla.Text = "&Esci"
        Me.cmdAnnulla.ToolTipText = "Esci"
        Me.cmdAnnulla.VisualStyle = Janus.Windows.UI.VisualStyle.Office2003
        '
        'OfficeFormAdorner1
        '
        Me.OfficeFormAdorner1.Form = Me
        Me.OfficeFormAdorner1.VisualStyle = Janus.Windows.Ribbon.VisualStyle.Office2007
        '
        'frmInputAzienda
        '
        Me.AcceptButton = Me.cmdGestioneModello
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.White
        Me.CancelButton = Me.cmdAnnulla
        Me.ClientSize = New System.Drawing.Size(624, 413)
        Me.ControlBox = False
        Me.Controls.Add(Me.UiGroupBox2)
        Me.Controls.Add(Me.UiGroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(630, 438)
        Me.Name = "frmInputAzienda"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Certificazione Unica 2016"
        CType(Me.UiGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox1.ResumeLayout(False)
        CType(Me.rptcLista, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UiGroupBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox2.ResumeLayout(False)
        CType(Me.OfficeFormAdorner1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents rptcLista As Janus.Windows.GridEX.GridEX
    Friend WithEvents UiGroupBox2 As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents cmdCreaNuova As Janus.Windows.EditControls.UIButton
    Friend WithEvents cmdAnnulla As Janus.Windows.EditControls.UIButton
    Friend WithEvents ToolTipDoppioClick As System.Windows.Forms.ToolTip
    Friend WithEvents cmdGestioneModello As Janus.Windows.EditControls.UIButton
    Friend WithEvents cmdHelp As Janus.Windows.EditControls.UIButton
    Friend WithEvents cmdNoteOnLine As Janus.Windows.EditControls.UIButton
    Friend WithEvents cmdEliminaAzienda As Janus.Windows.EditControls.UIButton
    Friend WithEvents cmdTelematico As Janus.Windows.EditControls.UIButton
    Friend WithEvents txtImportCEE As Janus.Windows.EditControls.UIButton
    Friend WithEvents cmdFaq As Janus.Windows.EditControls.UIButton
    Friend WithEvents cmdCSV As Janus.Windows.EditControls.UIButton
    Friend WithEvents cmdIstruzioni_Ministeriali As Janus.Windows.EditControls.UIButton
    Friend WithEvents cmdImportaAbaco As Janus.Windows.EditControls.UIButton
    Friend WithEvents OfficeFormAdorner1 As Janus.Windows.Ribbon.OfficeFormAdorner
End Class
