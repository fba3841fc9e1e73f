' Part of a Windows Forms form. The constructor builds the controls, and Dispose releases the
' form's component container. The class also holds Janus grid, edit and command-bar controls, a
' few flags, and five OleDb data adapters, each paired with a DataSet of the same suffix (D, G1,
' G2, G3, H).
Imports System.Data.OleDb
Imports Janus.Windows.GridEX 'Tabelle
Imports System.Windows.Forms

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmModello
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally makes the base Dispose run even if disposing the components throws.
        Try
            ' When disposing is False (the finalizer path), managed components are not touched. A
            ' form with no container leaves components as Nothing.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declaring these WithEvents lets handler methods attach to the control events through Handles
    ''' clauses.
    ''' </summary>
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents txtFIRMASTINT As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents FolderBrowserDialogCartellaSingoliFile As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents Separator7 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents OpenFileDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents cmdRichiamaD1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdRichiamaD2 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdRichiamaD As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents lblDATACREAZIONEMOD As System.Windows.Forms.Label
    Friend WithEvents cmdRichiamaD3 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents chkAttivaFiltro As Janus.Windows.EditControls.UICheckBox
    Friend WithEvents optTIPO_IMPEGNO_2 As Janus.Windows.EditControls.UIRadioButton
    Friend WithEvents optTIPO_IMPEGNO_1 As Janus.Windows.EditControls.UIRadioButton
    Friend WithEvents cmdStampaSingoloModello2 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdStampaModello1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents cmdStampaSingoloModello1 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents TimerErroreiClassi As System.Windows.Forms.Timer
    Friend WithEvents Separator8 As Janus.Windows.UI.CommandBars.UICommand
    Friend WithEvents Separator9 As Janus.Windows.UI.CommandBars.UICommand

#Region "DATI"

    Private TipoModello As String

    ''' <summary>
    ''' ControllaUscita starts True, while InviaFile and ControlloFormaleScrittoLog start False.
    ''' </summary>
    Private ControllaUscita As Boolean = True
    Private InviaFile As Boolean = False
    Private ControlloFormaleScrittoLog As Boolean = False

    ''' <summary>
    ''' Each adapter and dataset is created along with the form instance. They are Public, so code
    ''' outside the form can reach them.
    ''' </summary>
    Public daD As New OleDbDataAdapter
    Public dsD As New DataSet

    Public daG1 As New OleDbDataAdapter
    Public dsG1 As New DataSet

    Public daG2 As New OleDbDataAdapter
    Public dsG2 As New DataSet

    Public daG3 As New OleDbDataAdapter
    Public dsG3 As New DataSet

    Public daH As New OleDbDataAdapter
    Public dsH As New DataSet

    ''' <summary>
    ''' At class level, Dim means Private. QH and QG start False and NPROG starts at 0.
    ''' </summary>
    Dim QH As Boolean
    Dim QG As Boolean
    Dim NPROG As Long
#End Region

End Class
