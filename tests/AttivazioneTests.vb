Imports RegistrazioneCU2016
Imports SKeyLicenzaCU2016

' Part 003: the licence check at start-up and the activation form, driven as
' frmStart.PrimoControlloLicenza drives them, on a fresh data file and no licence saved.
Public Class AttivazioneTests

    ''' <summary>
    ''' xUnit builds a new instance for each test, so each test has its own data file and
    ''' registration object.
    ''' </summary>
    Private ReadOnly Dati As (Percorso As String, Connessione As String) = NuovoFileDati()
    Private ReadOnly Reg As New clsRegistrazioneCU2016

    Public Sub New()
        Dim l As New Licenza With {.NLicenza = ""}
        ' Saving an empty licence number clears any saved licence, so every test starts
        ' unlicensed.
        l.SalvaLicenza()
    End Sub

    ' As PrimoControlloLicenza (with frmStart's it-IT culture): ControlloAttivazione opens the form
    ' on its own thread, then the caller loops on FinitoAttivazione. agisci runs on the form's
    ' thread; each message box it opens is answered OK. Returns them as "title|text".
    Private Function Attivazione(agisci As Action(Of Form)) As List(Of String)
        Dim cultura = Threading.Thread.CurrentThread.CurrentCulture
        ' Switched as frmStart does and restored in Finally, so later tests on this thread keep
        ' their own culture.
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("it-IT")
        Try
            Return ConDialoghi(
                Sub()
                    ' One 60 s deadline bounds both waits below.
                    Dim limite = Now.AddSeconds(60)
                    Reg.ControlloAttivazione(False)
                    Dim f As Form = Nothing
                    ' BeginInvoke needs the form's handle, so the loop waits for the handle and
                    ' not just for the form to be listed.
                    Do Until f IsNot Nothing AndAlso f.IsHandleCreated
                        If Now > limite Then Throw New TimeoutException()
                        ' Pumps messages so both threads make progress while this one waits.
                        DoEventsTraDueThread()
                        f = Application.OpenForms.OfType(Of frmAttivazioneLicenza)().FirstOrDefault()
                    Loop
                    f.BeginInvoke(Sub() agisci(f))
                    ' Without this wait the assertions would race the activation form's thread.
                    Do Until Reg.FinitoAttivazione()
                        If Now > limite Then Throw New TimeoutException()
                        DoEventsTraDueThread()
                    Loop
                End Sub,
                Function(m, testo)
                    ' A message box with text is closed with OK from its own thread. Entries with
                    ' empty text, such as the activation form itself, are dropped by the Where
                    ' below.
                    If testo <> "" Then m.BeginInvoke(Sub() m.DialogResult = DialogResult.OK)
                    Return DialogResult.None
                End Function).Where(Function(v) Not v.EndsWith("|")).ToList()
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = cultura
        End Try
    End Function

    Private Shared Function Ctl(f As Form, nome As String) As Object
        ' Searches nested containers too; Single fails the test unless exactly one control has the
        ' name.
        Return f.Controls.Find(nome, True).Single()
    End Function

    ' The rows of _AttivazioneDB, read (or first added with aggiungi) through ADODB as the program does.
    Private Function DateProva(Optional aggiungi As Object = Nothing) As List(Of Object)
        ' A connection of its own, independent of the program's.
        Dim cn As New ADODB.Connection With {.ConnectionString = Dati.Connessione}
        cn.Open()
        Dim rs As New ADODB.Recordset
        ' A keyset cursor with optimistic locking is needed for AddNew and Update.
        rs.Open("SELECT AttivazioneDB FROM _AttivazioneDB", cn, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockOptimistic)
        If aggiungi IsNot Nothing Then
            rs.AddNew()
            rs.Fields("AttivazioneDB").Value = aggiungi
            rs.Update()
            ' Back to the first row so the loop reads every row, the new one included.
            rs.MoveFirst()
        End If
        Dim righe As New List(Of Object)
        Do Until rs.EOF
            righe.Add(rs.Fields("AttivazioneDB").Value)
            rs.MoveNext()
        Loop
        rs.Close()
        cn.Close()
        Return righe
    End Function

    <Fact>
    Public Sub ProvaDi15GiorniCreataDaAvanti()
        Attivazione(Sub(f)
                        Ctl(f, "optTipoLicenza30").Checked = True
                        Ctl(f, "cmdNext").PerformClick()
                    End Sub)
        Assert.True(Reg.FinitoAttivazione())
        Assert.True(Reg.PresenzaLicenza())
        ' Choosing the trial records today's date as the only row of _AttivazioneDB.
        Assert.Equal(Today, CDate(DateProva().Single()).Date)
    End Sub

    <Fact>
    Public Sub ProvaConDataInizioOltreIlPeriodoRifiutata()
        ' A start date 40 days back lies past the 15-day trial, so choosing the trial again gives
        ' no licence.
        DateProva(Now.AddDays(-40))
        Attivazione(Sub(f)
                        Ctl(f, "optTipoLicenza30").Checked = True
                        Ctl(f, "cmdNext").PerformClick()
                    End Sub)
        Assert.False(Reg.PresenzaLicenza())
    End Sub

    <Fact>
    Public Sub AttivazioneInLineaRifiutataPoiCodiceTelefonicoNonValido()
        Dim telefono As Boolean, codici As String = ""
        Dim messaggi = Attivazione(
            Sub(f)
                Ctl(f, "optAttivazione").Checked = True
                Ctl(f, "txtLicenza").Text = "0123456789ABCDEF"
                Ctl(f, "cmdNext").PerformClick()   ' to "Metodo di attivazione", online selected
                Ctl(f, "cmdNext").PerformClick()   ' the server refuses
                ' Read after the refusal: the form has moved the choice to telephone activation.
                telefono = Ctl(f, "optAttivazioneTel").Checked
                Ctl(f, "cmdNext").PerformClick()   ' to the telephone panel
                codici = Ctl(f, "lblGUID").Text & " " & Ctl(f, "lblCM").Text
                Ctl(f, "txtCodiceLicenzaOperatore").Text = "123456"
                Ctl(f, "cmdNext").PerformClick()
                Ctl(f, "cmdExit").PerformClick()
            End Sub)
        ' One message for the server's refusal and one for the invalid telephone code.
        Assert.Equal(2, messaggi.Count)
        Assert.Contains("Impossibile attivare la licenza", messaggi(0))
        Assert.EndsWith("|Licenza NON valida.", messaggi(1))
        Assert.True(telefono)
        Assert.Equal("0123456789ABCDEF 1F8BFBFF000206C2", codici)
        ' Nothing was saved, so the stored licence number stays empty.
        Assert.Equal("", New Licenza().RecuperaLicenza())
        Assert.False(Reg.PresenzaLicenza())
    End Sub

    <Fact>
    Public Sub EsciLasciaSenzaLicenza()
        Attivazione(Sub(f) Ctl(f, "cmdExit").PerformClick())
        Assert.False(Reg.PresenzaLicenza())
        ' Leaving at once writes no trial date.
        Assert.Empty(DateProva())
    End Sub
End Class
