' Loads a saved model, chosen by ID, into the form, and checks the form's fields before they are
' used. RichiamaModelloEsistente reads the AB_FRONTESPIZIO and CT rows into individual controls,
' overwrites the CT fiscal code with the company's CF, then fills the D, G1, G2, G3 and H data
' sets from one reused recordset. After loading, it calls AttivaFiltro and AccendiLBLAnomalie.
' ControllaDati checks the dates on the Dati tab and the CT sections. On a failed check it shows a
' message, selects the matching tab, focuses the offending control and returns False.
Imports ADODB
Partial Public Class frmModello
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' rmID is concatenated into one WHERE clause, and every table is read with that same clause.
    ''' Errors go to the Errore handler, which can resume at the next statement.
    ''' </summary>
    Public Sub RichiamaModelloEsistente(ByVal rmID As Long)
        On Error GoTo Errore
        Dim Condizione As String
        Dim rsMod As Recordset
        Dim rsGen As Recordset

        ' For example, rmID = 42 gives " WHERE ID=42", which is appended to each SELECT below.
        Condizione = " WHERE ID=" & rmID & ""

        rsMod = New Recordset
        rsGen = New Recordset

        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor

        ' Today's date is set first, so the label still shows a date when no AB_FRONTESPIZIO row
        ' matches the ID.
        lblDATACREAZIONEMOD.Text = FormatDateTime(Now(), DateFormat.ShortDate)

        ' Front/Espizio del Modello
        rsMod.Open("SELECT * FROM AB_FRONTESPIZIO " & Condizione & "", Base, CursorTypeEnum.adOpenKeyset, LockTypeEnum.adLockReadOnly)
        If rsMod.EOF = False Then
            lblID.Text = rsMod.Fields.Item("ID").Value

            If Not (IsDBNull(rsMod.Fields.Item("DATACREAZIONEMOD").Value)) Then
                lblDATACREAZIONEMOD.Text = rsMod.Fields.Item("DATACREAZIONEMOD").Value
            Else
                lblDATACREAZIONEMOD.Text = FormatDateTime(Now(), DateFormat.ShortDate)
            End If

            If Not (IsDBNull(rsMod.Fields.Item("DATAIMPEGNO").Value)) Then
                txtDATAIMPEGNO.Text = rsMod.Fields.Item("DATAIMPEGNO").Value
            End If

            If Not (IsDBNull(rsMod.Fields.Item("FIRMA").Value)) Then
                chkFIRMA.Checked = rsMod.Fields.Item("FIRMA").Value
            End If

            If Not (IsDBNull(rsMod.Fields.Item("DATAFIRMA").Value)) Then
                txtDATAFIRMA.Text = rsMod.Fields.Item("DATAFIRMA").Value
            End If

            If Not (IsDBNull(rsMod.Fields.Item("FIRMASTINT").Value)) Then
                txtFIRMASTINT.Text = rsMod.Fields.Item("FIRMASTINT").Value
            End If

            If Not (IsDBNull(rsMod.Fields.Item("FIRMAST").Value)) Then
                txtFIRMAST.Text = rsMod.Fields.Item("FIRMAST").Value
            End If

            ' Option 1 is the default. Any non-null TIPO_IMPEGNO other than "1" (for example "2")
            ' selects option 2.
            optTIPO_IMPEGNO_1.Checked = True
            optTIPO_IMPEGNO_2.Checked = False
            If Not (IsDBNull(rsMod.Fields.Item("TIPO_IMPEGNO").Value)) Then
                If rsMod.Fields.Item("TIPO_IMPEGNO").Value = "1" Then
                    optTIPO_IMPEGNO_1.Checked = True
                    optTIPO_IMPEGNO_2.Checked = False
                Else
                    optTIPO_IMPEGNO_1.Checked = False
                    optTIPO_IMPEGNO_2.Checked = True
                End If
            End If

        End If
        rsMod.Close()


        ' Modello Presentazione Telematica Quadro CT
        rsMod.Open("SELECT * FROM CT " & Condizione & "", Base, CursorTypeEnum.adOpenKeyset, LockTypeEnum.adLockReadOnly)
        If rsMod.EOF = False Then


            ' The CF comes from the AB_AZIENDE row whose CodiceAZ equals CodAnaAzienda, with
            ' single quotes doubled so they stay inside the SQL literal. The lookup runs only when
            ' a CT row exists.
            Dim rsAzienda As New ADODB.Recordset
            'viene utilizzato per sovrascrivere i codice fiscale sostituito identico al CF dichiarante.

            rsAzienda.Open("SELECT CF FROM AB_AZIENDE WHERE CodiceAZ='" & Replace(CodAnaAzienda, "'", "''") & "'", Base, CursorTypeEnum.adOpenForwardOnly, LockTypeEnum.adLockReadOnly)
            If rsAzienda.EOF = False Then
                If Not (IsDBNull(rsAzienda.Fields.Item("CF").Value)) Then
                    txtCTCF.Text = rsAzienda.Fields.Item("CF").Value
                End If
            End If
            rsAzienda.Close()


            If Not (IsDBNull(rsMod.Fields.Item("CELLULARE").Value)) Then
                txtCELLULARE.Text = rsMod.Fields.Item("CELLULARE").Value
            End If
            If Not (IsDBNull(rsMod.Fields.Item("EMAIL").Value)) Then
                txtEMAIL.Text = rsMod.Fields.Item("EMAIL").Value
            End If
            chkFISCONLINE.Checked = rsMod.Fields.Item("FISCONLINE").Value
            If Not (IsDBNull(rsMod.Fields.Item("CODSEDEENTRATEL").Value)) Then
                txtCODSEDEENTRATEL.Text = rsMod.Fields.Item("CODSEDEENTRATEL").Value
            End If
            If Not (IsDBNull(rsMod.Fields.Item("INTCF").Value)) Then
                txtINTCF.Text = rsMod.Fields.Item("INTCF").Value
            End If
            If Not (IsDBNull(rsMod.Fields.Item("INTCODSEDEENTRATEL").Value)) Then
                txtINTCODSEDEENTRATEL.Text = rsMod.Fields.Item("INTCODSEDEENTRATEL").Value
            End If
            If Not (IsDBNull(rsMod.Fields.Item("INTCELLULARE").Value)) Then
                txtINTCELLULARE.Text = rsMod.Fields.Item("INTCELLULARE").Value
            End If
            If Not (IsDBNull(rsMod.Fields.Item("INTEMAIL").Value)) Then
                txtINTEMAIL.Text = rsMod.Fields.Item("INTEMAIL").Value
            End If
            chkFIRMASOSTITUTO.Checked = rsMod.Fields.Item("FIRMASOSTITUTO").Value
            ' The "X" marks that a CT row was found. Without one, lblCT and the CT controls keep
            ' their earlier contents.
            lblCT.Text = "X"
        End If
        rsMod.Close()

        ' Modello Presentazione Telematica Quadro D
        rsGen.Open("SELECT * FROM D " & Condizione & "", Base, CursorTypeEnum.adOpenKeyset, LockTypeEnum.adLockReadOnly)
        ' The move to the last row and back to the first walks the whole keyset, so RecordCount is
        ' complete. It also leaves the cursor on the first row for the data adapter's Fill.
        If rsGen.EOF = False Then
            rsGen.MoveLast()
            rsGen.MoveFirst()
        End If
        daD.Fill(dsD, rsGen, "D")
        ' Of the five data sets, only dsD is bound to a report control here.
        rptcD.SetDataBinding(dsD, "D")

        ' Modello Presentazione Telematica Quadro G1
        rsGen.Open("SELECT * FROM G1 " & Condizione & "", Base, CursorTypeEnum.adOpenKeyset, LockTypeEnum.adLockReadOnly)
        If rsGen.EOF = False Then
            rsGen.MoveLast()
            rsGen.MoveFirst()
            ' The G1 row count is shown in lblNG. When G1 has no rows, lblNG is not changed.
            lblNG.Text = rsGen.RecordCount
        End If
        daG1.Fill(dsG1, rsGen, "G1")

        ' Modello Presentazione Telematica Quadro G2
        rsGen.Open("SELECT * FROM G2 " & Condizione & "", Base, CursorTypeEnum.adOpenKeyset, LockTypeEnum.adLockReadOnly)
        If rsGen.EOF = False Then
            rsGen.MoveLast()
            rsGen.MoveFirst()
        End If
        daG2.Fill(dsG2, rsGen, "G2")

        ' Modello Presentazione Telematica Quadro G3
        rsGen.Open("SELECT * FROM G3 " & Condizione & "", Base, CursorTypeEnum.adOpenKeyset, LockTypeEnum.adLockReadOnly)
        If rsGen.EOF = False Then
            rsGen.MoveLast()
            rsGen.MoveFirst()
        End If
        daG3.Fill(dsG3, rsGen, "G3")

        ' Modello Presentazione Telematica Quadro H
        rsGen.Open("SELECT * FROM H " & Condizione & "", Base, CursorTypeEnum.adOpenKeyset, LockTypeEnum.adLockReadOnly)
        If rsGen.EOF = False Then
            rsGen.MoveLast()
            rsGen.MoveFirst()
            ' lblNH gets the H row count in the same way. It keeps its earlier value when H is
            ' empty.
            lblNH.Text = rsGen.RecordCount
        End If
        daH.Fill(dsH, rsGen, "H")

        ' These calls run only after every table has been loaded, so they see the complete data
        ' sets.
        AttivaFiltro()
        AccendiLBLAnomalie()
        Exit Sub

