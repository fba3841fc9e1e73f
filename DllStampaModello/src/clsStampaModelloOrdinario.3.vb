' Fills fixed PDF template pages with text and merges them into one output file. CreaFoglio1,
' CreaFoglio2 and CreaFoglio3 each open a template from PathModelli and write the values at fixed
' coordinates in an 8-point Lucida Console font. SalvaFile then saves each filled page to a
' time-named file in StrTmp and adds that path to FrmL.lstvLista. StampaDefinitivamente must run
' after the page calls: it merges the listed files in list order and saves the result. The Pagine
' counter and the frmProg caption are shared across these steps to report progress.
Imports System.Windows.Forms
Imports PDFCreatorPilotLib
Partial Public Class clsStampaModelloOrdinario


    ''' <summary>
    ''' Without a destination folder the output always goes to Modello_CU_2016.pdf on the desktop,
    ''' even when NomeFile is given. Otherwise it goes to the folder as NomeFile plus ".pdf".
    ''' StampaSingola = True only suppresses the final confirmation message.
    ''' </summary>
    Public Sub StampaDefinitivamente(Optional ByVal NomeFile As String = "",
                                 Optional ByVal CartellaDestinazioneSingoliFile As String = "",
                                 Optional ByVal StampaSingola As Boolean = False)

        ' Any runtime error jumps to the handler at the end. If GestioneERRORE returns "N",
        ' execution resumes at the statement after the failing one; otherwise the sub ends.
        On Error GoTo errStampaDefinitivamente

        Dim I As Integer
        Dim shell As New Process()
        Dim TMP As String
        Dim nomefileorig As String
        Dim NomeDirectory As String

        Dim Desktopfolder As String
        Desktopfolder = Environment.GetFolderPath(Environment.SpecialFolder.DesktopDirectory)

        I = 1
        TMP = ""

        Pagine = Pagine + 1
        frmProg.Text = "Creazione file PDF in corso, attendere  (2/2).... "

        nomefileorig = NomeFile

        If Len(NomeFile) = 0 Then
            NomeFile = Desktopfolder & "\Modello_CU_2016.pdf"
        Else
            If CartellaDestinazioneSingoliFile = "" Then
                NomeFile = Desktopfolder & "\Modello_CU_2016.pdf"
            Else
                NomeFile = CartellaDestinazioneSingoliFile & "\" & NomeFile & ".pdf"
            End If
        End If
        ' Copy names are always built from this first name, so suffixes never pile up. If
        ' Modello_CU_2016.pdf exists, the loop tries "Modello_CU_2016- Copia(1).pdf", then "(2)",
        ' and so on until it finds a free name.
        nomefileorig = NomeFile

        While System.IO.File.Exists(NomeFile) = True
            TMP = System.IO.Path.GetFileName(nomefileorig)

            ' Replace is case-sensitive by default, which is fine because the name was built
            ' ending in lowercase ".pdf".
            TMP = Replace(TMP, ".pdf", "")
            NomeDirectory = System.IO.Path.GetDirectoryName(nomefileorig) & "\"
            NomeFile = NomeDirectory & TMP & "- Copia(" & I & ").pdf"
            I = I + 1
        End While

        ' The merge below takes the files in the list's order after this call.
        FrmL.OrdinaLista()

        ' No page was saved, so both forms are closed and no output file is written.
        If FrmL.lstvLista.Items.Count = 0 Then
            FrmL.Close()
            FrmL.Dispose()
            frmProg.Close()
            frmProg.Dispose()
            MsgBox("Nessuna stampa creata", vbInformation + vbOKOnly, "Controllo:")
            Exit Sub
        End If

        Pagine = 0

        ' The first listed file becomes the base document and the others are appended, so the loop
        ' starts at index 1.
        PDFPrincipale = New PDFDocument4Class
        PDFPrincipale.SetLicenseData("<LICENSE_NAME>", "<LICENSE_KEY>")
        PDFPrincipale.Open(FrmL.lstvLista.Items(0).Text)

        For I = 1 To FrmL.lstvLista.Items.Count - 1
            PDFPrincipale.Append(FrmL.lstvLista.Items(I).Text)
            ' Each append waits one second, so the merge time grows with the page count.
            Threading.Thread.Sleep(1000)
            Pagine = Pagine + 1
            frmProg.Text = "Creazione file PDF in corso, attendere (2/2).... " & Pagine.ToString
            frmProg.Refresh()
        Next I

        ' Saves to the free name found before the merge, so no existing file is overwritten.
        PDFPrincipale.SaveToFile(NomeFile)

        FrmL.Close()
        FrmL.Dispose()

        frmProg.Close()
        frmProg.Dispose()

        If StampaSingola = False Then

            MsgBox("Il file PDF è stato salvato nella cartella " & NomeFile & ".",
                       vbInformation + vbOKOnly, "Creazione file ultimata")
        End If


        Exit Sub

errStampaDefinitivamente:
        If GestioneERRORE(Err.Number, Err.Description, "DLLStampaModello - StampaDefinitivamente") = "N" Then
            Resume Next
        End If

    End Sub

    ''' <summary>
    ''' Saves one filled page to a temporary file and records its path, with a three-digit sequence
    ''' number, for StampaDefinitivamente to merge.
    ''' </summary>
    Private Sub SalvaFile(ByVal FileP As PDFDocument4)

        Dim TMP As String
        TMP = ""

        Dim BItem As ListViewItem
        BItem = New ListViewItem

        Dim BItemSubItem As ListViewItem.ListViewSubItem
        BItemSubItem = New ListViewItem.ListViewSubItem


        On Error GoTo errSalvaFile

        ' The current time is turned into text in the current culture's format, and its separators
        ' are stripped. The name therefore changes only once per second.
        TMP = Now

        TMP = Replace(TMP, "/", "")
        TMP = Replace(TMP, "\", "")
        TMP = Replace(TMP, ":", "")
        TMP = Replace(TMP, ".", "")
        TMP = Replace(TMP, ".", "")
        TMP = Replace(TMP, " ", "")

        TMP = Trim(TMP) & "PDF00.pdf"
        TMP = StrTmp & "\" & TMP

        ' An existing file with the same timestamp name is deleted so SaveToFile can write to that
        ' path.
        If System.IO.File.Exists(TMP) = True Then
            Kill(TMP)
        End If

        FileP.SaveToFile(TMP)

        BItem.Text = TMP
        ' This uses the count before the add, so the first page gets "000" and the second gets
        ' "001".
        BItemSubItem.Text = Format(FrmL.lstvLista.Items.Count, "000")

        BItem.SubItems.Add(BItemSubItem)
        FrmL.lstvLista.Items.Add(BItem)

        ' The item is already in the list even if the file was not written. Only the progress
        ' update is skipped.
        If System.IO.File.Exists(TMP) = False Then
            Exit Sub
        End If

        ' The one-second pause makes the next page's timestamp name differ from this one.
        Threading.Thread.Sleep(1000)

        Pagine = Pagine + 1
        frmProg.Text = "Stampa in corso, attendere (1/2).... " & Pagine.ToString
        frmProg.Refresh()

        Exit Sub

errSalvaFile:
        If GestioneERRORE(Err.Number, Err.Description, "DLLStampaModello - SalvaFile") = "N" Then
            Resume Next
        End If

    End Sub

    ''' <summary>
    ''' Sets elements Da through L, inclusive, to "X" when Prova is set, or to empty text otherwise.
    ''' Any exception, such as an index past the array's end, is swallowed, so elements before the
    ''' failure stay changed.
    ''' </summary>
    Private Sub SvuotaCampi(ByVal DatoS() As String, ByVal Da As Short, ByVal L As Short)

        Dim I As Short
        Try
            If Prova = True Then
                For I = Da To L
                    DatoS(I) = "X"
                Next
            Else
                For I = Da To L
                    DatoS(I) = ""
                Next
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Indexes are 1-based here. If Dato(3) is empty, nothing is drawn or saved, and no page is
    ''' added to the merge list.
    ''' </summary>
    Public Sub CreaFoglio1(ByVal Dato() As String, ByVal CFAZSPEZZATO() As String, ByVal RCFSPEZZATO() As String)

        Dim IdFont As Integer
        Dim PDF As PDFDocument4
        PDF = New PDFDocument4Class

        Dim TmpOrizz As Integer
        Dim J As Integer
        Dim K As Integer
        Dim Rit As Boolean

        Rit = (Len(Dato(3)) = 0)

        If Rit = True Then
            GoTo Fine1
        End If

        PDF.SetLicenseData("<LICENSE_NAME>", "<LICENSE_KEY>")

        PDF.Open(PathModelli & "\1.pdf")

        IdFont = PDF.AddFont("Lucida Console")
        PDF.UseFont(IdFont, 8)


        TmpOrizz = 337
        ' The 16 characters go into boxes 14 points apart: x = 337, 351, … up to 337 + 15×14 =
        ' 547.
        For J = 1 To 16
            PDF.ShowTextAt(TmpOrizz, 111, CFAZSPEZZATO(J))
            TmpOrizz = TmpOrizz + 14
        Next

        PDF.ShowTextAt(180, 143, Dato(1))
        PDF.ShowTextAt(360, 143, Dato(2))

        PDF.ShowTextAt(121, 180, Dato(3))
        PDF.ShowTextAt(121, 216, Dato(4))

        PDF.ShowTextAt(360, 216, Dato(5))

        PDF.ShowTextAt(121, 254, Dato(6))
        PDF.ShowTextAt(249, 254, Dato(7))

        PDF.ShowTextAt(121, 290, Dato(8))
        PDF.ShowTextAt(339, 290, Dato(9))

        TmpOrizz = 409
        ' The 11 characters run from x = 409 to 409 + 10×14 = 549 on the same row as Dato(9).
        For K = 1 To 11
            PDF.ShowTextAt(TmpOrizz, 290, RCFSPEZZATO(K))
            TmpOrizz = TmpOrizz + 14
        Next

        PDF.ShowTextAt(121, 324, Dato(11))
        PDF.ShowTextAt(358, 324, Dato(12))


        PDF.ShowTextAt(135, 361, Dato(13))

        ' Arrays are references, so forcing "1" in test mode, or "0" when empty, also changes the
        ' caller's Dato(14).
        If Prova = True Then
            Dato(14) = "1"
        End If

        If Len(Dato(14)) = 0 Then
            Dato(14) = "0"
        End If

        PDF.ShowTextAt(260, 361, DaBooleanAX(Dato(14)))
        PDF.ShowTextAt(377, 361, FIRMA)

        PDF.ShowTextAt(222, 394, Dato(16))

        PDF.ShowTextAt(550, 419, Dato(17))

        PDF.ShowTextAt(178, 445, Dato(18))
        PDF.ShowTextAt(200, 445, Dato(19))
        PDF.ShowTextAt(230, 445, Dato(20))

        PDF.ShowTextAt(377, 445, FIRMAINT)

        ' Pages are recorded in the order the CreaFoglio methods are called.
        SalvaFile(PDF)


