Imports System.Drawing.Printing

''' <summary>
''' Print preview of a PrintDocument (the grids' GridEXPrintDocument): its pages are drawn onto A4
''' images, landscape when its page settings say so, and shown one under another. No printer is
''' needed (Mono's own preview asks one for the paper size).
''' </summary>
Public Class frmPrintPreview
    Inherits Form

    Private ReadOnly pnlPagine As New FlowLayoutPanel With {.Dock = DockStyle.Fill, .AutoScroll = True, .FlowDirection = FlowDirection.TopDown, .WrapContents = False, .BackColor = Color.Gray}

    Public Overloads Sub Show(ByVal document As PrintDocument, ByVal owner As IWin32Window, ByVal title As String)
        Me.Text = title
        Me.Size = New Size(900, 700)    ' without a window manager to maximize it
        Me.WindowState = FormWindowState.Maximized
        Controls.Add(pnlPagine)
        For Each Pagina As Bitmap In Pagine(document)
            pnlPagine.Controls.Add(New PictureBox With {.Image = Pagina, .SizeMode = PictureBoxSizeMode.AutoSize, .Margin = New Padding(10)})
        Next
        Me.Show(owner)
    End Sub

    ''' <summary>The document's pages, drawn as a printer would: in hundredths of an inch on 100 dpi
    ''' bitmaps, inside 1-inch margins.</summary>
    Private Shared Function Pagine(ByVal document As PrintDocument) As List(Of Bitmap)
        ' Mono reads Landscape only with a printer installed; Bounds turn with the page without one.
        Dim Area As Rectangle = document.DefaultPageSettings.Bounds
        Dim Foglio As New Size(827, 1169)
        If Area.Width > Area.Height Then Foglio = New Size(1169, 827)
        Dim Evento = Sub(Nome As String, e As EventArgs) GetType(PrintDocument).GetMethod(Nome, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(document, {e})
        Pagine = New List(Of Bitmap)
        Evento("OnBeginPrint", New PrintEventArgs)
        Dim Altre As Boolean = True
        Do While Altre
            Dim Pagina As New Bitmap(Foglio.Width, Foglio.Height)
            Pagina.SetResolution(100, 100)
            Using g As Graphics = Graphics.FromImage(Pagina)
                g.Clear(Color.White)
                Dim e As New PrintPageEventArgs(g, New Rectangle(100, 100, Foglio.Width - 200, Foglio.Height - 200), New Rectangle(Point.Empty, Foglio), document.DefaultPageSettings)
                Evento("OnPrintPage", e)
                Altre = e.HasMorePages
            End Using
            Pagine.Add(Pagina)
        Loop
        Evento("OnEndPrint", New PrintEventArgs)
    End Function

End Class
