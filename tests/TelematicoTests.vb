Imports System.Reflection
Imports CU2016

' Creating the telematic file, importing it back and listing the models to send, on
' frmInvioTelematico and frmImportaFile as the program shows them, with frmStart's it-IT culture.
' The file is made behind the VersioneDemo check of cmdTelematico_Click, by its own next step.
Public Class TelematicoTests
    Implements IDisposable

    ''' <summary>
    ''' The culture in effect before ApriProgramma sets it-IT, put back by Dispose.
    ''' </summary>
    Private ReadOnly Cultura As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentCulture
    ''' <summary>
    ''' A folder unique to this instance, where the telematic file is written. FileTelematico and
    ''' the tests expect it to hold only the file they made.
    ''' </summary>
    Private ReadOnly Cartella As String = IO.Path.Combine(IO.Path.GetTempPath(), "CU2016-file-" & Guid.NewGuid().ToString("N"))
    ''' <summary>
    ''' Forms opened by Mostra, kept here so Dispose can close them even when an assertion fails
    ''' first.
    ''' </summary>
    Private ReadOnly Aperti As New List(Of Form)

    ''' <summary>
    ''' xUnit builds a new instance for each test, so each test starts on its own empty data file
    ''' and folder.
    ''' </summary>
    Public Sub New()
        IO.Directory.CreateDirectory(Cartella)
        ApriProgramma()
    End Sub

    ''' <summary>
    ''' The forms are disposed before Base is closed, since their handlers may still use the
    ''' connection.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f In Aperti
            f.Dispose()
        Next
        Threading.Thread.CurrentThread.CurrentCulture = Cultura
        ChiudiBase()
    End Sub

    ''' <summary>
    ''' The recordset comes back open, with the new row current and already saved. Callers can read
    ''' its ID or set more fields and call Update again, and they must Close it. Text fields that
    ''' are not given stay as the provider leaves them.
    ''' </summary>
    Private Function Aggiungi(tabella As String, ParamArray campi() As Object) As ADODB.Recordset
        Dim rs As New ADODB.Recordset
        ' The connection is basModulo.Base, opened with a client cursor by ApriProgramma.
        rs.Open("SELECT * FROM " & tabella, Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockOptimistic)
        rs.AddNew()
        For i = 0 To campi.Length - 1 Step 2
            rs.Fields(campi(i)).Value = campi(i + 1)
        Next
        rs.Update()
        Return rs
    End Function

    ''' <summary>
    ''' Copies every row of the query built by Comando into a dictionary of column to value. The
    ''' recordset is closed before returning, so callers keep no cursor. A query with no rows gives
    ''' an empty list.
    ''' </summary>
    Private Function Leggi(sql As String, ParamArray valori() As Object) As List(Of Dictionary(Of String, Object))
        Dim righe As New List(Of Dictionary(Of String, Object))
        Dim rs As New ADODB.Recordset
        rs.Open(Comando(sql, valori), , ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)
        While Not rs.EOF
            ' Keys ignore case, so r("CF") finds the column however the provider spells it.
            Dim r As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
            For Each c As ADODB.Field In rs.Fields
                r(c.Name) = c.Value
            Next
            righe.Add(r)
            rs.MoveNext()
        End While
        rs.Close()
        Return righe
    End Function

    ' A company with one model: CT, payee 1 with a G module, payee 2 with an H module.
    Private Function Modello(Optional codiceAz As String = "1", Optional cf As String = "01234567890", Optional inviato As Boolean = False) As Long
        ' A company is added only once per code. A second call with the same code reuses the
        ' existing company and ignores cf.
        If Leggi("SELECT CF FROM AB_AZIENDE WHERE CodiceAz=?", codiceAz).Count = 0 Then
            Aggiungi("AB_AZIENDE", "CodiceAz", codiceAz, "CF", cf, "Persona", False, "RS", "ALFA SRL", "COMUNE", "ROMA",
                     "PR", "RM", "CAP", "00100", "INDIRIZZO", "VIA DEL CORSO 1", "EMAIL", "info@alfa.it", "INTCF", "").Close()
        End If
        ' NG and NH are 1, matching the single G and single H module added below.
        Dim fr = Aggiungi("AB_FRONTESPIZIO", "CodiceAz", codiceAz, "TIPOINVIO", "0", "NG", 1, "NH", 1, "CT", True,
                          "INVIATO", inviato, "FIRMA", True, "DATAFIRMA", "10/03/2016", "TIPO_IMPEGNO", "2")
        ' ID is read after Update, once the row has been saved.
        Dim id = CLng(fr.Fields("ID").Value)
        fr.Close()
        Aggiungi("CT", "ID", id, "CodiceAz", codiceAz, "EMAIL", "ufficio.paghe@alfa-esempio.it", "FISCONLINE", True).Close()
        Aggiungi("D", "ID", id, "CodiceAz", codiceAz, "PROGRESSIVO", 1, "CF", "RSSMRA80A01H501U", "COGNOME", "ROSSI",
                 "NOME", "MARIO", "DATANASCITA", "01/01/1980", "QUADROG", True, "NMODULIG", 1, "TIPOINVIO", "0").Close()
        Aggiungi("D", "ID", id, "CodiceAz", codiceAz, "PROGRESSIVO", 2, "CF", "BNCLRA75B41F205X", "COGNOME", "BIANCHI",
                 "NOME", "LAURA", "QUADROH", True, "NMODULIH", 1, "TIPOINVIO", "0").Close()
        ' Payee 1 gets a row in each of G1, G2 and G3 for module 1, but only G1 is given amounts.
        ' The second Update saves those fields on the row Aggiungi already stored.
        For Each g In {"G1", "G2", "G3"}
            Dim rs = Aggiungi(g, "ID", id, "CodiceAz", codiceAz, "PROGRESSIVO", 1, "CF", "RSSMRA80A01H501U", "MODULO", 1)
            If g = "G1" Then
                rs.Fields("DB001001").Value = 20000.5
                rs.Fields("DB001008").Value = "01/01/2015"
                rs.Fields("DB001006").Value = 365
                rs.Update()
            End If
            rs.Close()
        Next
        Aggiungi("H", "ID", id, "CodiceAz", codiceAz, "PROGRESSIVO", 2, "CF", "BNCLRA75B41F205X", "MODULO", 1,
                 "AU001001", "A", "AU001004", 1500.0, "AU001008", 1500.0, "AU001033", "B").Close()
        Return id
    End Function

    ''' <summary>
    ''' The form is shown modelessly and DoEvents lets its Load and first paint run, so its grid is
    ''' filled before the test reads it.
    ''' </summary>
    Private Function Mostra(Of T As {Form, New})() As T
        Dim f As New T
        Aperti.Add(f)
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    ''' <summary>
    ''' Runs a private parameterless method by name. A wrong name leaves GetMethod returning
    ''' Nothing, and Invoke then throws.
    ''' </summary>
    Private Shared Function Chiama(f As Form, nome As String) As Object
        Return f.GetType().GetMethod(nome, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(f, Nothing)
    End Function

    ''' <summary>
    ''' Each row is reached by making it the grid's current row, so the cursor ends on the last row.
    ''' An empty grid gives an empty list.
    ''' </summary>
    Private Shared Function Righe(f As frmInvioTelematico) As List(Of Janus.Windows.GridEX.GridEXRow)
        Dim griglia = f.rptcListaModelli
        Dim r As New List(Of Janus.Windows.GridEX.GridEXRow)
        For i = 0 To griglia.RowCount - 1
            griglia.Row = i
            r.Add(griglia.SelectedItems(0).GetRow)
        Next
        Return r
    End Function

    ' What the handler does after VersioneDemo: the folder dialog is answered OK on Cartella.
    Private Function CreaFile(f As frmInvioTelematico) As List(Of String)
        f.FolderBrowserDialogFileTelematico.SelectedPath = Cartella
        ' The default answer OK closes the folder dialog as accepted, keeping the preset path.
        Return ConDialoghi(Sub() Chiama(f, "CreaFileTelematico"))
    End Function

    ' The records of the one file made in Cartella (each ends with CR LF).
    Private Function FileTelematico() As String()
        ' Single fails unless exactly one file exists. RemoveEmptyEntries drops the empty piece
        ' after the final CR LF.
        Return IO.File.ReadAllText(IO.Directory.GetFiles(Cartella).Single()).Split({vbCrLf}, StringSplitOptions.RemoveEmptyEntries)
    End Function

    <Fact>
    Public Sub CreaFileConRecordDaABaZeInviato()
        Dim id = Modello()
        Dim f = Mostra(Of frmInvioTelematico)()
        Dim riga = Righe(f).Single()
        ' Cell 0 is the checkbox that marks the model for sending.
        riga.Cells(0).Value = True

        CreaFile(f)

        Dim record = FileTelematico()
        ' Record types in order: A, B, C, then payee 1's D and its G, then payee 2's D and its H,
        ' then Z.
        Assert.Equal("ABCDGDHZ", String.Concat(record.Select(Function(r) r(0))))
        Assert.All(record, Sub(r) Assert.Equal(1898, r.Length))
        ' Z: B, C, D, G and H records, nine digits each from column 16.
        Assert.Equal("000000001000000001000000002000000001000000001", record.Last().Substring(15, 45))
        ' record(4) is the G record. 365 is right-aligned in the 16 characters after the field
        ' code, with no decimals.
        Assert.Contains("DB001006" & "365".PadLeft(16), record(4))     ' days, a whole number
        Assert.Equal(True, Leggi("SELECT INVIATO FROM AB_FRONTESPIZIO WHERE ID=?", id).Single()("INVIATO"))
        ' The model is now flagged as sent, and the refilled grid no longer lists it.
        Assert.Empty(Righe(f))
    End Sub

    <Fact>
    Public Sub SenzaModelloSpuntatoControlladatiRifiuta()
        Modello()
        Dim f = Mostra(Of frmInvioTelematico)()

        ' No row is ticked, so the program's check refuses before writing anything.
        Dim dialoghi = CreaFile(f)

        Assert.Equal({"Controllo|Non è stato selezionato nessun modello in elenco."}, dialoghi)
        Assert.Empty(IO.Directory.GetFiles(Cartella))
    End Sub

    ' Imports through frmImportaFile's button: Yes to its question, the file given to its dialog.
    Private Function Importa(percorso As String) As List(Of String)
        Dim f = Mostra(Of frmImportaFile)()
        Return ConDialoghi(Sub() f.cmdImporta.PerformClick(),
                           Function(m, testo)
                               ' A dialog with no message text is the file dialog's form, so the
                               ' path is set on it before it closes with OK. Messages beginning
                               ' "Attenzione" get Yes, and all other messages get OK.
                               If testo = "" Then f.OpenFileDialog.FileName = percorso
                               Return If(testo.StartsWith("Attenzione"), DialogResult.Yes, DialogResult.OK)
                           End Function)
    End Function

    <Fact>
    Public Sub IlFileCreatoSiReimportaInUnFileDatiVuoto()
        Modello()
        Dim f = Mostra(Of frmInvioTelematico)()
        Righe(f).Single().Cells(0).Value = True
        CreaFile(f)
        Dim percorso = IO.Directory.GetFiles(Cartella).Single()
        ' The program is reopened on a new empty data file. The created file stays in Cartella.
        ApriProgramma()

        Importa(percorso)

        Dim azienda = Leggi("SELECT * FROM AB_AZIENDE").Single()
        Assert.Equal("01234567890 ALFA SRL ROMA", String.Join(" ", azienda("CF"), azienda("RS"), azienda("COMUNE")))
        Dim id = Leggi("SELECT ID FROM AB_FRONTESPIZIO").Single()("ID")
        Assert.Equal("RSSMRA80A01H501U BNCLRA75B41F205X",
                     String.Join(" ", Leggi("SELECT CF FROM D WHERE ID=? ORDER BY PROGRESSIVO", id).Select(Function(r) r("CF"))))
        Dim g = Leggi("SELECT * FROM G1 WHERE ID=?", id).Single()
        ' The amount reads 20000,5 because values are joined as text under the it-IT culture.
        Assert.Equal("RSSMRA80A01H501U 20000,5 01/01/2015 365", String.Join(" ", g("CF"), g("DB001001"), g("DB001008"), g("DB001006")))
        Dim fr = Leggi("SELECT * FROM AB_FRONTESPIZIO").Single()
        ' Modello never sets IMPEGNO, so True here comes from the import.
        Assert.Equal("2 True", fr("TIPO_IMPEGNO") & " " & fr("IMPEGNO"))
        Dim h = Leggi("SELECT * FROM H WHERE ID=?", id).Single()
        Assert.Equal("BNCLRA75B41F205X 1500 B", String.Join(" ", h("CF"), h("AU001004"), h("AU001033")))
    End Sub

    <Fact>
    Public Sub UnFileDiTestoNonTelematicoERifiutato()
        Dim percorso = IO.Path.Combine(Cartella, "note.txt")
        ' Three CR LF lines of plain text, which the import must reject.
        IO.File.WriteAllText(percorso, "Buongiorno a tutti," & vbCrLf & "Cordiali saluti" & vbCrLf & "Distinti saluti" & vbCrLf)

        Dim dialoghi = Importa(percorso)

        Assert.Contains("Controllo file|Il file selezionato non è un file telematico della Certificazione Unica.", dialoghi)
        Assert.Empty(Leggi("SELECT CF FROM AB_AZIENDE"))
        Assert.Empty(Leggi("SELECT ID FROM AB_FRONTESPIZIO"))
    End Sub

    <Fact>
    Public Sub IlSoggettoSceltoElencaIModelliDaInviareEPoiAncheGliInviati()
        Modello()
        ' The company with code "2" is created here. The next call finds it and adds a second
        ' model, already sent.
        Modello("2", "09876543210")
        Modello("2", "09876543210", inviato:=True)
        Dim f = Mostra(Of frmInvioTelematico)()

        ' Choosing the fiscal code limits the grid to that company's models. With sent ones
        ' hidden, only the unsent model shows.
        f.cmbCF.SelectedValue = "09876543210"
        Dim daInviare = Righe(f)
        f.chkModelliInviati.Checked = True

        ' Cell 2 holds the company's fiscal code.
        Assert.Equal("09876543210", String.Join(" ", daInviare.Select(Function(r) r.Cells(2).Value)))
        ' Showing sent models adds company 2's sent model, giving two rows.
        Assert.Equal(2, Righe(f).Count)
    End Sub

End Class
