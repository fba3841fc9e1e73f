' Copies one imported group of rows into another company held in the same database, using ADO
' recordsets opened through the connection Base. A D row is the head of each group, and its H, G1,
' G2 and G3 rows hang under it by the pair ID and PROGRESSIVO. The copy keeps that pair in step:
' every child row written gets the same new ID and number as the D row added just before it.
' Control runs in three stages: a read-only pass over the target company's D rows to find the
' first free number, an outer loop over the source D rows, and, for each of those, four inner
' loops. Each inner loop opens a writable recordset on a whole child table beside a read-only one
' filtered on the source pair, copies the rows, and closes both again. IDcom, IDcomAziendaPresente
' and Base are read from the class and must be set before the copy starts; nothing shown here
' changes them.
Partial Public Class frmImportaFile
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Copies one imported batch, identified by IDcom, into the company identified by
    ''' IDcomAziendaPresente. Each D row of the batch becomes a new D row numbered from the next
    ''' free PROGRESSIVO of that company. Its H, G1, G2 and G3 rows are copied with the same new
    ''' number. Once every D row has been handled with no error skipped, the imported batch is
    ''' passed to EliminaModelloImportato. Errors are handed to GestioneERRORE, and the user either
    ''' skips them or ends the program.
    ''' </summary>
    Private Sub FondiDichiarazioni()
        ' D is used twice. First it is opened read-only to find the highest PROGRESSIVO of the
        ' target company. Then, after Close, it is reopened on the whole D table with a
        ' pessimistic lock to receive the new rows. Because one object serves both roles, it has
        ' to be closed between the two opens, since ADO will not open a recordset that is already
        ' open.
        Dim D As New ADODB.Recordset
        ' Dcom is the read-only source: the D rows of the imported batch, walked in PROGRESSIVO
        ' order by the outer loop. Its current row also supplies the old PROGRESSIVO used to find
        ' the child rows, and the CodiceAz written into every child copied under it.
        Dim Dcom As New ADODB.Recordset
        ' Each child table has a pair like H and Hcom. The plain name is the writable target,
        ' opened on the whole table, and the name ending in com is the read-only source, filtered
        ' on the batch ID and one source PROGRESSIVO. Both recordsets of each pair are opened and
        ' closed again once per source D row.
        Dim H As New ADODB.Recordset
        Dim Hcom As New ADODB.Recordset
        Dim G1 As New ADODB.Recordset
        Dim G1com As New ADODB.Recordset
        Dim G2 As New ADODB.Recordset
        Dim G2com As New ADODB.Recordset
        Dim G3 As New ADODB.Recordset
        Dim G3com As New ADODB.Recordset
        ' prog holds the number the next copied D row will take in the target company. It is set
        ' once from the target's existing rows and afterwards only increased by one per source D
        ' row, so the copied groups get consecutive numbers.
        Dim prog As Long
        ' erroreSaltato becomes True when the user chooses to go on after an error.
        Dim erroreSaltato As Boolean = False

        ' Starting at 1 covers a target company with no D rows, or one whose rows all have a null
        ' PROGRESSIVO. The scan below then never raises the value, and the first copied group is
        ' numbered 1.
        prog = 1

        ' From here on, any runtime error jumps to errorperdichiarazione. The handler stays in
        ' force after a Resume Next, so each later error in the same run goes back to it and asks
        ' the user again.
        On Error GoTo errorperdichiarazione
        'MODULO D
        'scopro il progressivo piu alto
        D.Open("SELECT * FROM D WHERE ID=" & IDcomAziendaPresente & " ORDER BY PROGRESSIVO", Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)
        ' Scans every target D row and keeps prog one above the largest PROGRESSIVO seen. Example:
        ' existing numbers 1, 3 and 7 move prog from 1 to 2, then to 4, then to 8, so the first
        ' copied group becomes 8. Gaps below the largest number, such as 2, 4, 5 and 6 here, are
        ' not reused.
        Do While D.EOF = False
            ' Rows whose PROGRESSIVO is null are passed over, so they neither raise nor lower the
            ' next number.
            If Not IsDBNull(D.Fields("PROGRESSIVO").Value) Then
                ' The test uses >= rather than > so that a row equal to prog still pushes it up.
                ' With prog at 1, a row numbered 1 must move it to 2, or the first copy would
                ' reuse number 1. The query sorts ascending, but the result would be the same in
                ' any order, because prog only ever rises to one above the value just seen.
                If D.Fields("PROGRESSIVO").Value >= prog Then
                    prog = D.Fields("PROGRESSIVO").Value + 1
                End If
            End If
            ' EOF turns True only after the cursor has moved past the last row, so without
            ' MoveNext the loop would test the same row again and again.
            D.MoveNext()
        Loop
        ' Closing the read-only cursor frees the D object so it can be opened again below, this
        ' time writable and on the whole table rather than on one company.
        D.Close()
        'apro il recordset di destinazione
        D.Open("SELECT * FROM D", Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockPessimistic)
        ' The source is the batch stored under IDcom, ordered by PROGRESSIVO so that the new
        ' numbers follow the old order. Example: source numbers 5 and 9 with prog at 8 become 8
        ' and 9 in the target. IDcom is joined straight into the SQL text, so it must hold a plain
        ' number for the query to parse.
        Dcom.Open("SELECT * FROM D WHERE ID=" & IDcom & " ORDER BY PROGRESSIVO", Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)
        ' One pass per source D row. An empty batch skips the whole body, writes nothing and
        ' leaves prog unused.
        Do While Dcom.EOF = False
            ' AddNew starts a blank row on the writable D recordset. Its columns are filled one by
            ' one below and are stored only by Update. Columns not named here keep whatever value
            ' the table gives a new row.
            D.AddNew()
            ' ID and PROGRESSIVO are the only D values not copied from the source. ID moves the
            ' row to the target company, and PROGRESSIVO takes prog, so the new pair lies above
            ' every number the scan found in the target.
            D.Fields("ID").Value = IDcomAziendaPresente
            D.Fields("PROGRESSIVO").Value = prog
            ' From here on, the D columns are copied value for value from the current source row,
            ' nulls included, with no conversion or check of their contents.
            D.Fields("CodiceAz").Value = Dcom.Fields("CodiceAz").Value
            D.Fields("CF").Value = Dcom.Fields("CF").Value
            D.Fields("COGNOME").Value = Dcom.Fields("COGNOME").Value
            D.Fields("NOME").Value = Dcom.Fields("NOME").Value
            D.Fields("SESSO").Value = Dcom.Fields("SESSO").Value
            D.Fields("DATANASCITA").Value = Dcom.Fields("DATANASCITA").Value
            D.Fields("COMUNENASCITA").Value = Dcom.Fields("COMUNENASCITA").Value
            D.Fields("PRNASCITA").Value = Dcom.Fields("PRNASCITA").Value
            D.Fields("CATECORIEPARTICOLARI").Value = Dcom.Fields("CATECORIEPARTICOLARI").Value
            D.Fields("EVENTIECCEZ").Value = Dcom.Fields("EVENTIECCEZ").Value
            D.Fields("CASIDIESCLUSIONE").Value = Dcom.Fields("CASIDIESCLUSIONE").Value
            D.Fields("COMUNE2015").Value = Dcom.Fields("COMUNE2015").Value
            D.Fields("PR2015").Value = Dcom.Fields("PR2015").Value
            D.Fields("CODICECOMUNE2015").Value = Dcom.Fields("CODICECOMUNE2015").Value
            D.Fields("COMUNE2016").Value = Dcom.Fields("COMUNE2016").Value
            D.Fields("PR2016").Value = Dcom.Fields("PR2016").Value
            D.Fields("CODICECOMUNE2016").Value = Dcom.Fields("CODICECOMUNE2016").Value
            D.Fields("RCF").Value = Dcom.Fields("RCF").Value
            D.Fields("ECF").Value = Dcom.Fields("ECF").Value
            D.Fields("ELOCALITA").Value = Dcom.Fields("ELOCALITA").Value
            D.Fields("EINDIRIZZO").Value = Dcom.Fields("EINDIRIZZO").Value
            D.Fields("ECODICESTATO").Value = Dcom.Fields("ECODICESTATO").Value
            ' QUADROG, QUADROH, NMODULIG and NMODULIH are copied as stored. They are not recounted
            ' from the child rows written below, so they keep whatever the source batch held.
            D.Fields("QUADROG").Value = Dcom.Fields("QUADROG").Value
            D.Fields("QUADROH").Value = Dcom.Fields("QUADROH").Value
            D.Fields("DatoAnomalo").Value = Dcom.Fields("DatoAnomalo").Value
            D.Fields("ORDINEINTERNO").Value = Dcom.Fields("ORDINEINTERNO").Value
            D.Fields("NMODULIG").Value = Dcom.Fields("NMODULIG").Value
            D.Fields("NMODULIH").Value = Dcom.Fields("NMODULIH").Value
            ' Update stores the D row before any of its children are written, so each child added
            ' under the same ID and prog finds its D row already in the table. If Update raises an
            ' error and the user goes on, Resume Next carries on with the child copies that
            ' follow.
            D.Update()
            'MODULO H
            H.Open("SELECT * FROM H", Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockPessimistic)
            ' Children are found by the source pair, IDcom and the old PROGRESSIVO of the current
            ' Dcom row, not by prog. Example: a source group numbered 5 and copied as 8 reads the
            ' H rows with PROGRESSIVO 5 and writes them with 8.
            Hcom.Open("SELECT * FROM H WHERE ID=" & IDcom & " AND PROGRESSIVO=" & Dcom.Fields("PROGRESSIVO").Value & "", Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)
            ' A D row may have any number of H rows, including none; each H row found becomes
            ' exactly one new H row in the target.
            Do While Hcom.EOF = False
                H.AddNew()
                ' The H row takes the same new ID and prog as the D row just stored, which is what
                ' ties the two together in the target company.
                H.Fields("ID").Value = IDcomAziendaPresente
                H.Fields("PROGRESSIVO").Value = prog
                ' CodiceAz is taken from the parent Dcom row rather than from Hcom, so every child
                ' copied under one D row carries the parent's code. G1, G2 and G3 below do the
                ' same.
                H.Fields("CodiceAz").Value = Dcom.Fields("CodiceAz").Value
                ' CF and MODULO come from the child row itself. MODULO is copied unchanged, so
                ' several H rows under one D row keep their own values side by side.
                H.Fields("CF").Value = Hcom.Fields("CF").Value
                H.Fields("MODULO").Value = Hcom.Fields("MODULO").Value
                ' The AU columns are copied one by one by name, and only the names listed are
                ' carried over. The numbers in the list skip, for example from AU001021 to
                ' AU001029, and any H column left out of the list keeps the new row's default.
                H.Fields("AU001001").Value = Hcom.Fields("AU001001").Value
                H.Fields("AU001002").Value = Hcom.Fields("AU001002").Value
                H.Fields("AU001003").Value = Hcom.Fields("AU001003").Value
                H.Fields("AU001004").Value = Hcom.Fields("AU001004").Value
                H.Fields("AU001005").Value = Hcom.Fields("AU001005").Value
                H.Fields("AU001006").Value = Hcom.Fields("AU001006").Value
                H.Fields("AU001007").Value = Hcom.Fields("AU001007").Value
                H.Fields("AU001008").Value = Hcom.Fields("AU001008").Value
                H.Fields("AU001009").Value = Hcom.Fields("AU001009").Value
                H.Fields("AU001010").Value = Hcom.Fields("AU001010").Value
                H.Fields("AU001011").Value = Hcom.Fields("AU001011").Value
                H.Fields("AU001012").Value = Hcom.Fields("AU001012").Value
                H.Fields("AU001013").Value = Hcom.Fields("AU001013").Value
                H.Fields("AU001014").Value = Hcom.Fields("AU001014").Value
                H.Fields("AU001015").Value = Hcom.Fields("AU001015").Value
                H.Fields("AU001016").Value = Hcom.Fields("AU001016").Value
                H.Fields("AU001017").Value = Hcom.Fields("AU001017").Value
                H.Fields("AU001018").Value = Hcom.Fields("AU001018").Value
                H.Fields("AU001019").Value = Hcom.Fields("AU001019").Value
                H.Fields("AU001020").Value = Hcom.Fields("AU001020").Value
                H.Fields("AU001021").Value = Hcom.Fields("AU001021").Value
                H.Fields("AU001029").Value = Hcom.Fields("AU001029").Value
                H.Fields("AU001030").Value = Hcom.Fields("AU001030").Value
                H.Fields("AU001031").Value = Hcom.Fields("AU001031").Value
                H.Fields("AU001032").Value = Hcom.Fields("AU001032").Value
                H.Fields("AU001033").Value = Hcom.Fields("AU001033").Value
                H.Fields("AU001034").Value = Hcom.Fields("AU001034").Value
                H.Fields("AU001035").Value = Hcom.Fields("AU001035").Value
                H.Fields("AU001036").Value = Hcom.Fields("AU001036").Value
                H.Fields("AU001037").Value = Hcom.Fields("AU001037").Value
                H.Fields("AU001038").Value = Hcom.Fields("AU001038").Value
                H.Fields("AU001039").Value = Hcom.Fields("AU001039").Value
                H.Fields("AU001041").Value = Hcom.Fields("AU001041").Value
                H.Fields("AU001042").Value = Hcom.Fields("AU001042").Value
                H.Fields("AU001052").Value = Hcom.Fields("AU001052").Value
                H.Fields("AU001053").Value = Hcom.Fields("AU001053").Value
                H.Fields("AU001054").Value = Hcom.Fields("AU001054").Value
                H.Fields("AU001055").Value = Hcom.Fields("AU001055").Value
                H.Fields("AU001056").Value = Hcom.Fields("AU001056").Value
                H.Fields("AU001057").Value = Hcom.Fields("AU001057").Value
                H.Fields("AU001058").Value = Hcom.Fields("AU001058").Value
                H.Fields("AU001059").Value = Hcom.Fields("AU001059").Value
                H.Fields("AU001060").Value = Hcom.Fields("AU001060").Value
                H.Fields("AU001061").Value = Hcom.Fields("AU001061").Value
                H.Fields("AU001062").Value = Hcom.Fields("AU001062").Value
                H.Fields("AU001071").Value = Hcom.Fields("AU001071").Value
                H.Fields("AU001072").Value = Hcom.Fields("AU001072").Value
                H.Fields("AU001073").Value = Hcom.Fields("AU001073").Value
                H.Fields("AU001101").Value = Hcom.Fields("AU001101").Value
                H.Fields("AU001102").Value = Hcom.Fields("AU001102").Value
                H.Fields("AU001103").Value = Hcom.Fields("AU001103").Value
                H.Fields("AU001104").Value = Hcom.Fields("AU001104").Value
                H.Fields("AU001105").Value = Hcom.Fields("AU001105").Value
                H.Fields("AU001106").Value = Hcom.Fields("AU001106").Value
                H.Fields("AU001107").Value = Hcom.Fields("AU001107").Value
                H.Fields("AU001108").Value = Hcom.Fields("AU001108").Value
                H.Fields("AU001131").Value = Hcom.Fields("AU001131").Value
                H.Fields("AU001132").Value = Hcom.Fields("AU001132").Value
                H.Fields("AU001133").Value = Hcom.Fields("AU001133").Value
                H.Fields("AU001134").Value = Hcom.Fields("AU001134").Value
                H.Fields("AU001135").Value = Hcom.Fields("AU001135").Value
                H.Fields("AU001136").Value = Hcom.Fields("AU001136").Value
                H.Fields("AU001137").Value = Hcom.Fields("AU001137").Value
                H.Fields("AU001138").Value = Hcom.Fields("AU001138").Value
                ' Each H row is stored as soon as it is filled, so rows already updated stay in
                ' the table even if a later row of the same group fails.
                H.Update()
                ' Moves to the next source H row; the loop ends when the filtered set is used up.
                Hcom.MoveNext()
            Loop
            ' Both H recordsets are closed before the next child table is handled, because the
            ' outer loop opens the same objects again for the next source D row, and ADO will not
            ' open a recordset that is still open.
            Hcom.Close()
            H.Close()
            'MODULO G1
            G1.Open("SELECT * FROM G1", Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockPessimistic)
            ' Same filter as for H: the batch ID and the source PROGRESSIVO of the current D row.
            ' The target G1 recordset opened just above covers the whole table and only receives
            ' new rows.
            G1com.Open("SELECT * FROM G1 WHERE ID=" & IDcom & " AND PROGRESSIVO=" & Dcom.Fields("PROGRESSIVO").Value & "", Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)


            ' One new G1 row is written for each source G1 row, with ID, PROGRESSIVO and CodiceAz
            ' set from the parent exactly as for H.
            Do While G1com.EOF = False
                G1.AddNew()
                G1.Fields("ID").Value = IDcomAziendaPresente
                G1.Fields("PROGRESSIVO").Value = prog
                G1.Fields("CodiceAz").Value = Dcom.Fields("CodiceAz").Value
                G1.Fields("CF").Value = G1com.Fields("CF").Value
                G1.Fields("MODULO").Value = G1com.Fields("MODULO").Value
                ' The DB columns of G1 are listed by name in ascending order with gaps. A column
                ' named here must exist in both tables; an unknown name raises an error on the
                ' Fields lookup, which goes to the handler.
                G1.Fields("DB001001").Value = G1com.Fields("DB001001").Value
                G1.Fields("DB001002").Value = G1com.Fields("DB001002").Value
                G1.Fields("DB001003").Value = G1com.Fields("DB001003").Value
                G1.Fields("DB001004").Value = G1com.Fields("DB001004").Value
                G1.Fields("DB001005").Value = G1com.Fields("DB001005").Value
                G1.Fields("DB001006").Value = G1com.Fields("DB001006").Value
                G1.Fields("DB001007").Value = G1com.Fields("DB001007").Value
                G1.Fields("DB001008").Value = G1com.Fields("DB001008").Value
                G1.Fields("DB001009").Value = G1com.Fields("DB001009").Value
                G1.Fields("DB001010").Value = G1com.Fields("DB001010").Value
                G1.Fields("DB001011").Value = G1com.Fields("DB001011").Value
                G1.Fields("DB001021").Value = G1com.Fields("DB001021").Value
                G1.Fields("DB001022").Value = G1com.Fields("DB001022").Value
                G1.Fields("DB001023").Value = G1com.Fields("DB001023").Value
                G1.Fields("DB001024").Value = G1com.Fields("DB001024").Value
                G1.Fields("DB001025").Value = G1com.Fields("DB001025").Value
                G1.Fields("DB001026").Value = G1com.Fields("DB001026").Value
                G1.Fields("DB001027").Value = G1com.Fields("DB001027").Value
                G1.Fields("DB001028").Value = G1com.Fields("DB001028").Value
                G1.Fields("DB001029").Value = G1com.Fields("DB001029").Value
                G1.Fields("DB001030").Value = G1com.Fields("DB001030").Value
                G1.Fields("DB001031").Value = G1com.Fields("DB001031").Value
                G1.Fields("DB001032").Value = G1com.Fields("DB001032").Value
                G1.Fields("DB001033").Value = G1com.Fields("DB001033").Value
                G1.Fields("DB001034").Value = G1com.Fields("DB001034").Value
                G1.Fields("DB001035").Value = G1com.Fields("DB001035").Value
                G1.Fields("DB001036").Value = G1com.Fields("DB001036").Value
                G1.Fields("DB001051").Value = G1com.Fields("DB001051").Value
                G1.Fields("DB001052").Value = G1com.Fields("DB001052").Value
                G1.Fields("DB001061").Value = G1com.Fields("DB001061").Value
                G1.Fields("DB001062").Value = G1com.Fields("DB001062").Value
                G1.Fields("DB001063").Value = G1com.Fields("DB001063").Value
                G1.Fields("DB001064").Value = G1com.Fields("DB001064").Value
                G1.Fields("DB001071").Value = G1com.Fields("DB001071").Value
                G1.Fields("DB001072").Value = G1com.Fields("DB001072").Value
                G1.Fields("DB001073").Value = G1com.Fields("DB001073").Value
                G1.Fields("DB001074").Value = G1com.Fields("DB001074").Value
                G1.Fields("DB001075").Value = G1com.Fields("DB001075").Value
                G1.Fields("DB001081").Value = G1com.Fields("DB001081").Value
                G1.Fields("DB001082").Value = G1com.Fields("DB001082").Value
                G1.Fields("DB001083").Value = G1com.Fields("DB001083").Value
                G1.Fields("DB001084").Value = G1com.Fields("DB001084").Value
                G1.Fields("DB001085").Value = G1com.Fields("DB001085").Value
                G1.Fields("DB001091").Value = G1com.Fields("DB001091").Value
                G1.Fields("DB001092").Value = G1com.Fields("DB001092").Value
                G1.Fields("DB001093").Value = G1com.Fields("DB001093").Value
                G1.Fields("DB001094").Value = G1com.Fields("DB001094").Value
                G1.Fields("DB001101").Value = G1com.Fields("DB001101").Value
                G1.Fields("DB001102").Value = G1com.Fields("DB001102").Value
                G1.Fields("DB001106").Value = G1com.Fields("DB001106").Value
                G1.Fields("DB001107").Value = G1com.Fields("DB001107").Value
                G1.Fields("DB001111").Value = G1com.Fields("DB001111").Value
                G1.Fields("DB001112").Value = G1com.Fields("DB001112").Value
                G1.Fields("DB001121").Value = G1com.Fields("DB001121").Value
                G1.Fields("DB001122").Value = G1com.Fields("DB001122").Value
                G1.Fields("DB001123").Value = G1com.Fields("DB001123").Value
                G1.Fields("DB001124").Value = G1com.Fields("DB001124").Value
                G1.Fields("DB001125").Value = G1com.Fields("DB001125").Value
                G1.Fields("DB001126").Value = G1com.Fields("DB001126").Value
                G1.Fields("DB001127").Value = G1com.Fields("DB001127").Value
                G1.Fields("DB001128").Value = G1com.Fields("DB001128").Value
                G1.Fields("DB001131").Value = G1com.Fields("DB001131").Value
                G1.Fields("DB001132").Value = G1com.Fields("DB001132").Value
                G1.Fields("DB001133").Value = G1com.Fields("DB001133").Value
                G1.Fields("DB001141").Value = G1com.Fields("DB001141").Value
                G1.Fields("DB001142").Value = G1com.Fields("DB001142").Value
                G1.Fields("DB001143").Value = G1com.Fields("DB001143").Value
                G1.Fields("DB001151").Value = G1com.Fields("DB001151").Value
                G1.Fields("DB001152").Value = G1com.Fields("DB001152").Value
                G1.Fields("DB001153").Value = G1com.Fields("DB001153").Value
                G1.Fields("DB001161").Value = G1com.Fields("DB001161").Value
                G1.Fields("DB001162").Value = G1com.Fields("DB001162").Value
                G1.Fields("DB001163").Value = G1com.Fields("DB001163").Value
                G1.Fields("DB001164").Value = G1com.Fields("DB001164").Value
                G1.Fields("DB001165").Value = G1com.Fields("DB001165").Value
                G1.Fields("DB001166").Value = G1com.Fields("DB001166").Value
                G1.Fields("DB001167").Value = G1com.Fields("DB001167").Value
                G1.Fields("DB001261").Value = G1com.Fields("DB001261").Value
                G1.Fields("DB001262").Value = G1com.Fields("DB001262").Value
                G1.Fields("DB001263").Value = G1com.Fields("DB001263").Value
                G1.Fields("DB001264").Value = G1com.Fields("DB001264").Value
                G1.Fields("DB001271").Value = G1com.Fields("DB001271").Value
                G1.Fields("DB001272").Value = G1com.Fields("DB001272").Value
                G1.Fields("DB001273").Value = G1com.Fields("DB001273").Value
                G1.Fields("DB001274").Value = G1com.Fields("DB001274").Value
                G1.Fields("DB001275").Value = G1com.Fields("DB001275").Value
                G1.Fields("DB001281").Value = G1com.Fields("DB001281").Value
                G1.Fields("DB001282").Value = G1com.Fields("DB001282").Value
                G1.Fields("DB001283").Value = G1com.Fields("DB001283").Value
                G1.Fields("DB001284").Value = G1com.Fields("DB001284").Value
                G1.Fields("DB001285").Value = G1com.Fields("DB001285").Value
                G1.Fields("DB001291").Value = G1com.Fields("DB001291").Value
                G1.Fields("DB001292").Value = G1com.Fields("DB001292").Value
                G1.Fields("DB001293").Value = G1com.Fields("DB001293").Value
                G1.Fields("DB001294").Value = G1com.Fields("DB001294").Value
                G1.Fields("DB001301").Value = G1com.Fields("DB001301").Value
                G1.Fields("DB001302").Value = G1com.Fields("DB001302").Value
                G1.Fields("DB001306").Value = G1com.Fields("DB001306").Value
                G1.Fields("DB001307").Value = G1com.Fields("DB001307").Value
                G1.Fields("DB001311").Value = G1com.Fields("DB001311").Value
                G1.Fields("DB001312").Value = G1com.Fields("DB001312").Value
                G1.Fields("DB001321").Value = G1com.Fields("DB001321").Value
                G1.Fields("DB001322").Value = G1com.Fields("DB001322").Value
                G1.Fields("DB001323").Value = G1com.Fields("DB001323").Value
                G1.Fields("DB001324").Value = G1com.Fields("DB001324").Value
                G1.Fields("DB001325").Value = G1com.Fields("DB001325").Value
                G1.Fields("DB001326").Value = G1com.Fields("DB001326").Value
                G1.Fields("DB001327").Value = G1com.Fields("DB001327").Value
                G1.Fields("DB001328").Value = G1com.Fields("DB001328").Value
                G1.Fields("DB001331").Value = G1com.Fields("DB001331").Value
                G1.Fields("DB001332").Value = G1com.Fields("DB001332").Value
                G1.Fields("DB001333").Value = G1com.Fields("DB001333").Value
                G1.Fields("DB001341").Value = G1com.Fields("DB001341").Value
                G1.Fields("DB001342").Value = G1com.Fields("DB001342").Value
                G1.Fields("DB001343").Value = G1com.Fields("DB001343").Value
                G1.Fields("DB001344").Value = G1com.Fields("DB001344").Value
                G1.Fields("DB001345").Value = G1com.Fields("DB001345").Value
                G1.Fields("DB001346").Value = G1com.Fields("DB001346").Value
                G1.Fields("DB001347").Value = G1com.Fields("DB001347").Value
                G1.Fields("DB001348").Value = G1com.Fields("DB001348").Value
                G1.Fields("DB001349").Value = G1com.Fields("DB001349").Value
                G1.Fields("DB001350").Value = G1com.Fields("DB001350").Value
                G1.Fields("DB001351").Value = G1com.Fields("DB001351").Value
                G1.Fields("DB001352").Value = G1com.Fields("DB001352").Value
                G1.Fields("DB001361").Value = G1com.Fields("DB001361").Value
                G1.Fields("DB001362").Value = G1com.Fields("DB001362").Value
                G1.Fields("DB001363").Value = G1com.Fields("DB001363").Value
                G1.Fields("DB001364").Value = G1com.Fields("DB001364").Value
                G1.Fields("DB001365").Value = G1com.Fields("DB001365").Value
                G1.Fields("DB001366").Value = G1com.Fields("DB001366").Value
                G1.Fields("DB001367").Value = G1com.Fields("DB001367").Value
                G1.Fields("DB001368").Value = G1com.Fields("DB001368").Value
                G1.Fields("DB001369").Value = G1com.Fields("DB001369").Value
                G1.Fields("DB001370").Value = G1com.Fields("DB001370").Value
                G1.Fields("DB001371").Value = G1com.Fields("DB001371").Value
                G1.Fields("DB001372").Value = G1com.Fields("DB001372").Value
                G1.Fields("DB001373").Value = G1com.Fields("DB001373").Value
                G1.Fields("DB001374").Value = G1com.Fields("DB001374").Value
                G1.Fields("DB001375").Value = G1com.Fields("DB001375").Value
                G1.Fields("DB001376").Value = G1com.Fields("DB001376").Value
                G1.Fields("DB001377").Value = G1com.Fields("DB001377").Value
                G1.Fields("DB001378").Value = G1com.Fields("DB001378").Value
                G1.Fields("DB001391").Value = G1com.Fields("DB001391").Value
                G1.Fields("DB001392").Value = G1com.Fields("DB001392").Value
                G1.Fields("DB001393").Value = G1com.Fields("DB001393").Value
                G1.Fields("DB001394").Value = G1com.Fields("DB001394").Value
                G1.Fields("DB001395").Value = G1com.Fields("DB001395").Value
                G1.Fields("DB001396").Value = G1com.Fields("DB001396").Value
                G1.Fields("DB001397").Value = G1com.Fields("DB001397").Value
                G1.Fields("DB001399").Value = G1com.Fields("DB001399").Value
                G1.Fields("DB001411").Value = G1com.Fields("DB001411").Value
                G1.Fields("DB001412").Value = G1com.Fields("DB001412").Value
                G1.Fields("DB001413").Value = G1com.Fields("DB001413").Value
                G1.Fields("DB001414").Value = G1com.Fields("DB001414").Value
                G1.Fields("DB001415").Value = G1com.Fields("DB001415").Value
                G1.Fields("DB001416").Value = G1com.Fields("DB001416").Value
                G1.Fields("DB001417").Value = G1com.Fields("DB001417").Value
                G1.Fields("DB001418").Value = G1com.Fields("DB001418").Value
                G1.Fields("DB001419").Value = G1com.Fields("DB001419").Value
                G1.Fields("DB001420").Value = G1com.Fields("DB001420").Value
                G1.Fields("DB001421").Value = G1com.Fields("DB001421").Value
                G1.Fields("DB001422").Value = G1com.Fields("DB001422").Value
                G1.Fields("DB001423").Value = G1com.Fields("DB001423").Value
                G1.Fields("DB001424").Value = G1com.Fields("DB001424").Value
                G1.Fields("DB001425").Value = G1com.Fields("DB001425").Value
                G1.Fields("DB001426").Value = G1com.Fields("DB001426").Value
                G1.Fields("DB001427").Value = G1com.Fields("DB001427").Value
                G1.Fields("DB001431").Value = G1com.Fields("DB001431").Value
                G1.Fields("DB001432").Value = G1com.Fields("DB001432").Value
                G1.Fields("DB001433").Value = G1com.Fields("DB001433").Value
                G1.Fields("DB001434").Value = G1com.Fields("DB001434").Value
                G1.Fields("DB001435").Value = G1com.Fields("DB001435").Value
                G1.Fields("DB001436").Value = G1com.Fields("DB001436").Value
                G1.Fields("DB001437").Value = G1com.Fields("DB001437").Value
                G1.Fields("DB001438").Value = G1com.Fields("DB001438").Value
                G1.Fields("DB001439").Value = G1com.Fields("DB001439").Value
                G1.Fields("DB001440").Value = G1com.Fields("DB001440").Value
                G1.Fields("DB001441").Value = G1com.Fields("DB001441").Value
                G1.Fields("DB001442").Value = G1com.Fields("DB001442").Value
                G1.Fields("DB001443").Value = G1com.Fields("DB001443").Value
                G1.Fields("DB001444").Value = G1com.Fields("DB001444").Value
                G1.Fields("DB001451").Value = G1com.Fields("DB001451").Value
                G1.Fields("DB001452").Value = G1com.Fields("DB001452").Value
                G1.Fields("DB001453").Value = G1com.Fields("DB001453").Value
                G1.Fields("DB001454").Value = G1com.Fields("DB001454").Value
                G1.Fields("DB001455").Value = G1com.Fields("DB001455").Value
                G1.Fields("DB001456").Value = G1com.Fields("DB001456").Value
                G1.Fields("DB001457").Value = G1com.Fields("DB001457").Value
                G1.Fields("DB001458").Value = G1com.Fields("DB001458").Value
                G1.Fields("DB001459").Value = G1com.Fields("DB001459").Value
                G1.Fields("DB001460").Value = G1com.Fields("DB001460").Value
                G1.Fields("DB001461").Value = G1com.Fields("DB001461").Value
                G1.Fields("DB001462").Value = G1com.Fields("DB001462").Value
                G1.Fields("DB001465").Value = G1com.Fields("DB001465").Value
                G1.Fields("DB001466").Value = G1com.Fields("DB001466").Value
                G1.Fields("DB001467").Value = G1com.Fields("DB001467").Value
                G1.Fields("DB001468").Value = G1com.Fields("DB001468").Value
                G1.Fields("DB001469").Value = G1com.Fields("DB001469").Value
                G1.Fields("DB001470").Value = G1com.Fields("DB001470").Value
                G1.Fields("DB001471").Value = G1com.Fields("DB001471").Value
                G1.Fields("DB001472").Value = G1com.Fields("DB001472").Value
                G1.Fields("DB001473").Value = G1com.Fields("DB001473").Value
                G1.Fields("DB001474").Value = G1com.Fields("DB001474").Value
                G1.Fields("DB001475").Value = G1com.Fields("DB001475").Value
                G1.Fields("DB001476").Value = G1com.Fields("DB001476").Value
                G1.Fields("DB001477").Value = G1com.Fields("DB001477").Value
                G1.Fields("DB001481").Value = G1com.Fields("DB001481").Value
                G1.Fields("DB001482").Value = G1com.Fields("DB001482").Value
                G1.Fields("DB001483").Value = G1com.Fields("DB001483").Value
                G1.Fields("DB001484").Value = G1com.Fields("DB001484").Value
                G1.Fields("DB001485").Value = G1com.Fields("DB001485").Value
                G1.Fields("DB001486").Value = G1com.Fields("DB001486").Value
                G1.Fields("DB001487").Value = G1com.Fields("DB001487").Value
                G1.Fields("DB001488").Value = G1com.Fields("DB001488").Value
                ' DB001A89 and DB001B89 carry a letter in the column name and are copied the same
                ' way as their numeric neighbours.
                G1.Fields("DB001A89").Value = G1com.Fields("DB001A89").Value
                G1.Fields("DB001B89").Value = G1com.Fields("DB001B89").Value
                G1.Fields("DB001490").Value = G1com.Fields("DB001490").Value
                G1.Fields("DB001491").Value = G1com.Fields("DB001491").Value
                G1.Fields("DB001492").Value = G1com.Fields("DB001492").Value
                G1.Fields("DB001496").Value = G1com.Fields("DB001496").Value
                G1.Fields("DB001497").Value = G1com.Fields("DB001497").Value
                G1.Fields("DB001498").Value = G1com.Fields("DB001498").Value
                G1.Fields("DB001499").Value = G1com.Fields("DB001499").Value
                G1.Fields("DB001500").Value = G1com.Fields("DB001500").Value
                G1.Fields("DB001501").Value = G1com.Fields("DB001501").Value
                ' Stores the G1 row on its own, as for H, before moving to the next source row.
                G1.Update()

                G1com.MoveNext()
            Loop
            ' Closing both G1 recordsets lets the next pass of the outer loop open them again for
            ' the next source group.
            G1com.Close()
            G1.Close()

            'MODULO G2
            G2.Open("SELECT * FROM G2", Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockPessimistic)
            ' G2 follows the same pattern, reading the G2 rows of the current source pair and
            ' writing them under the new ID and prog.
            G2com.Open("SELECT * FROM G2 WHERE ID=" & IDcom & " AND PROGRESSIVO=" & Dcom.Fields("PROGRESSIVO").Value & "", Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)
            Do While G2com.EOF = False
                G2.AddNew()
                G2.Fields("ID").Value = IDcomAziendaPresente
                G2.Fields("PROGRESSIVO").Value = prog
                G2.Fields("CodiceAz").Value = Dcom.Fields("CodiceAz").Value
                G2.Fields("CF").Value = G2com.Fields("CF").Value
                G2.Fields("MODULO").Value = G2com.Fields("MODULO").Value
                ' The G2 list mixes DB, DC and DF column families, each copied under its own name.
                ' As for the other tables, the copy follows exactly the names listed, and any G2
                ' column left out keeps the new row's default.
                G2.Fields("DB001511").Value = G2com.Fields("DB001511").Value
                G2.Fields("DB001512").Value = G2com.Fields("DB001512").Value
                G2.Fields("DB001513").Value = G2com.Fields("DB001513").Value
                G2.Fields("DB001514").Value = G2com.Fields("DB001514").Value
                G2.Fields("DB001515").Value = G2com.Fields("DB001515").Value
                G2.Fields("DB001516").Value = G2com.Fields("DB001516").Value
                G2.Fields("DB001517").Value = G2com.Fields("DB001517").Value
                G2.Fields("DB001518").Value = G2com.Fields("DB001518").Value
                G2.Fields("DB001519").Value = G2com.Fields("DB001519").Value
                G2.Fields("DB001520").Value = G2com.Fields("DB001520").Value
                G2.Fields("DB001521").Value = G2com.Fields("DB001521").Value
                G2.Fields("DB001522").Value = G2com.Fields("DB001522").Value
                G2.Fields("DB001531").Value = G2com.Fields("DB001531").Value
                G2.Fields("DB001532").Value = G2com.Fields("DB001532").Value
                G2.Fields("DB001533").Value = G2com.Fields("DB001533").Value
                G2.Fields("DB001534").Value = G2com.Fields("DB001534").Value
                G2.Fields("DB001535").Value = G2com.Fields("DB001535").Value
                G2.Fields("DB001536").Value = G2com.Fields("DB001536").Value
                G2.Fields("DB001537").Value = G2com.Fields("DB001537").Value
                G2.Fields("DB001538").Value = G2com.Fields("DB001538").Value
                G2.Fields("DB001539").Value = G2com.Fields("DB001539").Value
                G2.Fields("DB001540").Value = G2com.Fields("DB001540").Value
                G2.Fields("DB001541").Value = G2com.Fields("DB001541").Value
                G2.Fields("DB001542").Value = G2com.Fields("DB001542").Value
                G2.Fields("DB001543").Value = G2com.Fields("DB001543").Value
                G2.Fields("DB001544").Value = G2com.Fields("DB001544").Value
                G2.Fields("DB001545").Value = G2com.Fields("DB001545").Value
                G2.Fields("DB001546").Value = G2com.Fields("DB001546").Value
                G2.Fields("DB001547").Value = G2com.Fields("DB001547").Value
                G2.Fields("DB001548").Value = G2com.Fields("DB001548").Value
                G2.Fields("DB001549").Value = G2com.Fields("DB001549").Value
                G2.Fields("DB001550").Value = G2com.Fields("DB001550").Value
                G2.Fields("DB001551").Value = G2com.Fields("DB001551").Value
                G2.Fields("DB001552").Value = G2com.Fields("DB001552").Value
                G2.Fields("DB001553").Value = G2com.Fields("DB001553").Value
                G2.Fields("DB001554").Value = G2com.Fields("DB001554").Value
                G2.Fields("DB001561").Value = G2com.Fields("DB001561").Value
                G2.Fields("DB001562").Value = G2com.Fields("DB001562").Value
                G2.Fields("DB001563").Value = G2com.Fields("DB001563").Value
                G2.Fields("DB001564").Value = G2com.Fields("DB001564").Value
                G2.Fields("DB001565").Value = G2com.Fields("DB001565").Value
                G2.Fields("DB001566").Value = G2com.Fields("DB001566").Value
                G2.Fields("DB001571").Value = G2com.Fields("DB001571").Value
                G2.Fields("DB001572").Value = G2com.Fields("DB001572").Value
                ' The DB6 groups do not all hold the same columns. DB601 has 001, 004 and 005;
                ' DB602 to DB609 each add 006, A07, B07 and 008; DB610 has only 001.
                G2.Fields("DB601001").Value = G2com.Fields("DB601001").Value
                G2.Fields("DB601004").Value = G2com.Fields("DB601004").Value
                G2.Fields("DB601005").Value = G2com.Fields("DB601005").Value
                G2.Fields("DB602001").Value = G2com.Fields("DB602001").Value
                G2.Fields("DB602004").Value = G2com.Fields("DB602004").Value
                G2.Fields("DB602005").Value = G2com.Fields("DB602005").Value
                G2.Fields("DB602006").Value = G2com.Fields("DB602006").Value
                G2.Fields("DB602A07").Value = G2com.Fields("DB602A07").Value
                G2.Fields("DB602B07").Value = G2com.Fields("DB602B07").Value
                G2.Fields("DB602008").Value = G2com.Fields("DB602008").Value
                G2.Fields("DB603001").Value = G2com.Fields("DB603001").Value
                G2.Fields("DB603004").Value = G2com.Fields("DB603004").Value
                G2.Fields("DB603005").Value = G2com.Fields("DB603005").Value
                G2.Fields("DB603006").Value = G2com.Fields("DB603006").Value
                G2.Fields("DB603A07").Value = G2com.Fields("DB603A07").Value
                G2.Fields("DB603B07").Value = G2com.Fields("DB603B07").Value
                G2.Fields("DB603008").Value = G2com.Fields("DB603008").Value
                G2.Fields("DB604001").Value = G2com.Fields("DB604001").Value
                G2.Fields("DB604004").Value = G2com.Fields("DB604004").Value
                G2.Fields("DB604005").Value = G2com.Fields("DB604005").Value
                G2.Fields("DB604006").Value = G2com.Fields("DB604006").Value
                G2.Fields("DB604A07").Value = G2com.Fields("DB604A07").Value
                G2.Fields("DB604B07").Value = G2com.Fields("DB604B07").Value
                G2.Fields("DB604008").Value = G2com.Fields("DB604008").Value
                G2.Fields("DB605001").Value = G2com.Fields("DB605001").Value
                G2.Fields("DB605004").Value = G2com.Fields("DB605004").Value
                G2.Fields("DB605005").Value = G2com.Fields("DB605005").Value
                G2.Fields("DB605006").Value = G2com.Fields("DB605006").Value
                G2.Fields("DB605A07").Value = G2com.Fields("DB605A07").Value
                G2.Fields("DB605B07").Value = G2com.Fields("DB605B07").Value
                G2.Fields("DB605008").Value = G2com.Fields("DB605008").Value
                G2.Fields("DB606001").Value = G2com.Fields("DB606001").Value
                G2.Fields("DB606004").Value = G2com.Fields("DB606004").Value
                G2.Fields("DB606005").Value = G2com.Fields("DB606005").Value
                G2.Fields("DB606006").Value = G2com.Fields("DB606006").Value
                G2.Fields("DB606A07").Value = G2com.Fields("DB606A07").Value
                G2.Fields("DB606B07").Value = G2com.Fields("DB606B07").Value
                G2.Fields("DB606008").Value = G2com.Fields("DB606008").Value
                G2.Fields("DB607001").Value = G2com.Fields("DB607001").Value
                G2.Fields("DB607004").Value = G2com.Fields("DB607004").Value
                G2.Fields("DB607005").Value = G2com.Fields("DB607005").Value
                G2.Fields("DB607006").Value = G2com.Fields("DB607006").Value
                G2.Fields("DB607A07").Value = G2com.Fields("DB607A07").Value
                G2.Fields("DB607B07").Value = G2com.Fields("DB607B07").Value
                G2.Fields("DB607008").Value = G2com.Fields("DB607008").Value
                G2.Fields("DB608001").Value = G2com.Fields("DB608001").Value
                G2.Fields("DB608004").Value = G2com.Fields("DB608004").Value
                G2.Fields("DB608005").Value = G2com.Fields("DB608005").Value
                G2.Fields("DB608006").Value = G2com.Fields("DB608006").Value
                G2.Fields("DB608A07").Value = G2com.Fields("DB608A07").Value
                G2.Fields("DB608B07").Value = G2com.Fields("DB608B07").Value
                G2.Fields("DB608008").Value = G2com.Fields("DB608008").Value
                G2.Fields("DB609001").Value = G2com.Fields("DB609001").Value
                G2.Fields("DB609004").Value = G2com.Fields("DB609004").Value
                G2.Fields("DB609005").Value = G2com.Fields("DB609005").Value
                G2.Fields("DB609006").Value = G2com.Fields("DB609006").Value
                G2.Fields("DB609A07").Value = G2com.Fields("DB609A07").Value
                G2.Fields("DB609B07").Value = G2com.Fields("DB609B07").Value
                G2.Fields("DB609008").Value = G2com.Fields("DB609008").Value
                G2.Fields("DB610001").Value = G2com.Fields("DB610001").Value
                G2.Fields("DC001001").Value = G2com.Fields("DC001001").Value
                G2.Fields("DC001002").Value = G2com.Fields("DC001002").Value
                G2.Fields("DC001003").Value = G2com.Fields("DC001003").Value
                G2.Fields("DC001004").Value = G2com.Fields("DC001004").Value
                G2.Fields("DC001005").Value = G2com.Fields("DC001005").Value
                G2.Fields("DC001006").Value = G2com.Fields("DC001006").Value
                G2.Fields("DC001007").Value = G2com.Fields("DC001007").Value
                G2.Fields("DC001008").Value = G2com.Fields("DC001008").Value
                G2.Fields("DC001009").Value = G2com.Fields("DC001009").Value
                G2.Fields("DC001010").Value = G2com.Fields("DC001010").Value
                G2.Fields("DC001011").Value = G2com.Fields("DC001011").Value
                G2.Fields("DC001012").Value = G2com.Fields("DC001012").Value
                G2.Fields("DC001013").Value = G2com.Fields("DC001013").Value
                G2.Fields("DC001014").Value = G2com.Fields("DC001014").Value
                G2.Fields("DC001015").Value = G2com.Fields("DC001015").Value
                G2.Fields("DC001016").Value = G2com.Fields("DC001016").Value
                G2.Fields("DC001017").Value = G2com.Fields("DC001017").Value
                G2.Fields("DC001018").Value = G2com.Fields("DC001018").Value
                ' DC001A19 and DC001B19 stand between DC001018 and DC001020, a lettered pair in
                ' the place of a single column.
                G2.Fields("DC001A19").Value = G2com.Fields("DC001A19").Value
                G2.Fields("DC001B19").Value = G2com.Fields("DC001B19").Value
                G2.Fields("DC001020").Value = G2com.Fields("DC001020").Value
                G2.Fields("DC001021").Value = G2com.Fields("DC001021").Value
                G2.Fields("DC001022").Value = G2com.Fields("DC001022").Value
                G2.Fields("DC001023").Value = G2com.Fields("DC001023").Value
                G2.Fields("DC001024").Value = G2com.Fields("DC001024").Value
                G2.Fields("DC001025").Value = G2com.Fields("DC001025").Value
                G2.Fields("DC001026").Value = G2com.Fields("DC001026").Value
                G2.Fields("DC001027").Value = G2com.Fields("DC001027").Value
                G2.Fields("DC001028").Value = G2com.Fields("DC001028").Value
                G2.Fields("DC001029").Value = G2com.Fields("DC001029").Value
                G2.Fields("DC001030").Value = G2com.Fields("DC001030").Value
                G2.Fields("DC001031").Value = G2com.Fields("DC001031").Value
                G2.Fields("DC001032").Value = G2com.Fields("DC001032").Value
                G2.Fields("DC001033").Value = G2com.Fields("DC001033").Value
                G2.Fields("DC001034").Value = G2com.Fields("DC001034").Value
                G2.Fields("DC001049").Value = G2com.Fields("DC001049").Value
                G2.Fields("DC001050").Value = G2com.Fields("DC001050").Value
                G2.Fields("DC001051").Value = G2com.Fields("DC001051").Value
                G2.Fields("DC001052").Value = G2com.Fields("DC001052").Value
                G2.Fields("DC001053").Value = G2com.Fields("DC001053").Value
                G2.Fields("DC001054").Value = G2com.Fields("DC001054").Value
                G2.Fields("DC001055").Value = G2com.Fields("DC001055").Value
                G2.Fields("DC001056").Value = G2com.Fields("DC001056").Value
                G2.Fields("DC001057").Value = G2com.Fields("DC001057").Value
                G2.Fields("DC001058").Value = G2com.Fields("DC001058").Value
                G2.Fields("DC001059").Value = G2com.Fields("DC001059").Value
                G2.Fields("DC001071").Value = G2com.Fields("DC001071").Value
                G2.Fields("DC001072").Value = G2com.Fields("DC001072").Value
                G2.Fields("DC001073").Value = G2com.Fields("DC001073").Value
                G2.Fields("DC001074").Value = G2com.Fields("DC001074").Value
                G2.Fields("DC001075").Value = G2com.Fields("DC001075").Value
                G2.Fields("DC001076").Value = G2com.Fields("DC001076").Value
                G2.Fields("DF001801").Value = G2com.Fields("DF001801").Value
                G2.Fields("DF001802").Value = G2com.Fields("DF001802").Value
                G2.Fields("DF001803").Value = G2com.Fields("DF001803").Value
                G2.Fields("DF001804").Value = G2com.Fields("DF001804").Value
                G2.Fields("DF001805").Value = G2com.Fields("DF001805").Value
                G2.Fields("DF001806").Value = G2com.Fields("DF001806").Value
                G2.Fields("DF001807").Value = G2com.Fields("DF001807").Value
                G2.Fields("DF001808").Value = G2com.Fields("DF001808").Value
                G2.Fields("DF001809").Value = G2com.Fields("DF001809").Value
                G2.Fields("DF001810").Value = G2com.Fields("DF001810").Value
                G2.Fields("DF001811").Value = G2com.Fields("DF001811").Value
                G2.Fields("DF001812").Value = G2com.Fields("DF001812").Value
                G2.Fields("DF001813").Value = G2com.Fields("DF001813").Value
                G2.Fields("DF001814").Value = G2com.Fields("DF001814").Value
                G2.Fields("DF001815").Value = G2com.Fields("DF001815").Value
                G2.Fields("DF001816").Value = G2com.Fields("DF001816").Value
                G2.Fields("DF001817").Value = G2com.Fields("DF001817").Value
                G2.Fields("DF001818").Value = G2com.Fields("DF001818").Value
                G2.Fields("DF001819").Value = G2com.Fields("DF001819").Value
                ' From here the DF list has lettered pairs in places, such as DF001A20 and
                ' DF001B20, each copied as its own column.
                G2.Fields("DF001A20").Value = G2com.Fields("DF001A20").Value
                G2.Fields("DF001B20").Value = G2com.Fields("DF001B20").Value
                G2.Fields("DF001A21").Value = G2com.Fields("DF001A21").Value
                G2.Fields("DF001B21").Value = G2com.Fields("DF001B21").Value
                G2.Fields("DF001A22").Value = G2com.Fields("DF001A22").Value
                G2.Fields("DF001B22").Value = G2com.Fields("DF001B22").Value
                G2.Fields("DF001823").Value = G2com.Fields("DF001823").Value
                G2.Fields("DF001824").Value = G2com.Fields("DF001824").Value
                G2.Fields("DF001825").Value = G2com.Fields("DF001825").Value
                G2.Fields("DF001826").Value = G2com.Fields("DF001826").Value
                G2.Fields("DF001827").Value = G2com.Fields("DF001827").Value
                G2.Fields("DF001828").Value = G2com.Fields("DF001828").Value
                G2.Fields("DF001829").Value = G2com.Fields("DF001829").Value
                G2.Fields("DF001830").Value = G2com.Fields("DF001830").Value
                G2.Fields("DF001831").Value = G2com.Fields("DF001831").Value
                G2.Fields("DF001832").Value = G2com.Fields("DF001832").Value
                G2.Fields("DF001833").Value = G2com.Fields("DF001833").Value
                G2.Fields("DF001834").Value = G2com.Fields("DF001834").Value
                G2.Fields("DF001A35").Value = G2com.Fields("DF001A35").Value
                G2.Fields("DF001B35").Value = G2com.Fields("DF001B35").Value
                G2.Fields("DF001A36").Value = G2com.Fields("DF001A36").Value
                G2.Fields("DF001B36").Value = G2com.Fields("DF001B36").Value
                G2.Fields("DF001A37").Value = G2com.Fields("DF001A37").Value
                G2.Fields("DF001B37").Value = G2com.Fields("DF001B37").Value
                G2.Fields("DF001838").Value = G2com.Fields("DF001838").Value
                G2.Fields("DF001839").Value = G2com.Fields("DF001839").Value
                G2.Fields("DF001840").Value = G2com.Fields("DF001840").Value
                G2.Fields("DF001841").Value = G2com.Fields("DF001841").Value
                G2.Fields("DF001842").Value = G2com.Fields("DF001842").Value
                G2.Fields("DF001843").Value = G2com.Fields("DF001843").Value
                G2.Fields("DF001844").Value = G2com.Fields("DF001844").Value
                G2.Fields("DF001845").Value = G2com.Fields("DF001845").Value
                G2.Fields("DF001846").Value = G2com.Fields("DF001846").Value
                G2.Fields("DF001847").Value = G2com.Fields("DF001847").Value
                G2.Fields("DF001848").Value = G2com.Fields("DF001848").Value
                G2.Fields("DF001849").Value = G2com.Fields("DF001849").Value
                G2.Fields("DF001850").Value = G2com.Fields("DF001850").Value
                G2.Fields("DF001851").Value = G2com.Fields("DF001851").Value
                G2.Fields("DF001852").Value = G2com.Fields("DF001852").Value
                G2.Fields("DF001853").Value = G2com.Fields("DF001853").Value
                ' Stores the G2 row; rows stored before a later failure in the same group stay in
                ' the table.
                G2.Update()
                G2com.MoveNext()
            Loop
            ' Both G2 recordsets are closed so the same objects can be opened again for the next
            ' source group.
            G2com.Close()
            G2.Close()
            'MODULO G3
            G3.Open("SELECT * FROM G3", Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockPessimistic)
            ' G3 is the last child table of each group, read with the same filter on the source ID
            ' and PROGRESSIVO.
            G3com.Open("SELECT * FROM G3 WHERE ID=" & IDcom & " AND PROGRESSIVO=" & Dcom.Fields("PROGRESSIVO").Value & "", Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)
            Do While G3com.EOF = False
                G3.AddNew()
                G3.Fields("ID").Value = IDcomAziendaPresente
                G3.Fields("PROGRESSIVO").Value = prog
                G3.Fields("CodiceAz").Value = Dcom.Fields("CodiceAz").Value
                G3.Fields("CF").Value = G3com.Fields("CF").Value
                G3.Fields("MODULO").Value = G3com.Fields("MODULO").Value
                ' G3 carries on the DF numbering where G2 stops: G2 ends at DF001853 and G3 starts
                ' at DF001854. After the DF columns it adds the DN family.
                G3.Fields("DF001854").Value = G3com.Fields("DF001854").Value
                G3.Fields("DF001855").Value = G3com.Fields("DF001855").Value
                G3.Fields("DF001856").Value = G3com.Fields("DF001856").Value
                G3.Fields("DF001A57").Value = G3com.Fields("DF001A57").Value
                G3.Fields("DF001B57").Value = G3com.Fields("DF001B57").Value
                G3.Fields("DF001A58").Value = G3com.Fields("DF001A58").Value
                G3.Fields("DF001B58").Value = G3com.Fields("DF001B58").Value
                G3.Fields("DF001A59").Value = G3com.Fields("DF001A59").Value
                G3.Fields("DF001B59").Value = G3com.Fields("DF001B59").Value
                G3.Fields("DF001860").Value = G3com.Fields("DF001860").Value
                G3.Fields("DF001861").Value = G3com.Fields("DF001861").Value
                G3.Fields("DF001862").Value = G3com.Fields("DF001862").Value
                G3.Fields("DF001863").Value = G3com.Fields("DF001863").Value
                G3.Fields("DF001864").Value = G3com.Fields("DF001864").Value
                G3.Fields("DF001865").Value = G3com.Fields("DF001865").Value
                G3.Fields("DF001866").Value = G3com.Fields("DF001866").Value
                G3.Fields("DF001867").Value = G3com.Fields("DF001867").Value
                G3.Fields("DF001868").Value = G3com.Fields("DF001868").Value
                G3.Fields("DF001869").Value = G3com.Fields("DF001869").Value
                G3.Fields("DF001870").Value = G3com.Fields("DF001870").Value
                G3.Fields("DF001871").Value = G3com.Fields("DF001871").Value
                G3.Fields("DF001872").Value = G3com.Fields("DF001872").Value
                G3.Fields("DF001873").Value = G3com.Fields("DF001873").Value
                G3.Fields("DF001874").Value = G3com.Fields("DF001874").Value
                G3.Fields("DF001A75").Value = G3com.Fields("DF001A75").Value
                G3.Fields("DF001B75").Value = G3com.Fields("DF001B75").Value
                G3.Fields("DF001876").Value = G3com.Fields("DF001876").Value
                G3.Fields("DF001877").Value = G3com.Fields("DF001877").Value
                G3.Fields("DF001878").Value = G3com.Fields("DF001878").Value
                G3.Fields("DF001879").Value = G3com.Fields("DF001879").Value
                G3.Fields("DF001880").Value = G3com.Fields("DF001880").Value
                G3.Fields("DF001881").Value = G3com.Fields("DF001881").Value
                G3.Fields("DF001882").Value = G3com.Fields("DF001882").Value
                G3.Fields("DF001A83").Value = G3com.Fields("DF001A83").Value
                G3.Fields("DF001B83").Value = G3com.Fields("DF001B83").Value
                G3.Fields("DF001884").Value = G3com.Fields("DF001884").Value
                G3.Fields("DF001885").Value = G3com.Fields("DF001885").Value
                G3.Fields("DF001886").Value = G3com.Fields("DF001886").Value
                G3.Fields("DF001887").Value = G3com.Fields("DF001887").Value
                G3.Fields("DF001888").Value = G3com.Fields("DF001888").Value
                G3.Fields("DF001889").Value = G3com.Fields("DF001889").Value
                G3.Fields("DF001890").Value = G3com.Fields("DF001890").Value
                G3.Fields("DF001891").Value = G3com.Fields("DF001891").Value
                G3.Fields("DF001892").Value = G3com.Fields("DF001892").Value
                G3.Fields("DF001893").Value = G3com.Fields("DF001893").Value
                G3.Fields("DF001894").Value = G3com.Fields("DF001894").Value
                G3.Fields("DF001895").Value = G3com.Fields("DF001895").Value
                G3.Fields("DF001A96").Value = G3com.Fields("DF001A96").Value
                G3.Fields("DF001B96").Value = G3com.Fields("DF001B96").Value
                G3.Fields("DF001A97").Value = G3com.Fields("DF001A97").Value
                G3.Fields("DF001B97").Value = G3com.Fields("DF001B97").Value
                G3.Fields("DF001898").Value = G3com.Fields("DF001898").Value
                G3.Fields("DF001899").Value = G3com.Fields("DF001899").Value
                G3.Fields("DF001900").Value = G3com.Fields("DF001900").Value
                G3.Fields("DF001901").Value = G3com.Fields("DF001901").Value
                G3.Fields("DF001902").Value = G3com.Fields("DF001902").Value
                G3.Fields("DF001903").Value = G3com.Fields("DF001903").Value
                G3.Fields("DF001904").Value = G3com.Fields("DF001904").Value
                G3.Fields("DF001905").Value = G3com.Fields("DF001905").Value
                G3.Fields("DF001906").Value = G3com.Fields("DF001906").Value
                G3.Fields("DF001907").Value = G3com.Fields("DF001907").Value
                G3.Fields("DF001908").Value = G3com.Fields("DF001908").Value
                G3.Fields("DF001909").Value = G3com.Fields("DF001909").Value
                G3.Fields("DF001910").Value = G3com.Fields("DF001910").Value
                G3.Fields("DF001911").Value = G3com.Fields("DF001911").Value
                ' The DF list jumps from DF001911 to DF001914; only the names listed are copied.
                G3.Fields("DF001914").Value = G3com.Fields("DF001914").Value
                G3.Fields("DF001915").Value = G3com.Fields("DF001915").Value
                G3.Fields("DF001916").Value = G3com.Fields("DF001916").Value
                ' The DN columns run without gaps from DN001001 to DN001043.
                G3.Fields("DN001001").Value = G3com.Fields("DN001001").Value
                G3.Fields("DN001002").Value = G3com.Fields("DN001002").Value
                G3.Fields("DN001003").Value = G3com.Fields("DN001003").Value
                G3.Fields("DN001004").Value = G3com.Fields("DN001004").Value
                G3.Fields("DN001005").Value = G3com.Fields("DN001005").Value
                G3.Fields("DN001006").Value = G3com.Fields("DN001006").Value
                G3.Fields("DN001007").Value = G3com.Fields("DN001007").Value
                G3.Fields("DN001008").Value = G3com.Fields("DN001008").Value
                G3.Fields("DN001009").Value = G3com.Fields("DN001009").Value
                G3.Fields("DN001010").Value = G3com.Fields("DN001010").Value
                G3.Fields("DN001011").Value = G3com.Fields("DN001011").Value
                G3.Fields("DN001012").Value = G3com.Fields("DN001012").Value
                G3.Fields("DN001013").Value = G3com.Fields("DN001013").Value
                G3.Fields("DN001014").Value = G3com.Fields("DN001014").Value
                G3.Fields("DN001015").Value = G3com.Fields("DN001015").Value
                G3.Fields("DN001016").Value = G3com.Fields("DN001016").Value
                G3.Fields("DN001017").Value = G3com.Fields("DN001017").Value
                G3.Fields("DN001018").Value = G3com.Fields("DN001018").Value
                G3.Fields("DN001019").Value = G3com.Fields("DN001019").Value
                G3.Fields("DN001020").Value = G3com.Fields("DN001020").Value
                G3.Fields("DN001021").Value = G3com.Fields("DN001021").Value
                G3.Fields("DN001022").Value = G3com.Fields("DN001022").Value
                G3.Fields("DN001023").Value = G3com.Fields("DN001023").Value
                G3.Fields("DN001024").Value = G3com.Fields("DN001024").Value
                G3.Fields("DN001025").Value = G3com.Fields("DN001025").Value
                G3.Fields("DN001026").Value = G3com.Fields("DN001026").Value
                G3.Fields("DN001027").Value = G3com.Fields("DN001027").Value
                G3.Fields("DN001028").Value = G3com.Fields("DN001028").Value
                G3.Fields("DN001029").Value = G3com.Fields("DN001029").Value
                G3.Fields("DN001030").Value = G3com.Fields("DN001030").Value
                G3.Fields("DN001031").Value = G3com.Fields("DN001031").Value
                G3.Fields("DN001032").Value = G3com.Fields("DN001032").Value
                G3.Fields("DN001033").Value = G3com.Fields("DN001033").Value
                G3.Fields("DN001034").Value = G3com.Fields("DN001034").Value
                G3.Fields("DN001035").Value = G3com.Fields("DN001035").Value
                G3.Fields("DN001036").Value = G3com.Fields("DN001036").Value
                G3.Fields("DN001037").Value = G3com.Fields("DN001037").Value
                G3.Fields("DN001038").Value = G3com.Fields("DN001038").Value
                G3.Fields("DN001039").Value = G3com.Fields("DN001039").Value
                G3.Fields("DN001040").Value = G3com.Fields("DN001040").Value
                G3.Fields("DN001041").Value = G3com.Fields("DN001041").Value
                G3.Fields("DN001042").Value = G3com.Fields("DN001042").Value
                G3.Fields("DN001043").Value = G3com.Fields("DN001043").Value
                ' Stores the G3 row, the last write of the current group.
                G3.Update()
                G3com.MoveNext()
            Loop
            ' With G3 closed, all four child recordsets are closed again before the outer loop
            ' moves on.
            G3com.Close()
            G3.Close()
            ' prog moves on only after the D row and all four child tables have been written, so
            ' one number covers the whole group. Example: with prog at 8, the first source group
            ' and its children all get 8, and the second source group starts at 9.
            prog = prog + 1

            ' Moves to the next source D row; the outer loop ends when the batch is used up.
            Dcom.MoveNext()
        Loop
        ' Both D recordsets are closed once the last source row is done. After an error that the
        ' user chose to skip, Resume Next still brings control back into the loop and on to these
        ' lines.
        Dcom.Close()
        D.Close()

        ' The imported batch is removed only after the copy loop has run to the end. It is kept
        ' when any error was skipped along the way by the user's choice in the handler.
        ' With an empty batch the loop never runs and the batch is removed straight away.
        If Not erroreSaltato Then
            ' The imported rows under IDcom are handed to EliminaModelloImportato only on this
            ' path, after the outer loop has finished and only if no error was skipped.
            EliminaModelloImportato(IDcom)
        End If

        ' Exit Sub keeps the normal path from running on into the error handler below.
        Exit Sub

' Reached on any runtime error after On Error GoTo. At this point Err still holds the number and
' text of the failing error.
errorperdichiarazione:
        ' GestioneERRORE gets the error number, its text, a label made of the form's title
        ' followed by the method name, and False, and its answer picks the path. Any answer other
        ' than "N" goes on with the copy. "N" takes the End branch, which stops the whole program
        ' at once, so none of the code after the failing statement runs.
        If GestioneERRORE(Err.Number, Err.Description, Me.Text & " FondiDichiarazione", False) <> "N" Then
            ' Setting the flag here is what keeps the batch from being passed to
            ' EliminaModelloImportato at the end, even when only one statement failed in the whole
            ' run.
            erroreSaltato = True
            ' Resume Next continues with the statement after the one that failed, so the copy goes
            ' on. Whatever that statement should have done is left undone; for example, a failed
            ' column assignment leaves that column at the new row's default when Update runs.
            Resume Next
        Else
            End
        End If

    End Sub

End Class
