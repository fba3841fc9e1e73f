' Saves the model shown on the form to the database. It uses ADODB recordsets on the shared Base
' connection, all inside one long routine. The header row in AB_FRONTESPIZIO is written first,
' because its ID keys everything after it; that ID is taken from lblID or read back from a newly
' added record. The CT row is then written or deleted according to the lblCT flag. The D, G1, G2,
' G3 and H tables are each rebuilt by deleting the stored rows with that ID and re-adding the rows
' of the matching in-memory DataTable that are not marked deleted. A progress bar steps through
' each table, and any runtime error jumps to a handler that restores the form and then either
' resumes or ends the program.
Imports ADODB

Imports RegistrazioneCU2016
Imports ZallaFenGestioneErrore

Partial Public Class frmModello
  Inherits System.Windows.Forms.Form

  ''' <summary>
  ''' Writes in a fixed order: the header, then CT, then the D, G1, G2, G3 and H child rows, all
  ''' under the header's ID. Each Update and Execute is sent to the database as soon as it is
  ''' reached. If an error stops the routine part-way, the tables handled before that point have
  ''' already been changed.
  ''' </summary>
  Private Sub Salva()
    ' Every runtime error below jumps to Errore at the end. Errore either continues with the
    ' statement after the failing one or ends the program.
    On Error GoTo Errore

    ' A single Recordset object is reused for every table. Each Open is paired with a Close before
    ' the next Open, because ADO refuses to open a recordset that is already open.
    Dim Rs As New ADODB.Recordset
    ' Starts as "1" and becomes "2" only when optTIPO_IMPEGNO_2 is checked. The value is stored as
    ' text in the header's TIPO_IMPEGNO field.
    Dim Tipo_IMPEGNO As String = "1"
    ' Loop index shared by the five child-table loops.
    Dim A As Integer

    ' The wait cursor and the disabled form last for the whole save; both are restored at the end
    ' and again in the error handler. Disabling the form matters because the loops call
    ' Application.DoEvents, which would otherwise let clicks on this form's controls run while the
    ' save is half done.
    Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
    Me.Enabled = False

    If optTIPO_IMPEGNO_2.Checked = True Then
      Tipo_IMPEGNO = "2"
    End If

    ' lblID is normalized so that a blank or non-numeric value becomes "0", the marker for a
    ' header not yet stored. The text is later concatenated into SQL and passed to CLng, so it
    ' must hold numeric text. For example, "" and "abc" both become "0", while "17" is kept as it
    ' is.
    If Trim(lblID.Text) = "" Then lblID.Text = "0"
    If Not IsNumeric(lblID.Text) Then
      lblID.Text = "0"
    End If
    ' "0" always adds a new header. Any other ID edits the matching header if one exists.
    If lblID.Text = "0" Then
      ' Cursor type 1 and lock type 3 are ADO's keyset cursor and optimistic locking, which give
      ' an updatable recordset. For a new header, the whole table is opened as a target for
      ' AddNew, and its existing rows are not read.
      Rs.Open("SELECT * FROM AB_FRONTESPIZIO", Base, 1, 3)
      Rs.AddNew()
    Else
      ' An existing header is reopened by its ID, and the assignments below overwrite its fields
      ' in place.
      Rs.Open("SELECT * FROM AB_FRONTESPIZIO WHERE ID=" & lblID.Text & "", Base, 1, 3)
      ' If no header exists with the shown ID, a new record is added. lblID is set to "0" so the
      ' new record's ID is read back below, as for any new header.
      If Rs.EOF = True Then
        Rs.AddNew()
        lblID.Text = "0"
      End If
    End If
    ' The company code and the model type come from shared state outside this routine. Every save
    ' resets PROTOCOLLO_SOST_ANN to "0" and PROTOCOLLO to "000000", whatever the stored header
    ' held before.
    Rs.Fields("CodiceAZ").Value = CodAnaAzienda
    Rs.Fields("TIPOINVIO").Value = TipoModello
    Rs.Fields("PROTOCOLLO_SOST_ANN").Value = "0"
    Rs.Fields("PROTOCOLLO").Value = "000000"
    ' NG and NH are copied from their labels exactly as shown; nothing here recomputes them.
    Rs.Fields("NG").Value = lblNG.Text
    Rs.Fields("NH").Value = lblNH.Text
    ' The CT flag is the text "X" in lblCT, and any other text, including blank, stores False. The
    ' same test later decides whether the CT row is written or deleted, so the header's CT field
    ' and the presence of a CT row follow the same rule.
    If lblCT.Text = "X" Then
      Rs.Fields("CT").Value = True
    Else
      Rs.Fields("CT").Value = False
    End If
    ' The date goes in as the textbox text. IMPEGNO records only whether that text is non-blank
    ' after trimming: "   " gives False, while any other text gives True.
    Rs.Fields("DATAIMPEGNO").Value = txtDATAIMPEGNO.Text
    If Trim(txtDATAIMPEGNO.Text) = "" Then
      Rs.Fields("IMPEGNO").Value = False
    Else
      Rs.Fields("IMPEGNO").Value = True
    End If
    ' Each save marks the header as not sent, even if it had been marked sent before.
    Rs.Fields("INVIATO").Value = False
    ' The checkbox stores its Checked state as a boolean, and the three signature texts are copied
    ' as typed.
    Rs.Fields("FIRMA").Value = chkFIRMA.Checked
    Rs.Fields("DATAFIRMA").Value = txtDATAFIRMA.Text
    Rs.Fields("FIRMASTINT").Value = txtFIRMASTINT.Text
    Rs.Fields("FIRMAST").Value = txtFIRMAST.Text
    ' For a new header, the ID is read from the pending record before Update, and from here on
    ' lblID holds the key used by every later DELETE and child row. This read has to come before
    ' Close, because the fields are gone once the recordset is closed. If the value read is 0, the
    ' child-table deletes below are skipped by their guards. When an ID shown on the form had no
    ' header, the deletes use the newly read ID, not the one first shown.
    If lblID.Text = "0" Then
      lblID.Text = Rs.Fields("ID").Value
    End If
    ' A creation date already shown in lblDATACREAZIONEMOD is kept. Otherwise today's date is
    ' stored; formatting it as a short date and converting it back drops the time part.
    If IsDate(lblDATACREAZIONEMOD.Text) Then
      Rs.Fields("DATACREAZIONEMOD").Value = CDate(lblDATACREAZIONEMOD.Text)
    Else
      Rs.Fields("DATACREAZIONEMOD").Value = CDate(FormatDateTime(Now, DateFormat.ShortDate))
    End If
    Rs.Fields("TIPO_IMPEGNO").Value = Tipo_IMPEGNO
    ' Update writes the header, and the Close that follows frees Rs for the CT open.
    Rs.Update()
    Rs.Close()

    ' The progress bar is shown for the child-table phase. Each table's loop resets its Maximum
    ' and Value.
    stbPanelLeftTempo.Visible = True
    pgbTempo.Visible = True

    If lblCT.Text = "X" Then
      ' When the flag is set, the CT row with this ID is reopened if present and added otherwise.
      ' ID is assigned on every pass, which rewrites the same value for an existing row and sets
      ' the key for a new one.
      Rs.Open("SELECT * FROM CT WHERE ID=" & lblID.Text & "", Base, 1, 3)
      If Rs.EOF = True Then
        Rs.AddNew()
      End If
      Rs.Fields("ID").Value = CLng(lblID.Text)
      Rs.Fields("CodiceAZ").Value = CodAnaAzienda
      ' The contact and intermediary fields are copied from their textboxes as shown. The two
      ' checkboxes store their Checked state as booleans.
      Rs.Fields("CELLULARE").Value = txtCELLULARE.Text
      Rs.Fields("EMAIL").Value = txtEMAIL.Text
      Rs.Fields("FISCONLINE").Value = chkFISCONLINE.Checked
      Rs.Fields("CODSEDEENTRATEL").Value = txtCODSEDEENTRATEL.Text
      Rs.Fields("INTCF").Value = txtINTCF.Text
      Rs.Fields("INTCODSEDEENTRATEL").Value = txtINTCODSEDEENTRATEL.Text
      Rs.Fields("INTCELLULARE").Value = txtINTCELLULARE.Text
      Rs.Fields("INTEMAIL").Value = txtINTEMAIL.Text
      Rs.Fields("FIRMASOSTITUTO").Value = chkFIRMASOSTITUTO.Checked
      Rs.Update()
      Rs.Close()
    Else
      ' When the flag is not "X", any CT row for this ID is removed. Clearing the flag on the form
      ' therefore drops previously saved CT data at the next save.
      Base.Execute("DELETE * FROM CT WHERE ID=" & lblID.Text & "")
    End If

    ' Child tables are replaced rather than merged: all stored rows with this ID are deleted, then
    ' every live row of the in-memory table is added again. The guard skips the delete only when
    ' the ID is still "0".
    If lblID.Text <> "0" Then
      Base.Execute("DELETE * FROM D WHERE ID=" & lblID.Text & "")
    End If
    Dim rowD As DataRow
    ' D rows are re-added only when rptcD reports rows. If it reports none, the delete above has
    ' still run, so the header is left with no D rows at all.
    If rptcD.RowCount > 0 Then
      ' Maximum counts all DataTable rows, including deleted ones, and Value advances once per row
      ' whatever its state. The bar therefore ends exactly at Maximum: for 5 rows of which 1 is
      ' deleted, 4 records are added and Value rises by 5 from the minimum.
      pgbTempo.Maximum = dsD.Tables("D").Rows.Count()
      pgbTempo.Value = pgbTempo.Minimum
      ' The full D table is opened only as a target for AddNew; its existing rows are never read.
      Rs.Open("SELECT * FROM D", Base, 1, 3)
      ' Rows are visited by index over the whole Rows collection, which also holds rows marked
      ' deleted but not yet accepted.
      For A = 0 To dsD.Tables("D").Rows.Count() - 1
        rowD = dsD.Tables("D").Rows(A)
        ' Rows marked Deleted are skipped, so they are not written back. Reading their Item values
        ' would also throw a DeletedRowInaccessibleException.
        If rowD.RowState <> DataRowState.Deleted Then
          Rs.AddNew()
          ' The ID and the company code come from the form and from shared state, not from the
          ' DataRow, so every re-added row belongs to this header.
          Rs.Fields("ID").Value = CLng(lblID.Text)
          Rs.Fields("CodiceAZ").Value = CodAnaAzienda
          ' The remaining columns are copied name for name. If a name is missing on either side,
          ' an error is raised. When the handler resumes, that one assignment is skipped and the
          ' field stays unset on the new record.
          Rs.Fields("PROGRESSIVO").Value = rowD.Item("PROGRESSIVO")
          Rs.Fields("CF").Value = rowD.Item("CF")
          Rs.Fields("COGNOME").Value = rowD.Item("COGNOME")
          Rs.Fields("NOME").Value = rowD.Item("NOME")
          Rs.Fields("SESSO").Value = rowD.Item("SESSO")
          Rs.Fields("DATANASCITA").Value = rowD.Item("DATANASCITA")
          Rs.Fields("COMUNENASCITA").Value = rowD.Item("COMUNENASCITA")
          Rs.Fields("PRNASCITA").Value = rowD.Item("PRNASCITA")
          Rs.Fields("CATECORIEPARTICOLARI").Value = rowD.Item("CATECORIEPARTICOLARI")
          Rs.Fields("EVENTIECCEZ").Value = rowD.Item("EVENTIECCEZ")
          Rs.Fields("CASIDIESCLUSIONE").Value = rowD.Item("CASIDIESCLUSIONE")
          Rs.Fields("COMUNE2015").Value = rowD.Item("COMUNE2015")
          Rs.Fields("PR2015").Value = rowD.Item("PR2015")
          Rs.Fields("CODICECOMUNE2015").Value = rowD.Item("CODICECOMUNE2015")
          Rs.Fields("COMUNE2016").Value = rowD.Item("COMUNE2016")
          Rs.Fields("PR2016").Value = rowD.Item("PR2016")
          Rs.Fields("CODICECOMUNE2016").Value = rowD.Item("CODICECOMUNE2016")
          Rs.Fields("RCF").Value = rowD.Item("RCF")
          Rs.Fields("ECF").Value = rowD.Item("ECF")
          Rs.Fields("ELOCALITA").Value = rowD.Item("ELOCALITA")
          Rs.Fields("EINDIRIZZO").Value = rowD.Item("EINDIRIZZO")
          Rs.Fields("ECODICESTATO").Value = rowD.Item("ECODICESTATO")
          Rs.Fields("ENORESSHUMAKER").Value = rowD.Item("ENORESSHUMAKER")
          Rs.Fields("QUADROG").Value = rowD.Item("QUADROG")
          Rs.Fields("QUADROH").Value = rowD.Item("QUADROH")
          Rs.Fields("DatoAnomalo").Value = rowD.Item("DatoAnomalo")
          Rs.Fields("ORDINEINTERNO").Value = rowD.Item("ORDINEINTERNO")
          Rs.Fields("NMODULIG").Value = rowD.Item("NMODULIG")
          Rs.Fields("NMODULIH").Value = rowD.Item("NMODULIH")
          ' Null TIPOINVIO, PROTOCOLLO_SOST_ANN and PROTOCOLLO become "0", "" and "" before
          ' copying. The defaults are written into the DataRow itself, so the in-memory row keeps
          ' them after the save, and an unchanged row becomes Modified.
          If IsDBNull(rowD.Item("TIPOINVIO")) Then
            rowD.Item("TIPOINVIO") = "0"
          End If
          If IsDBNull(rowD.Item("PROTOCOLLO_SOST_ANN")) Then
            rowD.Item("PROTOCOLLO_SOST_ANN") = ""
          End If
          If IsDBNull(rowD.Item("PROTOCOLLO")) Then
            rowD.Item("PROTOCOLLO") = ""
          End If
          Rs.Fields("TIPOINVIO").Value = rowD.Item("TIPOINVIO")
          Rs.Fields("PROTOCOLLO_SOST_ANN").Value = rowD.Item("PROTOCOLLO_SOST_ANN")
          Rs.Fields("PROTOCOLLO").Value = rowD.Item("PROTOCOLLO")
          ' Update sends this row before the next AddNew, so the same open recordset accumulates
          ' all the new D rows.
          Rs.Update()
        End If
        ' DoEvents lets the progress bar repaint between rows, since each row is a separate write.
        pgbTempo.Value = pgbTempo.Value + 1
        Application.DoEvents()
      Next
      ' This Close sits inside the block because Rs is opened only when there are D rows to add.
      Rs.Close()

    End If

    ' G1 follows the same delete-and-re-add pattern, but unlike D it has no row-count guard. With
    ' an empty table the loop body never runs, so only the delete takes effect.
    If lblID.Text <> "0" Then
      Base.Execute("DELETE * FROM G1 WHERE ID=" & lblID.Text & "")
    End If
    Dim RowG1 As DataRow
    ' With zero rows, Maximum becomes 0 and the loop runs from 0 to -1, which is not at all. Rs is
    ' still opened and closed.
    pgbTempo.Maximum = dsG1.Tables("G1").Rows.Count()
    pgbTempo.Value = pgbTempo.Minimum
    Rs.Open("SELECT * FROM G1", Base, 1, 3)
    For A = 0 To dsG1.Tables("G1").Rows.Count() - 1
      RowG1 = dsG1.Tables("G1").Rows(A)
      ' Deleted rows are skipped as for D. The null defaults applied to D rows are not applied
      ' here, so nulls are copied as they are.
      If RowG1.RowState <> DataRowState.Deleted Then
        Rs.AddNew()
        Rs.Fields("ID").Value = CLng(lblID.Text)
        Rs.Fields("CodiceAZ").Value = CodAnaAzienda
        ' PROGRESSIVO, CF and MODULO are copied ahead of the coded columns in G1, G2, G3 and H
        ' alike.
        Rs.Fields("PROGRESSIVO").Value = RowG1.Item("PROGRESSIVO")
        Rs.Fields("CF").Value = RowG1.Item("CF")
        Rs.Fields("MODULO").Value = RowG1.Item("MODULO")
        ' The coded columns are copied under identical names. They are not a continuous range, so
        ' a loop over numbers would not reproduce them: DB001011 is followed by DB001021, and
        ' DB001036 by DB001051.
        Rs.Fields("DB001001").Value = RowG1.Item("DB001001")
        Rs.Fields("DB001002").Value = RowG1.Item("DB001002")
        Rs.Fields("DB001003").Value = RowG1.Item("DB001003")
        Rs.Fields("DB001004").Value = RowG1.Item("DB001004")
        Rs.Fields("DB001005").Value = RowG1.Item("DB001005")
        Rs.Fields("DB001006").Value = RowG1.Item("DB001006")
        Rs.Fields("DB001007").Value = RowG1.Item("DB001007")
        Rs.Fields("DB001008").Value = RowG1.Item("DB001008")
        Rs.Fields("DB001009").Value = RowG1.Item("DB001009")
        Rs.Fields("DB001010").Value = RowG1.Item("DB001010")
        Rs.Fields("DB001011").Value = RowG1.Item("DB001011")
        Rs.Fields("DB001021").Value = RowG1.Item("DB001021")
        Rs.Fields("DB001022").Value = RowG1.Item("DB001022")
        Rs.Fields("DB001023").Value = RowG1.Item("DB001023")
        Rs.Fields("DB001024").Value = RowG1.Item("DB001024")
        Rs.Fields("DB001025").Value = RowG1.Item("DB001025")
        Rs.Fields("DB001026").Value = RowG1.Item("DB001026")
        Rs.Fields("DB001027").Value = RowG1.Item("DB001027")
        Rs.Fields("DB001028").Value = RowG1.Item("DB001028")
        Rs.Fields("DB001029").Value = RowG1.Item("DB001029")
        Rs.Fields("DB001030").Value = RowG1.Item("DB001030")
        Rs.Fields("DB001031").Value = RowG1.Item("DB001031")
        Rs.Fields("DB001032").Value = RowG1.Item("DB001032")
        Rs.Fields("DB001033").Value = RowG1.Item("DB001033")
        Rs.Fields("DB001034").Value = RowG1.Item("DB001034")
        Rs.Fields("DB001035").Value = RowG1.Item("DB001035")
        Rs.Fields("DB001036").Value = RowG1.Item("DB001036")
        Rs.Fields("DB001051").Value = RowG1.Item("DB001051")
        Rs.Fields("DB001052").Value = RowG1.Item("DB001052")
        Rs.Fields("DB001061").Value = RowG1.Item("DB001061")
        Rs.Fields("DB001062").Value = RowG1.Item("DB001062")
        Rs.Fields("DB001063").Value = RowG1.Item("DB001063")
        Rs.Fields("DB001064").Value = RowG1.Item("DB001064")
        Rs.Fields("DB001071").Value = RowG1.Item("DB001071")
        Rs.Fields("DB001072").Value = RowG1.Item("DB001072")
        Rs.Fields("DB001073").Value = RowG1.Item("DB001073")
        Rs.Fields("DB001074").Value = RowG1.Item("DB001074")
        Rs.Fields("DB001075").Value = RowG1.Item("DB001075")
        Rs.Fields("DB001081").Value = RowG1.Item("DB001081")
        Rs.Fields("DB001082").Value = RowG1.Item("DB001082")
        Rs.Fields("DB001083").Value = RowG1.Item("DB001083")
        Rs.Fields("DB001084").Value = RowG1.Item("DB001084")
        Rs.Fields("DB001085").Value = RowG1.Item("DB001085")
        Rs.Fields("DB001091").Value = RowG1.Item("DB001091")
        Rs.Fields("DB001092").Value = RowG1.Item("DB001092")
        Rs.Fields("DB001093").Value = RowG1.Item("DB001093")
        Rs.Fields("DB001094").Value = RowG1.Item("DB001094")
        Rs.Fields("DB001101").Value = RowG1.Item("DB001101")
        Rs.Fields("DB001102").Value = RowG1.Item("DB001102")
        Rs.Fields("DB001106").Value = RowG1.Item("DB001106")
        Rs.Fields("DB001107").Value = RowG1.Item("DB001107")
        Rs.Fields("DB001111").Value = RowG1.Item("DB001111")
        Rs.Fields("DB001112").Value = RowG1.Item("DB001112")
        Rs.Fields("DB001121").Value = RowG1.Item("DB001121")
        Rs.Fields("DB001122").Value = RowG1.Item("DB001122")
        Rs.Fields("DB001123").Value = RowG1.Item("DB001123")
        Rs.Fields("DB001124").Value = RowG1.Item("DB001124")
        Rs.Fields("DB001125").Value = RowG1.Item("DB001125")
        Rs.Fields("DB001126").Value = RowG1.Item("DB001126")
        Rs.Fields("DB001127").Value = RowG1.Item("DB001127")
        Rs.Fields("DB001128").Value = RowG1.Item("DB001128")
        Rs.Fields("DB001131").Value = RowG1.Item("DB001131")
        Rs.Fields("DB001132").Value = RowG1.Item("DB001132")
        Rs.Fields("DB001133").Value = RowG1.Item("DB001133")
        Rs.Fields("DB001141").Value = RowG1.Item("DB001141")
        Rs.Fields("DB001142").Value = RowG1.Item("DB001142")
        Rs.Fields("DB001143").Value = RowG1.Item("DB001143")
        Rs.Fields("DB001151").Value = RowG1.Item("DB001151")
        Rs.Fields("DB001152").Value = RowG1.Item("DB001152")
        Rs.Fields("DB001153").Value = RowG1.Item("DB001153")
        Rs.Fields("DB001161").Value = RowG1.Item("DB001161")
        Rs.Fields("DB001162").Value = RowG1.Item("DB001162")
        Rs.Fields("DB001163").Value = RowG1.Item("DB001163")
        Rs.Fields("DB001164").Value = RowG1.Item("DB001164")
        Rs.Fields("DB001165").Value = RowG1.Item("DB001165")
        Rs.Fields("DB001166").Value = RowG1.Item("DB001166")
        Rs.Fields("DB001167").Value = RowG1.Item("DB001167")
        ' Adding or removing a column means changing this list, the columns of the DataTable in
        ' dsG1 and the G1 table together, because each name is used on both sides.
        Rs.Fields("DB001261").Value = RowG1.Item("DB001261")
        Rs.Fields("DB001262").Value = RowG1.Item("DB001262")
        Rs.Fields("DB001263").Value = RowG1.Item("DB001263")
        Rs.Fields("DB001264").Value = RowG1.Item("DB001264")
        Rs.Fields("DB001271").Value = RowG1.Item("DB001271")
        Rs.Fields("DB001272").Value = RowG1.Item("DB001272")
        Rs.Fields("DB001273").Value = RowG1.Item("DB001273")
        Rs.Fields("DB001274").Value = RowG1.Item("DB001274")
        Rs.Fields("DB001275").Value = RowG1.Item("DB001275")
        Rs.Fields("DB001281").Value = RowG1.Item("DB001281")
        Rs.Fields("DB001282").Value = RowG1.Item("DB001282")
        Rs.Fields("DB001283").Value = RowG1.Item("DB001283")
        Rs.Fields("DB001284").Value = RowG1.Item("DB001284")
        Rs.Fields("DB001285").Value = RowG1.Item("DB001285")
        Rs.Fields("DB001291").Value = RowG1.Item("DB001291")
        Rs.Fields("DB001292").Value = RowG1.Item("DB001292")
        Rs.Fields("DB001293").Value = RowG1.Item("DB001293")
        Rs.Fields("DB001294").Value = RowG1.Item("DB001294")
        Rs.Fields("DB001301").Value = RowG1.Item("DB001301")
        Rs.Fields("DB001302").Value = RowG1.Item("DB001302")
        Rs.Fields("DB001306").Value = RowG1.Item("DB001306")
        Rs.Fields("DB001307").Value = RowG1.Item("DB001307")
        Rs.Fields("DB001311").Value = RowG1.Item("DB001311")
        Rs.Fields("DB001312").Value = RowG1.Item("DB001312")
        Rs.Fields("DB001321").Value = RowG1.Item("DB001321")
        Rs.Fields("DB001322").Value = RowG1.Item("DB001322")
        Rs.Fields("DB001323").Value = RowG1.Item("DB001323")
        Rs.Fields("DB001324").Value = RowG1.Item("DB001324")
        Rs.Fields("DB001325").Value = RowG1.Item("DB001325")
        Rs.Fields("DB001326").Value = RowG1.Item("DB001326")
        Rs.Fields("DB001327").Value = RowG1.Item("DB001327")
        Rs.Fields("DB001328").Value = RowG1.Item("DB001328")
        Rs.Fields("DB001331").Value = RowG1.Item("DB001331")
        Rs.Fields("DB001332").Value = RowG1.Item("DB001332")
        Rs.Fields("DB001333").Value = RowG1.Item("DB001333")
        Rs.Fields("DB001341").Value = RowG1.Item("DB001341")
        Rs.Fields("DB001342").Value = RowG1.Item("DB001342")
        Rs.Fields("DB001343").Value = RowG1.Item("DB001343")
        Rs.Fields("DB001344").Value = RowG1.Item("DB001344")
        Rs.Fields("DB001345").Value = RowG1.Item("DB001345")
        Rs.Fields("DB001346").Value = RowG1.Item("DB001346")
        Rs.Fields("DB001347").Value = RowG1.Item("DB001347")
        Rs.Fields("DB001348").Value = RowG1.Item("DB001348")
        Rs.Fields("DB001349").Value = RowG1.Item("DB001349")
        Rs.Fields("DB001350").Value = RowG1.Item("DB001350")
        Rs.Fields("DB001351").Value = RowG1.Item("DB001351")
        Rs.Fields("DB001352").Value = RowG1.Item("DB001352")
        Rs.Fields("DB001361").Value = RowG1.Item("DB001361")
        Rs.Fields("DB001362").Value = RowG1.Item("DB001362")
        Rs.Fields("DB001363").Value = RowG1.Item("DB001363")
        Rs.Fields("DB001364").Value = RowG1.Item("DB001364")
        Rs.Fields("DB001365").Value = RowG1.Item("DB001365")
        Rs.Fields("DB001366").Value = RowG1.Item("DB001366")
        Rs.Fields("DB001367").Value = RowG1.Item("DB001367")
        Rs.Fields("DB001368").Value = RowG1.Item("DB001368")
        Rs.Fields("DB001369").Value = RowG1.Item("DB001369")
        Rs.Fields("DB001370").Value = RowG1.Item("DB001370")
        Rs.Fields("DB001371").Value = RowG1.Item("DB001371")
        Rs.Fields("DB001372").Value = RowG1.Item("DB001372")
        Rs.Fields("DB001373").Value = RowG1.Item("DB001373")
        Rs.Fields("DB001374").Value = RowG1.Item("DB001374")
        Rs.Fields("DB001375").Value = RowG1.Item("DB001375")
        Rs.Fields("DB001376").Value = RowG1.Item("DB001376")
        Rs.Fields("DB001377").Value = RowG1.Item("DB001377")
        Rs.Fields("DB001378").Value = RowG1.Item("DB001378")
        Rs.Fields("DB001391").Value = RowG1.Item("DB001391")
        Rs.Fields("DB001392").Value = RowG1.Item("DB001392")
        Rs.Fields("DB001393").Value = RowG1.Item("DB001393")
        Rs.Fields("DB001394").Value = RowG1.Item("DB001394")
        Rs.Fields("DB001395").Value = RowG1.Item("DB001395")
        Rs.Fields("DB001396").Value = RowG1.Item("DB001396")
        Rs.Fields("DB001397").Value = RowG1.Item("DB001397")
        Rs.Fields("DB001399").Value = RowG1.Item("DB001399")
        Rs.Fields("DB001411").Value = RowG1.Item("DB001411")
        Rs.Fields("DB001412").Value = RowG1.Item("DB001412")
        Rs.Fields("DB001413").Value = RowG1.Item("DB001413")
        Rs.Fields("DB001414").Value = RowG1.Item("DB001414")
        Rs.Fields("DB001415").Value = RowG1.Item("DB001415")
        Rs.Fields("DB001416").Value = RowG1.Item("DB001416")
        Rs.Fields("DB001417").Value = RowG1.Item("DB001417")
        Rs.Fields("DB001418").Value = RowG1.Item("DB001418")
        Rs.Fields("DB001419").Value = RowG1.Item("DB001419")
        Rs.Fields("DB001420").Value = RowG1.Item("DB001420")
        Rs.Fields("DB001421").Value = RowG1.Item("DB001421")
        Rs.Fields("DB001422").Value = RowG1.Item("DB001422")
        Rs.Fields("DB001423").Value = RowG1.Item("DB001423")
        Rs.Fields("DB001424").Value = RowG1.Item("DB001424")
        Rs.Fields("DB001425").Value = RowG1.Item("DB001425")
        Rs.Fields("DB001426").Value = RowG1.Item("DB001426")
        Rs.Fields("DB001427").Value = RowG1.Item("DB001427")
        Rs.Fields("DB001431").Value = RowG1.Item("DB001431")
        Rs.Fields("DB001432").Value = RowG1.Item("DB001432")
        Rs.Fields("DB001433").Value = RowG1.Item("DB001433")
        Rs.Fields("DB001434").Value = RowG1.Item("DB001434")
        Rs.Fields("DB001435").Value = RowG1.Item("DB001435")
        Rs.Fields("DB001436").Value = RowG1.Item("DB001436")
        Rs.Fields("DB001437").Value = RowG1.Item("DB001437")
        Rs.Fields("DB001438").Value = RowG1.Item("DB001438")
        Rs.Fields("DB001439").Value = RowG1.Item("DB001439")
        Rs.Fields("DB001440").Value = RowG1.Item("DB001440")
        Rs.Fields("DB001441").Value = RowG1.Item("DB001441")
        Rs.Fields("DB001442").Value = RowG1.Item("DB001442")
        Rs.Fields("DB001443").Value = RowG1.Item("DB001443")
        Rs.Fields("DB001444").Value = RowG1.Item("DB001444")
        Rs.Fields("DB001451").Value = RowG1.Item("DB001451")
        Rs.Fields("DB001452").Value = RowG1.Item("DB001452")
        Rs.Fields("DB001453").Value = RowG1.Item("DB001453")
        Rs.Fields("DB001454").Value = RowG1.Item("DB001454")
        Rs.Fields("DB001455").Value = RowG1.Item("DB001455")
        Rs.Fields("DB001456").Value = RowG1.Item("DB001456")
        Rs.Fields("DB001457").Value = RowG1.Item("DB001457")
        Rs.Fields("DB001458").Value = RowG1.Item("DB001458")
        Rs.Fields("DB001459").Value = RowG1.Item("DB001459")
        Rs.Fields("DB001460").Value = RowG1.Item("DB001460")
        Rs.Fields("DB001461").Value = RowG1.Item("DB001461")
        Rs.Fields("DB001462").Value = RowG1.Item("DB001462")
        Rs.Fields("DB001465").Value = RowG1.Item("DB001465")
        Rs.Fields("DB001466").Value = RowG1.Item("DB001466")
        Rs.Fields("DB001467").Value = RowG1.Item("DB001467")
        Rs.Fields("DB001468").Value = RowG1.Item("DB001468")
        Rs.Fields("DB001469").Value = RowG1.Item("DB001469")
        Rs.Fields("DB001470").Value = RowG1.Item("DB001470")
        Rs.Fields("DB001471").Value = RowG1.Item("DB001471")
        Rs.Fields("DB001472").Value = RowG1.Item("DB001472")
        Rs.Fields("DB001473").Value = RowG1.Item("DB001473")
        Rs.Fields("DB001474").Value = RowG1.Item("DB001474")
        Rs.Fields("DB001475").Value = RowG1.Item("DB001475")
        Rs.Fields("DB001476").Value = RowG1.Item("DB001476")
        Rs.Fields("DB001477").Value = RowG1.Item("DB001477")
        Rs.Fields("DB001481").Value = RowG1.Item("DB001481")
        Rs.Fields("DB001482").Value = RowG1.Item("DB001482")
        Rs.Fields("DB001483").Value = RowG1.Item("DB001483")
        Rs.Fields("DB001484").Value = RowG1.Item("DB001484")
        Rs.Fields("DB001485").Value = RowG1.Item("DB001485")
        Rs.Fields("DB001486").Value = RowG1.Item("DB001486")
        Rs.Fields("DB001487").Value = RowG1.Item("DB001487")
        Rs.Fields("DB001488").Value = RowG1.Item("DB001488")
        ' Letter-suffixed names such as DB001A89 and DB001B89 sit between DB001488 and DB001490.
        ' They are copied like any other column.
        Rs.Fields("DB001A89").Value = RowG1.Item("DB001A89")
        Rs.Fields("DB001B89").Value = RowG1.Item("DB001B89")
        Rs.Fields("DB001490").Value = RowG1.Item("DB001490")
        Rs.Fields("DB001491").Value = RowG1.Item("DB001491")
        Rs.Fields("DB001492").Value = RowG1.Item("DB001492")
        Rs.Fields("DB001496").Value = RowG1.Item("DB001496")
        Rs.Fields("DB001497").Value = RowG1.Item("DB001497")
        Rs.Fields("DB001498").Value = RowG1.Item("DB001498")
        Rs.Fields("DB001499").Value = RowG1.Item("DB001499")
        Rs.Fields("DB001500").Value = RowG1.Item("DB001500")
        Rs.Fields("DB001501").Value = RowG1.Item("DB001501")

        ' One Update is issued per DataRow. If it fails and the handler resumes, execution
        ' continues with the progress step for this row.
        Rs.Update()
      End If
      pgbTempo.Value = pgbTempo.Value + 1
      Application.DoEvents()
    Next
    ' Rs is closed here even when no rows were added, because the open above runs unconditionally
    ' for G1.
    Rs.Close()

    ' G2 is rebuilt the same way as G1, from the table in dsG2.
    If lblID.Text <> "0" Then
      Base.Execute("DELETE * FROM G2 WHERE ID=" & lblID.Text & "")
    End If
    Dim RowG2 As DataRow
    pgbTempo.Maximum = dsG2.Tables("G2").Rows.Count()
    pgbTempo.Value = pgbTempo.Minimum
    Rs.Open("SELECT * FROM G2", Base, 1, 3)
    For A = 0 To dsG2.Tables("G2").Rows.Count() - 1
      RowG2 = dsG2.Tables("G2").Rows(A)
      If RowG2.RowState <> DataRowState.Deleted Then
        Rs.AddNew()
        Rs.Fields("ID").Value = CLng(lblID.Text)
        Rs.Fields("CodiceAZ").Value = CodAnaAzienda
        Rs.Fields("PROGRESSIVO").Value = RowG2.Item("PROGRESSIVO")
        Rs.Fields("CF").Value = RowG2.Item("CF")
        Rs.Fields("MODULO").Value = RowG2.Item("MODULO")
        ' The G2 columns start with the DB0015xx run. Jumps such as DB001522 to DB001531 belong to
        ' the column list itself, so a new column has to be inserted by its exact name.
        Rs.Fields("DB001511").Value = RowG2.Item("DB001511")
        Rs.Fields("DB001512").Value = RowG2.Item("DB001512")
        Rs.Fields("DB001513").Value = RowG2.Item("DB001513")
        Rs.Fields("DB001514").Value = RowG2.Item("DB001514")
        Rs.Fields("DB001515").Value = RowG2.Item("DB001515")
        Rs.Fields("DB001516").Value = RowG2.Item("DB001516")
        Rs.Fields("DB001517").Value = RowG2.Item("DB001517")
        Rs.Fields("DB001518").Value = RowG2.Item("DB001518")
        Rs.Fields("DB001519").Value = RowG2.Item("DB001519")
        Rs.Fields("DB001520").Value = RowG2.Item("DB001520")
        Rs.Fields("DB001521").Value = RowG2.Item("DB001521")
        Rs.Fields("DB001522").Value = RowG2.Item("DB001522")
        Rs.Fields("DB001531").Value = RowG2.Item("DB001531")
        Rs.Fields("DB001532").Value = RowG2.Item("DB001532")
        Rs.Fields("DB001533").Value = RowG2.Item("DB001533")
        Rs.Fields("DB001534").Value = RowG2.Item("DB001534")
        Rs.Fields("DB001535").Value = RowG2.Item("DB001535")
        Rs.Fields("DB001536").Value = RowG2.Item("DB001536")
        Rs.Fields("DB001537").Value = RowG2.Item("DB001537")
        Rs.Fields("DB001538").Value = RowG2.Item("DB001538")
        Rs.Fields("DB001539").Value = RowG2.Item("DB001539")
        Rs.Fields("DB001540").Value = RowG2.Item("DB001540")
        Rs.Fields("DB001541").Value = RowG2.Item("DB001541")
        Rs.Fields("DB001542").Value = RowG2.Item("DB001542")
        Rs.Fields("DB001543").Value = RowG2.Item("DB001543")
        Rs.Fields("DB001544").Value = RowG2.Item("DB001544")
        Rs.Fields("DB001545").Value = RowG2.Item("DB001545")
        Rs.Fields("DB001546").Value = RowG2.Item("DB001546")
        Rs.Fields("DB001547").Value = RowG2.Item("DB001547")
        Rs.Fields("DB001548").Value = RowG2.Item("DB001548")
        Rs.Fields("DB001549").Value = RowG2.Item("DB001549")
        Rs.Fields("DB001550").Value = RowG2.Item("DB001550")
        Rs.Fields("DB001551").Value = RowG2.Item("DB001551")
        Rs.Fields("DB001552").Value = RowG2.Item("DB001552")
        Rs.Fields("DB001553").Value = RowG2.Item("DB001553")
        Rs.Fields("DB001554").Value = RowG2.Item("DB001554")
        Rs.Fields("DB001561").Value = RowG2.Item("DB001561")
        Rs.Fields("DB001562").Value = RowG2.Item("DB001562")
        Rs.Fields("DB001563").Value = RowG2.Item("DB001563")
        Rs.Fields("DB001564").Value = RowG2.Item("DB001564")
        Rs.Fields("DB001565").Value = RowG2.Item("DB001565")
        Rs.Fields("DB001566").Value = RowG2.Item("DB001566")
        Rs.Fields("DB001571").Value = RowG2.Item("DB001571")
        Rs.Fields("DB001572").Value = RowG2.Item("DB001572")
        ' The DB6 columns come in groups sharing the suffixes 001, 004, 005, 006, A07, B07 and
        ' 008. The DB601 and DB610 groups have fewer, and each column is copied on its own line
        ' like the rest.
        Rs.Fields("DB601001").Value = RowG2.Item("DB601001")
        Rs.Fields("DB601004").Value = RowG2.Item("DB601004")
        Rs.Fields("DB601005").Value = RowG2.Item("DB601005")
        Rs.Fields("DB602001").Value = RowG2.Item("DB602001")
        Rs.Fields("DB602004").Value = RowG2.Item("DB602004")
        Rs.Fields("DB602005").Value = RowG2.Item("DB602005")
        Rs.Fields("DB602006").Value = RowG2.Item("DB602006")
        Rs.Fields("DB602A07").Value = RowG2.Item("DB602A07")
        Rs.Fields("DB602B07").Value = RowG2.Item("DB602B07")
        Rs.Fields("DB602008").Value = RowG2.Item("DB602008")
        Rs.Fields("DB603001").Value = RowG2.Item("DB603001")
        Rs.Fields("DB603004").Value = RowG2.Item("DB603004")
        Rs.Fields("DB603005").Value = RowG2.Item("DB603005")
        Rs.Fields("DB603006").Value = RowG2.Item("DB603006")
        Rs.Fields("DB603A07").Value = RowG2.Item("DB603A07")
        Rs.Fields("DB603B07").Value = RowG2.Item("DB603B07")
        Rs.Fields("DB603008").Value = RowG2.Item("DB603008")
        Rs.Fields("DB604001").Value = RowG2.Item("DB604001")
        Rs.Fields("DB604004").Value = RowG2.Item("DB604004")
        Rs.Fields("DB604005").Value = RowG2.Item("DB604005")
        Rs.Fields("DB604006").Value = RowG2.Item("DB604006")
        Rs.Fields("DB604A07").Value = RowG2.Item("DB604A07")
        Rs.Fields("DB604B07").Value = RowG2.Item("DB604B07")
        Rs.Fields("DB604008").Value = RowG2.Item("DB604008")
        Rs.Fields("DB605001").Value = RowG2.Item("DB605001")
        Rs.Fields("DB605004").Value = RowG2.Item("DB605004")
        Rs.Fields("DB605005").Value = RowG2.Item("DB605005")
        Rs.Fields("DB605006").Value = RowG2.Item("DB605006")
        Rs.Fields("DB605A07").Value = RowG2.Item("DB605A07")
        Rs.Fields("DB605B07").Value = RowG2.Item("DB605B07")
        Rs.Fields("DB605008").Value = RowG2.Item("DB605008")
        Rs.Fields("DB606001").Value = RowG2.Item("DB606001")
        Rs.Fields("DB606004").Value = RowG2.Item("DB606004")
        Rs.Fields("DB606005").Value = RowG2.Item("DB606005")
        Rs.Fields("DB606006").Value = RowG2.Item("DB606006")
        Rs.Fields("DB606A07").Value = RowG2.Item("DB606A07")
        Rs.Fields("DB606B07").Value = RowG2.Item("DB606B07")
        Rs.Fields("DB606008").Value = RowG2.Item("DB606008")
        Rs.Fields("DB607001").Value = RowG2.Item("DB607001")
        Rs.Fields("DB607004").Value = RowG2.Item("DB607004")
        Rs.Fields("DB607005").Value = RowG2.Item("DB607005")
        Rs.Fields("DB607006").Value = RowG2.Item("DB607006")
        Rs.Fields("DB607A07").Value = RowG2.Item("DB607A07")
        Rs.Fields("DB607B07").Value = RowG2.Item("DB607B07")
        Rs.Fields("DB607008").Value = RowG2.Item("DB607008")
        Rs.Fields("DB608001").Value = RowG2.Item("DB608001")
        Rs.Fields("DB608004").Value = RowG2.Item("DB608004")
        Rs.Fields("DB608005").Value = RowG2.Item("DB608005")
        Rs.Fields("DB608006").Value = RowG2.Item("DB608006")
        Rs.Fields("DB608A07").Value = RowG2.Item("DB608A07")
        Rs.Fields("DB608B07").Value = RowG2.Item("DB608B07")
        Rs.Fields("DB608008").Value = RowG2.Item("DB608008")
        Rs.Fields("DB609001").Value = RowG2.Item("DB609001")
        Rs.Fields("DB609004").Value = RowG2.Item("DB609004")
        Rs.Fields("DB609005").Value = RowG2.Item("DB609005")
        Rs.Fields("DB609006").Value = RowG2.Item("DB609006")
        Rs.Fields("DB609A07").Value = RowG2.Item("DB609A07")
        Rs.Fields("DB609B07").Value = RowG2.Item("DB609B07")
        Rs.Fields("DB609008").Value = RowG2.Item("DB609008")
        Rs.Fields("DB610001").Value = RowG2.Item("DB610001")
        ' DC columns follow, copied in the same name-for-name way.
        Rs.Fields("DC001001").Value = RowG2.Item("DC001001")
        Rs.Fields("DC001002").Value = RowG2.Item("DC001002")
        Rs.Fields("DC001003").Value = RowG2.Item("DC001003")
        Rs.Fields("DC001004").Value = RowG2.Item("DC001004")
        Rs.Fields("DC001005").Value = RowG2.Item("DC001005")
        Rs.Fields("DC001006").Value = RowG2.Item("DC001006")
        Rs.Fields("DC001007").Value = RowG2.Item("DC001007")
        Rs.Fields("DC001008").Value = RowG2.Item("DC001008")
        Rs.Fields("DC001009").Value = RowG2.Item("DC001009")
        Rs.Fields("DC001010").Value = RowG2.Item("DC001010")
        Rs.Fields("DC001011").Value = RowG2.Item("DC001011")
        Rs.Fields("DC001012").Value = RowG2.Item("DC001012")
        Rs.Fields("DC001013").Value = RowG2.Item("DC001013")
        Rs.Fields("DC001014").Value = RowG2.Item("DC001014")
        Rs.Fields("DC001015").Value = RowG2.Item("DC001015")
        Rs.Fields("DC001016").Value = RowG2.Item("DC001016")
        Rs.Fields("DC001017").Value = RowG2.Item("DC001017")
        Rs.Fields("DC001018").Value = RowG2.Item("DC001018")
        Rs.Fields("DC001A19").Value = RowG2.Item("DC001A19")
        Rs.Fields("DC001B19").Value = RowG2.Item("DC001B19")
        Rs.Fields("DC001020").Value = RowG2.Item("DC001020")
        Rs.Fields("DC001021").Value = RowG2.Item("DC001021")
        Rs.Fields("DC001022").Value = RowG2.Item("DC001022")
        Rs.Fields("DC001023").Value = RowG2.Item("DC001023")
        Rs.Fields("DC001024").Value = RowG2.Item("DC001024")
        Rs.Fields("DC001025").Value = RowG2.Item("DC001025")
        Rs.Fields("DC001026").Value = RowG2.Item("DC001026")
        Rs.Fields("DC001027").Value = RowG2.Item("DC001027")
        Rs.Fields("DC001028").Value = RowG2.Item("DC001028")
        Rs.Fields("DC001029").Value = RowG2.Item("DC001029")
        Rs.Fields("DC001030").Value = RowG2.Item("DC001030")
        Rs.Fields("DC001031").Value = RowG2.Item("DC001031")
        Rs.Fields("DC001032").Value = RowG2.Item("DC001032")
        Rs.Fields("DC001033").Value = RowG2.Item("DC001033")
        Rs.Fields("DC001034").Value = RowG2.Item("DC001034")
        Rs.Fields("DC001049").Value = RowG2.Item("DC001049")
        Rs.Fields("DC001050").Value = RowG2.Item("DC001050")
        Rs.Fields("DC001051").Value = RowG2.Item("DC001051")
        Rs.Fields("DC001052").Value = RowG2.Item("DC001052")
        Rs.Fields("DC001053").Value = RowG2.Item("DC001053")
        Rs.Fields("DC001054").Value = RowG2.Item("DC001054")
        Rs.Fields("DC001055").Value = RowG2.Item("DC001055")
        Rs.Fields("DC001056").Value = RowG2.Item("DC001056")
        Rs.Fields("DC001057").Value = RowG2.Item("DC001057")
        Rs.Fields("DC001058").Value = RowG2.Item("DC001058")
        Rs.Fields("DC001059").Value = RowG2.Item("DC001059")
        Rs.Fields("DC001071").Value = RowG2.Item("DC001071")
        Rs.Fields("DC001072").Value = RowG2.Item("DC001072")
        Rs.Fields("DC001073").Value = RowG2.Item("DC001073")
        Rs.Fields("DC001074").Value = RowG2.Item("DC001074")
        Rs.Fields("DC001075").Value = RowG2.Item("DC001075")
        Rs.Fields("DC001076").Value = RowG2.Item("DC001076")
        ' DF001801 to DF001853 are written to G2, and the DF sequence continues in G3 from
        ' DF001854. The same prefix therefore spans two tables, and a DF column belongs to
        ' whichever list names it.
        Rs.Fields("DF001801").Value = RowG2.Item("DF001801")
        Rs.Fields("DF001802").Value = RowG2.Item("DF001802")
        Rs.Fields("DF001803").Value = RowG2.Item("DF001803")
        Rs.Fields("DF001804").Value = RowG2.Item("DF001804")
        Rs.Fields("DF001805").Value = RowG2.Item("DF001805")
        Rs.Fields("DF001806").Value = RowG2.Item("DF001806")
        Rs.Fields("DF001807").Value = RowG2.Item("DF001807")
        Rs.Fields("DF001808").Value = RowG2.Item("DF001808")
        Rs.Fields("DF001809").Value = RowG2.Item("DF001809")
        Rs.Fields("DF001810").Value = RowG2.Item("DF001810")
        Rs.Fields("DF001811").Value = RowG2.Item("DF001811")
        Rs.Fields("DF001812").Value = RowG2.Item("DF001812")
        Rs.Fields("DF001813").Value = RowG2.Item("DF001813")
        Rs.Fields("DF001814").Value = RowG2.Item("DF001814")
        Rs.Fields("DF001815").Value = RowG2.Item("DF001815")
        Rs.Fields("DF001816").Value = RowG2.Item("DF001816")
        Rs.Fields("DF001817").Value = RowG2.Item("DF001817")
        Rs.Fields("DF001818").Value = RowG2.Item("DF001818")
        Rs.Fields("DF001819").Value = RowG2.Item("DF001819")
        Rs.Fields("DF001A20").Value = RowG2.Item("DF001A20")
        Rs.Fields("DF001B20").Value = RowG2.Item("DF001B20")
        Rs.Fields("DF001A21").Value = RowG2.Item("DF001A21")
        Rs.Fields("DF001B21").Value = RowG2.Item("DF001B21")
        Rs.Fields("DF001A22").Value = RowG2.Item("DF001A22")
        Rs.Fields("DF001B22").Value = RowG2.Item("DF001B22")
        Rs.Fields("DF001823").Value = RowG2.Item("DF001823")
        Rs.Fields("DF001824").Value = RowG2.Item("DF001824")
        Rs.Fields("DF001825").Value = RowG2.Item("DF001825")
        Rs.Fields("DF001826").Value = RowG2.Item("DF001826")
        Rs.Fields("DF001827").Value = RowG2.Item("DF001827")
        Rs.Fields("DF001828").Value = RowG2.Item("DF001828")
        Rs.Fields("DF001829").Value = RowG2.Item("DF001829")
        Rs.Fields("DF001830").Value = RowG2.Item("DF001830")
        Rs.Fields("DF001831").Value = RowG2.Item("DF001831")
        Rs.Fields("DF001832").Value = RowG2.Item("DF001832")
        Rs.Fields("DF001833").Value = RowG2.Item("DF001833")
        Rs.Fields("DF001834").Value = RowG2.Item("DF001834")
        Rs.Fields("DF001A35").Value = RowG2.Item("DF001A35")
        Rs.Fields("DF001B35").Value = RowG2.Item("DF001B35")
        Rs.Fields("DF001A36").Value = RowG2.Item("DF001A36")
        Rs.Fields("DF001B36").Value = RowG2.Item("DF001B36")
        Rs.Fields("DF001A37").Value = RowG2.Item("DF001A37")
        Rs.Fields("DF001B37").Value = RowG2.Item("DF001B37")
        Rs.Fields("DF001838").Value = RowG2.Item("DF001838")
        Rs.Fields("DF001839").Value = RowG2.Item("DF001839")
        Rs.Fields("DF001840").Value = RowG2.Item("DF001840")
        Rs.Fields("DF001841").Value = RowG2.Item("DF001841")
        Rs.Fields("DF001842").Value = RowG2.Item("DF001842")
        Rs.Fields("DF001843").Value = RowG2.Item("DF001843")
        Rs.Fields("DF001844").Value = RowG2.Item("DF001844")
        Rs.Fields("DF001845").Value = RowG2.Item("DF001845")
        Rs.Fields("DF001846").Value = RowG2.Item("DF001846")
        Rs.Fields("DF001847").Value = RowG2.Item("DF001847")
        Rs.Fields("DF001848").Value = RowG2.Item("DF001848")
        Rs.Fields("DF001849").Value = RowG2.Item("DF001849")
        Rs.Fields("DF001850").Value = RowG2.Item("DF001850")
        Rs.Fields("DF001851").Value = RowG2.Item("DF001851")
        Rs.Fields("DF001852").Value = RowG2.Item("DF001852")
        Rs.Fields("DF001853").Value = RowG2.Item("DF001853")

        ' As for G1, one Update is issued per row.
        Rs.Update()
      End If
      pgbTempo.Value = pgbTempo.Value + 1
      Application.DoEvents()
    Next
    Rs.Close()

    ' G3 repeats the pattern, from the table in dsG3.
    If lblID.Text <> "0" Then
      Base.Execute("DELETE * FROM G3 WHERE ID=" & lblID.Text & "")
    End If
    Dim RowG3 As DataRow
    pgbTempo.Maximum = dsG3.Tables("G3").Rows.Count()
    pgbTempo.Value = pgbTempo.Minimum
    Rs.Open("SELECT * FROM G3", Base, 1, 3)
    For A = 0 To dsG3.Tables("G3").Rows.Count() - 1
      RowG3 = dsG3.Tables("G3").Rows(A)
      If RowG3.RowState <> DataRowState.Deleted Then
        Rs.AddNew()
        Rs.Fields("ID").Value = CLng(lblID.Text)
        Rs.Fields("CodiceAZ").Value = CodAnaAzienda
        Rs.Fields("PROGRESSIVO").Value = RowG3.Item("PROGRESSIVO")
        Rs.Fields("CF").Value = RowG3.Item("CF")
        Rs.Fields("MODULO").Value = RowG3.Item("MODULO")
        ' G3 picks up the DF numbers where G2 stopped. DF001912 and DF001913 appear in neither
        ' list.
        Rs.Fields("DF001854").Value = RowG3.Item("DF001854")
        Rs.Fields("DF001855").Value = RowG3.Item("DF001855")
        Rs.Fields("DF001856").Value = RowG3.Item("DF001856")
        Rs.Fields("DF001A57").Value = RowG3.Item("DF001A57")
        Rs.Fields("DF001B57").Value = RowG3.Item("DF001B57")
        Rs.Fields("DF001A58").Value = RowG3.Item("DF001A58")
        Rs.Fields("DF001B58").Value = RowG3.Item("DF001B58")
        Rs.Fields("DF001A59").Value = RowG3.Item("DF001A59")
        Rs.Fields("DF001B59").Value = RowG3.Item("DF001B59")
        Rs.Fields("DF001860").Value = RowG3.Item("DF001860")
        Rs.Fields("DF001861").Value = RowG3.Item("DF001861")
        Rs.Fields("DF001862").Value = RowG3.Item("DF001862")
        Rs.Fields("DF001863").Value = RowG3.Item("DF001863")
        Rs.Fields("DF001864").Value = RowG3.Item("DF001864")
        Rs.Fields("DF001865").Value = RowG3.Item("DF001865")
        Rs.Fields("DF001866").Value = RowG3.Item("DF001866")
        Rs.Fields("DF001867").Value = RowG3.Item("DF001867")
        Rs.Fields("DF001868").Value = RowG3.Item("DF001868")
        Rs.Fields("DF001869").Value = RowG3.Item("DF001869")
        Rs.Fields("DF001870").Value = RowG3.Item("DF001870")
        Rs.Fields("DF001871").Value = RowG3.Item("DF001871")
        Rs.Fields("DF001872").Value = RowG3.Item("DF001872")
        Rs.Fields("DF001873").Value = RowG3.Item("DF001873")
        Rs.Fields("DF001874").Value = RowG3.Item("DF001874")
        Rs.Fields("DF001A75").Value = RowG3.Item("DF001A75")
        Rs.Fields("DF001B75").Value = RowG3.Item("DF001B75")
        Rs.Fields("DF001876").Value = RowG3.Item("DF001876")
        Rs.Fields("DF001877").Value = RowG3.Item("DF001877")
        Rs.Fields("DF001878").Value = RowG3.Item("DF001878")
        Rs.Fields("DF001879").Value = RowG3.Item("DF001879")
        Rs.Fields("DF001880").Value = RowG3.Item("DF001880")
        Rs.Fields("DF001881").Value = RowG3.Item("DF001881")
        Rs.Fields("DF001882").Value = RowG3.Item("DF001882")
        Rs.Fields("DF001A83").Value = RowG3.Item("DF001A83")
        Rs.Fields("DF001B83").Value = RowG3.Item("DF001B83")
        Rs.Fields("DF001884").Value = RowG3.Item("DF001884")
        Rs.Fields("DF001885").Value = RowG3.Item("DF001885")
        Rs.Fields("DF001886").Value = RowG3.Item("DF001886")
        Rs.Fields("DF001887").Value = RowG3.Item("DF001887")
        Rs.Fields("DF001888").Value = RowG3.Item("DF001888")
        Rs.Fields("DF001889").Value = RowG3.Item("DF001889")
        Rs.Fields("DF001890").Value = RowG3.Item("DF001890")
        Rs.Fields("DF001891").Value = RowG3.Item("DF001891")
        Rs.Fields("DF001892").Value = RowG3.Item("DF001892")
        Rs.Fields("DF001893").Value = RowG3.Item("DF001893")
        Rs.Fields("DF001894").Value = RowG3.Item("DF001894")
        Rs.Fields("DF001895").Value = RowG3.Item("DF001895")
        Rs.Fields("DF001A96").Value = RowG3.Item("DF001A96")
        Rs.Fields("DF001B96").Value = RowG3.Item("DF001B96")
        Rs.Fields("DF001A97").Value = RowG3.Item("DF001A97")
        Rs.Fields("DF001B97").Value = RowG3.Item("DF001B97")
        Rs.Fields("DF001898").Value = RowG3.Item("DF001898")
        Rs.Fields("DF001899").Value = RowG3.Item("DF001899")
        Rs.Fields("DF001900").Value = RowG3.Item("DF001900")
        Rs.Fields("DF001901").Value = RowG3.Item("DF001901")
        Rs.Fields("DF001902").Value = RowG3.Item("DF001902")
        Rs.Fields("DF001903").Value = RowG3.Item("DF001903")
        Rs.Fields("DF001904").Value = RowG3.Item("DF001904")
        Rs.Fields("DF001905").Value = RowG3.Item("DF001905")
        Rs.Fields("DF001906").Value = RowG3.Item("DF001906")
        Rs.Fields("DF001907").Value = RowG3.Item("DF001907")
        Rs.Fields("DF001908").Value = RowG3.Item("DF001908")
        Rs.Fields("DF001909").Value = RowG3.Item("DF001909")
        Rs.Fields("DF001910").Value = RowG3.Item("DF001910")
        Rs.Fields("DF001911").Value = RowG3.Item("DF001911")
        Rs.Fields("DF001914").Value = RowG3.Item("DF001914")
        Rs.Fields("DF001915").Value = RowG3.Item("DF001915")
        Rs.Fields("DF001916").Value = RowG3.Item("DF001916")
        ' DN columns follow and are the last coded run in G3.
        Rs.Fields("DN001001").Value = RowG3.Item("DN001001")
        Rs.Fields("DN001002").Value = RowG3.Item("DN001002")
        Rs.Fields("DN001003").Value = RowG3.Item("DN001003")
        Rs.Fields("DN001004").Value = RowG3.Item("DN001004")
        Rs.Fields("DN001005").Value = RowG3.Item("DN001005")
        Rs.Fields("DN001006").Value = RowG3.Item("DN001006")
        Rs.Fields("DN001007").Value = RowG3.Item("DN001007")
        Rs.Fields("DN001008").Value = RowG3.Item("DN001008")
        Rs.Fields("DN001009").Value = RowG3.Item("DN001009")
        Rs.Fields("DN001010").Value = RowG3.Item("DN001010")
        Rs.Fields("DN001011").Value = RowG3.Item("DN001011")
        Rs.Fields("DN001012").Value = RowG3.Item("DN001012")
        Rs.Fields("DN001013").Value = RowG3.Item("DN001013")
        Rs.Fields("DN001014").Value = RowG3.Item("DN001014")
        Rs.Fields("DN001015").Value = RowG3.Item("DN001015")
        Rs.Fields("DN001016").Value = RowG3.Item("DN001016")
        Rs.Fields("DN001017").Value = RowG3.Item("DN001017")
        Rs.Fields("DN001018").Value = RowG3.Item("DN001018")
        Rs.Fields("DN001019").Value = RowG3.Item("DN001019")
        Rs.Fields("DN001020").Value = RowG3.Item("DN001020")
        Rs.Fields("DN001021").Value = RowG3.Item("DN001021")
        Rs.Fields("DN001022").Value = RowG3.Item("DN001022")
        Rs.Fields("DN001023").Value = RowG3.Item("DN001023")
        Rs.Fields("DN001024").Value = RowG3.Item("DN001024")
        Rs.Fields("DN001025").Value = RowG3.Item("DN001025")
        Rs.Fields("DN001026").Value = RowG3.Item("DN001026")
        Rs.Fields("DN001027").Value = RowG3.Item("DN001027")
        Rs.Fields("DN001028").Value = RowG3.Item("DN001028")
        Rs.Fields("DN001029").Value = RowG3.Item("DN001029")
        Rs.Fields("DN001030").Value = RowG3.Item("DN001030")
        Rs.Fields("DN001031").Value = RowG3.Item("DN001031")
        Rs.Fields("DN001032").Value = RowG3.Item("DN001032")
        Rs.Fields("DN001033").Value = RowG3.Item("DN001033")
        Rs.Fields("DN001034").Value = RowG3.Item("DN001034")
        Rs.Fields("DN001035").Value = RowG3.Item("DN001035")
        Rs.Fields("DN001036").Value = RowG3.Item("DN001036")
        Rs.Fields("DN001037").Value = RowG3.Item("DN001037")
        Rs.Fields("DN001038").Value = RowG3.Item("DN001038")
        Rs.Fields("DN001039").Value = RowG3.Item("DN001039")
        Rs.Fields("DN001040").Value = RowG3.Item("DN001040")
        Rs.Fields("DN001041").Value = RowG3.Item("DN001041")
        Rs.Fields("DN001042").Value = RowG3.Item("DN001042")
        Rs.Fields("DN001043").Value = RowG3.Item("DN001043")

        ' Of the child tables, only G3 also copies ANNOTAZIONI, after its coded columns.
        Rs.Fields("ANNOTAZIONI").Value = RowG3.Item("ANNOTAZIONI")

        Rs.Update()
      End If
      pgbTempo.Value = pgbTempo.Value + 1
      Application.DoEvents()
    Next
    Rs.Close()

    ' H is the last child table rebuilt, from the table in dsH.
    If lblID.Text <> "0" Then
      Base.Execute("DELETE * FROM H WHERE ID=" & lblID.Text & "")
    End If
    Dim RowH As DataRow
    pgbTempo.Maximum = dsH.Tables("H").Rows.Count()
    pgbTempo.Value = pgbTempo.Minimum
    Rs.Open("SELECT * FROM H", Base, 1, 3)
    For A = 0 To dsH.Tables("H").Rows.Count() - 1
      RowH = dsH.Tables("H").Rows(A)
      If RowH.RowState <> DataRowState.Deleted Then
        Rs.AddNew()
        Rs.Fields("ID").Value = CLng(lblID.Text)
        Rs.Fields("CodiceAZ").Value = CodAnaAzienda
        Rs.Fields("PROGRESSIVO").Value = RowH.Item("PROGRESSIVO")
        Rs.Fields("CF").Value = RowH.Item("CF")
        Rs.Fields("MODULO").Value = RowH.Item("MODULO")
        ' H uses only AU-prefixed columns, and the run skips numbers: AU001021 is followed by
        ' AU001029, and AU001073 by AU001101.
        Rs.Fields("AU001001").Value = RowH.Item("AU001001")
        Rs.Fields("AU001002").Value = RowH.Item("AU001002")
        Rs.Fields("AU001003").Value = RowH.Item("AU001003")
        Rs.Fields("AU001004").Value = RowH.Item("AU001004")
        Rs.Fields("AU001005").Value = RowH.Item("AU001005")
        Rs.Fields("AU001006").Value = RowH.Item("AU001006")
        Rs.Fields("AU001007").Value = RowH.Item("AU001007")
        Rs.Fields("AU001008").Value = RowH.Item("AU001008")
        Rs.Fields("AU001009").Value = RowH.Item("AU001009")
        Rs.Fields("AU001010").Value = RowH.Item("AU001010")
        Rs.Fields("AU001011").Value = RowH.Item("AU001011")
        Rs.Fields("AU001012").Value = RowH.Item("AU001012")
        Rs.Fields("AU001013").Value = RowH.Item("AU001013")
        Rs.Fields("AU001014").Value = RowH.Item("AU001014")
        Rs.Fields("AU001015").Value = RowH.Item("AU001015")
        Rs.Fields("AU001016").Value = RowH.Item("AU001016")
        Rs.Fields("AU001017").Value = RowH.Item("AU001017")
        Rs.Fields("AU001018").Value = RowH.Item("AU001018")
        Rs.Fields("AU001019").Value = RowH.Item("AU001019")
        Rs.Fields("AU001020").Value = RowH.Item("AU001020")
        Rs.Fields("AU001021").Value = RowH.Item("AU001021")
        Rs.Fields("AU001029").Value = RowH.Item("AU001029")
        Rs.Fields("AU001030").Value = RowH.Item("AU001030")
        Rs.Fields("AU001031").Value = RowH.Item("AU001031")
        Rs.Fields("AU001032").Value = RowH.Item("AU001032")
        Rs.Fields("AU001033").Value = RowH.Item("AU001033")
        Rs.Fields("AU001034").Value = RowH.Item("AU001034")
        Rs.Fields("AU001035").Value = RowH.Item("AU001035")
        Rs.Fields("AU001036").Value = RowH.Item("AU001036")
        Rs.Fields("AU001037").Value = RowH.Item("AU001037")
        Rs.Fields("AU001038").Value = RowH.Item("AU001038")
        Rs.Fields("AU001039").Value = RowH.Item("AU001039")
        Rs.Fields("AU001041").Value = RowH.Item("AU001041")
        Rs.Fields("AU001042").Value = RowH.Item("AU001042")
        Rs.Fields("AU001052").Value = RowH.Item("AU001052")
        Rs.Fields("AU001053").Value = RowH.Item("AU001053")
        Rs.Fields("AU001054").Value = RowH.Item("AU001054")
        Rs.Fields("AU001055").Value = RowH.Item("AU001055")
        Rs.Fields("AU001056").Value = RowH.Item("AU001056")
        Rs.Fields("AU001057").Value = RowH.Item("AU001057")
        Rs.Fields("AU001058").Value = RowH.Item("AU001058")
        Rs.Fields("AU001059").Value = RowH.Item("AU001059")
        Rs.Fields("AU001060").Value = RowH.Item("AU001060")
        Rs.Fields("AU001061").Value = RowH.Item("AU001061")
        Rs.Fields("AU001062").Value = RowH.Item("AU001062")
        Rs.Fields("AU001071").Value = RowH.Item("AU001071")
        Rs.Fields("AU001072").Value = RowH.Item("AU001072")
        Rs.Fields("AU001073").Value = RowH.Item("AU001073")
        Rs.Fields("AU001101").Value = RowH.Item("AU001101")
        Rs.Fields("AU001102").Value = RowH.Item("AU001102")
        Rs.Fields("AU001103").Value = RowH.Item("AU001103")
        Rs.Fields("AU001104").Value = RowH.Item("AU001104")
        Rs.Fields("AU001105").Value = RowH.Item("AU001105")
        Rs.Fields("AU001106").Value = RowH.Item("AU001106")
        Rs.Fields("AU001107").Value = RowH.Item("AU001107")
        Rs.Fields("AU001108").Value = RowH.Item("AU001108")
        Rs.Fields("AU001131").Value = RowH.Item("AU001131")
        Rs.Fields("AU001132").Value = RowH.Item("AU001132")
        Rs.Fields("AU001133").Value = RowH.Item("AU001133")
        Rs.Fields("AU001134").Value = RowH.Item("AU001134")
        Rs.Fields("AU001135").Value = RowH.Item("AU001135")
        Rs.Fields("AU001136").Value = RowH.Item("AU001136")
        Rs.Fields("AU001137").Value = RowH.Item("AU001137")
        Rs.Fields("AU001138").Value = RowH.Item("AU001138")

        Rs.Update()
      End If
      pgbTempo.Value = pgbTempo.Value + 1
      Application.DoEvents()
    Next
    Rs.Close()

    ' These lines are reached on a clean run and also after any resumed error, because the handler
    ' either resumes or ends the program.
    stbPanelLeftTempo.Visible = False
    pgbTempo.Visible = False

    ' The cursor and the form are restored here. The final DoEvents lets the form repaint in its
    ' enabled state before the routine returns.
    Cursor.Current = System.Windows.Forms.Cursors.Default
    Me.Enabled = True
    Application.DoEvents()


    ' Exit Sub keeps the normal path out of the handler below.
    Exit Sub
' Errore restores the cursor and re-enables the form before asking GestioneERRORE how to proceed.
' It passes the error number, its description, the form title followed by " Salva" as context, and
' False.
Errore:
    Cursor.Current = System.Windows.Forms.Cursors.Default
    Me.Enabled = True
    ' Any answer other than "N" resumes at the statement after the one that failed, and the rest
    ' of the save then runs with the form already enabled and the default cursor. "N" falls
    ' through to End, which stops the whole program at once instead of returning to the caller.
    If GestioneERRORE(Err.Number, Err.Description, Me.Text & " Salva", False) <> "N" Then
      Resume Next
    End If
    End

  End Sub


End Class
