''' <summary>Small window whose title shows the print's progress.</summary>
Public Class frmProgresso
    Inherits System.Windows.Forms.Form

    Public Sub New()
        Size = New System.Drawing.Size(420, 60)
        StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
    End Sub

End Class