Errore:
        ' Any GestioneERRORE result other than "N" resumes at the statement after the failing one,
        ' so a single bad field does not stop the load. On "N", control reaches End, which
        ' terminates the application.
        If GestioneERRORE(Err.Number, Err.Description, Text & " RichiamaModelloEsistente", False) <> "N" Then Resume Next
        End
    End Sub

    ''' <summary>
    ''' Starts as True. Each failed check in the earlier blocks sets False and exits at once, so
    ''' only the first problem is reported.
    ''' </summary>
    Private Function ControllaDati() As Boolean
        ControllaDati = True
        Dim FIRMA As Boolean = False
        Dim DEPOSITO As Boolean = False
        ' An intermediary is taken to be present when lblINTCF is not blank. Only then is the
        ' commitment date required and checked.
        If Not (Trim(lblINTCF.Text) = "") Then
            If (txtDATAIMPEGNO.Text = "") Then
                MsgBox("Data dell'impegno a trasmettere obbligatoria in presenza di intermediario.", MsgBoxStyle.Exclamation, "Controllo")
                tabModello.TabPages.Item("UiTabPageDati").Selected = True
                txtDATAIMPEGNO.Focus()
                ControllaDati = False
                Exit Function
            End If
            ' IsDate rejects text that is not a valid date, such as "31/02/2016", as well as free
            ' text.
            If (IsDate(txtDATAIMPEGNO.Text) = False) Then
                MsgBox("Data dell'impegno a trasmettere non corretta.", MsgBoxStyle.Exclamation, "Controllo")
                tabModello.TabPages.Item("UiTabPageDati").Selected = True
                txtDATAIMPEGNO.Focus()
                ControllaDati = False
                Exit Function
            End If
        End If
        If (chkFIRMA.Checked = True) Then
            If (txtDATAFIRMA.Text = "") Then
                MsgBox("Data firma sostituto obbligatoria in presenza della firma.", MsgBoxStyle.Exclamation, "Controllo")
                tabModello.TabPages.Item("UiTabPageDati").Selected = True
                txtDATAFIRMA.Focus()
                ControllaDati = False
                Exit Function
            End If
            If (IsDate(txtDATAFIRMA.Text) = False) Then
                MsgBox("Data firma sostituto non valida.", MsgBoxStyle.Exclamation, "Controllo")
                tabModello.TabPages.Item("UiTabPageDati").Selected = True
                txtDATAFIRMA.Focus()
                ControllaDati = False
                Exit Function
            End If
        End If

        ' FIRMA is raised by the Fisconline box or a seat code. DEPOSITO is raised by any
        ' intermediary field or by the substitute-signature box.
        FIRMA = False
        DEPOSITO = False


        If (chkFISCONLINE.Checked = True) Then FIRMA = True
        If Not (Trim(txtCODSEDEENTRATEL.Text) = "") Then FIRMA = True
        If Not (Trim(txtINTCF.Text) = "") Then DEPOSITO = True
        If Not (Trim(txtINTCELLULARE.Text) = "") Then DEPOSITO = True
        If Not (Trim(txtINTCODSEDEENTRATEL.Text) = "") Then DEPOSITO = True
        If Not (Trim(txtINTEMAIL.Text) = "") Then DEPOSITO = True
        If (chkFIRMASOSTITUTO.Checked = True) Then DEPOSITO = True
        ' With FIRMA, the CT fiscal code must be non-blank and must match lblCF after trimming,
        ' and no DEPOSITO field may be filled. For example, Fisconline checked together with an
        ' intermediary email gives the "section A or section B" message, so the two sections
        ' exclude each other.
        If (FIRMA = True) Then
            If (Trim(txtCTCF.Text) = "") Then
                MsgBox("Codice Fiscale sostituto richiedente obbligatorio.", MsgBoxStyle.Exclamation, "Controllo")
                tabModello.TabPages.Item("UiTabPageCT").Selected = True
                txtCTCF.Focus()
                ControllaDati = False
                Exit Function
            End If
            If Not (Trim(txtCTCF.Text) = Trim(lblCF.Text)) Then
                MsgBox("Il codice fiscale del sostituto richiedente non è uguale al dichiarante.", MsgBoxStyle.Exclamation, "Controllo")
                tabModello.TabPages.Item("UiTabPageCT").Selected = True
                txtCTCF.Focus()
                ControllaDati = False
                Exit Function
            End If
            If (DEPOSITO = True) Then
                MsgBox("Compilare la sezione A o la sezione B del quadro CT.", MsgBoxStyle.Exclamation, "Controllo")
                tabModello.TabPages.Item("UiTabPageCT").Selected = True
                txtCTCF.Focus()
                ControllaDati = False
                Exit Function
            End If
        End If
        ' This block is reached with DEPOSITO set only when FIRMA is False, because the FIRMA
        ' block exits when both are set. It repeats the fiscal-code checks without Exit Function,
        ' since nothing follows it.
        If (DEPOSITO = True) Then
            If (Trim(txtCTCF.Text) = "") Then
                MsgBox("Codice Fiscale sostituto richiedente obbligatorio.", MsgBoxStyle.Exclamation, "Controllo")
                tabModello.TabPages.Item("UiTabPageCT").Selected = True
                txtCTCF.Focus()
                ControllaDati = False
            Else
                If Not (Trim(txtCTCF.Text) = Trim(lblCF.Text)) Then
                    MsgBox("Il codice fiscale del sostituto richiedente non è uguale al dichiarante.", MsgBoxStyle.Exclamation, "Controllo")
                    tabModello.TabPages.Item("UiTabPageCT").Selected = True
                    txtCTCF.Focus()
                    ControllaDati = False
                Else
                End If
            End If
        Else
        End If
    End Function

End Class
