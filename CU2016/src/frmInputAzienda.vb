''' <summary>
''' Shows the companies stored in AB_AZIENDE in a grid and sends the user on to model management,
''' telematic sending or the import dialogs. Choosing a company sets the shared globals
''' CodAnaAzienda and AziendaAbaco before frmGestioneModello opens and this form closes, so the next
''' form works from those values. Every company import dialog and every deletion is followed by
''' CaricaListaAziende, so the grid matches the table. Errors go to GestioneERRORE: unless it
''' returns "N", execution resumes at the next statement, otherwise the program ends.
''' </summary>
Public Class frmInputAzienda

    Private Sub frmInputAzienda_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        On Error GoTo errori
        'Controllo la presenza di aggiornamenti
        ControlloAggiornamentoSito(True)

        Call CaricaListaAziende()

        ' The import button appears only when the program-folder setting is non-empty; only then,
        ' and only if the grid is empty, is the user offered an import followed by a reload.
        If GetSetting("AbaAziendale", "Costanti", "CartellaProgramma") <> "" Then
            cmdImportaAbaco.Visible = True

            If rptcLista.RecordCount = 0 AndAlso _
                        MsgBox("Vuoi importare le aziende di Abaco Enterprise?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Abaco Enterprise") = vbYes Then
                frmImportAziendaAbaco.ShowDialog()
                Call CaricaListaAziende()
            End If
        End If

        ' Reset so a flag left by an earlier selection does not carry over into the next form.
        AziendaAbaco = False

        Exit Sub
errori:

        ' A return of "N" stops the whole application through End; any other value skips the
        ' failing statement and continues.
        If GestioneERRORE(Err.Number, Err.Description, Text & " - frmInputAzienda_Load", False) <> "N" Then
            Resume Next
        End If
        End
    End Sub

    Private Sub CaricaListaAziende()
        On Error GoTo errori
        Dim myRow As Janus.Windows.GridEX.GridEXRow
        Dim rsAziende As New ADODB.Recordset
        Dim rsDati As New ADODB.Recordset

        Cursor.Current = Cursors.WaitCursor
        ' The form stays disabled until the end of the load; with Resume Next on errors the
        ' re-enable line is still reached.
        Enabled = False

        ' Cleared first so repeated calls, after imports or deletions, do not duplicate rows.
        rptcLista.ClearItems()

        rsAziende.Open("SELECT * FROM AB_AZIENDE ORDER BY CF", Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)
        ' The buttons that act on a selected company are enabled only when at least one company
        ' exists.
        If Not rsAziende.EOF Then
            cmdGestioneModello.Enabled = True
            cmdEliminaAzienda.Enabled = True
            cmdTelematico.Enabled = True
        Else
            cmdGestioneModello.Enabled = False
            cmdEliminaAzienda.Enabled = False
            cmdTelematico.Enabled = False
        End If
        ' Cell layout: 0 holds CF, 1 the display name, 2 CodiceAz and 3 the converted ABACO flag;
        ' the selection handlers read cells 2 and 3.
        Do While Not rsAziende.EOF
            myRow = rptcLista.AddItem
            myRow.BeginEdit()
            If Not IsDBNull(rsAziende.Fields("CF").Value) Then
                myRow.Cells(0).Value = rsAziende.Fields("CF").Value
            Else
                myRow.Cells(0).Value = ""
            End If
            If Not IsDBNull(rsAziende.Fields("RS").Value) Then
                myRow.Cells(1).Value = rsAziende.Fields("RS").Value
            Else
                myRow.Cells(1).Value = ""
            End If
            ' The name is built by appending with Trim, e.g. RS null, COGNOME "Rossi", NOME
            ' "Mario" gives "" then "Rossi" then "Rossi Mario", with no leading space.
            If Not IsDBNull(rsAziende.Fields("COGNOME").Value) Then
                myRow.Cells(1).Value = Trim(myRow.Cells(1).Value & " " & rsAziende.Fields("COGNOME").Value)
            End If
            If Not IsDBNull(rsAziende.Fields("NOME").Value) Then
                myRow.Cells(1).Value = Trim(myRow.Cells(1).Value & " " & rsAziende.Fields("NOME").Value)
            End If
            If Not IsDBNull(rsAziende.Fields("CodiceAz").Value) Then
                myRow.Cells(2).Value = rsAziende.Fields("CodiceAz").Value
            Else
                myRow.Cells(2).Value = ""
            End If
            If Not IsDBNull(rsAziende.Fields("ABACO").Value) Then
                ' Stored through DaBooleanAX and read back through DaXABoolean in the selection
                ' handlers, so the two conversions must stay paired.
                myRow.Cells(3).Value = DaBooleanAX(rsAziende.Fields("ABACO").Value)
            Else
                myRow.Cells(3).Value = ""
            End If
            myRow.EndEdit()
            rsAziende.MoveNext()
        Loop
        rsAziende.Close()

        ' Gives the grid a current row, which cmdGestioneModello_Click reads through
        ' SelectedItems(0).
        If rptcLista.RowCount > 0 Then rptcLista.Row = 0

        Cursor.Current = Cursors.Default
        Enabled = True
        Exit Sub
