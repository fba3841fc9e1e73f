Imports System.Text.RegularExpressions
Imports DllStampaModello

' Part 002: the CU model printed as PDF, called as frmModello's print commands call it (after
' their VersioneDemo() check), on a fresh data file with one company, one model with its CT row,
' and two payees.
Public Class StampaTests

    Private Shared ReadOnly CF() As String = {"RSSMRA80A01H501U", "VRDLGU75B02F205X"}

    ' Adds a row to a table of the data file as the program does (AddNew, fields, Update); text
    ' fields left out are "", as the program's forms save them. Returns the row's first field.
    Private Shared Function NuovaRiga(base As ADODB.Connection, tabella As String, ParamArray campi() As Object) As Object
        Dim rs As New ADODB.Recordset
        rs.Open("SELECT * FROM " & tabella & " WHERE 1=0", base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockOptimistic)
        rs.AddNew()
        For Each f As ADODB.Field In rs.Fields
            If IsDBNull(f.Value) AndAlso f.DefinedSize > 0 Then f.Value = ""
        Next
        For i = 0 To campi.Length - 1 Step 2
            rs.Fields(campi(i)).Value = campi(i + 1)
        Next
        NuovaRiga = rs.Fields(0).Value
        rs.Update()
        rs.Close()
    End Function

    ' The data file, its templates folder (as frmModello computes it from CartellaDtb) and the
    ' model's ID. Payee p has a G1 module (DB001001 = 1000.5 * p) and an H module (AU001004 = 200.25 * p).
    Private Shared Function Modello() As (Connessione As String, Pagine As String, ID As String)
        Dim dati = NuovoFileDati()
        Dim base As New ADODB.Connection With {.ConnectionString = dati.Connessione}
        base.Open()
        NuovaRiga(base, "AB_AZIENDE", "CodiceAz", "A1", "CF", "01234567890", "RS", "Ditta Prova Srl")
        Dim id = NuovaRiga(base, "AB_FRONTESPIZIO", "CodiceAz", "A1", "DATAFIRMA", "29/02/2016")
        NuovaRiga(base, "CT", "ID", id, "CodiceAz", "A1", "INTEMAIL", "int@esempio.it", "FIRMASOSTITUTO", True)
        For p = 1 To 2
            NuovaRiga(base, "D", "ID", id, "CodiceAz", "A1", "PROGRESSIVO", p, "CF", CF(p - 1), "COGNOME", "COGNOME" & p, "NOME", "NOME" & p, "DATANASCITA", "05/03/1980")
            NuovaRiga(base, "G1", "ID", id, "CodiceAz", "A1", "PROGRESSIVO", p, "CF", CF(p - 1), "MODULO", 1, "DB001001", 1000.5 * p)
            NuovaRiga(base, "H", "ID", id, "CodiceAz", "A1", "PROGRESSIVO", p, "CF", CF(p - 1), "MODULO", 1, "AU001004", 200.25 * p)
        Next
        base.Close()
        Return (dati.Connessione, IO.Path.GetDirectoryName(dati.Percorso) & "\Modelli\Pagine", CStr(id))
    End Function

    ' The text drawn on each page of a PDF.
    Private Shared Function TestoPagine(file As String) As List(Of String)
        Dim r As New iTextSharp.text.pdf.PdfReader(file)
        Dim pagine As New List(Of String)
        For p = 1 To r.NumberOfPages
            Dim contenuto = Text.Encoding.GetEncoding(1252).GetString(r.GetPageContent(p))
            pagine.Add(String.Join(" ", Regex.Matches(contenuto, "\((.*?)\)\s*Tj").Cast(Of Match).Select(Function(m) m.Groups(1).Value.Trim())))
        Next
        Return pagine
    End Function

    <Fact>
    Public Sub StampaOrdinarioUnPdfSulDesktopConTuttiIPercipienti()
        Dim m = Modello()
        Dim desktop = Environment.GetFolderPath(Environment.SpecialFolder.DesktopDirectory)
        IO.Directory.CreateDirectory(desktop)
        Dim pdf = IO.Path.Combine(desktop, "Modello_CU_2016.pdf")
        Dim stampa As New clsStampaModelloOrdinario
        Dim dialoghi = ConDialoghi(
            Sub()
                Assert.True(stampa.IniziaStampa(m.Pagine & "\Ordinario", m.ID, m.Connessione, "A1", 0, "CF", ""))
                stampa.StampaDefinitivamente("", "", False)
            End Sub, DialogResult.Yes)
        Assert.Equal({"Creazione file ultimata|Il file PDF è stato salvato nella cartella " & desktop & "\Modello_CU_2016.pdf."}, dialoghi)
        ' Sheets 1 and 2, then per payee sheet 3, sheets 4-6 and 9-11 for the G1 module and 12 for H.
        Dim pagine = TestoPagine(pdf)
        Assert.Equal(18, pagine.Count)
        Assert.Contains("01234567890", pagine(0))
        ' Sheet 2: the intermediary's e-mail once, and the box of the sostituto's signature.
        Assert.Equal({"int@esempio.it", "X"}, pagine(1).Split(" "c).Where(Function(t) t = "X" OrElse t.Contains("@")))
        For p = 1 To 2
            Dim proprie = pagine.Skip(2 + (p - 1) * 8).Take(8).ToList()
            Assert.All(proprie, Sub(t) Assert.Contains(CF(p - 1), t))
            Assert.Contains((1000.5 * p).ToString("F2", New Globalization.CultureInfo("it-IT")), proprie(1))
            Assert.Contains((200.25 * p).ToString("F2", New Globalization.CultureInfo("it-IT")), proprie(7))
        Next
    End Sub

    <Fact>
    Public Sub StampaSingolaCertificazioneNelFileDelCodiceFiscale()
        Dim m = Modello()
        Dim cartella = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(cartella)
        Dim stampa As New clsStampaModelloSintetico
        Dim dialoghi = ConDialoghi(
            Sub()
                Assert.True(stampa.IniziaStampa(m.Pagine & "\Sintetico", m.ID, m.Connessione, "A1", 2, "CF", ""))
                stampa.StampaDefinitivamente(CF(1), cartella, True)
            End Sub, DialogResult.Yes)
        Assert.Empty(dialoghi)
        Assert.Equal({CF(1) & ".pdf"}, IO.Directory.GetFiles(cartella).Select(Function(f) IO.Path.GetFileName(f)))
        Dim testo = String.Join(" ", TestoPagine(IO.Path.Combine(cartella, CF(1) & ".pdf")))
        Assert.Contains(CF(1), testo)
        Assert.DoesNotContain(CF(0), testo)
        Assert.Contains("2001,00", testo)
    End Sub

    <Fact>
    Public Sub SenzaModelliLaStampaNonParte()
        Dim m = Modello()
        Dim stampa As New clsStampaModelloOrdinario
        Dim dialoghi = ConDialoghi(Sub() Assert.False(stampa.IniziaStampa(m.Pagine & "\Mancanti", m.ID, m.Connessione, "A1", 0, "CF", "")), DialogResult.Yes)
        Assert.Empty(dialoghi)
    End Sub

End Class
