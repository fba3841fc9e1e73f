''' <summary>
''' Runs a three-step licence wizard: grp1 offers a demo period, activation or purchase, grp2 offers
''' online or telephone activation, and grp3 shows the codes and accepts a code typed into
''' txtCodiceLicenzaOperatore. cmdNext acts on whichever group is visible and either moves on to the
''' next group or saves a licence through SKeyLicenzaCU2016.Licenza and closes the form, while
''' cmdPrev steps back one group. The Load handler reads any stored licence and GUID to preselect an
''' option and to rewrite the demo option's text, and cmdNext later tests that text to decide
''' whether a new demo licence must be generated. Every path that closes the form sets Uscita, and
''' the purchase and exit paths also set StoUscendo and LicenzaCorretta.
''' </summary>
Public Class frmAttivazioneLicenza
    ''' <summary>
    ''' Runs on every change of Checked, whether the option was selected or cleared, and always
    ''' enables the activation fields.
    ''' </summary>
    Private Sub optAttivazione_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optAttivazione.CheckedChanged
        AbilitaCampiAttivazione(True)
    End Sub
    ''' <summary>
    ''' Enables or disables the licence label and text box together and always empties the text box,
    ''' so any code typed before switching option is lost.
    ''' </summary>
    Private Sub AbilitaCampiAttivazione(ByVal Abilita As Boolean)
        lblAttivaLicenza.Enabled = Abilita
        txtLicenza.Enabled = Abilita
        txtLicenza.Text = ""
    End Sub
    Private Sub optTipoLicenza30_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optTipoLicenza30.CheckedChanged
        AbilitaCampiAttivazione(False)
    End Sub


    Private Sub optAcquista_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optAcquista.CheckedChanged
        AbilitaCampiAttivazione(False)

    End Sub

    ''' <summary>
    ''' Tests grp1, then grp2, then grp3, so only the step for the visible group runs on each click;
    ''' myLic is created fresh each time and is only used to read the machine code or to save a
    ''' licence.
    ''' </summary>
    Private Sub cmdNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNext.Click
        Dim myLic = New SKeyLicenzaCU2016.Licenza()
        Cursor.Current = Cursors.Default

        If grp1.Visible = True Then
            If optTipoLicenza30.Checked = True Then
                ' Load replaces this text whenever the stored licence reports RestuisciM15GG, so a
                ' new demo licence is generated only when that did not happen; a continuing
                ' evaluation keeps its stored licence.
                If optTipoLicenza30.Text = "Modalità dimostrativa valida 15 giorni" Then
                    CreaLicenza30GG()
                End If
                Uscita = True
                Cursor.Current = Cursors.Default
                Me.Close()
                Me.Dispose()
            Else
                If optAttivazione.Checked = True Then
                    ' Showing cmdPrev here lets the user return to grp1 from grp2.
                    grp1.Visible = False
                    cmdPrev.Visible = True
                    grp2.Visible = True
                Else
                    If optAcquista.Checked = True Then
                        Cursor.Current = Cursors.Default
                        Me.ApriLink("http://www.shop.example/prodotti/cu/listino.aspx")
                        Cursor.Current = Cursors.Default

                        ' Sets the same flags as cmdExit_Click before closing.
                        StoUscendo = True
                        Uscita = True
                        LicenzaCorretta = False
                        Me.Close()
                        Me.Dispose()
                    End If

                End If
            End If

        Else
            If grp2.Visible = True Then
                If optAttivazioneOnline.Checked = True Then
                    Cursor.Current = Cursors.Default
                    Dim WsAT As New WebServiceServizioAttivazioni.ServizioAttivazioniCU2016
                    ' esito starts at 999 so that, if the service call raises under On Error
                    ' Resume Next and the assignment is skipped, the Select falls through to Case
                    ' Else.
                    Dim esito As Integer = 999
                    Dim Ca As String
                    Dim CAA As String
                    On Error Resume Next
                    Ca = myLic.CodiceMacchinaRilevato
                    On Error Resume Next
                    ' The service derives an activation code from the machine code and the typed
                    ' licence; both codes, the typed licence and the current time are then passed
                    ' to AttivaLicenza.
                    CAA = WsAT.CodiceAttivazione(Ca, txtLicenza.Text)

                    On Error Resume Next
                    esito = WsAT.AttivaLicenza(Ca, CAA, txtLicenza.Text, Now, True)

                    Select Case esito
                        Case 0 'Licenza attivata
                            MsgBox("Licenza attivata correttamente.", vbInformation, Me.Text)
                            ' The code returned by the service, not the typed licence, is what
                            ' gets stored as the licence number.
                            myLic.NLicenza = CAA
                            myLic.SalvaLicenza()
                            Uscita = True
                            Me.Close()
                            Me.Dispose()
                        Case 1 'impossibile attivare
                            MsgBox("Impossibile attivare la licenza. Chiamare il numero 02.12.34.56.78.", vbExclamation, Me.Text & " Stato 1")
                            ' Every failure case switches to telephone activation, so the next
                            ' click on cmdNext shows grp3.
                            optAttivazioneOnline.Checked = False
                            optAttivazioneTel.Checked = True
                        Case 2 'già attivata
                            MsgBox("La licenza già attivata. Chiamare il numero 02.12.34.56.78.", vbExclamation, Me.Text & " Stato 2")
                            optAttivazioneOnline.Checked = False
                            optAttivazioneTel.Checked = True
                        Case 3
                            MsgBox("La licenza non valida. Chiamare il numero 02.12.34.56.78.", vbExclamation, Me.Text & " Stato 3")
                            optAttivazioneOnline.Checked = False
                            optAttivazioneTel.Checked = True
                        Case Else
                            MsgBox("Si è verificato un errore sconosciuto durante l'attivazione. Chiamare il numero 02.12.34.56.78.", vbExclamation, Me.Text & " Stato sconoscito")
                            optAttivazioneOnline.Checked = False
                            optAttivazioneTel.Checked = True
                    End Select
                    On Error GoTo 0
                    Cursor.Current = Cursors.Default

                Else
                    If optAttivazioneTel.Checked Then
                        cmdPrev.Visible = True
                        grp2.Visible = False
                        grp3.Visible = True
                        ' grp3 displays the typed licence and this machine's code, and the
                        ' matching reply is entered in txtCodiceLicenzaOperatore.
                        lblGUID.Text = txtLicenza.Text
                        lblCM.Text = myLic.CodiceMacchinaRilevato
                    End If

                End If
            Else
                If grp3.Visible = True Then
                    myLic.NLicenza = txtCodiceLicenzaOperatore.Text
                    ' VerificaNumeroLicenza checks the NLicenza just assigned; when it fails
                    ' nothing is saved and the form stays open on grp3.
                    If Not myLic.VerificaNumeroLicenza Then
                        Cursor.Current = Cursors.Default

                        MsgBox("Licenza NON valida.", vbCritical, Me.Text)
                    Else
                        myLic.NLicenza = txtCodiceLicenzaOperatore.Text
                        myLic.SalvaLicenza()
                        Cursor.Current = Cursors.Default

                        MsgBox("Codice licenza attivato.", vbExclamation, Me.Text)
                        Uscita = True
                        Me.Close()
                        Me.Dispose()
                    End If
                End If
            End If
        End If
        Cursor.Current = Cursors.Default

    End Sub


    ''' <summary>
    ''' Opens the link through the shell so the system's default handler is used; if starting it
    ''' throws, the same string is handed to rundll32's Open With dialog instead.
    ''' </summary>
    Public Sub ApriLink(ByVal ILink As String)
        Dim myp As New Process
        Dim MyStringa As String = Environment.GetFolderPath(Environment.SpecialFolder.System)

        Try
            myp.StartInfo.FileName = ILink
            myp.StartInfo.Arguments = ""
            myp.StartInfo.UseShellExecute = True
            myp.Start()
        Catch ex As Exception
            myp.StartInfo.FileName = "rundll32.exe"
            myp.StartInfo.Arguments = "shell32.dll,OpenAs_RunDLL " & ILink
            myp.Start()
        End Try
    End Sub

    ''' <summary>
    ''' Picks the initial option from the licence store: no licence selects purchase, a stored GUID
    ''' selects activation with the GUID filled in, and a licence without a GUID is checked for demo
    ''' and full status.
    ''' </summary>
    Private Sub frmAttivazioneLicenza_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim myLic = New SKeyLicenzaCU2016.Licenza
        Dim mAttivazione As Date
        Dim Scadenza As Short
        Dim Guid As String
        Dim licenza As String

        ' Fixing the thread culture and its separators makes the CDate and FormatDateTime calls in
        ' this form use the same day-first format with '/'.
        System.Threading.Thread.CurrentThread.CurrentCulture = New System.Globalization.CultureInfo("it-IT")
        System.Threading.Thread.CurrentThread.CurrentCulture.NumberFormat.CurrencyDecimalSeparator = ","
        System.Threading.Thread.CurrentThread.CurrentCulture.NumberFormat.CurrencyGroupSeparator = "."

        System.Threading.Thread.CurrentThread.CurrentCulture.NumberFormat.NumberDecimalSeparator = ","
        System.Threading.Thread.CurrentThread.CurrentCulture.NumberFormat.NumberGroupSeparator = "."
        System.Threading.Thread.CurrentThread.CurrentCulture.DateTimeFormat.DateSeparator = "/"
        System.Threading.Thread.CurrentThread.CurrentCulture.DateTimeFormat.TimeSeparator = ":"

        StoUscendo = False

        licenza = myLic.RecuperaLicenza

        Guid = myLic.RecuperaGUID
        If licenza <> "" Then
            If Guid = "" Then
                myLic.NLicenza = licenza
                myLic.ControlloLicenza()
                If myLic.RestuisciM15GG Then
                    mAttivazione = CDate(myLic.RestituiscimDataAttivazione())
                    ' Days left until activation plus 15: with activation exactly 10 days before
                    ' Now the target lies 5 days ahead, so Scadenza is 5 and the text below shows
                    ' 6 because of the +1; a value below 0 or above 15 counts as expired and
                    ' disables the demo option.
                    Scadenza = CShort(DateDiff(DateInterval.Day, Now, DateAdd(DateInterval.Day, 15, mAttivazione)))
                    If Scadenza < 0 Or Scadenza > 15 Then
                        Scadenza = 0
                        optTipoLicenza30.Enabled = False
                        optTipoLicenza30.Text = "Periodo di valutazione prodotto scaduta."
                    Else
                        optTipoLicenza30.Text = "Continua valutazione prodotto.  Scadenza tra " & CStr(Scadenza + 1) & " giorni."
                    End If
                    optAttivazione.Checked = False
                    optTipoLicenza30.Checked = False
                    optAcquista.Checked = True
                End If
                ' The If/Else after this block sets all three options again; since this branch
                ' disables the demo option, purchase ends up selected there.
                If myLic.mLicenza Then
                    optAttivazione.Checked = True
                    optTipoLicenza30.Checked = False
                    optTipoLicenza30.Enabled = False
                    optAcquista.Checked = False
                End If
                If optTipoLicenza30.Enabled = True Then
                    optAttivazione.Checked = False
                    optAcquista.Checked = False
                    optTipoLicenza30.Checked = True
                Else
                    optAttivazione.Checked = False
                    optTipoLicenza30.Checked = False
                    optAcquista.Checked = True
                End If

            Else
                ' The GUID becomes the licence to activate, and grp2 later sends txtLicenza to the
                ' service.
                txtLicenza.Text = Guid

                optAcquista.Checked = False
                optTipoLicenza30.Checked = False
                optAttivazione.Checked = True
            End If
        Else
            optAttivazione.Checked = False
            optTipoLicenza30.Checked = False
            optAcquista.Checked = True
        End If
    End Sub


    ''' <summary>
    ''' Builds a demo licence number from a fixed digit prefix, the first-run date and the machine
    ''' code, then stores it through SalvaLicenza.
    ''' </summary>
    Private Sub CreaLicenza30GG()
        Dim CodiceCrypt As String
        Dim myCodiceCrypt As String = ""
        Dim d1 As String
        Dim c14 As String
        Dim componi As String
        Dim count As Integer
        Dim Acpd As String
        Dim Connessione As String
        Dim db As String
        Dim myPath As String
        Dim Val(15) As String
        Dim myL As New SKeyLicenzaCU2016.Licenza()

        For count = 1 To 14
            Val(count) = "9"
        Next
        ' Val(1) to Val(6) become 9,1,9,9,9,9, so the prefix taken below is 919999.
        Val(2) = "1"


        myPath = My.Application.Info.DirectoryPath & "\"
        ' Today's short date with '/' and '.' removed, e.g. dd/MM/yyyy gives the eight digits
        ' ddMMyyyy; kept when the database supplies no date.
        Acpd = Replace(FormatDateTime(Now, DateFormat.ShortDate), "/", "")
        Acpd = Replace(Acpd, ".", "")

        ' The registry value holds the database path, and the Jet provider string is wrapped
        ' around it in either branch.
        Connessione = GetSetting("CU2016", "Costanti", "Connessione", "")
        Dim DBConn As New ADODB.Connection
        Dim RS As New ADODB.Recordset
        If Len(Connessione) = 0 Then
            db = GetSetting("CU2016", "Costanti", "Connessione", "")
            If Trim(db) = "" Then
                ' With no stored path, the default under the common application data folder is
                ' saved to the registry for later runs.
                db = System.Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData)
                db = db & "\ZallaFen\CU2016\Dati2016.mdb"
                SaveSetting("CU2016", "Costanti", "Connessione", db)
            End If
            If System.IO.File.Exists(db) Then
                Connessione = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & db & ";Mode=ReadWrite|Share Deny None;Persist Security Info=False;Jet OLEDB:Database Password=DB_PASSWORD_PLACEHOLDER;"
                DBConn.ConnectionString = Connessione
            Else
                ' Connessione stays empty here, so the database step is skipped and today's date
                ' is used.
                MsgBox("Imossibile trovare il database Dati2016.mdb", vbCritical, "Controllo:")
            End If
        Else
            Connessione = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Connessione & ";Mode=ReadWrite|Share Deny None;Persist Security Info=False;Jet OLEDB:Database Password=DB_PASSWORD_PLACEHOLDER;"
        End If
        If Not Connessione = "" Then
            DBConn.ConnectionString = Connessione
            DBConn.Open()

            ' The first row of _AttivazioneDB holds the demo start date; it is written with Now
            ' only when the table is empty, so later demo licences reuse the first-run date.
            RS.Open("SELECT AttivazioneDB FROM _AttivazioneDB", DBConn, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockOptimistic)
            If Not RS.EOF Then
                If Not IsDBNull(RS.Fields("AttivazioneDB").Value) Then
                    Acpd = Replace(FormatDateTime(CDate(RS.Fields("AttivazioneDB").Value), DateFormat.ShortDate), "/", "")
                    Acpd = Replace(Acpd, ".", "")
                End If
            Else
                RS.AddNew()
                RS.Fields("AttivazioneDB").Value = Now
                RS.Update()
                Acpd = Replace(FormatDateTime(CDate(RS.Fields("AttivazioneDB").Value), DateFormat.ShortDate), "/", "")
                Acpd = Replace(Acpd, ".", "")

            End If
            RS.Close()
            DBConn.Close()
            DBConn = Nothing
            RS = Nothing

        End If
        componi = ""
        For count = 1 To 6
            componi = componi & Val(count)
        Next
        ' componi is the six prefix digits followed by the date digits, e.g. 919999 then ddMMyyyy,
        ' giving 14 digits.
        componi = componi & Acpd

        d1 = myL.CodiceMacchinaRilevato
        ' The machine code is read as hexadecimal and turned into a decimal digit string.
        d1 = Hex2Dec(d1)

        ' Keeps the last 14 decimal digits and pads shorter values on the right with zeros, so 123
        ' becomes 12300000000000.
        c14 = Strings.Right(d1, 14)

        For count = 1 To 14 - Len(c14)
            c14 = c14 & "0"
        Next

        ' Adds the padded machine digits, the prefix-and-date digits and a constant, then Hex
        ' turns the sum into the string stored as the licence.
        CodiceCrypt = CDbl(c14) + CDbl(componi) + 12021971
        CodiceCrypt = Hex(CodiceCrypt)
        myL.NLicenza = CodiceCrypt
        myL.SalvaLicenza()

    End Sub

    ''' <summary>
    ''' Each character multiplies the running total by 16 and adds its position in the digit list,
    ''' so '1F' gives 1, then 16+15=31; a character outside the list, lowercase letters included,
    ''' adds -1 because InStr returns 0.
    ''' </summary>
    Private Function Hex2Dec(ByVal numero) As String
        Dim a, l, i, p
        p = 0
        l = Len(numero)
        For i = 1 To l
            p = p * 16
            a = Mid(numero, i, 1)
            p = p + InStr("0123456789ABCDEF", a) - 1
        Next
        Hex2Dec = p
    End Function

    ''' <summary>
    ''' Steps back one group: grp3 returns to grp2, and grp2 returns to grp1 and hides cmdPrev
    ''' because grp1 is the first step.
    ''' </summary>
    Private Sub cmdPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrev.Click
        If grp3.Visible = True Then
            grp3.Visible = False
            grp1.Visible = False
            grp2.Visible = True
        Else
            If grp2.Visible Then
                grp3.Visible = False
                cmdPrev.Visible = False
                grp1.Visible = True
                grp2.Visible = False
            End If
        End If
    End Sub


    ''' <summary>
    ''' Closes without saving a licence, setting the same flags as the purchase path.
    ''' </summary>
    Private Sub cmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        StoUscendo = True
        Uscita = True

        LicenzaCorretta = False
        Me.Close()
        Me.Dispose()
    End Sub

End Class