errori:
        If GestioneERRORE(Err.Number, Err.Description, Text & " - CaricaListaAziende", False) <> "N" Then
            Resume Next
        End If
        End
    End Sub
    Private Sub rptcLista_RowDoubleClick(ByVal sender As Object, ByVal e As Janus.Windows.GridEX.RowActionEventArgs) Handles rptcLista.RowDoubleClick
        ' Same hand-off as cmdGestioneModello_Click: the globals are set before the next form is
        ' shown.
        CodAnaAzienda = e.Row.Cells(2).Value
        AziendaAbaco = DaXABoolean(e.Row.Cells(3).Value)
        frmGestioneModello.Show()
        Close()
        Dispose()
    End Sub

    Private Sub cmdCreaNuova_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCreaNuova.Click
        On Error GoTo errori
        Dim rsAziende As New ADODB.Recordset

        rsAziende.Open("SELECT CodiceAz FROM AB_AZIENDE", Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)

        ' With at least one company already stored, a new one is allowed only when
        ' VersioneMultiaziendale is True; with an empty table creation always proceeds.
        If Not rsAziende.EOF Then
            If VersioneMultiaziendale() = False Then
                rsAziende.Close()
                Exit Sub
            End If
        End If
        rsAziende.Close()

        ' An empty CodAnaAzienda goes to frmGestioneModello here, unlike the code of an existing
        ' company passed by the selection handlers.
        CodAnaAzienda = ""
        AziendaAbaco = False

        frmGestioneModello.Show()
        Me.Close()
        Me.Dispose()

        Exit Sub
