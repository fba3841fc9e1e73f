Imports System.Data.OleDb
Imports ADODB
''' <summary>
''' Lets the user pick certifications of the current company and duplicate them into frmModello. On
''' load, the frontespizio records with TIPOINVIO "0" are read through ADO from the shared
''' connection Base, and the D rows of each one are appended into a single DataSet table bound to
''' the rptcD grid. Typing in txtFiltro rebuilds a contains filter that spans every grid column.
''' Clicking OK walks the grid row by row and, for each ticked row, copies the D record and then its
''' H, G1, G2 and G3 records into frmModello. The section values are handed over through shared
''' variables that frmModello's CreaRecord methods read, so the order of assignments and calls
''' matters throughout.
''' </summary>
Public Class frmRicercaCU
    
    ''' <summary>
    ''' Fills the grid with the D records of every frontespizio the current company has with
    ''' TIPOINVIO "0". The cursor is busy and the form is disabled until the loop ends.
    ''' </summary>
    Private Sub frmRicercaCU_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The adapter is used only for its Fill overload that reads an ADO Recordset into a
        ' DataSet table. It has no command of its own and runs no SQL; every query in this method
        ' goes through the ADO recordsets and the Base connection.
        Dim Dacd As New OleDbDataAdapter
        ' Dscds is local to this method, but the grid keeps hold of it through SetDataBinding, so
        ' the rows stay visible after Load returns. cmdOk_Click reads the loaded rows back through
        ' the grid cells, not through this DataSet.
        Dim Dscds As New DataSet
        Dim rsD1 As New Recordset
        ' rsFrontespizio drives the outer loop, and only its ID column is read, to pick the D rows
        ' that belong to each frontespizio of the company.
        Dim rsFrontespizio As New Recordset
        ' The wait cursor is put back to Default near the end of this method, after the last
        ' frontespizio has been appended to the grid.
        System.Windows.Forms.Cursor.Current = Cursors.WaitCursor
        ' The form stays disabled while the grid loads, so the user cannot act on a partial list.
        Me.Enabled = False
        
        ' Quotes in CodAnaAzienda are doubled so the code stays inside the SQL string literal. For
        ' example, a code of D'AN becomes 'D''AN'. Mode 1, 1 opens a keyset, read-only recordset.
        rsFrontespizio.Open("SELECT * FROM [AB_FRONTESPIZIO] WHERE CodiceAz='" & Replace(CodAnaAzienda, "'", "''") & "' AND TIPOINVIO='0'", Base, 1, 1)
        ' The loop ends when MoveNext steps past the last frontespizio. With no matching
        ' frontespizio the body never runs, so this method never binds the grid and no row is
        ' selected.
        While rsFrontespizio.EOF = False
            ' ID is concatenated without quotes, so it must be numeric. rsD1 is opened again on
            ' every pass, once per frontespizio.
            rsD1.Open("SELECT * FROM D WHERE ID=" & rsFrontespizio.Fields("ID").Value & "", Base, 1, 1)
            ' Each Fill appends to the same table "D" in Dscds. With three frontespizio records,
            ' the grid ends up holding the D rows of all three.
            Dacd.Fill(Dscds, rsD1, "D")
            ' The binding is refreshed on every pass, so after the last pass it covers all
            ' appended rows. The member name must match the table name given to Fill.
            Me.rptcD.SetDataBinding(Dscds, "D")
            ' The row is only set when rows exist, so an empty result leaves the grid with nothing
            ' selected.
            If Me.rptcD.RowCount > 0 Then
                ' Row 0 makes the first D row the current one, so the grid opens with a row in
                ' focus once at least one pass has added data.
                Me.rptcD.Row = 0
            End If
            ' MoveNext is the only step that advances the outer loop. Without it, EOF would stay
            ' False and the same frontespizio would be read and appended over and over.
            rsFrontespizio.MoveNext()
        End While
        ' Closing the frontespizio recordset releases it before the form becomes usable again. Its
        ' rows are not needed afterwards, because the grid holds everything it shows in Dscds.
        rsFrontespizio.Close()

        ' Restoring the cursor and re-enabling the form are the last steps, so the grid becomes
        ' interactive only after every frontespizio has been appended.
        System.Windows.Forms.Cursor.Current = Cursors.Default
        Me.Enabled = True
    End Sub

    ''' <summary>
    ''' The filter is rebuilt on every keystroke and reflects only the current text.
    ''' </summary>
    Private Sub txtFiltro_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFiltro.TextChanged
        ' Clearing the box also comes through here, and the filter is then rebuilt with an empty
        ' text for each column. AttivaFiltro reads txtFiltro.Text itself rather than taking the
        ' text as an argument.
        AttivaFiltro()
    End Sub
    ''' <summary>
    ''' Builds a single filter that keeps a row when any column of the root table contains the typed
    ''' text. For example, "ROSS" keeps every row where any column holds that text.
    ''' </summary>
    Sub AttivaFiltro()
        ' Any error raised while building or assigning the filter jumps to ERR_UsaFiltro. The
        ' label sits after Exit Sub, so a normal run never reaches it.
        On Error GoTo ERR_UsaFiltro

        ' This first instance is only a placeholder, because B1 is given a fresh condition for
        ' each column inside the loop before it is used.
        Dim B1          As New Janus.Windows.GridEX.GridEXFilterCondition
        ' BTOT is the root condition. It collects one child condition per column and is assigned
        ' to the grid as a whole at the end.
        Dim BTOT        As New Janus.Windows.GridEX.GridEXFilterCondition
        Dim I           As Short
        ' Primo stays True only until the first child has been added. It decides whether the next
        ' child needs an operator to join it to the ones before.
        Dim Primo       As Boolean

        ' Primo is reset on each call, so each rebuild starts a new chain instead of extending the
        ' previous filter.
        Primo = True
        ' Every column takes part, whatever its type. The first condition is added without an
        ' operator because there is nothing before it to combine with.
        For I = 0 To Me.rptcD.RootTable.Columns.Count - 1

            ' Contains tests the column value against the whole text as typed. With columns A, B
            ' and C and the text ROSS, the finished chain reads A contains ROSS, Or B contains
            ' ROSS, Or C contains ROSS.
            B1 = New Janus.Windows.GridEX.GridEXFilterCondition(Me.rptcD.RootTable.Columns(I), Janus.Windows.GridEX.ConditionOperator.Contains, Me.txtFiltro.Text)
            If Primo = True Then
                ' The first child goes in alone, and every later one is linked to it.
                BTOT.AddCondition(B1)
                Primo = False
            Else
                ' Later children are joined with Or, so a match in a single column is enough to
                ' keep a row. And would require the text in every column at once.
                BTOT.AddCondition(Janus.Windows.GridEX.LogicalOperator.Or, B1)
            End If
        Next I
        ' Assigning a new condition replaces the previous one instead of adding to it.
        Me.rptcD.RootTable.FilterCondition = BTOT

        ' Exit Sub keeps the normal path from running into the error handler below.
        Exit Sub

ERR_UsaFiltro:
        System.Windows.Forms.Cursor.Current = Cursors.Default
        Me.Enabled = True
        ' Cursor and form are restored before the error prompt so the user can answer it. Any
        ' answer but "N" resumes after the failing statement; on "N" the previous filter stays in
        ' place.
        If GestioneERRORE(Err.Number, Err.Description, Me.Text & " - AttivaFiltro", False) <> "N" Then Resume Next

    End Sub

    ''' <summary>
    ''' Copies each ticked certification into frmModello: first a new D row, then its H, G1, G2 and
    ''' G3 records, all under a new progressive. The form closes when the copy is done.
    ''' </summary>
    Private Sub cmdOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOk.Click
        ' The handler covers the whole copy. Because any answer but "N" resumes with Resume Next,
        ' a failing statement is skipped and the loops carry on with the same data. If one field
        ' assignment fails, for example, the next one still runs, and the variable that failed
        ' keeps its earlier value.
        On Error GoTo Err_cmd
        ' l is the grid row index. It runs from 0 to RecordCount - 1, one pass per grid record,
        ' whether or not that row is ticked.
        Dim l As Integer
        ' ID and Progressivo hold the key of the source certification. Both branches of each null
        ' check below assign them, so a ticked row never reuses the key of an earlier row.
        Dim ID As Long
        Dim Progressivo As Long
        ' The section recordsets are declared here but created with New right before each Open, so
        ' no recordset object is carried from one ticked row to the next.
        Dim rh As Recordset
        Dim rg1 As Recordset

        ' row holds the new D row of frmModello.dsD while its fields are being filled.
        Dim row As DataRow
        ' Prg is the progressive given to the copy. It is kept apart from Progressivo, which stays
        ' the source key used in every WHERE clause below.
        Dim Prg As Long
        Dim rg2 As Recordset
        Dim rg3 As Recordset
        Dim rs As Recordset

        ' These starting zeros are overwritten before any query runs, because each ticked row sets
        ' ID and Progressivo in both branches of its null checks.
        Progressivo = 0
        ID = 0
        ' The wait cursor stays on for the whole loop. Both exits restore it: the success path
        ' before Close and the handler before its prompt.
        System.Windows.Forms.Cursor.Current = Cursors.WaitCursor
        ' The form stays disabled during the copy to block further clicks. Both the normal exit
        ' and the error handler re-enable it.
        Me.Enabled = False

        'sceglie il modello da duplicare
        For l = 0 To Me.rptcD.RecordCount - 1

            ' Setting Row moves the grid's current row, and the next line then reads it back
            ' through SelectedItems(0). The loop depends on that pairing to visit each row in
            ' turn.
            Me.rptcD.Row = l
            ' A position without a data row yields Nothing and is skipped.
            Dim rowGrid As Janus.Windows.GridEX.GridEXRow = Me.rptcD.SelectedItems(0).GetRow()
            ' Continue For moves on to the next index without touching ID, Progressivo or any
            ' recordset.
            If rowGrid Is Nothing Then Continue For
            'se è stata selezionata
            If rowGrid.Cells(0).Value Then
                ' A null ID or PROGRESSIVO becomes 0, and the query below then looks for D with
                ' that key.
                If Not IsDBNull(rowGrid.Cells(1).Value) Then
                    ' Cell 0 holds the tick, cell 1 the ID and cell 2 the PROGRESSIVO, so these
                    ' reads depend on the column order of the grid layout. A cell holding 42, for
                    ' example, is converted on assignment and gives an ID of 42.
                    ID = rowGrid.Cells(1).Value
                Else
                    ID = 0
                End If
                If Not IsDBNull(rowGrid.Cells(2).Value) Then
                    Progressivo = rowGrid.Cells(2).Value
                Else
                    Progressivo = 0
                End If

                'Crea copia dei dati
                rs = New Recordset
                ' ID and Progressivo are numeric, so they go into the SQL without quotes. The pair
                ' identifies one certification in D and in each section table H, G1, G2 and G3.
                ' Mode 1, 1 opens a keyset, read-only recordset. If no D row matches, nothing is
                ' copied for that tick.
                rs.Open("SELECT * FROM D WHERE ID=" & ID & " AND PROGRESSIVO=" & Progressivo & "", Base, 1, 1)
                ' Only the current record of rs is read below. Even if the key matched more than
                ' one D row, a single D copy would be made, while the H and G queries run once for
                ' the whole key.
                If Not rs.EOF Then
                    ' The copy gets a new progressive from frmModello, and every record created
                    ' below for H and the G sections is attached to this Prg rather than to the
                    ' source Progressivo.
                    Prg = frmModello.ProgressivoLibero()
                    ' NewRow builds a row with the schema of the D table in dsD. Columns that are
                    ' not assigned below, such as ID, keep whatever values the new row starts
                    ' with.
                    row = frmModello.dsD.Tables("D").NewRow
                    ' The row is added to the table before its fields are filled. The
                    ' BeginEdit/EndEdit pair groups the assignments into one edit of the row that
                    ' is already in the table.
                    frmModello.dsD.Tables("D").Rows.Add(row)
                    row.BeginEdit()

                    ' PROGRESSIVO takes Prg, not the source value, so the copy is keyed by the
                    ' progressive that frmModello handed out. The H and G records created later
                    ' use the same Prg.
                    row("PROGRESSIVO") = Prg
                    ' From here on, each field is copied by name from the source D row, Null
                    ' values included, which arrive as DBNull. A column name missing from either
                    ' the recordset or the DataRow raises an error that goes to Err_cmd and is
                    ' then skipped by Resume Next.
                    row("CF") = rs.Fields("CF").Value
                    row("COGNOME") = rs.Fields("COGNOME").Value
                    row("NOME") = rs.Fields("NOME").Value
                    row("SESSO") = rs.Fields("SESSO").Value
                    ' DATANASCITA is copied as the stored value, with no conversion, so the column
                    ' type in dsD has to accept what the recordset returns.
                    row("DATANASCITA") = rs.Fields("DATANASCITA").Value
                    row("COMUNENASCITA") = rs.Fields("COMUNENASCITA").Value
                    row("PRNASCITA") = rs.Fields("PRNASCITA").Value
                    row("CATECORIEPARTICOLARI") = rs.Fields("CATECORIEPARTICOLARI").Value
                    row("EVENTIECCEZ") = rs.Fields("EVENTIECCEZ").Value
                    row("CASIDIESCLUSIONE") = rs.Fields("CASIDIESCLUSIONE").Value
                    ' The 2015 and 2016 municipality fields are copied as pairs of name, province
                    ' and code. All of them come from the same source row, so the three values of
                    ' each year stay consistent with one another.
                    row("COMUNE2015") = rs.Fields("COMUNE2015").Value
                    row("PR2015") = rs.Fields("PR2015").Value
                    row("CODICECOMUNE2015") = rs.Fields("CODICECOMUNE2015").Value
                    row("COMUNE2016") = rs.Fields("COMUNE2016").Value
                    row("PR2016") = rs.Fields("PR2016").Value
                    row("CODICECOMUNE2016") = rs.Fields("CODICECOMUNE2016").Value
                    row("RCF") = rs.Fields("RCF").Value
                    row("ECF") = rs.Fields("ECF").Value
                    row("ELOCALITA") = rs.Fields("ELOCALITA").Value
                    row("EINDIRIZZO") = rs.Fields("EINDIRIZZO").Value
                    row("ECODICESTATO") = rs.Fields("ECODICESTATO").Value
                    row("ENORESSHUMAKER") = rs.Fields("ENORESSHUMAKER").Value
                    ' QUADROG and QUADROH are copied from the source as they are. They do not
                    ' depend on how many H or G records the loops below actually create.
                    row("QUADROG") = rs.Fields("QUADROG").Value
                    row("QUADROH") = rs.Fields("QUADROH").Value
                    ' This field is set on every copy rather than taken from the source.
                    row("DatoAnomalo") = True
                    row("ORDINEINTERNO") = rs.Fields("ORDINEINTERNO").Value
                    ' NMODULIG and NMODULIH are copied as stored in the source, while the loops
                    ' below create one section record for each source row they find. The module
                    ' counts in the copy therefore come from the source D row, not from the
                    ' records actually created.
                    row("NMODULIG") = rs.Fields("NMODULIG").Value
                    row("NMODULIH") = rs.Fields("NMODULIH").Value
                    ' The copy is marked with TIPOINVIO "1", while the list this dialog loads
                    ' comes from frontespizio records with TIPOINVIO "0".
                    row("TIPOINVIO") = "1"
                    row("PROTOCOLLO_SOST_ANN") = rs.Fields("PROTOCOLLO_SOST_ANN").Value
                    ' PROTOCOLLO and PROTOCOLLO_SOST_ANN are carried over unchanged from the
                    ' source row.
                    row("PROTOCOLLO") = rs.Fields("PROTOCOLLO").Value
                    ' EndEdit closes the edit begun above. Even when an assignment in between
                    ' failed, Resume Next still reaches this line, so the edit is always closed.
                    row.EndEdit()

                    'Ricerco H
                    rh = New Recordset
                    ' H rows are matched on the same source ID and Progressivo as the D row, so
                    ' every H module of the certification is picked up.
                    rh.Open("SELECT * FROM H WHERE ID=" & ID & " AND PROGRESSIVO=" & Progressivo & "", Base, 1, 1)
                    ' Each pass handles one H module. With two H rows for the source, CreaRecordH
                    ' runs twice under the same Prg, once for each MODULO.
                    While Not rh.EOF

                        ' Every source row refills the shared AU variables before CreaRecordH
                        ' runs. Nothing in this method clears them between rows, so a field left
                        ' out of this list keeps the value from the previous row or the previous
                        ' certification.
                        Dato(1) = rh.Fields("CF").Value
                        ' Each AU value is read from the recordset by column name. If a name is
                        ' not a column of H, the read raises an error, and Resume Next leaves that
                        ' variable at its previous value.
                        AU001001 = rh.Fields("AU001001").Value
                        AU001002 = rh.Fields("AU001002").Value
                        AU001003 = rh.Fields("AU001003").Value
                        AU001004 = rh.Fields("AU001004").Value
                        AU001005 = rh.Fields("AU001005").Value
                        AU001006 = rh.Fields("AU001006").Value
                        AU001007 = rh.Fields("AU001007").Value
                        AU001008 = rh.Fields("AU001008").Value
                        AU001009 = rh.Fields("AU001009").Value
                        AU001010 = rh.Fields("AU001010").Value
                        AU001011 = rh.Fields("AU001011").Value
                        AU001012 = rh.Fields("AU001012").Value
                        AU001013 = rh.Fields("AU001013").Value
                        AU001014 = rh.Fields("AU001014").Value
                        AU001015 = rh.Fields("AU001015").Value
                        AU001016 = rh.Fields("AU001016").Value
                        AU001017 = rh.Fields("AU001017").Value
                        AU001018 = rh.Fields("AU001018").Value
                        AU001019 = rh.Fields("AU001019").Value
                        AU001020 = rh.Fields("AU001020").Value
                        AU001021 = rh.Fields("AU001021").Value
                        ' The list jumps from AU001021 to AU001029, so AU001022 to AU001028 are
                        ' not read from H for the copy.
                        AU001029 = rh.Fields("AU001029").Value
                        AU001030 = rh.Fields("AU001030").Value
                        AU001031 = rh.Fields("AU001031").Value
                        AU001032 = rh.Fields("AU001032").Value
                        AU001033 = rh.Fields("AU001033").Value
                        AU001034 = rh.Fields("AU001034").Value
                        AU001035 = rh.Fields("AU001035").Value
                        AU001036 = rh.Fields("AU001036").Value
                        AU001037 = rh.Fields("AU001037").Value
                        AU001038 = rh.Fields("AU001038").Value
                        AU001039 = rh.Fields("AU001039").Value
                        ' AU001040 is skipped between AU001039 and AU001041, and the list then
                        ' jumps from AU001042 to AU001052. Other gaps follow the same way up to
                        ' AU001138, the last value read before the call.
                        AU001041 = rh.Fields("AU001041").Value
                        AU001042 = rh.Fields("AU001042").Value
                        AU001052 = rh.Fields("AU001052").Value
                        AU001053 = rh.Fields("AU001053").Value
                        AU001054 = rh.Fields("AU001054").Value
                        AU001055 = rh.Fields("AU001055").Value
                        AU001056 = rh.Fields("AU001056").Value
                        AU001057 = rh.Fields("AU001057").Value
                        AU001058 = rh.Fields("AU001058").Value
                        AU001059 = rh.Fields("AU001059").Value
                        AU001060 = rh.Fields("AU001060").Value
                        AU001061 = rh.Fields("AU001061").Value
                        AU001062 = rh.Fields("AU001062").Value
                        AU001071 = rh.Fields("AU001071").Value
                        AU001072 = rh.Fields("AU001072").Value
                        AU001073 = rh.Fields("AU001073").Value
                        AU001101 = rh.Fields("AU001101").Value
                        AU001102 = rh.Fields("AU001102").Value
                        AU001103 = rh.Fields("AU001103").Value
                        AU001104 = rh.Fields("AU001104").Value
                        AU001105 = rh.Fields("AU001105").Value
                        AU001106 = rh.Fields("AU001106").Value
                        AU001107 = rh.Fields("AU001107").Value
                        AU001108 = rh.Fields("AU001108").Value
                        AU001131 = rh.Fields("AU001131").Value
                        AU001132 = rh.Fields("AU001132").Value
                        AU001133 = rh.Fields("AU001133").Value
                        AU001134 = rh.Fields("AU001134").Value
                        AU001135 = rh.Fields("AU001135").Value
                        AU001136 = rh.Fields("AU001136").Value
                        AU001137 = rh.Fields("AU001137").Value
                        AU001138 = rh.Fields("AU001138").Value

                        ' Only Prg and MODULO are passed explicitly; the other values reach
                        ' CreaRecordH through the variables set above, so this call must stay
                        ' after all of them. Each copied H row keeps its source MODULO and is
                        ' attached to the new progressive Prg.
                        frmModello.CreaRecordH(Prg, rh.Fields("MODULO").Value)
                        ' MoveNext comes after CreaRecordH, so the MODULO passed in is read from
                        ' the same row whose values were just assigned.
                        rh.MoveNext()
                    End While
                    ' Each section recordset is closed after its loop and opened fresh for the
                    ' next ticked row.
                    rh.Close()

                    ' rg1 is created new for each ticked certification, so it is never opened on
                    ' top of a recordset left open by an earlier pass.
                    rg1 = New Recordset
                    ' The G1 query uses the source key rather than Prg, because Prg exists only in
                    ' the data of frmModello and not in the source tables.
                    rg1.Open("SELECT * FROM G1 WHERE ID=" & ID & " AND PROGRESSIVO=" & Progressivo & "", Base, 1, 1)
                    ' G1 rows follow the same pattern as H: set Dato(1) and the DB variables, then
                    ' create the record under Prg with the source MODULO. Zero matching rows
                    ' creates no G1 record for the copy.
                    While Not rg1.EOF

                        ' Dato(1) is the only element of Dato set in this method. Each row of each
                        ' section overwrites it, so after a certification has been copied it holds
                        ' the CF of the last section row that was read.
                        Dato(1) = rg1.Fields("CF").Value
                        ' G1 fills the DB variables from DB001001 up to DB001501, in runs with
                        ' gaps such as the jump from DB001011 to DB001021.
                        DB001001 = rg1.Fields("DB001001").Value
                        DB001002 = rg1.Fields("DB001002").Value
                        DB001003 = rg1.Fields("DB001003").Value
                        DB001004 = rg1.Fields("DB001004").Value
                        DB001005 = rg1.Fields("DB001005").Value
                        DB001006 = rg1.Fields("DB001006").Value
                        DB001007 = rg1.Fields("DB001007").Value
                        DB001008 = rg1.Fields("DB001008").Value
                        DB001009 = rg1.Fields("DB001009").Value
                        DB001010 = rg1.Fields("DB001010").Value
                        DB001011 = rg1.Fields("DB001011").Value
                        DB001021 = rg1.Fields("DB001021").Value
                        DB001022 = rg1.Fields("DB001022").Value
                        DB001023 = rg1.Fields("DB001023").Value
                        DB001024 = rg1.Fields("DB001024").Value
                        DB001025 = rg1.Fields("DB001025").Value
                        DB001026 = rg1.Fields("DB001026").Value
                        DB001027 = rg1.Fields("DB001027").Value
                        DB001028 = rg1.Fields("DB001028").Value
                        DB001029 = rg1.Fields("DB001029").Value
                        DB001030 = rg1.Fields("DB001030").Value
                        DB001031 = rg1.Fields("DB001031").Value
                        DB001032 = rg1.Fields("DB001032").Value
                        DB001033 = rg1.Fields("DB001033").Value
                        DB001034 = rg1.Fields("DB001034").Value
                        DB001035 = rg1.Fields("DB001035").Value
                        DB001036 = rg1.Fields("DB001036").Value
                        DB001051 = rg1.Fields("DB001051").Value
                        DB001052 = rg1.Fields("DB001052").Value
                        DB001061 = rg1.Fields("DB001061").Value
                        DB001062 = rg1.Fields("DB001062").Value
                        DB001063 = rg1.Fields("DB001063").Value
                        DB001064 = rg1.Fields("DB001064").Value
                        DB001071 = rg1.Fields("DB001071").Value
                        DB001072 = rg1.Fields("DB001072").Value
                        DB001073 = rg1.Fields("DB001073").Value
                        DB001074 = rg1.Fields("DB001074").Value
                        DB001075 = rg1.Fields("DB001075").Value
                        DB001081 = rg1.Fields("DB001081").Value
                        DB001082 = rg1.Fields("DB001082").Value
                        DB001083 = rg1.Fields("DB001083").Value
                        DB001084 = rg1.Fields("DB001084").Value
                        DB001085 = rg1.Fields("DB001085").Value
                        DB001091 = rg1.Fields("DB001091").Value
                        DB001092 = rg1.Fields("DB001092").Value
                        DB001093 = rg1.Fields("DB001093").Value
                        DB001094 = rg1.Fields("DB001094").Value
                        DB001101 = rg1.Fields("DB001101").Value
                        DB001102 = rg1.Fields("DB001102").Value
                        DB001106 = rg1.Fields("DB001106").Value
                        DB001107 = rg1.Fields("DB001107").Value
                        DB001111 = rg1.Fields("DB001111").Value
                        DB001112 = rg1.Fields("DB001112").Value
                        DB001121 = rg1.Fields("DB001121").Value
                        DB001122 = rg1.Fields("DB001122").Value
                        DB001123 = rg1.Fields("DB001123").Value
                        DB001124 = rg1.Fields("DB001124").Value
                        DB001125 = rg1.Fields("DB001125").Value
                        DB001126 = rg1.Fields("DB001126").Value
                        DB001127 = rg1.Fields("DB001127").Value
                        DB001128 = rg1.Fields("DB001128").Value
                        DB001131 = rg1.Fields("DB001131").Value
                        DB001132 = rg1.Fields("DB001132").Value
                        DB001133 = rg1.Fields("DB001133").Value
                        DB001141 = rg1.Fields("DB001141").Value
                        DB001142 = rg1.Fields("DB001142").Value
                        DB001143 = rg1.Fields("DB001143").Value
                        DB001151 = rg1.Fields("DB001151").Value
                        DB001152 = rg1.Fields("DB001152").Value
                        DB001153 = rg1.Fields("DB001153").Value
                        DB001161 = rg1.Fields("DB001161").Value
                        DB001162 = rg1.Fields("DB001162").Value
                        DB001163 = rg1.Fields("DB001163").Value
                        DB001164 = rg1.Fields("DB001164").Value
                        DB001165 = rg1.Fields("DB001165").Value
                        DB001166 = rg1.Fields("DB001166").Value
                        DB001167 = rg1.Fields("DB001167").Value
                        DB001261 = rg1.Fields("DB001261").Value
                        DB001262 = rg1.Fields("DB001262").Value
                        DB001263 = rg1.Fields("DB001263").Value
                        DB001264 = rg1.Fields("DB001264").Value
                        DB001271 = rg1.Fields("DB001271").Value
                        DB001272 = rg1.Fields("DB001272").Value
                        DB001273 = rg1.Fields("DB001273").Value
                        DB001274 = rg1.Fields("DB001274").Value
                        DB001275 = rg1.Fields("DB001275").Value
                        DB001281 = rg1.Fields("DB001281").Value
                        DB001282 = rg1.Fields("DB001282").Value
                        DB001283 = rg1.Fields("DB001283").Value
                        DB001284 = rg1.Fields("DB001284").Value
                        DB001285 = rg1.Fields("DB001285").Value
                        DB001291 = rg1.Fields("DB001291").Value
                        DB001292 = rg1.Fields("DB001292").Value
                        DB001293 = rg1.Fields("DB001293").Value
                        DB001294 = rg1.Fields("DB001294").Value
                        DB001301 = rg1.Fields("DB001301").Value
                        DB001302 = rg1.Fields("DB001302").Value
                        DB001306 = rg1.Fields("DB001306").Value
                        DB001307 = rg1.Fields("DB001307").Value
                        DB001311 = rg1.Fields("DB001311").Value
                        DB001312 = rg1.Fields("DB001312").Value
                        DB001321 = rg1.Fields("DB001321").Value
                        DB001322 = rg1.Fields("DB001322").Value
                        DB001323 = rg1.Fields("DB001323").Value
                        DB001324 = rg1.Fields("DB001324").Value
                        DB001325 = rg1.Fields("DB001325").Value
                        DB001326 = rg1.Fields("DB001326").Value
                        DB001327 = rg1.Fields("DB001327").Value
                        DB001328 = rg1.Fields("DB001328").Value
                        DB001331 = rg1.Fields("DB001331").Value
                        DB001332 = rg1.Fields("DB001332").Value
                        DB001333 = rg1.Fields("DB001333").Value
                        DB001341 = rg1.Fields("DB001341").Value
                        DB001342 = rg1.Fields("DB001342").Value
                        DB001343 = rg1.Fields("DB001343").Value
                        DB001344 = rg1.Fields("DB001344").Value
                        DB001345 = rg1.Fields("DB001345").Value
                        DB001346 = rg1.Fields("DB001346").Value
                        DB001347 = rg1.Fields("DB001347").Value
                        DB001348 = rg1.Fields("DB001348").Value
                        DB001349 = rg1.Fields("DB001349").Value
                        DB001350 = rg1.Fields("DB001350").Value
                        DB001351 = rg1.Fields("DB001351").Value
                        DB001352 = rg1.Fields("DB001352").Value
                        DB001361 = rg1.Fields("DB001361").Value
                        DB001362 = rg1.Fields("DB001362").Value
                        DB001363 = rg1.Fields("DB001363").Value
                        DB001364 = rg1.Fields("DB001364").Value
                        DB001365 = rg1.Fields("DB001365").Value
                        DB001366 = rg1.Fields("DB001366").Value
                        DB001367 = rg1.Fields("DB001367").Value
                        DB001368 = rg1.Fields("DB001368").Value
                        DB001369 = rg1.Fields("DB001369").Value
                        DB001370 = rg1.Fields("DB001370").Value
                        DB001371 = rg1.Fields("DB001371").Value
                        DB001372 = rg1.Fields("DB001372").Value
                        DB001373 = rg1.Fields("DB001373").Value
                        DB001374 = rg1.Fields("DB001374").Value
                        DB001375 = rg1.Fields("DB001375").Value
                        DB001376 = rg1.Fields("DB001376").Value
                        DB001377 = rg1.Fields("DB001377").Value
                        DB001378 = rg1.Fields("DB001378").Value
                        DB001391 = rg1.Fields("DB001391").Value
                        DB001392 = rg1.Fields("DB001392").Value
                        DB001393 = rg1.Fields("DB001393").Value
                        DB001394 = rg1.Fields("DB001394").Value
                        DB001395 = rg1.Fields("DB001395").Value
                        DB001396 = rg1.Fields("DB001396").Value
                        DB001397 = rg1.Fields("DB001397").Value
                        DB001399 = rg1.Fields("DB001399").Value
                        DB001411 = rg1.Fields("DB001411").Value
                        DB001412 = rg1.Fields("DB001412").Value
                        DB001413 = rg1.Fields("DB001413").Value
                        DB001414 = rg1.Fields("DB001414").Value
                        DB001415 = rg1.Fields("DB001415").Value
                        DB001416 = rg1.Fields("DB001416").Value
                        DB001417 = rg1.Fields("DB001417").Value
                        DB001418 = rg1.Fields("DB001418").Value
                        DB001419 = rg1.Fields("DB001419").Value
                        DB001420 = rg1.Fields("DB001420").Value
                        DB001421 = rg1.Fields("DB001421").Value
                        DB001422 = rg1.Fields("DB001422").Value
                        DB001423 = rg1.Fields("DB001423").Value
                        DB001424 = rg1.Fields("DB001424").Value
                        DB001425 = rg1.Fields("DB001425").Value
                        DB001426 = rg1.Fields("DB001426").Value
                        DB001427 = rg1.Fields("DB001427").Value
                        DB001431 = rg1.Fields("DB001431").Value
                        DB001432 = rg1.Fields("DB001432").Value
                        DB001433 = rg1.Fields("DB001433").Value
                        DB001434 = rg1.Fields("DB001434").Value
                        DB001435 = rg1.Fields("DB001435").Value
                        DB001436 = rg1.Fields("DB001436").Value
                        DB001437 = rg1.Fields("DB001437").Value
                        DB001438 = rg1.Fields("DB001438").Value
                        DB001439 = rg1.Fields("DB001439").Value
                        DB001440 = rg1.Fields("DB001440").Value
                        DB001441 = rg1.Fields("DB001441").Value
                        DB001442 = rg1.Fields("DB001442").Value
                        DB001443 = rg1.Fields("DB001443").Value
                        DB001444 = rg1.Fields("DB001444").Value
                        DB001451 = rg1.Fields("DB001451").Value
                        DB001452 = rg1.Fields("DB001452").Value
                        DB001453 = rg1.Fields("DB001453").Value
                        DB001454 = rg1.Fields("DB001454").Value
                        DB001455 = rg1.Fields("DB001455").Value
                        DB001456 = rg1.Fields("DB001456").Value
                        DB001457 = rg1.Fields("DB001457").Value
                        DB001458 = rg1.Fields("DB001458").Value
                        DB001459 = rg1.Fields("DB001459").Value
                        DB001460 = rg1.Fields("DB001460").Value
                        DB001461 = rg1.Fields("DB001461").Value
                        DB001462 = rg1.Fields("DB001462").Value
                        DB001465 = rg1.Fields("DB001465").Value
                        DB001466 = rg1.Fields("DB001466").Value
                        DB001467 = rg1.Fields("DB001467").Value
                        DB001468 = rg1.Fields("DB001468").Value
                        DB001469 = rg1.Fields("DB001469").Value
                        DB001470 = rg1.Fields("DB001470").Value
                        DB001471 = rg1.Fields("DB001471").Value
                        DB001472 = rg1.Fields("DB001472").Value
                        DB001473 = rg1.Fields("DB001473").Value
                        DB001474 = rg1.Fields("DB001474").Value
                        DB001475 = rg1.Fields("DB001475").Value
                        DB001476 = rg1.Fields("DB001476").Value
                        DB001477 = rg1.Fields("DB001477").Value
                        DB001481 = rg1.Fields("DB001481").Value
                        DB001482 = rg1.Fields("DB001482").Value
                        DB001483 = rg1.Fields("DB001483").Value
                        DB001484 = rg1.Fields("DB001484").Value
                        DB001485 = rg1.Fields("DB001485").Value
                        DB001486 = rg1.Fields("DB001486").Value
                        DB001487 = rg1.Fields("DB001487").Value
                        DB001488 = rg1.Fields("DB001488").Value
                        ' DB001A89 and DB001B89 are two separate columns, and each is copied to
                        ' its own variable.
                        DB001A89 = rg1.Fields("DB001A89").Value
                        DB001B89 = rg1.Fields("DB001B89").Value
                        DB001490 = rg1.Fields("DB001490").Value
                        DB001491 = rg1.Fields("DB001491").Value
                        DB001492 = rg1.Fields("DB001492").Value
                        DB001496 = rg1.Fields("DB001496").Value
                        DB001497 = rg1.Fields("DB001497").Value
                        DB001498 = rg1.Fields("DB001498").Value
                        DB001499 = rg1.Fields("DB001499").Value
                        DB001500 = rg1.Fields("DB001500").Value
                        DB001501 = rg1.Fields("DB001501").Value
                        ' This call must come after every DB assignment above for the current rg1
                        ' row, because the values are handed over only through the shared
                        ' variables.
                        frmModello.CreaRecordG1(Prg, rg1.Fields("MODULO").Value)
                        ' Advancing only after the call keeps each CreaRecordG1 call paired with
                        ' the values of its own row.
                        rg1.MoveNext()
                    End While
                    ' rg1 is closed before rg2 is opened, so apart from rs only one section
                    ' recordset is open at a time.
                    rg1.Close()
                    rg2 = New Recordset
                    rg2.Open("SELECT * FROM G2 WHERE ID=" & ID & " AND PROGRESSIVO=" & Progressivo & "", Base, 1, 1)
                    ' G2 carries its own CF into Dato(1) like the other sections, so each created
                    ' record takes the CF of the row being copied, not of the D record.
                    While Not rg2.EOF
                        Dato(1) = rg2.Fields("CF").Value
                        ' G2 sets the DB variables from DB001511 onward, a range that never
                        ' overlaps the one G1 fills. When CreaRecordG2 runs, the G1-range DB
                        ' variables therefore still hold the values of the last G1 row, or their
                        ' earlier values if G1 had no rows.
                        DB001511 = rg2.Fields("DB001511").Value
                        DB001512 = rg2.Fields("DB001512").Value
                        DB001513 = rg2.Fields("DB001513").Value
                        DB001514 = rg2.Fields("DB001514").Value
                        DB001515 = rg2.Fields("DB001515").Value
                        DB001516 = rg2.Fields("DB001516").Value
                        DB001517 = rg2.Fields("DB001517").Value
                        DB001518 = rg2.Fields("DB001518").Value
                        DB001519 = rg2.Fields("DB001519").Value
                        DB001520 = rg2.Fields("DB001520").Value
                        DB001521 = rg2.Fields("DB001521").Value
                        DB001522 = rg2.Fields("DB001522").Value
                        DB001531 = rg2.Fields("DB001531").Value
                        DB001532 = rg2.Fields("DB001532").Value
                        DB001533 = rg2.Fields("DB001533").Value
                        DB001534 = rg2.Fields("DB001534").Value
                        DB001535 = rg2.Fields("DB001535").Value
                        DB001536 = rg2.Fields("DB001536").Value
                        DB001537 = rg2.Fields("DB001537").Value
                        DB001538 = rg2.Fields("DB001538").Value
                        DB001539 = rg2.Fields("DB001539").Value
                        DB001540 = rg2.Fields("DB001540").Value
                        DB001541 = rg2.Fields("DB001541").Value
                        DB001542 = rg2.Fields("DB001542").Value
                        DB001543 = rg2.Fields("DB001543").Value
                        DB001544 = rg2.Fields("DB001544").Value
                        DB001545 = rg2.Fields("DB001545").Value
                        DB001546 = rg2.Fields("DB001546").Value
                        DB001547 = rg2.Fields("DB001547").Value
                        DB001548 = rg2.Fields("DB001548").Value
                        DB001549 = rg2.Fields("DB001549").Value
                        DB001550 = rg2.Fields("DB001550").Value
                        DB001551 = rg2.Fields("DB001551").Value
                        DB001552 = rg2.Fields("DB001552").Value
                        DB001553 = rg2.Fields("DB001553").Value
                        DB001554 = rg2.Fields("DB001554").Value
                        DB001561 = rg2.Fields("DB001561").Value
                        DB001562 = rg2.Fields("DB001562").Value
                        DB001563 = rg2.Fields("DB001563").Value
                        DB001564 = rg2.Fields("DB001564").Value
                        DB001565 = rg2.Fields("DB001565").Value
                        DB001566 = rg2.Fields("DB001566").Value
                        DB001571 = rg2.Fields("DB001571").Value
                        DB001572 = rg2.Fields("DB001572").Value
                        ' DB601001 to DB610001 follow a repeating pattern. Groups 602 to 609 each
                        ' read 001, 004, 005, 006, A07, B07 and 008, group 601 reads only 001, 004
                        ' and 005, and group 610 reads only 001.
                        DB601001 = rg2.Fields("DB601001").Value
                        DB601004 = rg2.Fields("DB601004").Value
                        DB601005 = rg2.Fields("DB601005").Value
                        DB602001 = rg2.Fields("DB602001").Value
                        DB602004 = rg2.Fields("DB602004").Value
                        DB602005 = rg2.Fields("DB602005").Value
                        DB602006 = rg2.Fields("DB602006").Value
                        DB602A07 = rg2.Fields("DB602A07").Value
                        DB602B07 = rg2.Fields("DB602B07").Value
                        DB602008 = rg2.Fields("DB602008").Value
                        DB603001 = rg2.Fields("DB603001").Value
                        DB603004 = rg2.Fields("DB603004").Value
                        DB603005 = rg2.Fields("DB603005").Value
                        DB603006 = rg2.Fields("DB603006").Value
                        DB603A07 = rg2.Fields("DB603A07").Value
                        DB603B07 = rg2.Fields("DB603B07").Value
                        DB603008 = rg2.Fields("DB603008").Value
                        DB604001 = rg2.Fields("DB604001").Value
                        DB604004 = rg2.Fields("DB604004").Value
                        DB604005 = rg2.Fields("DB604005").Value
                        DB604006 = rg2.Fields("DB604006").Value
                        DB604A07 = rg2.Fields("DB604A07").Value
                        DB604B07 = rg2.Fields("DB604B07").Value
                        DB604008 = rg2.Fields("DB604008").Value
                        DB605001 = rg2.Fields("DB605001").Value
                        DB605004 = rg2.Fields("DB605004").Value
                        DB605005 = rg2.Fields("DB605005").Value
                        DB605006 = rg2.Fields("DB605006").Value
                        DB605A07 = rg2.Fields("DB605A07").Value
                        DB605B07 = rg2.Fields("DB605B07").Value
                        DB605008 = rg2.Fields("DB605008").Value
                        DB606001 = rg2.Fields("DB606001").Value
                        DB606004 = rg2.Fields("DB606004").Value
                        DB606005 = rg2.Fields("DB606005").Value
                        DB606006 = rg2.Fields("DB606006").Value
                        DB606A07 = rg2.Fields("DB606A07").Value
                        DB606B07 = rg2.Fields("DB606B07").Value
                        DB606008 = rg2.Fields("DB606008").Value
                        DB607001 = rg2.Fields("DB607001").Value
                        DB607004 = rg2.Fields("DB607004").Value
                        DB607005 = rg2.Fields("DB607005").Value
                        DB607006 = rg2.Fields("DB607006").Value
                        DB607A07 = rg2.Fields("DB607A07").Value
                        DB607B07 = rg2.Fields("DB607B07").Value
                        DB607008 = rg2.Fields("DB607008").Value
                        DB608001 = rg2.Fields("DB608001").Value
                        DB608004 = rg2.Fields("DB608004").Value
                        DB608005 = rg2.Fields("DB608005").Value
                        DB608006 = rg2.Fields("DB608006").Value
                        DB608A07 = rg2.Fields("DB608A07").Value
                        DB608B07 = rg2.Fields("DB608B07").Value
                        DB608008 = rg2.Fields("DB608008").Value
                        DB609001 = rg2.Fields("DB609001").Value
                        DB609004 = rg2.Fields("DB609004").Value
                        DB609005 = rg2.Fields("DB609005").Value
                        DB609006 = rg2.Fields("DB609006").Value
                        DB609A07 = rg2.Fields("DB609A07").Value
                        DB609B07 = rg2.Fields("DB609B07").Value
                        DB609008 = rg2.Fields("DB609008").Value
                        DB610001 = rg2.Fields("DB610001").Value
                        ' The DC values are read only in this loop. G2 is the one section that
                        ' sets DB, DC and DF variables together.
                        DC001001 = rg2.Fields("DC001001").Value
                        DC001002 = rg2.Fields("DC001002").Value
                        DC001003 = rg2.Fields("DC001003").Value
                        DC001004 = rg2.Fields("DC001004").Value
                        DC001005 = rg2.Fields("DC001005").Value
                        DC001006 = rg2.Fields("DC001006").Value
                        DC001007 = rg2.Fields("DC001007").Value
                        DC001008 = rg2.Fields("DC001008").Value
                        DC001009 = rg2.Fields("DC001009").Value
                        DC001010 = rg2.Fields("DC001010").Value
                        DC001011 = rg2.Fields("DC001011").Value
                        DC001012 = rg2.Fields("DC001012").Value
                        DC001013 = rg2.Fields("DC001013").Value
                        DC001014 = rg2.Fields("DC001014").Value
                        DC001015 = rg2.Fields("DC001015").Value
                        DC001016 = rg2.Fields("DC001016").Value
                        DC001017 = rg2.Fields("DC001017").Value
                        DC001018 = rg2.Fields("DC001018").Value
                        DC001A19 = rg2.Fields("DC001A19").Value
                        DC001B19 = rg2.Fields("DC001B19").Value
                        DC001020 = rg2.Fields("DC001020").Value
                        DC001021 = rg2.Fields("DC001021").Value
                        DC001022 = rg2.Fields("DC001022").Value
                        DC001023 = rg2.Fields("DC001023").Value
                        DC001024 = rg2.Fields("DC001024").Value
                        DC001025 = rg2.Fields("DC001025").Value
                        DC001026 = rg2.Fields("DC001026").Value
                        DC001027 = rg2.Fields("DC001027").Value
                        DC001028 = rg2.Fields("DC001028").Value
                        DC001029 = rg2.Fields("DC001029").Value
                        DC001030 = rg2.Fields("DC001030").Value
                        DC001031 = rg2.Fields("DC001031").Value
                        DC001032 = rg2.Fields("DC001032").Value
                        DC001033 = rg2.Fields("DC001033").Value
                        DC001034 = rg2.Fields("DC001034").Value
                        DC001049 = rg2.Fields("DC001049").Value
                        DC001050 = rg2.Fields("DC001050").Value
                        DC001051 = rg2.Fields("DC001051").Value
                        DC001052 = rg2.Fields("DC001052").Value
                        DC001053 = rg2.Fields("DC001053").Value
                        DC001054 = rg2.Fields("DC001054").Value
                        DC001055 = rg2.Fields("DC001055").Value
                        DC001056 = rg2.Fields("DC001056").Value
                        DC001057 = rg2.Fields("DC001057").Value
                        DC001058 = rg2.Fields("DC001058").Value
                        DC001059 = rg2.Fields("DC001059").Value
                        DC001071 = rg2.Fields("DC001071").Value
                        DC001072 = rg2.Fields("DC001072").Value
                        DC001073 = rg2.Fields("DC001073").Value
                        DC001074 = rg2.Fields("DC001074").Value
                        DC001075 = rg2.Fields("DC001075").Value
                        DC001076 = rg2.Fields("DC001076").Value
                        ' G2 covers DF001801 to DF001853. Some positions are split into A and B
                        ' pairs, such as DF001A20 and DF001B20, and each half is its own column
                        ' and variable.
                        DF001801 = rg2.Fields("DF001801").Value
                        DF001802 = rg2.Fields("DF001802").Value
                        DF001803 = rg2.Fields("DF001803").Value
                        DF001804 = rg2.Fields("DF001804").Value
                        DF001805 = rg2.Fields("DF001805").Value
                        DF001806 = rg2.Fields("DF001806").Value
                        DF001807 = rg2.Fields("DF001807").Value
                        DF001808 = rg2.Fields("DF001808").Value
                        DF001809 = rg2.Fields("DF001809").Value
                        DF001810 = rg2.Fields("DF001810").Value
                        DF001811 = rg2.Fields("DF001811").Value
                        DF001812 = rg2.Fields("DF001812").Value
                        DF001813 = rg2.Fields("DF001813").Value
                        DF001814 = rg2.Fields("DF001814").Value
                        DF001815 = rg2.Fields("DF001815").Value
                        DF001816 = rg2.Fields("DF001816").Value
                        DF001817 = rg2.Fields("DF001817").Value
                        DF001818 = rg2.Fields("DF001818").Value
                        DF001819 = rg2.Fields("DF001819").Value
                        DF001A20 = rg2.Fields("DF001A20").Value
                        DF001B20 = rg2.Fields("DF001B20").Value
                        DF001A21 = rg2.Fields("DF001A21").Value
                        DF001B21 = rg2.Fields("DF001B21").Value
                        DF001A22 = rg2.Fields("DF001A22").Value
                        DF001B22 = rg2.Fields("DF001B22").Value
                        DF001823 = rg2.Fields("DF001823").Value
                        DF001824 = rg2.Fields("DF001824").Value
                        DF001825 = rg2.Fields("DF001825").Value
                        DF001826 = rg2.Fields("DF001826").Value
                        DF001827 = rg2.Fields("DF001827").Value
                        DF001828 = rg2.Fields("DF001828").Value
                        DF001829 = rg2.Fields("DF001829").Value
                        DF001830 = rg2.Fields("DF001830").Value
                        DF001831 = rg2.Fields("DF001831").Value
                        DF001832 = rg2.Fields("DF001832").Value
                        DF001833 = rg2.Fields("DF001833").Value
                        DF001834 = rg2.Fields("DF001834").Value
                        DF001A35 = rg2.Fields("DF001A35").Value
                        DF001B35 = rg2.Fields("DF001B35").Value
                        DF001A36 = rg2.Fields("DF001A36").Value
                        DF001B36 = rg2.Fields("DF001B36").Value
                        DF001A37 = rg2.Fields("DF001A37").Value
                        DF001B37 = rg2.Fields("DF001B37").Value
                        DF001838 = rg2.Fields("DF001838").Value
                        DF001839 = rg2.Fields("DF001839").Value
                        DF001840 = rg2.Fields("DF001840").Value
                        DF001841 = rg2.Fields("DF001841").Value
                        DF001842 = rg2.Fields("DF001842").Value
                        DF001843 = rg2.Fields("DF001843").Value
                        DF001844 = rg2.Fields("DF001844").Value
                        DF001845 = rg2.Fields("DF001845").Value
                        DF001846 = rg2.Fields("DF001846").Value
                        DF001847 = rg2.Fields("DF001847").Value
                        DF001848 = rg2.Fields("DF001848").Value
                        DF001849 = rg2.Fields("DF001849").Value
                        DF001850 = rg2.Fields("DF001850").Value
                        DF001851 = rg2.Fields("DF001851").Value
                        DF001852 = rg2.Fields("DF001852").Value
                        DF001853 = rg2.Fields("DF001853").Value
                        ' This must stay after the DB, DC and DF assignments of the current rg2
                        ' row; moving it up would create the record from the previous row's
                        ' values.
                        frmModello.CreaRecordG2(Prg, rg2.Fields("MODULO").Value)
                        rg2.MoveNext()
                    End While
                    ' Once G2 is closed, only G3 remains for this certification.
                    rg2.Close()

                    rg3 = New Recordset
                    ' G3 uses the same source ID and Progressivo as D, H, G1 and G2.
                    rg3.Open("SELECT * FROM G3 WHERE ID=" & ID & " AND PROGRESSIVO=" & Progressivo & "", Base, 1, 1)
                    ' G3 is the last section copied. Its DF fields continue the numbering used by
                    ' G2, so a DF variable set here can still hold a value from the G2 loop until
                    ' it is reassigned.
                    While Not rg3.EOF
                        Dato(1) = rg3.Fields("CF").Value
                        DF001854 = rg3.Fields("DF001854").Value
                        DF001855 = rg3.Fields("DF001855").Value
                        DF001856 = rg3.Fields("DF001856").Value
                        DF001A57 = rg3.Fields("DF001A57").Value
                        DF001B57 = rg3.Fields("DF001B57").Value
                        DF001A58 = rg3.Fields("DF001A58").Value
                        DF001B58 = rg3.Fields("DF001B58").Value
                        DF001A59 = rg3.Fields("DF001A59").Value
                        DF001B59 = rg3.Fields("DF001B59").Value
                        DF001860 = rg3.Fields("DF001860").Value
                        DF001861 = rg3.Fields("DF001861").Value
                        DF001862 = rg3.Fields("DF001862").Value
                        DF001863 = rg3.Fields("DF001863").Value
                        DF001864 = rg3.Fields("DF001864").Value
                        DF001865 = rg3.Fields("DF001865").Value
                        DF001866 = rg3.Fields("DF001866").Value
                        DF001867 = rg3.Fields("DF001867").Value
                        DF001868 = rg3.Fields("DF001868").Value
                        DF001869 = rg3.Fields("DF001869").Value
                        DF001870 = rg3.Fields("DF001870").Value
                        DF001871 = rg3.Fields("DF001871").Value
                        DF001872 = rg3.Fields("DF001872").Value
                        DF001873 = rg3.Fields("DF001873").Value
                        DF001874 = rg3.Fields("DF001874").Value
                        DF001A75 = rg3.Fields("DF001A75").Value
                        DF001B75 = rg3.Fields("DF001B75").Value
                        DF001876 = rg3.Fields("DF001876").Value
                        DF001877 = rg3.Fields("DF001877").Value
                        DF001878 = rg3.Fields("DF001878").Value
                        DF001879 = rg3.Fields("DF001879").Value
                        DF001880 = rg3.Fields("DF001880").Value
                        DF001881 = rg3.Fields("DF001881").Value
                        DF001882 = rg3.Fields("DF001882").Value
                        DF001A83 = rg3.Fields("DF001A83").Value
                        DF001B83 = rg3.Fields("DF001B83").Value
                        DF001884 = rg3.Fields("DF001884").Value
                        DF001885 = rg3.Fields("DF001885").Value
                        DF001886 = rg3.Fields("DF001886").Value
                        DF001887 = rg3.Fields("DF001887").Value
                        DF001888 = rg3.Fields("DF001888").Value
                        DF001889 = rg3.Fields("DF001889").Value
                        DF001890 = rg3.Fields("DF001890").Value
                        DF001891 = rg3.Fields("DF001891").Value
                        DF001892 = rg3.Fields("DF001892").Value
                        DF001893 = rg3.Fields("DF001893").Value
                        DF001894 = rg3.Fields("DF001894").Value
                        DF001895 = rg3.Fields("DF001895").Value
                        DF001A96 = rg3.Fields("DF001A96").Value
                        DF001B96 = rg3.Fields("DF001B96").Value
                        DF001A97 = rg3.Fields("DF001A97").Value
                        DF001B97 = rg3.Fields("DF001B97").Value
                        DF001898 = rg3.Fields("DF001898").Value
                        DF001899 = rg3.Fields("DF001899").Value
                        DF001900 = rg3.Fields("DF001900").Value
                        DF001901 = rg3.Fields("DF001901").Value
                        DF001902 = rg3.Fields("DF001902").Value
                        DF001903 = rg3.Fields("DF001903").Value
                        DF001904 = rg3.Fields("DF001904").Value
                        DF001905 = rg3.Fields("DF001905").Value
                        DF001906 = rg3.Fields("DF001906").Value
                        DF001907 = rg3.Fields("DF001907").Value
                        DF001908 = rg3.Fields("DF001908").Value
                        DF001909 = rg3.Fields("DF001909").Value
                        DF001910 = rg3.Fields("DF001910").Value
                        DF001911 = rg3.Fields("DF001911").Value
                        ' DF001911 is followed directly by DF001914, so DF001912 and DF001913 are
                        ' not read from G3.
                        DF001914 = rg3.Fields("DF001914").Value
                        DF001915 = rg3.Fields("DF001915").Value
                        DF001916 = rg3.Fields("DF001916").Value

                        ' DN001001 to DN001043 form one unbroken run, all taken from the current
                        ' G3 row.
                        DN001001 = rg3.Fields("DN001001").Value
                        DN001002 = rg3.Fields("DN001002").Value
                        DN001003 = rg3.Fields("DN001003").Value
                        DN001004 = rg3.Fields("DN001004").Value
                        DN001005 = rg3.Fields("DN001005").Value
                        DN001006 = rg3.Fields("DN001006").Value
                        DN001007 = rg3.Fields("DN001007").Value
                        DN001008 = rg3.Fields("DN001008").Value
                        DN001009 = rg3.Fields("DN001009").Value
                        DN001010 = rg3.Fields("DN001010").Value
                        DN001011 = rg3.Fields("DN001011").Value
                        DN001012 = rg3.Fields("DN001012").Value
                        DN001013 = rg3.Fields("DN001013").Value
                        DN001014 = rg3.Fields("DN001014").Value
                        DN001015 = rg3.Fields("DN001015").Value
                        DN001016 = rg3.Fields("DN001016").Value
                        DN001017 = rg3.Fields("DN001017").Value
                        DN001018 = rg3.Fields("DN001018").Value
                        DN001019 = rg3.Fields("DN001019").Value
                        DN001020 = rg3.Fields("DN001020").Value
                        DN001021 = rg3.Fields("DN001021").Value
                        DN001022 = rg3.Fields("DN001022").Value
                        DN001023 = rg3.Fields("DN001023").Value
                        DN001024 = rg3.Fields("DN001024").Value
                        DN001025 = rg3.Fields("DN001025").Value
                        DN001026 = rg3.Fields("DN001026").Value
                        DN001027 = rg3.Fields("DN001027").Value
                        DN001028 = rg3.Fields("DN001028").Value
                        DN001029 = rg3.Fields("DN001029").Value
                        DN001030 = rg3.Fields("DN001030").Value
                        DN001031 = rg3.Fields("DN001031").Value
                        DN001032 = rg3.Fields("DN001032").Value
                        DN001033 = rg3.Fields("DN001033").Value
                        DN001034 = rg3.Fields("DN001034").Value
                        DN001035 = rg3.Fields("DN001035").Value
                        DN001036 = rg3.Fields("DN001036").Value
                        DN001037 = rg3.Fields("DN001037").Value
                        DN001038 = rg3.Fields("DN001038").Value
                        DN001039 = rg3.Fields("DN001039").Value
                        DN001040 = rg3.Fields("DN001040").Value
                        DN001041 = rg3.Fields("DN001041").Value
                        DN001042 = rg3.Fields("DN001042").Value
                        DN001043 = rg3.Fields("DN001043").Value

                        ' ANNOTAZIONI is read only in the G3 loop. While CreaRecordH, CreaRecordG1
                        ' or CreaRecordG2 run, it still holds its value from an earlier G3 row or
                        ' from before this click.
                        ANNOTAZIONI = rg3.Fields("ANNOTAZIONI").Value

                        ' This must stay after the DF, DN and ANNOTAZIONI assignments for the
                        ' current rg3 row.
                        frmModello.CreaRecordG3(Prg, rg3.Fields("MODULO").Value)
                        rg3.MoveNext()
                    End While
                    ' With all four sections done, the next ticked row starts over with a new Prg
                    ' from ProgressivoLibero.
                    rg3.Close()
                End If
                ' rs is closed whether or not a D row was found, so the next ticked row can open a
                ' new one.
                rs.Close()
            End If

        Next l

        ' This path is reached when the loop has finished, including runs where every error was
        ' answered with resume.
        System.Windows.Forms.Cursor.Current = Cursors.Default
        Me.Enabled = True
        ' Close is followed by Dispose, so the form cannot be shown again after a successful copy.
        ' No DialogResult is set on this path.
        Me.Close()
        ' Dispose after Close releases the form's controls, the grid among them, together with the
        ' rows it was showing.
        Me.Dispose()

        ' Exit Sub keeps the success path out of Err_cmd, which is reached only through On Error.
        Exit Sub

Err_cmd:
        ' The cursor and the form are restored before the prompt, whatever the answer turns out to
        ' be.
        System.Windows.Forms.Cursor.Current = Cursors.Default
        Me.Enabled = True
        ' GestioneERRORE decides the outcome. Any answer but "N" resumes at the statement after
        ' the failing one, so one bad field or row is skipped and the copy goes on. On "N" the
        ' method ends here with the form still open, and rows already added to frmModello.dsD stay
        ' there.
        If GestioneERRORE(Err.Number, Err.Description, Me.Text & " - cmdOk_Click", False) <> "N" Then Resume Next
    End Sub

    ''' <summary>
    ''' Closes and disposes the form without copying anything. The button also carries DialogResult
    ''' Cancel.
    ''' </summary>
    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        ' Close runs the closing events first. Dispose then frees the form and its controls, so
        ' the grid and its loaded rows cannot be read afterwards.
        Me.Close()
        Me.Dispose()
    End Sub

End Class