Fine1:
    End Sub
    ''' <summary>
    ''' Unlike CreaFoglio1, this always produces a page. Here the 16 boxes start at x = 120 and end
    ''' at 120 + 15×14 = 330.
    ''' </summary>
    Public Sub CreaFoglio2(ByVal Dato() As String, ByVal CFAZSPEZZATO() As String)

        Dim PDF As PDFDocument4
        PDF = New PDFDocument4Class

        Dim IdFont As Integer
        Dim J As Integer
        Dim TmpOrizz As Integer

        PDF.SetLicenseData("<LICENSE_NAME>", "<LICENSE_KEY>")

        PDF.Open(PathModelli & "\2.pdf")

        IdFont = PDF.AddFont("Lucida Console")
        PDF.UseFont(IdFont, 8)


        TmpOrizz = 120
        For J = 1 To 16
            PDF.ShowTextAt(TmpOrizz, 158, CFAZSPEZZATO(J))
            TmpOrizz = TmpOrizz + 14
        Next

        PDF.ShowTextAt(120, 193, Dato(1))
        PDF.ShowTextAt(280, 193, Dato(2))

        PDF.ShowTextAt(255, 266, Dato(3))
        PDF.ShowTextAt(480, 266, Dato(4))

        PDF.ShowTextAt(294, 325, Dato(5))
        PDF.ShowTextAt(488, 325, Dato(6))

        PDF.ShowTextAt(120, 360, Dato(7))
        PDF.ShowTextAt(281, 360, Dato(8))
        PDF.ShowTextAt(363, 432, Dato(9))

        SalvaFile(PDF)

    End Sub
    ''' <summary>
    ''' This page reads Dato from index 0 to 38. Index 0 is printed at the top right.
    ''' </summary>
    Public Sub CreaFoglio3(ByVal Dato() As String)

        Dim PDF As PDFDocument4
        PDF = New PDFDocument4Class
        Dim IdFont As Integer

        PDF.SetLicenseData("<LICENSE_NAME>", "<LICENSE_KEY>")

        PDF.Open(PathModelli & "\3.pdf")

        IdFont = PDF.AddFont("Lucida Console")
        PDF.UseFont(IdFont, 8)

        PDF.ShowTextAt(475, 73, Dato(0))

        PDF.ShowTextAt(127, 146, Dato(1))
        PDF.ShowTextAt(270, 146, Dato(2))
        PDF.ShowTextAt(443, 146, Dato(3))

        PDF.ShowTextAt(127, 168, Dato(4))
        PDF.ShowTextAt(321, 168, Dato(5))
        PDF.ShowTextAt(351, 168, Dato(6))
        PDF.ShowTextAt(401, 168, Dato(7))

        PDF.ShowTextAt(127, 195, Dato(8))
        PDF.ShowTextAt(270, 195, Dato(9))
        PDF.ShowTextAt(478, 195, Dato(10))
        PDF.ShowTextAt(526, 195, Dato(11))

        PDF.ShowTextAt(127, 218, Dato(12))
        PDF.ShowTextAt(270, 218, Dato(13))
        PDF.ShowTextAt(443, 218, Dato(14))

        PDF.ShowTextAt(127, 255, Dato(15))
        PDF.ShowTextAt(152, 255, Dato(16))
        PDF.ShowTextAt(172, 255, Dato(17))
        PDF.ShowTextAt(192, 255, Dato(18))
        PDF.ShowTextAt(235, 255, Dato(19))
        PDF.ShowTextAt(365, 255, Dato(20))
        PDF.ShowTextAt(445, 255, Dato(21))
        PDF.ShowTextAt(488, 255, Dato(22))
        PDF.ShowTextAt(532, 255, Dato(23))
        PDF.ShowTextAt(127, 291, Dato(24))

        PDF.ShowTextAt(479, 291, Dato(25))
        PDF.ShowTextAt(530, 291, Dato(26))

        PDF.ShowTextAt(127, 325, Dato(27))
        PDF.ShowTextAt(479, 325, Dato(28))
        PDF.ShowTextAt(530, 325, Dato(29))
        PDF.ShowTextAt(127, 362, Dato(30))

        PDF.ShowTextAt(127, 400, Dato(31))
        PDF.ShowTextAt(268, 400, Dato(32))

        PDF.ShowTextAt(127, 434, Dato(33))

        ' As on page 1, the caller's Dato(34) is forced to "1" in test mode or "0" when empty
        ' before it is converted.
        If Prova = True Then
            Dato(34) = "1"
        End If

        If Len(Dato(34)) = 0 Then
            Dato(34) = "0"
        End If

        PDF.ShowTextAt(482, 434, DaBooleanAX(Dato(34)))


        PDF.ShowTextAt(530, 434, Dato(35))

        PDF.ShowTextAt(132, 471, Dato(36))
        PDF.ShowTextAt(157, 471, Dato(37))
        PDF.ShowTextAt(175, 471, Dato(38))

        PDF.ShowTextAt(228, 471, FIRMA)

        SalvaFile(PDF)

    End Sub
End Class
