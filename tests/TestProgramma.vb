Imports CU2016

' Shared fixture: the program's state as frmStart leaves it on a fresh data file, and a company.
Public Module TestProgramma

    ''' <summary>A fresh data file opened on basModulo.Base as frmStart.EseguiProgramma opens it (a
    ''' Base left open is closed first), the culture of frmStart_Load, then basConversioni.Conversioni.
    ''' Returns the data file's path.</summary>
    Public Function ApriProgramma() As String
        Dim dati = NuovoFileDati()
        ChiudiBase()
        basModulo.CartellaDtb = dati.Percorso
        basModulo.ConnessioneVista = dati.Connessione
        basModulo.Base.ConnectionString = basModulo.ConnessioneVista
        basModulo.Base.CursorLocation = ADODB.CursorLocationEnum.adUseClient
        basModulo.Base.Open()
        Dim c As New Globalization.CultureInfo("it-IT")
        c.NumberFormat.CurrencyDecimalSeparator = "," : c.NumberFormat.CurrencyGroupSeparator = "."
        c.NumberFormat.NumberDecimalSeparator = "," : c.NumberFormat.NumberGroupSeparator = "."
        c.DateTimeFormat.DateSeparator = "/" : c.DateTimeFormat.TimeSeparator = ":"
        Threading.Thread.CurrentThread.CurrentCulture = c
        Assert.True(basConversioni.Conversioni())
        basModulo.CodAnaAzienda = ""
        Return dati.Percorso
    End Function

    ''' <summary>After a test: every open form disposed (no closing questions), then the data file.</summary>
    Public Sub ChiudiProgramma()
        For Each f In Application.OpenForms.Cast(Of Form).ToList()
            f.Dispose()
        Next
        ChiudiBase()
    End Sub

    ''' <summary>Closes basModulo.Base when a test left it open, as it is before frmStart opens it.</summary>
    Public Sub ChiudiBase()
        Try
            basModulo.Base.Close()
        Catch ex As Runtime.InteropServices.COMException
        End Try
    End Sub

    ''' <summary>Adds a company (a natural person) as frmGestioneModello saves one, through
    ''' basModulo.SalvaAB_AZIENDE; CodAnaAzienda is left on it. Returns its code.</summary>
    Public Function NuovaAzienda(Optional cf As String = "RSSMRA80A01H501U", Optional cognome As String = "ROSSI") As String
        basModulo.CodAnaAzienda = ""
        basModulo.SalvaAB_AZIENDE(cf, True, cognome, "MARIO", "", "ROMA", "RM", "00100", "VIA ROMA 1", "", "",
                                  "", "001", "", "", "", "", "", "", False, "")
        Return basModulo.CodAnaAzienda
    End Function

End Module
