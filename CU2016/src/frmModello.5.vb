' Handles the toolbar, menu and context-menu commands of the form that edits one model and its
' grid of recipients (rptcD, whose rows live in table "D" of dsD), and adds, edits or deletes
' those recipient rows. Recipient data moves through the shared Dato array: SvuotaDati clears it
' and RiempiDati loads it from the selected grid row. Either step also sets NPROG, QH and QG
' before frmCU is opened through Rigo. AggiungiRiga writes Dato back to the grid and rebuilds the
' H and G1–G3 records for one module, while EliminaQuadro removes every row with all its modules.
' Each routine sends runtime errors to GestioneERRORE, which either resumes at the next statement
' or ends the application.
Imports CU2016.basModulo
Imports CU2016.frmGestioneModello
Imports System.Drawing
Imports Janus.Windows.UI
Imports Janus.Windows.GridEX
Imports System.Data
Imports System.IO
Imports ADODB
Imports CU2016.basGestioneDB
Imports CU2016.basGestioneErrori
Imports CU2016.basSQL
Imports CU2016.basModuloWS
Imports CU2016.basGestioneOrdinicsv
Imports CU2016.basSistema
Imports System.Drawing.Printing
Imports CU2016.CLS_GESTIONE_OPZIONE
Imports Chilkat
Imports CU2016.basGestioneErrore
Imports DllStampaModello
Imports CU2016.clsImportaMDB
Imports CU2016.clsCentroElaborazioneDati.ClsCedCu
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Partial Public Class frmModello
    Inherits System.Windows.Forms.Form


