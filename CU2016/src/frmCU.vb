<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Public Class frmCU
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Public Sub New()
        InitializeComponent()
        ' Mono fits the frame to ClientSize when FormBorderStyle is set, here while ControlBox is off
        ' and Text still empty, so without a caption; the caption Text brings then takes 19 px of the
        ' client area. Set again, ClientSize gets the frame with its caption.
        ClientSize = ClientSize
    End Sub

    Friend WithEvents txtDF001874 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents txtDF001881 As Janus.Windows.GridEX.EditControls.NumericEditBox
    Friend WithEvents chkENORESSHUMAKER As Janus.Windows.EditControls.UICheckBox
    Friend WithEvents UiGroupBox31 As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents txtANNOTAZIONI As Janus.Windows.GridEX.EditControls.EditBox
    Friend WithEvents JanusSuperTip1 As Janus.Windows.Common.JanusSuperTip
    Friend WithEvents cmdHelpAnnotazioni As Janus.Windows.EditControls.UIButton
    Friend WithEvents Label637 As System.Windows.Forms.Label
    ''' <summary>
    ''' txtDC001072 is declared last but belongs to the DC00107x group. It is numeric, while
    ''' DC001073 and DC001074 are masked boxes, DC001075 is plain text and DC001076 is a checkbox.
    ''' </summary>
    Friend WithEvents txtDC001072 As Janus.Windows.GridEX.EditControls.NumericEditBox

    ''' <summary>
    ''' A Dim at class level in a class is Private, so these fields are visible only inside frmCU,
    ''' including its other partial parts. Modifica and DatoAnomaloDettagli start as False until
    ''' assigned.
    ''' </summary>
    Dim Modifica As Boolean
    Dim DatoAnomaloDettagli As Boolean

    ''' <summary>
    ''' QuadroH and QuadroG are plain Booleans, separate from the chkQuadroH and chkQuadroG
    ''' checkboxes. Setting a field does not change its checkbox, and checking a box does not change
    ''' its field, unless code copies one to the other.
    ''' </summary>
    Dim QuadroH As Boolean
    Dim QuadroG As Boolean

    ''' <summary>
    ''' ProgressivoCU is a 64-bit Long and starts at 0. An unassigned value cannot be told apart
    ''' from a real 0.
    ''' </summary>
    Dim ProgressivoCU As Long
    ''' <summary>
    ''' TipoModello starts as Nothing, not as an empty string. Calling a String method on it before
    ''' assignment throws NullReferenceException, even though VB's = operator treats Nothing as
    ''' equal to "".
    ''' </summary>
    Dim TipoModello As String

End Class
