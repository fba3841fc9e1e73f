Imports System.IO
Imports System.Reflection
Imports CU2016

' The sample CSV files and the payee import of frmImportaCSV, opened on a new model
' by frmModello's command "Importa Percipienti da File CSV".
Public Class ImportaCSVTests
    Implements IDisposable

    ''' <summary>
    ''' A folder per test instance for the files written and read.
    ''' </summary>
    Private ReadOnly Cartella As String = Path.Combine(Path.GetTempPath(), "CSV-" & Guid.NewGuid().ToString("N"))
    Private ReadOnly Modello As frmModello
    ''' <summary>
    ''' Path given to the open dialog; passi sets it before clicking Importa.
    ''' </summary>
    Private DaAprire As String

    ' As frmStart (culture, data file) and frmGestioneModello (a new model of type "0") do.
    Public Sub New()
        ' Created first because sample files are saved into it.
        Directory.CreateDirectory(Cartella)
        ApriProgramma()
        Modello = CU2016.My.MyProject.Forms.frmModello
        Modello.CreaColonne("0")
        Modello.RichiamaModelloEsistente(0)
        Modello.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Disposes the model form and closes the connection ApriProgramma opened.
        Modello.Dispose()
        Base.Close()
    End Sub

    ' Clicks the command; once frmImportaCSV shows, runs passi on it and closes it. A file dialog
    ' gets DaAprire (to open) or the offered name in Cartella (to save); messages OK, errors Yes.
    ' ConDialoghi answers a dialog object once: one save and one open per frmImportaCSV.
    Private Function ConImportaCSV(passi As Action(Of frmImportaCSV)) As List(Of String)
        Dim errore As Exception = Nothing
        Dim visti = ConDialoghi(Sub() ModelloAltriTests.Comando(Modello, "cmdImportCSV"),
            Function(f, testo)
                Dim csv = TryCast(f, frmImportaCSV)
                If csv IsNot Nothing Then
                    ' The steps run on the import form's thread; any exception is kept for the
                    ' test thread, and the form is closed in any case.
                    f.BeginInvoke(Sub()
                                      Try
                                          passi(csv)
                                      Catch ex As Exception
                                          errore = ex
                                      End Try
                                      csv.Close()
                                  End Sub)
                    Return DialogResult.None
                End If
                ' A file dialog is recognised through the private owner field of its window; for a
                ' message box this gives Nothing.
                Dim dialogo = TryCast(Campo(f, f.GetType(), "owner"), FileDialog)
                ' Error reports get Yes, which makes the error reporter answer "Y"; other messages
                ' get OK.
                If dialogo Is Nothing Then Return If(f.Text = "Errore", DialogResult.Yes, DialogResult.OK)
                ' The name is typed into the dialog's file box: DaAprire to open or, to save, the
                ' offered name placed in Cartella, so "H_autonomo.csv" becomes
                ' Cartella/H_autonomo.csv.
                Campo(dialogo, GetType(FileDialog), "fileNameComboBox").Text =
                    If(TypeOf dialogo Is OpenFileDialog, DaAprire, Path.Combine(Cartella, dialogo.FileName))
                ' Pressing the dialog's own button accepts the name as a user would.
                DirectCast(Campo(dialogo, GetType(FileDialog), "openSaveButton"), Button).PerformClick()
                Return DialogResult.None
            End Function)
        ' Rethrown here so the failure lands on the test thread.
        If errore IsNot Nothing Then Throw errore
        ' Any error report fails the test, even one answered Yes.
        Assert.DoesNotContain(visti, Function(v) v.StartsWith("Errore|"))
        Return visti
    End Function

    Private Shared Function Campo(o As Object, t As Type, nome As String) As Object
        ' ?. makes a field missing from that type give Nothing instead of throwing.
        Return t.GetField(nome, BindingFlags.Instance Or BindingFlags.NonPublic)?.GetValue(o)
    End Function

    ' Writes the sample file of the checked option, then adds rows to it: each row sets the common
    ' columns 0.. in order and then "name=value" cells by the sample's column names.
    Private Function ConRighe(f As frmImportaCSV, nome As String, ParamArray righe As String()()) As String
        ' Saved through the file dialog under the offered name, which must equal nome for the read
        ' below.
        f.cmdGeneraFileEsempio.PerformClick()
        Dim percorso = Path.Combine(Cartella, nome)
        ' The file holds only the header now, so splitting on semicolons gives the column names.
        Dim colonne = File.ReadAllText(percorso).Split(";"c)
        For Each riga In righe
            Dim celle(colonne.Length - 1) As String
            Dim i = 0
            For Each v In riga
                If v.Contains("=") Then
                    ' "DB001001=1234,56" puts 1234,56 in the column headed DB001001; a name
                    ' missing from the header gives index −1 and throws.
                    celle(Array.IndexOf(colonne, v.Split("="c)(0))) = v.Split("="c)(1)
                Else
                    ' Positional values fill columns 0, 1, 2... in order.
                    celle(i) = v
                    i += 1
                End If
            Next
            ' Cells left Nothing come out empty between the semicolons.
            File.AppendAllText(percorso, vbCrLf & String.Join(";", celle))
        Next
        Return percorso
    End Function

    Private Shared Function Righe(ds As DataSet) As DataRow()
        ' Ordering by CF makes the assertions independent of import order.
        Return ds.Tables(0).Select("", "CF")
    End Function

    ''' <summary>
    ''' Sixteen positional values, filling columns 0 to 15.
    ''' </summary>
    Private Shared ReadOnly Rossi As String() = {"RSSMRA80A01H501U", "ROSSI", "MARIO", "M", "01/01/1980", "ROMA", "RM", "", "", "",
                                                 "ROMA", "RM", "H501", "ROMA", "RM", "H501"}
    ''' <summary>
    ''' Unlike Rossi, this row leaves columns 10 to 12 empty.
    ''' </summary>
    Private Shared ReadOnly Bianchi As String() = {"BNCLGU75C41F205O", "BIANCHI", "LUIGIA", "F", "01/03/1975", "MILANO", "MI", "", "", "",
                                                   "", "", "", "MILANO", "MI", "F205"}

    <Fact>
    Public Sub FileDiEsempioConLeColonneCheLImportRichiede()
        ' Each option writes its own sample file, confirmed by the same message.
        For Each opzione In {"optQuadroG", "optQuadroH", "optQuadroGNote"}
            Assert.Contains("Crea file|Creazione file ultimata.", ConImportaCSV(Sub(f)
                                                                                  DirectCast(f.Controls.Find(opzione, True)(0), RadioButton).Checked = True
                                                                                  f.cmdGeneraFileEsempio.PerformClick()
                                                                              End Sub))
        Next
        ' Splitting on semicolons counts the header's columns: 575, 86 and 2.
        Assert.Equal(575, File.ReadAllText(Path.Combine(Cartella, "G_dipendenti.csv")).Split(";"c).Length)
        Assert.Equal(86, File.ReadAllText(Path.Combine(Cartella, "H_autonomo.csv")).Split(";"c).Length)
        Assert.Equal(2, File.ReadAllText(Path.Combine(Cartella, "G_note_dipendenti.csv")).Split(";"c).Length)
    End Sub

    <Fact>
    Public Sub DipendentiImportatiConImportiEAnomalie()
        Dim visti = ConImportaCSV(Sub(f)
                                      f.optQuadroG.Checked = True
                                      ' Amounts use a comma as decimal separator.
                                      DaAprire = ConRighe(f, "G_dipendenti.csv", Rossi.Concat({"DB001001=1234,56", "DF001A59=469", "DF001B58=468"}).ToArray(),
                                                          Bianchi.Append("DB001001=500,5").ToArray())
                                      f.cmdImporta.PerformClick()
                                  End Sub)
        Assert.Contains(visti, Function(v) v.EndsWith("|Import terminato."))
        Dim d = Righe(Modello.dsD), g1 = Righe(Modello.dsG1)
        Assert.Equal({"BNCLGU75C41F205O", "RSSMRA80A01H501U"}, d.Select(Function(r) CStr(r("CF"))))
        ' Bianchi has no 2015 municipality while DB001001 is not 0.
        Assert.Equal({True, False}, d.Select(Function(r) CBool(r("DatoAnomalo"))))
        ' "500,5" and "1234,56" are read as 500.5 and 1234.56.
        Assert.Equal({500.5D, 1234.56D}, g1.Select(Function(r) CDec(r("DB001001"))))
        ' Row 1 after sorting by CF is the Rossi row.
        Assert.Equal("469 468", String.Join(" ", Righe(Modello.dsG3)(1)("DF001A59"), Righe(Modello.dsG3)(1)("DF001B58")))
    End Sub

    <Fact>
    Public Sub AutonomoLettoNelleColonneDelFileDiEsempio()
        ConImportaCSV(Sub(f)
                          f.optQuadroH.Checked = True
                          ' The column headed "ORDINE USO INTERNO" lands in D's ORDINEINTERNO.
                          DaAprire = ConRighe(f, "H_autonomo.csv", Rossi.Concat({"AU001029=CODICE29", "AU001138=138,5", "ORDINE USO INTERNO=ORD7"}).ToArray())
                          f.cmdImporta.PerformClick()
                      End Sub)
        Dim h = Righe(Modello.dsH).Single()
        Assert.Equal("CODICE29", CStr(h("AU001029")))
        Assert.Equal(138.5, CDbl(h("AU001138")))
        Assert.Equal("ORD7", CStr(Righe(Modello.dsD).Single()("ORDINEINTERNO")))
    End Sub

    <Fact>
    Public Sub NoteSulDipendenteConQuelCodiceFiscale()
        ConImportaCSV(Sub(f)
                          f.optQuadroG.Checked = True
                          DaAprire = ConRighe(f, "G_dipendenti.csv", Rossi, Bianchi)
                          f.cmdImporta.PerformClick()
                      End Sub)
        ConImportaCSV(Sub(f)
                          f.optQuadroGNote.Checked = True
                          ' The note row names the payee by fiscal code.
                          DaAprire = ConRighe(f, "G_note_dipendenti.csv", {"RSSMRA80A01H501U", "Nota: art. 5, c.1"})
                          f.cmdImporta.PerformClick()
                      End Sub)
        ' Only the payee with that code gets the note; the other reads empty.
        Assert.Equal({"", "Nota: art. 5, c.1"}, Righe(Modello.dsG3).Select(Function(r) r("ANNOTAZIONI") & ""))
    End Sub

    <Fact>
    Public Sub FileConAltroNumeroDiColonneRifiutato()
        Dim visti = ConImportaCSV(Sub(f)
                                      f.optQuadroGNote.Checked = True
                                      ' The file written has the 2 note columns, but H is the
                                      ' option chosen at import time.
                                      DaAprire = ConRighe(f, "G_note_dipendenti.csv", {"RSSMRA80A01H501U", "nota"})
                                      f.optQuadroH.Checked = True
                                      f.cmdImporta.PerformClick()
                                  End Sub)
        ' The refusal names both counts, and no payee is added.
        Assert.Contains("Controllo|Nel file sono presenti 2 colonne invece che le 86 richieste. File non conforme.", visti)
        Assert.Empty(Righe(Modello.dsD))
    End Sub

End Class