#Region "Toolbar"


    Private Sub uiCommandManagerStandard_CommandClick(ByVal sender As System.Object, ByVal e As Janus.Windows.UI.CommandBars.CommandEventArgs) Handles UiCommandBarMenu.CommandClick, UiCommandBarBottoni.CommandClick, UiContextMenuRighi.CommandClick
        ' Errors before any inner On Error statement go to errori. After a branch runs On Error
        ' GoTo 0, the rest of that call has no handler.
        On Error GoTo errori



        Select Case e.Command.Key
            Case "cmdCambiaModello"
                ' The deletion branches below set ControllaUscita to False, so here it marks a
                ' model change rather than a deletion. Errors raised by Close are ignored.
                ControllaUscita = True
                On Error Resume Next
                Close()
                On Error GoTo 0


            Case "cmdInviaFile"

                ' InviaFile is set before closing, in the same way ControllaUscita is set for the
                ' model change.
                InviaFile = True
                On Error Resume Next
                Close()
                On Error GoTo 0


            Case "cmdSalva" 'Salva


                ' Salva runs only after ControllaDati returns True, so invalid data is never
                ' saved.
                If ControllaDati() Then

                    Salva()
                End If

            Case "cmdEliminaModello"


                ' An ID of "0" has no stored rows to delete, so the Else branch only asks for
                ' confirmation and closes.
                If lblID.Text <> "0" Then
                    If MsgBox("Confermi eliminazione modello corrente?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, Me.Text) = MsgBoxResult.Yes Then
                        ' Every table is cleared by the same model ID. Val followed by CLng turns
                        ' the label text into a whole number, so "12abc" becomes 12 and "" becomes
                        ' 0.
                        Base.Execute("DELETE * FROM AB_FRONTESPIZIO WHERE ID=" & CLng(Val(lblID.Text)) & "")
                        Base.Execute("DELETE * FROM CT WHERE ID=" & CLng(Val(lblID.Text)) & "")
                        Base.Execute("DELETE * FROM D WHERE ID=" & CLng(Val(lblID.Text)) & "")
                        Base.Execute("DELETE * FROM G1 WHERE ID=" & CLng(Val(lblID.Text)) & "")
                        Base.Execute("DELETE * FROM G2 WHERE ID=" & CLng(Val(lblID.Text)) & "")
                        Base.Execute("DELETE * FROM H WHERE ID=" & CLng(Val(lblID.Text)) & "")
                        ' The flag is cleared and the management form is shown before this form is
                        ' closed and disposed.
                        ControllaUscita = False
                        frmGestioneModello.Show()
                        Me.Close()
                        Me.Dispose()
                    End If
                Else
                    If MsgBox("Confermi eliminazione modello corrente?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, Me.Text) = MsgBoxResult.Yes Then
                        frmGestioneModello.Show()
                        ControllaUscita = False
                        On Error Resume Next
                        Me.Close()
                        Me.Dispose()
                        ' Resets any error number left by Close or Dispose while errors were being
                        ' ignored.
                        Err.Number = 0
                        On Error GoTo 0


                    End If

                End If

            Case "cmdStampaLista"


                Dim StampaTitolo As String
                ' The grid printout is titled with the status panel text, for example "Azienda -
                ' Percipienti". The footer carries today's short date and the page is landscape.
                StampaTitolo = stbPanelLeftAna.Text & " - Percipienti"
                With printDocument
                    .GridEX = rptcD

                    printDocument.DocumentName = StampaTitolo
                    printDocument.PageHeaderCenter = StampaTitolo

                    printDocument.PageFooterCenter = FormatDateTime(Now, DateFormat.ShortDate)
                    printDocument.DefaultPageSettings.Landscape = True

                End With
                Dim frmPrintPreview As New frmPrintPreview
                frmPrintPreview.Show(printDocument, Me, Me.Text)


            Case "cmdInserisci"
                ' Clears Dato before adding a new recipient. When lblTIPOINVIO_1_2 has text,
                ' Dato(28), which AggiungiRiga writes to TIPOINVIO, is preset to "1".
                SvuotaDati(True, True, True)
                If lblTIPOINVIO_1_2.Text <> "" Then
                    Dato(28) = "1"
                End If

                Dim frm As New frmCU
                ' New rows are opened with no H or G flags and progressive 0.
                frm.Rigo(False, False, False, 0, TipoModello)
                frm.ShowDialog()

            Case "cmdModifica"
                If rptcD.RowCount = 0 Then Exit Sub
                ' With no selection, SelectedItems(0) raises an error that is skipped here. riga
                ' then stays Nothing and the branch exits.
                On Error Resume Next
                Dim riga As GridEXRow
                riga = rptcD.SelectedItems(0).GetRow
                If riga Is Nothing Then Exit Sub
                On Error GoTo 0
                ' RiempiDati must run before Rigo, because it sets the NPROG, QH and QG values
                ' passed to it.
                RiempiDati(rptcD)
                Dim Frm As New frmCU
                Frm.Rigo(True, QH, QG, NPROG, TipoModello)
                Frm.ShowDialog()

            Case "cmdElimina" 'ELIMINARIGO
                If rptcD.RowCount = 0 Then Exit Sub
                If MsgBox("Confermi la cancellazione del rigo?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Eliminazione percipienti") = MsgBoxResult.Yes Then
                    EliminaRiga(rptcD)
                End If

            Case "cmdEliminaQuadro"
                Dim QuadroEliminare As String
                QuadroEliminare = "D"
                If rptcD.RowCount = 0 Then Exit Sub
                If MsgBox("Verranno cancellati tutti i percipienti e le loro certificazioni. Continuare?", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Eliminazione percipienti") = MsgBoxResult.Yes Then
                    ' EliminaQuadro removes every recipient, not only the selected one.
                    EliminaQuadro(rptcD)
                End If

            Case "cmdInformazioniSu"
                Dim Frm As New frmAbout

                Frm.Show(Me)
            Case "cmdStampaModello"

                ' Printing always validates and saves first. It continues only for a stored model
                ' (ID not "0") and when VersioneDemo returns False.
                If ControllaDati() Then
                    Salva()
                    If lblID.Text <> "0" Then
                        If VersioneDemo() = False Then

                            frmFitroStampa.ShowDialog()


                            ' The filter dialog sets CampoDOrdinamentoStampa. If it is empty
                            ' afterwards, nothing is printed.
                            If CampoDOrdinamentoStampa = "" Then

                                Exit Sub

                            End If


                            ' StampaOrdinario picks the template folder next to the database. For
                            ' CartellaDtb "C:\Dati\cu.mdb" the folder is
                            ' "C:\Dati\Modelli\Pagine\Ordinario", or "...\Sintetico" in the Else
                            ' branch.
                            If StampaOrdinario = True Then
                                ' The form stays disabled and TimerErroreiClassi runs while the
                                ' print classes work. Both are restored whether or not templates
                                ' were found.
                                TimerErroreiClassi.Enabled = True
                                Me.Enabled = False
                                Cursor.Current = Cursors.WaitCursor


                                Dim Stampa As New DllStampaModello.clsStampaModelloOrdinario
                                Cursor.Current = Cursors.WaitCursor
                                Dim CartellaModello As String
                                CartellaModello = Path.GetDirectoryName(CartellaDtb) & "\Modelli\Pagine\Ordinario"
                                Dim xStampaModelloOrdinario As New clsStampaModelloOrdinario
                                Cursor.Current = Cursors.WaitCursor



                                ' Passing 0 as the recipient code and the chosen sort fields
                                ' prints the whole model. The single-certificate command passes
                                ' one row's code instead.
                                If xStampaModelloOrdinario.IniziaStampa(CartellaModello, lblID.Text, ConnessioneVista, CodAnaAzienda, 0, CampoDOrdinamentoStampa, CampoOrdinamentoDaStampare) = True Then
                                    Me.Refresh()
                                    Cursor.Current = Cursors.WaitCursor
                                    ' Empty name and folder with False, in contrast to the
                                    ' per-recipient call below, which passes a file name, a folder
                                    ' and True.
                                    xStampaModelloOrdinario.StampaDefinitivamente("", "", False)
                                    Me.Refresh()
                                Else
                                    MsgBox("Modelli non trovati", MsgBoxStyle.Critical, "Controllo:")
                                End If

                                Stampa = Nothing
                                Cursor.Current = Cursors.Default
                                Me.Enabled = True
                                TimerErroreiClassi.Enabled = False
                            Else

                                Me.Enabled = False
                                Cursor.Current = Cursors.WaitCursor
                                Dim xStampa As New clsStampaModelloSintetico
                                TimerErroreiClassi.Enabled = True
                                Cursor.Current = Cursors.WaitCursor
                                Dim CartellaModello As String
                                CartellaModello = Path.GetDirectoryName(CartellaDtb) & "\Modelli\Pagine\Sintetico"
                                Dim xStampaModelloSintetico As New clsStampaModelloSintetico
                                Cursor.Current = Cursors.WaitCursor

                                If xStampaModelloSintetico.IniziaStampa(CartellaModello, lblID.Text, ConnessioneVista, CodAnaAzienda, 0, CampoDOrdinamentoStampa, CampoOrdinamentoDaStampare) = True Then
                                    Me.Refresh()
                                    Cursor.Current = Cursors.WaitCursor
                                    xStampaModelloSintetico.StampaDefinitivamente("", "", False)
                                    Me.Refresh()

                                Else
                                    MsgBox("Modelli non trovati", MsgBoxStyle.Critical, "Controllo:")
                                End If

                                xStampaModelloSintetico = Nothing
                                Cursor.Current = Cursors.Default
                                Me.Enabled = True
                                TimerErroreiClassi.Enabled = False
                            End If

                        End If
                    End If
                End If


            Case "cmdStampaSingoloModello"

                If ControllaDati() Then
                    Dim quadro As GridEXRow
                    Dim RigoSelezionato As Boolean
                    Dim i As Integer
                    Dim cartellaSalvataggio As String
                    Dim nomefile As String
                    Salva()
                    If lblID.Text <> "0" Then
                        If VersioneDemo() = False Then
                            RigoSelezionato = False
                            ' First pass only checks whether any row has cell 31 set. It moves
                            ' rptcD.Row to each index and relies on SelectedItems(0) being that
                            ' current row.
                            For i = 0 To rptcD.RecordCount - 1

                                rptcD.Row = i
                                quadro = rptcD.SelectedItems(0).GetRow
                                If quadro Is Nothing Then Exit For
                                If quadro.Cells(31).Value = True Then ' controlla se il quadro e' selezionato da stampare
                                    RigoSelezionato = True
                                    Exit For
                                End If
                            Next
                            If RigoSelezionato = True Then
                                ' The folder is asked for once, and all per-recipient files go
                                ' into it.
                                If FolderBrowserDialogCartellaSingoliFile.ShowDialog() = Windows.Forms.DialogResult.OK Then
                                    cartellaSalvataggio = FolderBrowserDialogCartellaSingoliFile.SelectedPath
                                    For i = 0 To rptcD.RecordCount - 1

                                        rptcD.Row = i
                                        quadro = rptcD.SelectedItems(0).GetRow
                                        If quadro Is Nothing Then Exit For
                                        If quadro.Cells(31).Value = True Then ' controlla se il quadro e' selezionato da stampare
                                            ' The file name is cell 1 (CF, per the Dato order in
                                            ' AggiungiRiga). If it is empty, "PCF" plus the
                                            ' progressive is used, so progressive 7 gives "PCF7".
                                            nomefile = quadro.Cells(1).Value
                                            If nomefile = "" Then nomefile = "PCF" & quadro.Cells(0).Value

                                            Me.Enabled = False
                                            Cursor.Current = Cursors.WaitCursor
                                            Dim xStampa As New clsStampaModelloSintetico
                                            TimerErroreiClassi.Enabled = True
                                            Cursor.Current = Cursors.WaitCursor
                                            Dim CartellaModello As String

                                            CartellaModello = Path.GetDirectoryName(CartellaDtb) & "\Modelli\Pagine\Sintetico"
                                            Dim xStampaModelloSintetico As New clsStampaModelloSintetico
                                            Cursor.Current = Cursors.WaitCursor

                                            ' Each marked row is printed on its own with its
                                            ' progressive as the recipient code and "CF" as the
                                            ' sort field.
                                            If xStampaModelloSintetico.IniziaStampa(CartellaModello, lblID.Text, ConnessioneVista, CodAnaAzienda, quadro.Cells(0).Value, "CF", "") = True Then
                                                Me.Refresh()
                                                Cursor.Current = Cursors.WaitCursor
                                                xStampaModelloSintetico.StampaDefinitivamente(nomefile, cartellaSalvataggio, True)
                                                Me.Refresh()

                                            Else
                                                MsgBox("Modelli non trovati", MsgBoxStyle.Critical, "Controllo:")
                                            End If

                                            xStampaModelloSintetico = Nothing
                                            Cursor.Current = Cursors.Default
                                            Me.Enabled = True
                                            TimerErroreiClassi.Enabled = False

                                        End If

                                    Next i
                                    ' This message appears after the loop even if IniziaStampa
                                    ' failed for some rows.
                                    MsgBox("Creazione file PDF teminata.", MsgBoxStyle.Information, "Stampa singola certificazione")
                                End If

                            Else

                                MsgBox("Selezionare le certificazioni da stampare singolarmente.", MsgBoxStyle.Exclamation, "Stampa singola certificazione")
                            End If

                        End If

                    End If

                End If
            Case "cmdRichiamaD"

                frmRicercaCU.ShowDialog()

            Case "cmdImportDaAbaco"
                ImportQuadroH_Da_Abaco()

            Case "cmdImportCSV"

                Dim frmImportaCSV As New frmImportaCSV
                frmImportaCSV.ShowDialog()
        End Select

        Exit Sub
errori:
        ' If GestioneERRORE returns "N", End stops the whole application. Any other answer resumes
        ' after the failing statement.
        If GestioneERRORE(Err.Number, Err.Description, Me.Text & " - uiCommandManagerStandard_CommandClick " & e.Command.Key, False) <> "N" Then
            Resume Next
        End If
        End

    End Sub

#End Region



    ''' <summary>
    ''' Double-clicking does the same as cmdModifica, but without that command's guard against a
    ''' missing selection.
    ''' </summary>
    Private Sub rptcLista_RowDoubleClick(ByVal sender As Object, ByVal e As Janus.Windows.GridEX.RowActionEventArgs) Handles rptcD.RowDoubleClick
        Dim Griglia As GridEX

        Griglia = CType(sender, GridEX)
        If Griglia.RowCount = 0 Then Exit Sub
        RiempiDati(Griglia)
        Dim Frm As New frmCU
        Frm.Rigo(True, QH, QG, NPROG, TipoModello)
        Frm.ShowDialog()

    End Sub


    ''' <summary>
    ''' With aModifica False, a new row is built from Dato under a fresh progressive. Otherwise the
    ''' selected grid row is overwritten. In both cases the H and G1–G3 records for the given
    ''' modules are rebuilt from the QUADROH and QUADROG flags.
    ''' </summary>
    Public Sub AggiungiRiga(ByVal aModifica As Boolean, ByVal aModuloH As Long, ByVal aModuloG As Long, ByVal DaImport As Boolean)
        Dim IDS As Long
        Dim riga As DataRow
        Dim i As Integer
        Dim GrigliR As GridEXRow
        On Error GoTo errori

        IDS = 0
        If aModifica = False Then


            ' ProgressivoLibero supplies the new recipient's key. The row is added to the table
            ' before editing, so it is already part of table "D" when its fields are set.
            IDS = ProgressivoLibero()
            riga = dsD.Tables("D").NewRow()
            dsD.Tables("D").Rows.Add(riga)
            riga.BeginEdit()
            riga("PROGRESSIVO") = IDS
            riga("CF") = Dato(1)
            riga("COGNOME") = Dato(2)
            riga("NOME") = Dato(3)
            riga("SESSO") = Dato(4)
            riga("DATANASCITA") = Dato(5)
            riga("COMUNENASCITA") = Dato(6)
            riga("PRNASCITA") = Dato(7)

            riga("CATECORIEPARTICOLARI") = Dato(8)
            riga("EVENTIECCEZ") = Dato(9)
            riga("CASIDIESCLUSIONE") = Dato(10)
            riga("COMUNE2015") = Dato(11)
            riga("PR2015") = Dato(12)
            riga("CODICECOMUNE2015") = Dato(13)
            riga("COMUNE2016") = Dato(14)
            riga("PR2016") = Dato(15)
            riga("CODICECOMUNE2016") = Dato(16)
            riga("RCF") = Dato(17)
            riga("ECF") = Dato(18)
            riga("ELOCALITA") = Dato(19)
            riga("EINDIRIZZO") = Dato(20)
            riga("ECODICESTATO") = Dato(21)
            ' Dato(31) is not written here. Dato(32) is converted by DaXABoolean before being
            ' stored.
            riga("ENORESSHUMAKER") = DaXABoolean(Dato(32))

            riga("QUADROG") = Dato(22)
            riga("QUADROH") = Dato(23)

            riga("DatoAnomalo") = Dato(24)
            riga("ORDINEINTERNO") = Dato(25)
            riga("NMODULIG") = Dato(26)
            riga("NMODULIH") = Dato(27)
            riga("TIPOINVIO") = Dato(28)
            riga("PROTOCOLLO_SOST_ANN") = Dato(29)
            riga("PROTOCOLLO") = Dato(30)

            riga.EndEdit()
            ' H records are created only for module aModuloH, and G1, G2 and G3 only for aModuloG.
            If Dato(23) = True Then
                CreaRecordH(IDS, aModuloH)
            End If


            If Dato(22) = True Then
                CreaRecordG1(IDS, aModuloG)
                CreaRecordG2(IDS, aModuloG)
                CreaRecordG3(IDS, aModuloG)
            End If


            rptcD.Refetch()
        Else
            ' Edit mode assumes a selected row exists. Cell 0 keeps the existing progressive.
            If rptcD.RecordCount > 0 Then
                GrigliR = rptcD.SelectedItems(0).GetRow

                IDS = GrigliR.Cells(0).Text

                GrigliR.BeginEdit()

                GrigliR.Cells(0).Value = IDS

                ' Cells are filled by position from Dato(1) up to the last column, so Dato indexes
                ' must follow the grid's column order.
                For i = 1 To rptcD.RootTable.Columns.Count - 1
                    GrigliR.Cells(i).Value = Dato(i)
                Next
                GrigliR.EndEdit()
                rptcD.Refetch()
                ' Existing H and G records of this module are always deleted and then recreated
                ' only if the flag is still set. Clearing a flag therefore removes that module's
                ' records.
                EliminaRecordH(IDS, aModuloH)
                EliminaRecordG1(IDS, aModuloG)
                EliminaRecordG2(IDS, aModuloG)
                EliminaRecordG3(IDS, aModuloG)
                If Dato(23) = True Then
                    CreaRecordH(IDS, aModuloH)
                End If


                If Dato(22) = True Then
                    CreaRecordG1(IDS, aModuloG)
                    CreaRecordG2(IDS, aModuloG)
                    CreaRecordG3(IDS, aModuloG)
                End If
            End If

        End If

        ' When DaImport is True, AttivaFiltro and AccendiLBLAnomalie are skipped for this row.
        If DaImport = False Then
            AttivaFiltro()
            AccendiLBLAnomalie()
        End If

        Exit Sub
errori:
        If GestioneERRORE(Err.Number, Err.Description, Me.Text & " - AggiungiRiga", False) <> "N" Then
            Resume Next
        End If
        End

    End Sub


    ''' <summary>
    ''' Copies the selected row into Dato, with DBNull cells becoming "". Cell 0 becomes NPROG, or 0
    ''' when null.
    ''' </summary>
    Private Sub RiempiDati(ByVal Griglia As GridEX)
        Dim NP As Long
        Dim riga As GridEXRow
        Dim i As Integer

        On Error GoTo errori
        NP = 0
        SvuotaDati(True, True, True)
        riga = Griglia.SelectedItems(0).GetRow
        If Not IsDBNull(riga.Cells(0).Value) Then
            NP = riga.Cells(0).Value
        Else
            NP = 0
        End If

        For i = 1 To Griglia.RootTable.Columns.Count - 1
            If Not IsDBNull(riga.Cells(i).Value) Then
                Dato(i) = riga.Cells(i).Value
            Else
                Dato(i) = ""
            End If
        Next

        NPROG = NP
        ' The QUADROH and QUADROG values are turned into the QH and QG flags later passed to Rigo.
        QH = CBool(Dato(23))
        QG = CBool(Dato(22))


        Exit Sub
errori:
        If GestioneERRORE(Err.Number, Err.Description, Me.Text & " - RiempiDati", False) <> "N" Then
            Resume Next
        End If
        End

    End Sub

    ''' <summary>
    ''' Deletes every recipient in the grid together with all of its H and G1–G3 module records.
    ''' </summary>
    Private Sub EliminaQuadro(ByVal Griglia As GridEX)
        Dim CodPercipiente As Long
        Dim NumeroModuloG, NumeroModuloH, j As Long
        Dim riga As GridEXRow

        On Error GoTo errori
        CodPercipiente = 0
        Cursor.Current = Cursors.WaitCursor
        ' The form is disabled and shows a wait cursor until the loop finishes.
        Me.Enabled = False
        NumeroModuloG = 0
        NumeroModuloH = 0
        If Griglia.RowCount > 0 Then

            ' Row 0 is always taken, and after each deletion Refetch shrinks RowCount, so the loop
            ' ends when the grid is empty.
            Do Until Griglia.RowCount <= 0
                Griglia.Row = 0
                riga = Griglia.SelectedItems(0).GetRow

                ' Key and module counts are read before riga.Delete, since the row is gone
                ' afterwards.
                If Not IsDBNull(riga.Cells(0).Value) Then
                    CodPercipiente = riga.Cells(0).Value
                Else
                    CodPercipiente = 0
                End If

                ' Cells 26 and 27 hold NMODULIG and NMODULIH, and a null value counts as one
                ' module. A count of 0 makes the loops below run zero times.
                If Not IsDBNull(riga.Cells(26).Value) Then
                    NumeroModuloG = riga.Cells(26).Value
                Else
                    NumeroModuloG = 1
                End If
                If Not IsDBNull(riga.Cells(27).Value) Then
                    NumeroModuloH = riga.Cells(27).Value
                Else
                    NumeroModuloH = 1
                End If

                riga.Delete()

                ' Module numbers run from 1 up to the count, so NMODULIH = 3 deletes the H records
                ' of modules 1, 2 and 3.
                For j = 1 To NumeroModuloH
                    EliminaRecordH(CodPercipiente, j)
                Next

                For j = 1 To NumeroModuloG
                    EliminaRecordG1(CodPercipiente, j)
                    EliminaRecordG2(CodPercipiente, j)
                    EliminaRecordG3(CodPercipiente, j)
                Next

                Griglia.Refetch()
            Loop
        End If
        Cursor.Current = Cursors.Default
        Me.Enabled = True
        Exit Sub
errori:


        If GestioneERRORE(Err.Number, Err.Description, Me.Text & " - EliminaQuadro", False) <> "N" Then
            Resume Next
        End If
        End

    End Sub



End Class