errori:

        If GestioneERRORE(Err.Number, Err.Description, Text & " - cmdCreaNuova_Click", False) <> "N" Then
            Resume Next
        End If
        End
    End Sub
    Private Sub cmdAnnulla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAnnulla.Click
        ' Closes the shared connection and terminates the program rather than just this form.
        Base.Close()
        End
    End Sub
    Private Sub cmdGestioneModello_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGestioneModello.Click
        Dim myRow As Janus.Windows.GridEX.GridEXRow

        myRow = rptcLista.SelectedItems(0).GetRow
        CodAnaAzienda = myRow.Cells(2).Value
        'verifico se l'azienda è di abaco
        AziendaAbaco = DaXABoolean(myRow.Cells(3).Value)
        frmGestioneModello.Show()
        Close()
        Dispose()

    End Sub
    Private Sub cmdEliminaAzienda_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEliminaAzienda.Click
        On Error GoTo errori
        Dim codice As String = ""
        Dim nome As String = ""
        Dim myRow As Janus.Windows.GridEX.GridEXRow

        ' Deletion runs only when the grid has records.
        If rptcLista.RecordCount > 0 Then
            myRow = rptcLista.SelectedItems(0).GetRow

            ' Single quotes are doubled so the code fits inside the SQL literal, e.g. O'B becomes
            ' O''B.
            codice = Replace(myRow.Cells(2).Value, "'", "''")
            nome = myRow.Cells(1).Value
            ' DefaultButton2 makes No the default answer.
            If MsgBox("Attenzione! Eliminando l'azienda " & nome & " verranno eliminati anche tutti i suoi modelli. Confermi?", MsgBoxStyle.YesNo + MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2, "Eliminazione archivio azienda") = MsgBoxResult.Yes Then
                Me.Cursor = Cursors.WaitCursor

                ' Rows in the dependent tables are deleted before the company row in AB_AZIENDE;
                ' each statement runs on its own, so on an error GestioneERRORE may resume with
                ' the next delete.
                Base.Execute("DELETE * FROM AB_FRONTESPIZIO WHERE CodiceAz='" & codice & "'")
                Base.Execute("DELETE * FROM CT WHERE CodiceAz='" & codice & "'")
                Base.Execute("DELETE * FROM D WHERE CodiceAz='" & codice & "'")
                Base.Execute("DELETE * FROM G1 WHERE CodiceAz='" & codice & "'")
                Base.Execute("DELETE * FROM G2 WHERE CodiceAz='" & codice & "'")
                Base.Execute("DELETE * FROM H WHERE CodiceAz='" & codice & "'")
                Base.Execute("DELETE * FROM AB_AZIENDE WHERE CodiceAz='" & codice & "'")

                ' Reloading also disables the company buttons if the last company was deleted.
                Call CaricaListaAziende()

                Me.Cursor = Cursors.Default
            End If
        End If
        Exit Sub
errori:

        If GestioneERRORE(Err.Number, Err.Description, Text & " - cmdEliminaAzienda_Click", False) <> "N" Then
            Resume Next
        End If
        End
    End Sub
    Private Sub cmdIstruzioni_Ministeriali_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdIstruzioni_Ministeriali.Click
        ' The PDF path is derived from the database folder, e.g. CartellaDtb "C:\App\dati.mdb"
        ' gives "C:\App\Modelli\Pagine\".
        Dim DirApp As String = System.IO.Path.GetDirectoryName(CartellaDtb) & "\Modelli\Pagine\"
        ApriLink(DirApp & "Istruzioni_CU_2016.pdf")
    End Sub
    Private Sub cmdHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdHelp.Click
        ApriLink("http://www.produttore.example/prodotti/cu/manuale.aspx")
    End Sub
    Private Sub cmdFaq_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFaq.Click
        ApriLink("http://www.produttore.example/prodotti/cu/faq.aspx")
    End Sub
    Private Sub cmdNoteOnLine_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNoteOnLine.Click
        ApriLink("http://www.produttore.example/prodotti/cu/novitaversione.aspx")
    End Sub
    Private Sub cmdTelematico_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTelematico.Click
        ' The telematic form replaces this one, as with the model form.
        frmInvioTelematico.Show()
        Close()
        Dispose()
    End Sub

    Private Sub txtImportCEE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtImportCEE.Click
        ' Modal import, then a reload so imported companies appear.
        frmImportaFile.ShowDialog()
        Call CaricaListaAziende()
    End Sub

    Private Sub cmdCSV_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCSV.Click
        ' Two controls of the default instance are hidden before it is shown; unlike the other
        ' import buttons, no reload follows.
        frmImportaCSV.chkIntestazioneSuPrimaRigaCSV.Visible = False
        frmImportaCSV.cmdImporta.Visible = False
        frmImportaCSV.ShowDialog()
    End Sub

    Private Sub cmdImportaAbaco_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdImportaAbaco.Click
        ' Modal import, then a reload of the grid.
        frmImportAziendaAbaco.ShowDialog()
        Call CaricaListaAziende()
    End Sub
End Class
