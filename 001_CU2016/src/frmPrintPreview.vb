''' <summary>
''' Print preview of a PrintDocument (the grids' GridEXPrintDocument), with the standard preview
''' toolbar to zoom, page through and print.
''' </summary>
Public Class frmPrintPreview
    Inherits PrintPreviewDialog

    Public Overloads Sub Show(ByVal document As System.Drawing.Printing.PrintDocument, ByVal owner As IWin32Window, ByVal title As String)
        Me.Document = document
        Me.Text = title
        Me.WindowState = FormWindowState.Maximized
        Me.Show(owner)
    End Sub

End Class
