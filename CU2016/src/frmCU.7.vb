Imports System.Data.OleDb
Imports System.ComponentModel
Imports Janus.Windows.UI.CommandBars
Imports ModuloGestioneCedolino
Imports ModuloGestioneCU
Partial Public Class frmCU
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the shared basModulo fields from the saved rows of section H and of tables G1, G2 and
    ''' G3 for one employee. rdhgProgressivo selects the rows in all four tables. rdhModolo is the
    ''' module number used only for H, and rdgModolo only for the G tables. QH and QG switch each
    ''' part on; with both False nothing is read. Fields are only ever written here, never cleared,
    ''' so values left from an earlier call stay unless basModulo is reset before the call.
    ''' </summary>
    Private Sub RiempiDatiHG(ByVal rdhgProgressivo As Long, ByVal QH As Boolean, ByVal rdhModolo As Long, ByVal QG As Boolean, ByVal rdgModolo As Long)

        ' Every runtime error below jumps to Errore, including a column name missing from its
        ' table or a value that cannot be assigned to its basModulo field. If the handler lets
        ' execution go on, Resume Next restarts at the statement after the failing one. That skips
        ' only the single bad field, and the remaining fields and rows are still copied.
        On Error GoTo Errore

        ' Each table has its own row view and loop counter, and each pair is used only by its own
        ' loop.
        Dim rdHG1 As DataRowView
        ' rdhcnt1 indexes the filtered H view from 0 upward. It is an Integer, the same type as
        ' the view's Count, so any row position the view reports fits in it.
        Dim rdhcnt1 As Integer

        ' rdg1 is reassigned on every pass of the G1 loop. Once that loop ends, it still refers to
        ' the last row visited, but nothing later in the method reads it again. The G2 and G3
        ' loops use their own variables instead.
        Dim rdg1 As DataRowView
        Dim rdgcnt1 As Integer

        Dim rdg2 As DataRowView
        Dim rdgcnt2 As Integer

        Dim rdg3 As DataRowView
        Dim rdgcnt3 As Integer

        'PER IL MODULO H
        If QH = True Then

            ' The BindingSource for H is declared inside the QH block, so with QH False no view
            ' over dsH is built and that dataset is not read at all. Each call creates a new one
            ' and assigns its filter before any row is read, so the rows visited depend only on
            ' the arguments of this call.
            Dim dvHG1 As BindingSource

            ' DataSource and DataMember together pick the list the view exposes. DataMember is
            ' looked up inside the DataSource, so dsH must contain a table named H for the view to
            ' show its rows.
            dvHG1 = New BindingSource
            ' The method only reads from frmModello.dsH. It never adds, edits, accepts or removes
            ' rows there, so the rows of dsH are left as they were after the call.
            dvHG1.DataSource = frmModello.dsH
            ' A DataMember naming a table that the dataset lacks raises an error at this
            ' assignment, and that error goes to Errore like any other.
            dvHG1.DataMember = "H"
            ' The key values are Longs joined into the filter text without quotes. With
            ' rdhgProgressivo = 125 and rdhModolo = 2 the filter reads "PROGRESSIVO =125 AND
            ' MODULO=2". The trailing empty string adds nothing.
            dvHG1.Filter = "PROGRESSIVO =" & rdhgProgressivo & " AND " & "MODULO=" & rdhModolo & ""

            ' With no matching row Count is 0, so the loop runs from 0 to -1, never executes, and
            ' leaves basModulo untouched. With several matching rows they are read in view order,
            ' and each non-null column of a later row overwrites the value taken from an earlier
            ' one.
            For rdhcnt1 = 0 To dvHG1.Count - 1
                ' Item(index) returns the DataRowView at that position in the filtered view. The
                ' For bound Count - 1 is worked out once when the loop starts, so the loop visits
                ' the rows counted at that moment. With two matching rows, index 0 and then index
                ' 1 are read. If the first has AU001001 = 10 and the second holds DBNull there,
                ' the field ends at 10; if the second held 20, it would end at 20.
                rdHG1 = dvHG1.Item(rdhcnt1)
                ' Inside the With block, .Row is the DataRow behind the view entry, and
                ' .Item(name) reads one column of this row by name. The quoted column names are
                ' resolved only when each line runs, whereas the basModulo field names on the left
                ' are checked when the code is compiled.
                With rdHG1
                    ' The check comes before the first field read, so no value of a removed row
                    ' reaches basModulo.
                    If .Row.RowState = DataRowState.Deleted Then
                        'SE ALCUNI RECORD SONO STATE CANCELLATI LI SALTO (A TEMPO DI ESECUZIONE VENGONO CANCELLATI DEFINITIVAMENTE)
                        Continue For
                    End If
                    ' A field is copied only when its column holds a value. A DBNull column is
                    ' skipped rather than assigned, so it neither clears the field nor passes
                    ' DBNull into it.
                    If Not IsDBNull(.Item("AU001001")) Then basModulo.AU001001 = .Item("AU001001")
                    ' Every copy line reads its column twice, once for the null test and once for
                    ' the assignment. Both reads come from the same row within one statement, so
                    ' the value copied is the value that was tested.
                    If Not IsDBNull(.Item("AU001002")) Then basModulo.AU001002 = .Item("AU001002")
                    If Not IsDBNull(.Item("AU001003")) Then basModulo.AU001003 = .Item("AU001003")
                    If Not IsDBNull(.Item("AU001004")) Then basModulo.AU001004 = .Item("AU001004")
                    If Not IsDBNull(.Item("AU001005")) Then basModulo.AU001005 = .Item("AU001005")
                    If Not IsDBNull(.Item("AU001006")) Then basModulo.AU001006 = .Item("AU001006")
                    If Not IsDBNull(.Item("AU001007")) Then basModulo.AU001007 = .Item("AU001007")
                    If Not IsDBNull(.Item("AU001008")) Then basModulo.AU001008 = .Item("AU001008")
                    If Not IsDBNull(.Item("AU001009")) Then basModulo.AU001009 = .Item("AU001009")
                    If Not IsDBNull(.Item("AU001010")) Then basModulo.AU001010 = .Item("AU001010")
                    If Not IsDBNull(.Item("AU001011")) Then basModulo.AU001011 = .Item("AU001011")
                    If Not IsDBNull(.Item("AU001012")) Then basModulo.AU001012 = .Item("AU001012")
                    If Not IsDBNull(.Item("AU001013")) Then basModulo.AU001013 = .Item("AU001013")
                    If Not IsDBNull(.Item("AU001014")) Then basModulo.AU001014 = .Item("AU001014")
                    If Not IsDBNull(.Item("AU001015")) Then basModulo.AU001015 = .Item("AU001015")
                    If Not IsDBNull(.Item("AU001016")) Then basModulo.AU001016 = .Item("AU001016")
                    If Not IsDBNull(.Item("AU001017")) Then basModulo.AU001017 = .Item("AU001017")
                    If Not IsDBNull(.Item("AU001018")) Then basModulo.AU001018 = .Item("AU001018")
                    If Not IsDBNull(.Item("AU001019")) Then basModulo.AU001019 = .Item("AU001019")
                    If Not IsDBNull(.Item("AU001020")) Then basModulo.AU001020 = .Item("AU001020")
                    ' AU001001 to AU001021 is one unbroken run of 21 columns. Because each quoted
                    ' name is looked up only at run time, a table lacking one of these columns
                    ' sends that single line to the handler. A table lacking all 21 would call the
                    ' handler 21 times for one row.
                    If Not IsDBNull(.Item("AU001021")) Then basModulo.AU001021 = .Item("AU001021")

                    ' Only the listed columns are read. Numbers absent from a run, such as
                    ' AU001022 to AU001028 here, are never copied by this method, so a new column
                    ' needs its own line and a matching basModulo field.
                    If Not IsDBNull(.Item("AU001029")) Then basModulo.AU001029 = .Item("AU001029")
                    ' AU001029 to AU001039 form the second H group, eleven consecutive columns.
                    If Not IsDBNull(.Item("AU001030")) Then basModulo.AU001030 = .Item("AU001030")
                    If Not IsDBNull(.Item("AU001031")) Then basModulo.AU001031 = .Item("AU001031")
                    If Not IsDBNull(.Item("AU001032")) Then basModulo.AU001032 = .Item("AU001032")
                    If Not IsDBNull(.Item("AU001033")) Then basModulo.AU001033 = .Item("AU001033")
                    If Not IsDBNull(.Item("AU001034")) Then basModulo.AU001034 = .Item("AU001034")
                    If Not IsDBNull(.Item("AU001035")) Then basModulo.AU001035 = .Item("AU001035")
                    If Not IsDBNull(.Item("AU001036")) Then basModulo.AU001036 = .Item("AU001036")
                    If Not IsDBNull(.Item("AU001037")) Then basModulo.AU001037 = .Item("AU001037")
                    If Not IsDBNull(.Item("AU001038")) Then basModulo.AU001038 = .Item("AU001038")
                    If Not IsDBNull(.Item("AU001039")) Then basModulo.AU001039 = .Item("AU001039")

                    ' After AU001039 the run jumps to AU001041 and AU001042, so AU001040 is not
                    ' read here. Whatever that column holds, if the table has it, never reaches
                    ' basModulo through this method.
                    If Not IsDBNull(.Item("AU001041")) Then basModulo.AU001041 = .Item("AU001041")
                    If Not IsDBNull(.Item("AU001042")) Then basModulo.AU001042 = .Item("AU001042")

                    ' The next group starts at AU001052, which leaves out AU001043 to AU001051.
                    ' The eleven lines from AU001052 to AU001062 are contiguous.
                    If Not IsDBNull(.Item("AU001052")) Then basModulo.AU001052 = .Item("AU001052")
                    If Not IsDBNull(.Item("AU001053")) Then basModulo.AU001053 = .Item("AU001053")
                    If Not IsDBNull(.Item("AU001054")) Then basModulo.AU001054 = .Item("AU001054")
                    If Not IsDBNull(.Item("AU001055")) Then basModulo.AU001055 = .Item("AU001055")
                    If Not IsDBNull(.Item("AU001056")) Then basModulo.AU001056 = .Item("AU001056")
                    If Not IsDBNull(.Item("AU001057")) Then basModulo.AU001057 = .Item("AU001057")
                    If Not IsDBNull(.Item("AU001058")) Then basModulo.AU001058 = .Item("AU001058")
                    If Not IsDBNull(.Item("AU001059")) Then basModulo.AU001059 = .Item("AU001059")
                    If Not IsDBNull(.Item("AU001060")) Then basModulo.AU001060 = .Item("AU001060")
                    If Not IsDBNull(.Item("AU001061")) Then basModulo.AU001061 = .Item("AU001061")
                    If Not IsDBNull(.Item("AU001062")) Then basModulo.AU001062 = .Item("AU001062")

                    ' AU001071 to AU001073 form a group of three, separated by gaps from the
                    ' groups before and after.
                    If Not IsDBNull(.Item("AU001071")) Then basModulo.AU001071 = .Item("AU001071")
                    If Not IsDBNull(.Item("AU001072")) Then basModulo.AU001072 = .Item("AU001072")
                    If Not IsDBNull(.Item("AU001073")) Then basModulo.AU001073 = .Item("AU001073")

                    ' AU001101 to AU001108 are eight consecutive columns, each copied under the
                    ' same null rule. A null in one of them leaves only that one field unchanged.
                    If Not IsDBNull(.Item("AU001101")) Then basModulo.AU001101 = .Item("AU001101")
                    If Not IsDBNull(.Item("AU001102")) Then basModulo.AU001102 = .Item("AU001102")
                    If Not IsDBNull(.Item("AU001103")) Then basModulo.AU001103 = .Item("AU001103")
                    If Not IsDBNull(.Item("AU001104")) Then basModulo.AU001104 = .Item("AU001104")
                    If Not IsDBNull(.Item("AU001105")) Then basModulo.AU001105 = .Item("AU001105")
                    If Not IsDBNull(.Item("AU001106")) Then basModulo.AU001106 = .Item("AU001106")
                    If Not IsDBNull(.Item("AU001107")) Then basModulo.AU001107 = .Item("AU001107")
                    If Not IsDBNull(.Item("AU001108")) Then basModulo.AU001108 = .Item("AU001108")

                    ' AU001131 to AU001138 are the last eight H columns. After them the With block
                    ' closes and the For moves to the next matching row, if any, which may
                    ' overwrite any of the fields just set.
                    If Not IsDBNull(.Item("AU001131")) Then basModulo.AU001131 = .Item("AU001131")
                    If Not IsDBNull(.Item("AU001132")) Then basModulo.AU001132 = .Item("AU001132")
                    If Not IsDBNull(.Item("AU001133")) Then basModulo.AU001133 = .Item("AU001133")
                    If Not IsDBNull(.Item("AU001134")) Then basModulo.AU001134 = .Item("AU001134")
                    If Not IsDBNull(.Item("AU001135")) Then basModulo.AU001135 = .Item("AU001135")
                    If Not IsDBNull(.Item("AU001136")) Then basModulo.AU001136 = .Item("AU001136")
                    If Not IsDBNull(.Item("AU001137")) Then basModulo.AU001137 = .Item("AU001137")
                    If Not IsDBNull(.Item("AU001138")) Then basModulo.AU001138 = .Item("AU001138")


                End With
            Next
        End If

        'PER IL MODULO G
        If QG = True Then

            ' The G block does not depend on the H block. A call with QH False and QG True reads
            ' only G1, G2 and G3, and every H field in basModulo keeps whatever value it held
            ' before the call.
            Dim dvG1 As BindingSource

            ' G1, G2 and G3 each come from their own dataset on frmModello: dsG1, dsG2 and dsG3.
            ' Each dataset must hold a table with the same name as the view's DataMember.
            dvG1 = New BindingSource
            dvG1.DataSource = frmModello.dsG1
            ' As with H, the name G1 must match a table inside dsG1 for the view to expose its
            ' rows.
            dvG1.DataMember = "G1"
            ' The G filter has the same shape as the H filter but uses rdgModolo. The H rows and G
            ' rows of one employee can therefore come from different module numbers.
            dvG1.Filter = "PROGRESSIVO =" & rdhgProgressivo & " AND " & "MODULO=" & rdgModolo & ""

            ' The same rules as the H loop apply: no matching row leaves the fields untouched, and
            ' a later row overwrites earlier non-null values.
            For rdgcnt1 = 0 To dvG1.Count - 1
                ' G1 rows are read by position, just as in the H loop. All matching G1 rows are
                ' processed before the G2 view is even created, so the G tables are read strictly
                ' one after another.
                rdg1 = dvG1.Item(rdgcnt1)
                ' Within this With block, .Item and .Row refer to rdg1, the current G1 row. The
                ' block ends before Next, so each pass works on the row just fetched.
                With rdg1
                    ' As for H, deleted rows are dropped before any field is read.
                    If .Row.RowState = DataRowState.Deleted Then
                        'SE ALCUNI RECORD SONO STATE CANCELLATI LI SALTO (A TEMPO DI ESECUZIONE VENGONO CANCELLATI DEFINITIVAMENTE)
                        Continue For
                    End If
                    ' G1, G2 and G3 each fill their own set of basModulo fields, distinct from
                    ' each other and from H. Reading them in this order therefore does not change
                    ' which value a field ends up with.
                    If Not IsDBNull(.Item("DB001001")) Then basModulo.DB001001 = .Item("DB001001")
                    If Not IsDBNull(.Item("DB001002")) Then basModulo.DB001002 = .Item("DB001002")
                    If Not IsDBNull(.Item("DB001003")) Then basModulo.DB001003 = .Item("DB001003")
                    If Not IsDBNull(.Item("DB001004")) Then basModulo.DB001004 = .Item("DB001004")
                    If Not IsDBNull(.Item("DB001005")) Then basModulo.DB001005 = .Item("DB001005")
                    If Not IsDBNull(.Item("DB001006")) Then basModulo.DB001006 = .Item("DB001006")
                    If Not IsDBNull(.Item("DB001007")) Then basModulo.DB001007 = .Item("DB001007")
                    If Not IsDBNull(.Item("DB001008")) Then basModulo.DB001008 = .Item("DB001008")
                    If Not IsDBNull(.Item("DB001009")) Then basModulo.DB001009 = .Item("DB001009")
                    If Not IsDBNull(.Item("DB001010")) Then basModulo.DB001010 = .Item("DB001010")
                    ' DB001001 to DB001011 form the first G1 group, eleven columns. The next group
                    ' starts at DB001021, so DB001012 to DB001020 are not read.
                    If Not IsDBNull(.Item("DB001011")) Then basModulo.DB001011 = .Item("DB001011")

                    ' DB001021 to DB001036 are sixteen consecutive columns, one line each.
                    If Not IsDBNull(.Item("DB001021")) Then basModulo.DB001021 = .Item("DB001021")
                    If Not IsDBNull(.Item("DB001022")) Then basModulo.DB001022 = .Item("DB001022")
                    If Not IsDBNull(.Item("DB001023")) Then basModulo.DB001023 = .Item("DB001023")
                    If Not IsDBNull(.Item("DB001024")) Then basModulo.DB001024 = .Item("DB001024")
                    If Not IsDBNull(.Item("DB001025")) Then basModulo.DB001025 = .Item("DB001025")
                    If Not IsDBNull(.Item("DB001026")) Then basModulo.DB001026 = .Item("DB001026")
                    If Not IsDBNull(.Item("DB001027")) Then basModulo.DB001027 = .Item("DB001027")
                    If Not IsDBNull(.Item("DB001028")) Then basModulo.DB001028 = .Item("DB001028")
                    If Not IsDBNull(.Item("DB001029")) Then basModulo.DB001029 = .Item("DB001029")
                    If Not IsDBNull(.Item("DB001030")) Then basModulo.DB001030 = .Item("DB001030")
                    If Not IsDBNull(.Item("DB001031")) Then basModulo.DB001031 = .Item("DB001031")
                    If Not IsDBNull(.Item("DB001032")) Then basModulo.DB001032 = .Item("DB001032")
                    If Not IsDBNull(.Item("DB001033")) Then basModulo.DB001033 = .Item("DB001033")
                    If Not IsDBNull(.Item("DB001034")) Then basModulo.DB001034 = .Item("DB001034")
                    If Not IsDBNull(.Item("DB001035")) Then basModulo.DB001035 = .Item("DB001035")
                    If Not IsDBNull(.Item("DB001036")) Then basModulo.DB001036 = .Item("DB001036")

                    ' Groups can be as small as two lines, like DB001051 and DB001052. The group
                    ' size makes no difference to how each column is tested and copied.
                    If Not IsDBNull(.Item("DB001051")) Then basModulo.DB001051 = .Item("DB001051")
                    If Not IsDBNull(.Item("DB001052")) Then basModulo.DB001052 = .Item("DB001052")

                    ' DB001061 to DB001064 form a group of four.
                    If Not IsDBNull(.Item("DB001061")) Then basModulo.DB001061 = .Item("DB001061")
                    If Not IsDBNull(.Item("DB001062")) Then basModulo.DB001062 = .Item("DB001062")
                    If Not IsDBNull(.Item("DB001063")) Then basModulo.DB001063 = .Item("DB001063")
                    If Not IsDBNull(.Item("DB001064")) Then basModulo.DB001064 = .Item("DB001064")

                    ' DB001071 to DB001075 and then DB001081 to DB001085 are two runs of five.
                    ' DB001076 to DB001080 are not read in between.
                    If Not IsDBNull(.Item("DB001071")) Then basModulo.DB001071 = .Item("DB001071")
                    If Not IsDBNull(.Item("DB001072")) Then basModulo.DB001072 = .Item("DB001072")
                    If Not IsDBNull(.Item("DB001073")) Then basModulo.DB001073 = .Item("DB001073")
                    If Not IsDBNull(.Item("DB001074")) Then basModulo.DB001074 = .Item("DB001074")
                    If Not IsDBNull(.Item("DB001075")) Then basModulo.DB001075 = .Item("DB001075")


                    If Not IsDBNull(.Item("DB001081")) Then basModulo.DB001081 = .Item("DB001081")
                    If Not IsDBNull(.Item("DB001082")) Then basModulo.DB001082 = .Item("DB001082")
                    If Not IsDBNull(.Item("DB001083")) Then basModulo.DB001083 = .Item("DB001083")
                    If Not IsDBNull(.Item("DB001084")) Then basModulo.DB001084 = .Item("DB001084")
                    If Not IsDBNull(.Item("DB001085")) Then basModulo.DB001085 = .Item("DB001085")

                    ' DB001091 to DB001094 are four columns. Pairs follow: 101 and 102, 106 and
                    ' 107, and 111 and 112.
                    If Not IsDBNull(.Item("DB001091")) Then basModulo.DB001091 = .Item("DB001091")
                    If Not IsDBNull(.Item("DB001092")) Then basModulo.DB001092 = .Item("DB001092")
                    If Not IsDBNull(.Item("DB001093")) Then basModulo.DB001093 = .Item("DB001093")
                    If Not IsDBNull(.Item("DB001094")) Then basModulo.DB001094 = .Item("DB001094")

                    If Not IsDBNull(.Item("DB001101")) Then basModulo.DB001101 = .Item("DB001101")
                    If Not IsDBNull(.Item("DB001102")) Then basModulo.DB001102 = .Item("DB001102")

                    If Not IsDBNull(.Item("DB001106")) Then basModulo.DB001106 = .Item("DB001106")
                    If Not IsDBNull(.Item("DB001107")) Then basModulo.DB001107 = .Item("DB001107")

                    If Not IsDBNull(.Item("DB001111")) Then basModulo.DB001111 = .Item("DB001111")
                    If Not IsDBNull(.Item("DB001112")) Then basModulo.DB001112 = .Item("DB001112")

                    ' DB001121 to DB001128 are eight consecutive columns.
                    If Not IsDBNull(.Item("DB001121")) Then basModulo.DB001121 = .Item("DB001121")
                    If Not IsDBNull(.Item("DB001122")) Then basModulo.DB001122 = .Item("DB001122")
                    If Not IsDBNull(.Item("DB001123")) Then basModulo.DB001123 = .Item("DB001123")
                    If Not IsDBNull(.Item("DB001124")) Then basModulo.DB001124 = .Item("DB001124")
                    If Not IsDBNull(.Item("DB001125")) Then basModulo.DB001125 = .Item("DB001125")
                    If Not IsDBNull(.Item("DB001126")) Then basModulo.DB001126 = .Item("DB001126")
                    If Not IsDBNull(.Item("DB001127")) Then basModulo.DB001127 = .Item("DB001127")
                    If Not IsDBNull(.Item("DB001128")) Then basModulo.DB001128 = .Item("DB001128")

                    ' DB001131 to DB001133, DB001141 to DB001143 and DB001151 to DB001153 are
                    ' three groups of three.
                    If Not IsDBNull(.Item("DB001131")) Then basModulo.DB001131 = .Item("DB001131")
                    If Not IsDBNull(.Item("DB001132")) Then basModulo.DB001132 = .Item("DB001132")
                    If Not IsDBNull(.Item("DB001133")) Then basModulo.DB001133 = .Item("DB001133")

                    If Not IsDBNull(.Item("DB001141")) Then basModulo.DB001141 = .Item("DB001141")
                    If Not IsDBNull(.Item("DB001142")) Then basModulo.DB001142 = .Item("DB001142")
                    If Not IsDBNull(.Item("DB001143")) Then basModulo.DB001143 = .Item("DB001143")

                    If Not IsDBNull(.Item("DB001151")) Then basModulo.DB001151 = .Item("DB001151")
                    If Not IsDBNull(.Item("DB001152")) Then basModulo.DB001152 = .Item("DB001152")
                    If Not IsDBNull(.Item("DB001153")) Then basModulo.DB001153 = .Item("DB001153")

                    ' DB001161 to DB001167 are seven consecutive columns.
                    If Not IsDBNull(.Item("DB001161")) Then basModulo.DB001161 = .Item("DB001161")
                    If Not IsDBNull(.Item("DB001162")) Then basModulo.DB001162 = .Item("DB001162")
                    If Not IsDBNull(.Item("DB001163")) Then basModulo.DB001163 = .Item("DB001163")
                    If Not IsDBNull(.Item("DB001164")) Then basModulo.DB001164 = .Item("DB001164")
                    If Not IsDBNull(.Item("DB001165")) Then basModulo.DB001165 = .Item("DB001165")
                    If Not IsDBNull(.Item("DB001166")) Then basModulo.DB001166 = .Item("DB001166")
                    If Not IsDBNull(.Item("DB001167")) Then basModulo.DB001167 = .Item("DB001167")

                    ' The numbering jumps from DB001167 to DB001261, so DB001168 to DB001260 are
                    ' not read by this method. DB001261 to DB001264 are four columns.
                    If Not IsDBNull(.Item("DB001261")) Then basModulo.DB001261 = .Item("DB001261")
                    If Not IsDBNull(.Item("DB001262")) Then basModulo.DB001262 = .Item("DB001262")
                    If Not IsDBNull(.Item("DB001263")) Then basModulo.DB001263 = .Item("DB001263")
                    If Not IsDBNull(.Item("DB001264")) Then basModulo.DB001264 = .Item("DB001264")

                    ' DB001271 to DB001275 and DB001281 to DB001285 are two runs of five, and
                    ' DB001291 to DB001294 follow as a run of four.
                    If Not IsDBNull(.Item("DB001271")) Then basModulo.DB001271 = .Item("DB001271")
                    If Not IsDBNull(.Item("DB001272")) Then basModulo.DB001272 = .Item("DB001272")
                    If Not IsDBNull(.Item("DB001273")) Then basModulo.DB001273 = .Item("DB001273")
                    If Not IsDBNull(.Item("DB001274")) Then basModulo.DB001274 = .Item("DB001274")
                    If Not IsDBNull(.Item("DB001275")) Then basModulo.DB001275 = .Item("DB001275")

                    If Not IsDBNull(.Item("DB001281")) Then basModulo.DB001281 = .Item("DB001281")
                    If Not IsDBNull(.Item("DB001282")) Then basModulo.DB001282 = .Item("DB001282")
                    If Not IsDBNull(.Item("DB001283")) Then basModulo.DB001283 = .Item("DB001283")
                    If Not IsDBNull(.Item("DB001284")) Then basModulo.DB001284 = .Item("DB001284")
                    If Not IsDBNull(.Item("DB001285")) Then basModulo.DB001285 = .Item("DB001285")

                    If Not IsDBNull(.Item("DB001291")) Then basModulo.DB001291 = .Item("DB001291")
                    If Not IsDBNull(.Item("DB001292")) Then basModulo.DB001292 = .Item("DB001292")
                    If Not IsDBNull(.Item("DB001293")) Then basModulo.DB001293 = .Item("DB001293")
                    If Not IsDBNull(.Item("DB001294")) Then basModulo.DB001294 = .Item("DB001294")

                    ' As in the 101 to 112 range earlier, 301 and 302, 306 and 307, and 311 and
                    ' 312 come as pairs.
                    If Not IsDBNull(.Item("DB001301")) Then basModulo.DB001301 = .Item("DB001301")
                    If Not IsDBNull(.Item("DB001302")) Then basModulo.DB001302 = .Item("DB001302")

                    If Not IsDBNull(.Item("DB001306")) Then basModulo.DB001306 = .Item("DB001306")
                    If Not IsDBNull(.Item("DB001307")) Then basModulo.DB001307 = .Item("DB001307")

                    If Not IsDBNull(.Item("DB001311")) Then basModulo.DB001311 = .Item("DB001311")
                    If Not IsDBNull(.Item("DB001312")) Then basModulo.DB001312 = .Item("DB001312")

                    ' DB001321 to DB001328 are eight columns, followed by DB001331 to DB001333,
                    ' three more.
                    If Not IsDBNull(.Item("DB001321")) Then basModulo.DB001321 = .Item("DB001321")
                    If Not IsDBNull(.Item("DB001322")) Then basModulo.DB001322 = .Item("DB001322")
                    If Not IsDBNull(.Item("DB001323")) Then basModulo.DB001323 = .Item("DB001323")
                    If Not IsDBNull(.Item("DB001324")) Then basModulo.DB001324 = .Item("DB001324")
                    If Not IsDBNull(.Item("DB001325")) Then basModulo.DB001325 = .Item("DB001325")
                    If Not IsDBNull(.Item("DB001326")) Then basModulo.DB001326 = .Item("DB001326")
                    If Not IsDBNull(.Item("DB001327")) Then basModulo.DB001327 = .Item("DB001327")
                    If Not IsDBNull(.Item("DB001328")) Then basModulo.DB001328 = .Item("DB001328")

                    If Not IsDBNull(.Item("DB001331")) Then basModulo.DB001331 = .Item("DB001331")
                    If Not IsDBNull(.Item("DB001332")) Then basModulo.DB001332 = .Item("DB001332")
                    If Not IsDBNull(.Item("DB001333")) Then basModulo.DB001333 = .Item("DB001333")

                    ' DB001341 to DB001352 are twelve consecutive columns.
                    If Not IsDBNull(.Item("DB001341")) Then basModulo.DB001341 = .Item("DB001341")
                    If Not IsDBNull(.Item("DB001342")) Then basModulo.DB001342 = .Item("DB001342")
                    If Not IsDBNull(.Item("DB001343")) Then basModulo.DB001343 = .Item("DB001343")
                    If Not IsDBNull(.Item("DB001344")) Then basModulo.DB001344 = .Item("DB001344")
                    If Not IsDBNull(.Item("DB001345")) Then basModulo.DB001345 = .Item("DB001345")
                    If Not IsDBNull(.Item("DB001346")) Then basModulo.DB001346 = .Item("DB001346")
                    If Not IsDBNull(.Item("DB001347")) Then basModulo.DB001347 = .Item("DB001347")
                    If Not IsDBNull(.Item("DB001348")) Then basModulo.DB001348 = .Item("DB001348")
                    If Not IsDBNull(.Item("DB001349")) Then basModulo.DB001349 = .Item("DB001349")
                    If Not IsDBNull(.Item("DB001350")) Then basModulo.DB001350 = .Item("DB001350")
                    If Not IsDBNull(.Item("DB001351")) Then basModulo.DB001351 = .Item("DB001351")
                    If Not IsDBNull(.Item("DB001352")) Then basModulo.DB001352 = .Item("DB001352")

                    ' DB001361 to DB001369 and the lines after the blank, DB001370 to DB001378,
                    ' make one unbroken run of eighteen columns. The blank line only groups the
                    ' text.
                    If Not IsDBNull(.Item("DB001361")) Then basModulo.DB001361 = .Item("DB001361")
                    If Not IsDBNull(.Item("DB001362")) Then basModulo.DB001362 = .Item("DB001362")
                    If Not IsDBNull(.Item("DB001363")) Then basModulo.DB001363 = .Item("DB001363")
                    If Not IsDBNull(.Item("DB001364")) Then basModulo.DB001364 = .Item("DB001364")
                    If Not IsDBNull(.Item("DB001365")) Then basModulo.DB001365 = .Item("DB001365")
                    If Not IsDBNull(.Item("DB001366")) Then basModulo.DB001366 = .Item("DB001366")
                    If Not IsDBNull(.Item("DB001367")) Then basModulo.DB001367 = .Item("DB001367")
                    If Not IsDBNull(.Item("DB001368")) Then basModulo.DB001368 = .Item("DB001368")
                    If Not IsDBNull(.Item("DB001369")) Then basModulo.DB001369 = .Item("DB001369")

                    If Not IsDBNull(.Item("DB001370")) Then basModulo.DB001370 = .Item("DB001370")
                    If Not IsDBNull(.Item("DB001371")) Then basModulo.DB001371 = .Item("DB001371")
                    If Not IsDBNull(.Item("DB001372")) Then basModulo.DB001372 = .Item("DB001372")
                    If Not IsDBNull(.Item("DB001373")) Then basModulo.DB001373 = .Item("DB001373")
                    If Not IsDBNull(.Item("DB001374")) Then basModulo.DB001374 = .Item("DB001374")
                    If Not IsDBNull(.Item("DB001375")) Then basModulo.DB001375 = .Item("DB001375")
                    If Not IsDBNull(.Item("DB001376")) Then basModulo.DB001376 = .Item("DB001376")
                    If Not IsDBNull(.Item("DB001377")) Then basModulo.DB001377 = .Item("DB001377")
                    If Not IsDBNull(.Item("DB001378")) Then basModulo.DB001378 = .Item("DB001378")

                    ' DB001391 to DB001397 are seven columns. DB001398 is not read, and DB001399
                    ' follows on its own.
                    If Not IsDBNull(.Item("DB001391")) Then basModulo.DB001391 = .Item("DB001391")
                    If Not IsDBNull(.Item("DB001392")) Then basModulo.DB001392 = .Item("DB001392")
                    If Not IsDBNull(.Item("DB001393")) Then basModulo.DB001393 = .Item("DB001393")
                    If Not IsDBNull(.Item("DB001394")) Then basModulo.DB001394 = .Item("DB001394")
                    If Not IsDBNull(.Item("DB001395")) Then basModulo.DB001395 = .Item("DB001395")
                    If Not IsDBNull(.Item("DB001396")) Then basModulo.DB001396 = .Item("DB001396")
                    If Not IsDBNull(.Item("DB001397")) Then basModulo.DB001397 = .Item("DB001397")

                    If Not IsDBNull(.Item("DB001399")) Then basModulo.DB001399 = .Item("DB001399")

                    ' DB001411 to DB001427 are seventeen consecutive columns.
                    If Not IsDBNull(.Item("DB001411")) Then basModulo.DB001411 = .Item("DB001411")
                    If Not IsDBNull(.Item("DB001412")) Then basModulo.DB001412 = .Item("DB001412")
                    If Not IsDBNull(.Item("DB001413")) Then basModulo.DB001413 = .Item("DB001413")
                    If Not IsDBNull(.Item("DB001414")) Then basModulo.DB001414 = .Item("DB001414")
                    If Not IsDBNull(.Item("DB001415")) Then basModulo.DB001415 = .Item("DB001415")
                    If Not IsDBNull(.Item("DB001416")) Then basModulo.DB001416 = .Item("DB001416")
                    If Not IsDBNull(.Item("DB001417")) Then basModulo.DB001417 = .Item("DB001417")
                    If Not IsDBNull(.Item("DB001418")) Then basModulo.DB001418 = .Item("DB001418")
                    If Not IsDBNull(.Item("DB001419")) Then basModulo.DB001419 = .Item("DB001419")
                    If Not IsDBNull(.Item("DB001420")) Then basModulo.DB001420 = .Item("DB001420")
                    If Not IsDBNull(.Item("DB001421")) Then basModulo.DB001421 = .Item("DB001421")
                    If Not IsDBNull(.Item("DB001422")) Then basModulo.DB001422 = .Item("DB001422")
                    If Not IsDBNull(.Item("DB001423")) Then basModulo.DB001423 = .Item("DB001423")
                    If Not IsDBNull(.Item("DB001424")) Then basModulo.DB001424 = .Item("DB001424")
                    If Not IsDBNull(.Item("DB001425")) Then basModulo.DB001425 = .Item("DB001425")
                    If Not IsDBNull(.Item("DB001426")) Then basModulo.DB001426 = .Item("DB001426")
                    If Not IsDBNull(.Item("DB001427")) Then basModulo.DB001427 = .Item("DB001427")

                    ' DB001431 to DB001444 are fourteen consecutive columns.
                    If Not IsDBNull(.Item("DB001431")) Then basModulo.DB001431 = .Item("DB001431")
                    If Not IsDBNull(.Item("DB001432")) Then basModulo.DB001432 = .Item("DB001432")
                    If Not IsDBNull(.Item("DB001433")) Then basModulo.DB001433 = .Item("DB001433")
                    If Not IsDBNull(.Item("DB001434")) Then basModulo.DB001434 = .Item("DB001434")
                    If Not IsDBNull(.Item("DB001435")) Then basModulo.DB001435 = .Item("DB001435")
                    If Not IsDBNull(.Item("DB001436")) Then basModulo.DB001436 = .Item("DB001436")
                    If Not IsDBNull(.Item("DB001437")) Then basModulo.DB001437 = .Item("DB001437")
                    If Not IsDBNull(.Item("DB001438")) Then basModulo.DB001438 = .Item("DB001438")
                    If Not IsDBNull(.Item("DB001439")) Then basModulo.DB001439 = .Item("DB001439")
                    If Not IsDBNull(.Item("DB001440")) Then basModulo.DB001440 = .Item("DB001440")
                    If Not IsDBNull(.Item("DB001441")) Then basModulo.DB001441 = .Item("DB001441")
                    If Not IsDBNull(.Item("DB001442")) Then basModulo.DB001442 = .Item("DB001442")
                    If Not IsDBNull(.Item("DB001443")) Then basModulo.DB001443 = .Item("DB001443")
                    If Not IsDBNull(.Item("DB001444")) Then basModulo.DB001444 = .Item("DB001444")

                    ' DB001451 to DB001462 are twelve columns. DB001463 and DB001464 are not read,
                    ' and the next group starts at DB001465.
                    If Not IsDBNull(.Item("DB001451")) Then basModulo.DB001451 = .Item("DB001451")
                    If Not IsDBNull(.Item("DB001452")) Then basModulo.DB001452 = .Item("DB001452")
                    If Not IsDBNull(.Item("DB001453")) Then basModulo.DB001453 = .Item("DB001453")
                    If Not IsDBNull(.Item("DB001454")) Then basModulo.DB001454 = .Item("DB001454")
                    If Not IsDBNull(.Item("DB001455")) Then basModulo.DB001455 = .Item("DB001455")
                    If Not IsDBNull(.Item("DB001456")) Then basModulo.DB001456 = .Item("DB001456")
                    If Not IsDBNull(.Item("DB001457")) Then basModulo.DB001457 = .Item("DB001457")
                    If Not IsDBNull(.Item("DB001458")) Then basModulo.DB001458 = .Item("DB001458")
                    If Not IsDBNull(.Item("DB001459")) Then basModulo.DB001459 = .Item("DB001459")
                    If Not IsDBNull(.Item("DB001460")) Then basModulo.DB001460 = .Item("DB001460")
                    If Not IsDBNull(.Item("DB001461")) Then basModulo.DB001461 = .Item("DB001461")
                    If Not IsDBNull(.Item("DB001462")) Then basModulo.DB001462 = .Item("DB001462")

                    ' DB001465 to DB001477 are thirteen consecutive columns.
                    If Not IsDBNull(.Item("DB001465")) Then basModulo.DB001465 = .Item("DB001465")
                    If Not IsDBNull(.Item("DB001466")) Then basModulo.DB001466 = .Item("DB001466")
                    If Not IsDBNull(.Item("DB001467")) Then basModulo.DB001467 = .Item("DB001467")
                    If Not IsDBNull(.Item("DB001468")) Then basModulo.DB001468 = .Item("DB001468")
                    If Not IsDBNull(.Item("DB001469")) Then basModulo.DB001469 = .Item("DB001469")
                    If Not IsDBNull(.Item("DB001470")) Then basModulo.DB001470 = .Item("DB001470")
                    If Not IsDBNull(.Item("DB001471")) Then basModulo.DB001471 = .Item("DB001471")
                    If Not IsDBNull(.Item("DB001472")) Then basModulo.DB001472 = .Item("DB001472")
                    If Not IsDBNull(.Item("DB001473")) Then basModulo.DB001473 = .Item("DB001473")
                    If Not IsDBNull(.Item("DB001474")) Then basModulo.DB001474 = .Item("DB001474")
                    If Not IsDBNull(.Item("DB001475")) Then basModulo.DB001475 = .Item("DB001475")
                    If Not IsDBNull(.Item("DB001476")) Then basModulo.DB001476 = .Item("DB001476")
                    If Not IsDBNull(.Item("DB001477")) Then basModulo.DB001477 = .Item("DB001477")

                    ' DB001481 to DB001488 are eight columns. The number 489 is then read only as
                    ' the pair DB001A89 and DB001B89.
                    If Not IsDBNull(.Item("DB001481")) Then basModulo.DB001481 = .Item("DB001481")
                    If Not IsDBNull(.Item("DB001482")) Then basModulo.DB001482 = .Item("DB001482")
                    If Not IsDBNull(.Item("DB001483")) Then basModulo.DB001483 = .Item("DB001483")
                    If Not IsDBNull(.Item("DB001484")) Then basModulo.DB001484 = .Item("DB001484")
                    If Not IsDBNull(.Item("DB001485")) Then basModulo.DB001485 = .Item("DB001485")
                    If Not IsDBNull(.Item("DB001486")) Then basModulo.DB001486 = .Item("DB001486")
                    If Not IsDBNull(.Item("DB001487")) Then basModulo.DB001487 = .Item("DB001487")
                    If Not IsDBNull(.Item("DB001488")) Then basModulo.DB001488 = .Item("DB001488")

                    ' Columns with a letter in place of a digit, such as DB001A89 and DB001B89,
                    ' are separate columns and separate fields. They are copied independently,
                    ' like the numeric ones.
                    If Not IsDBNull(.Item("DB001A89")) Then basModulo.DB001A89 = .Item("DB001A89")
                    If Not IsDBNull(.Item("DB001B89")) Then basModulo.DB001B89 = .Item("DB001B89")

                    ' Plain numbering resumes with DB001490 to DB001492. DB001493 to DB001495 are
                    ' not read.
                    If Not IsDBNull(.Item("DB001490")) Then basModulo.DB001490 = .Item("DB001490")
                    If Not IsDBNull(.Item("DB001491")) Then basModulo.DB001491 = .Item("DB001491")
                    If Not IsDBNull(.Item("DB001492")) Then basModulo.DB001492 = .Item("DB001492")

                    ' DB001496 to DB001499 are four consecutive columns.
                    If Not IsDBNull(.Item("DB001496")) Then basModulo.DB001496 = .Item("DB001496")
                    If Not IsDBNull(.Item("DB001497")) Then basModulo.DB001497 = .Item("DB001497")
                    If Not IsDBNull(.Item("DB001498")) Then basModulo.DB001498 = .Item("DB001498")
                    If Not IsDBNull(.Item("DB001499")) Then basModulo.DB001499 = .Item("DB001499")

                    ' DB001500 and DB001501 are the last columns read from a G1 row. After them
                    ' the loop goes on to the next matching G1 row, if any.
                    If Not IsDBNull(.Item("DB001500")) Then basModulo.DB001500 = .Item("DB001500")
                    If Not IsDBNull(.Item("DB001501")) Then basModulo.DB001501 = .Item("DB001501")

                End With
            Next

            ' The G2 view is built only after every matching G1 row has been read. Since it sits
            ' inside the same block, it is built only when QG is True.
            Dim dvG2 As BindingSource

            dvG2 = New BindingSource
            dvG2.DataSource = frmModello.dsG2
            dvG2.DataMember = "G2"
            ' This filter is built like the G1 one. With rdhgProgressivo = 125 and rdgModolo = 1
            ' it reads "PROGRESSIVO =125 AND MODULO=1".
            dvG2.Filter = "PROGRESSIVO =" & rdhgProgressivo & " AND " & "MODULO=" & rdgModolo & ""

            ' G2 is filtered on its own, with no link to what G1 returned. If G1 has no row for
            ' the given PROGRESSIVO and MODULO but G2 has one, the G1 fields stay unchanged and
            ' the G2 fields are still filled.
            For rdgcnt2 = 0 To dvG2.Count - 1
                ' Each pass fetches the G2 row at the current position. rdg2 then serves as the
                ' target of the With block.
                rdg2 = dvG2.Item(rdgcnt2)
                With rdg2
                    ' This is the same deleted-row test as in the H and G1 loops. Continue For
                    ' moves to the next index without reading any column of this row.
                    If .Row.RowState = DataRowState.Deleted Then
                        'SE ALCUNI RECORD SONO STATE CANCELLATI LI SALTO (A TEMPO DI ESECUZIONE VENGONO CANCELLATI DEFINITIVAMENTE)
                        Continue For
                    End If
                    ' G2 carries more than one prefix: the DB run continuing after DB001501, the
                    ' DB601 to DB610 groups, the DC columns, and the DF columns up to DF001853.
                    ' The DF run goes on in G3.
                    If Not IsDBNull(.Item("DB001511")) Then basModulo.DB001511 = .Item("DB001511")
                    If Not IsDBNull(.Item("DB001512")) Then basModulo.DB001512 = .Item("DB001512")
                    If Not IsDBNull(.Item("DB001513")) Then basModulo.DB001513 = .Item("DB001513")
                    If Not IsDBNull(.Item("DB001514")) Then basModulo.DB001514 = .Item("DB001514")
                    If Not IsDBNull(.Item("DB001515")) Then basModulo.DB001515 = .Item("DB001515")
                    If Not IsDBNull(.Item("DB001516")) Then basModulo.DB001516 = .Item("DB001516")
                    If Not IsDBNull(.Item("DB001517")) Then basModulo.DB001517 = .Item("DB001517")
                    If Not IsDBNull(.Item("DB001518")) Then basModulo.DB001518 = .Item("DB001518")
                    If Not IsDBNull(.Item("DB001519")) Then basModulo.DB001519 = .Item("DB001519")
                    If Not IsDBNull(.Item("DB001520")) Then basModulo.DB001520 = .Item("DB001520")
                    If Not IsDBNull(.Item("DB001521")) Then basModulo.DB001521 = .Item("DB001521")
                    If Not IsDBNull(.Item("DB001522")) Then basModulo.DB001522 = .Item("DB001522")

                    ' DB001511 to DB001522 before this line are twelve columns, and DB001523 to
                    ' DB001530 are not read. DB001531 to DB001554 that follow are twenty-four
                    ' consecutive columns.
                    If Not IsDBNull(.Item("DB001531")) Then basModulo.DB001531 = .Item("DB001531")
                    If Not IsDBNull(.Item("DB001532")) Then basModulo.DB001532 = .Item("DB001532")
                    If Not IsDBNull(.Item("DB001533")) Then basModulo.DB001533 = .Item("DB001533")
                    If Not IsDBNull(.Item("DB001534")) Then basModulo.DB001534 = .Item("DB001534")
                    If Not IsDBNull(.Item("DB001535")) Then basModulo.DB001535 = .Item("DB001535")
                    If Not IsDBNull(.Item("DB001536")) Then basModulo.DB001536 = .Item("DB001536")
                    If Not IsDBNull(.Item("DB001537")) Then basModulo.DB001537 = .Item("DB001537")
                    If Not IsDBNull(.Item("DB001538")) Then basModulo.DB001538 = .Item("DB001538")
                    If Not IsDBNull(.Item("DB001539")) Then basModulo.DB001539 = .Item("DB001539")
                    If Not IsDBNull(.Item("DB001540")) Then basModulo.DB001540 = .Item("DB001540")
                    If Not IsDBNull(.Item("DB001541")) Then basModulo.DB001541 = .Item("DB001541")
                    If Not IsDBNull(.Item("DB001542")) Then basModulo.DB001542 = .Item("DB001542")
                    If Not IsDBNull(.Item("DB001543")) Then basModulo.DB001543 = .Item("DB001543")
                    If Not IsDBNull(.Item("DB001544")) Then basModulo.DB001544 = .Item("DB001544")
                    If Not IsDBNull(.Item("DB001545")) Then basModulo.DB001545 = .Item("DB001545")
                    If Not IsDBNull(.Item("DB001546")) Then basModulo.DB001546 = .Item("DB001546")
                    If Not IsDBNull(.Item("DB001547")) Then basModulo.DB001547 = .Item("DB001547")
                    If Not IsDBNull(.Item("DB001548")) Then basModulo.DB001548 = .Item("DB001548")
                    If Not IsDBNull(.Item("DB001549")) Then basModulo.DB001549 = .Item("DB001549")
                    If Not IsDBNull(.Item("DB001550")) Then basModulo.DB001550 = .Item("DB001550")
                    If Not IsDBNull(.Item("DB001551")) Then basModulo.DB001551 = .Item("DB001551")
                    If Not IsDBNull(.Item("DB001552")) Then basModulo.DB001552 = .Item("DB001552")
                    If Not IsDBNull(.Item("DB001553")) Then basModulo.DB001553 = .Item("DB001553")
                    If Not IsDBNull(.Item("DB001554")) Then basModulo.DB001554 = .Item("DB001554")

                    ' DB001561 to DB001566, then DB001571 and DB001572, close the DB001 numbers
                    ' read from G2.
                    If Not IsDBNull(.Item("DB001561")) Then basModulo.DB001561 = .Item("DB001561")
                    If Not IsDBNull(.Item("DB001562")) Then basModulo.DB001562 = .Item("DB001562")
                    If Not IsDBNull(.Item("DB001563")) Then basModulo.DB001563 = .Item("DB001563")
                    If Not IsDBNull(.Item("DB001564")) Then basModulo.DB001564 = .Item("DB001564")
                    If Not IsDBNull(.Item("DB001565")) Then basModulo.DB001565 = .Item("DB001565")
                    If Not IsDBNull(.Item("DB001566")) Then basModulo.DB001566 = .Item("DB001566")

                    If Not IsDBNull(.Item("DB001571")) Then basModulo.DB001571 = .Item("DB001571")
                    If Not IsDBNull(.Item("DB001572")) Then basModulo.DB001572 = .Item("DB001572")

                    ' The DB601 group reads only 001, 004 and 005. Columns 002 and 003 are not
                    ' read in this group or in any of the DB60x groups below.
                    If Not IsDBNull(.Item("DB601001")) Then basModulo.DB601001 = .Item("DB601001")
                    If Not IsDBNull(.Item("DB601004")) Then basModulo.DB601004 = .Item("DB601004")
                    If Not IsDBNull(.Item("DB601005")) Then basModulo.DB601005 = .Item("DB601005")

                    ' Each group from DB602 to DB609 has the same seven columns in this order:
                    ' 001, 004, 005, 006, A07, B07 and 008. The A07 and B07 columns sit between
                    ' 006 and 008, and no plain 007 is read.
                    If Not IsDBNull(.Item("DB602001")) Then basModulo.DB602001 = .Item("DB602001")
                    If Not IsDBNull(.Item("DB602004")) Then basModulo.DB602004 = .Item("DB602004")
                    If Not IsDBNull(.Item("DB602005")) Then basModulo.DB602005 = .Item("DB602005")
                    If Not IsDBNull(.Item("DB602006")) Then basModulo.DB602006 = .Item("DB602006")
                    If Not IsDBNull(.Item("DB602A07")) Then basModulo.DB602A07 = .Item("DB602A07")
                    If Not IsDBNull(.Item("DB602B07")) Then basModulo.DB602B07 = .Item("DB602B07")
                    If Not IsDBNull(.Item("DB602008")) Then basModulo.DB602008 = .Item("DB602008")

                    If Not IsDBNull(.Item("DB603001")) Then basModulo.DB603001 = .Item("DB603001")
                    If Not IsDBNull(.Item("DB603004")) Then basModulo.DB603004 = .Item("DB603004")
                    If Not IsDBNull(.Item("DB603005")) Then basModulo.DB603005 = .Item("DB603005")
                    If Not IsDBNull(.Item("DB603006")) Then basModulo.DB603006 = .Item("DB603006")
                    If Not IsDBNull(.Item("DB603A07")) Then basModulo.DB603A07 = .Item("DB603A07")
                    If Not IsDBNull(.Item("DB603B07")) Then basModulo.DB603B07 = .Item("DB603B07")
                    If Not IsDBNull(.Item("DB603008")) Then basModulo.DB603008 = .Item("DB603008")

                    If Not IsDBNull(.Item("DB604001")) Then basModulo.DB604001 = .Item("DB604001")
                    If Not IsDBNull(.Item("DB604004")) Then basModulo.DB604004 = .Item("DB604004")
                    If Not IsDBNull(.Item("DB604005")) Then basModulo.DB604005 = .Item("DB604005")
                    If Not IsDBNull(.Item("DB604006")) Then basModulo.DB604006 = .Item("DB604006")
                    If Not IsDBNull(.Item("DB604A07")) Then basModulo.DB604A07 = .Item("DB604A07")
                    If Not IsDBNull(.Item("DB604B07")) Then basModulo.DB604B07 = .Item("DB604B07")
                    If Not IsDBNull(.Item("DB604008")) Then basModulo.DB604008 = .Item("DB604008")

                    If Not IsDBNull(.Item("DB605001")) Then basModulo.DB605001 = .Item("DB605001")
                    If Not IsDBNull(.Item("DB605004")) Then basModulo.DB605004 = .Item("DB605004")
                    If Not IsDBNull(.Item("DB605005")) Then basModulo.DB605005 = .Item("DB605005")
                    If Not IsDBNull(.Item("DB605006")) Then basModulo.DB605006 = .Item("DB605006")
                    If Not IsDBNull(.Item("DB605A07")) Then basModulo.DB605A07 = .Item("DB605A07")
                    If Not IsDBNull(.Item("DB605B07")) Then basModulo.DB605B07 = .Item("DB605B07")
                    If Not IsDBNull(.Item("DB605008")) Then basModulo.DB605008 = .Item("DB605008")

                    If Not IsDBNull(.Item("DB606001")) Then basModulo.DB606001 = .Item("DB606001")
                    If Not IsDBNull(.Item("DB606004")) Then basModulo.DB606004 = .Item("DB606004")
                    If Not IsDBNull(.Item("DB606005")) Then basModulo.DB606005 = .Item("DB606005")
                    If Not IsDBNull(.Item("DB606006")) Then basModulo.DB606006 = .Item("DB606006")
                    If Not IsDBNull(.Item("DB606A07")) Then basModulo.DB606A07 = .Item("DB606A07")
                    If Not IsDBNull(.Item("DB606B07")) Then basModulo.DB606B07 = .Item("DB606B07")
                    If Not IsDBNull(.Item("DB606008")) Then basModulo.DB606008 = .Item("DB606008")
                    If Not IsDBNull(.Item("DB606008")) Then basModulo.DB606008 = .Item("DB606008")

                    If Not IsDBNull(.Item("DB607001")) Then basModulo.DB607001 = .Item("DB607001")
                    If Not IsDBNull(.Item("DB607004")) Then basModulo.DB607004 = .Item("DB607004")
                    If Not IsDBNull(.Item("DB607005")) Then basModulo.DB607005 = .Item("DB607005")
                    If Not IsDBNull(.Item("DB607006")) Then basModulo.DB607006 = .Item("DB607006")
                    If Not IsDBNull(.Item("DB607A07")) Then basModulo.DB607A07 = .Item("DB607A07")
                    If Not IsDBNull(.Item("DB607B07")) Then basModulo.DB607B07 = .Item("DB607B07")
                    If Not IsDBNull(.Item("DB607008")) Then basModulo.DB607008 = .Item("DB607008")

                    If Not IsDBNull(.Item("DB608001")) Then basModulo.DB608001 = .Item("DB608001")
                    If Not IsDBNull(.Item("DB608004")) Then basModulo.DB608004 = .Item("DB608004")
                    If Not IsDBNull(.Item("DB608005")) Then basModulo.DB608005 = .Item("DB608005")
                    If Not IsDBNull(.Item("DB608006")) Then basModulo.DB608006 = .Item("DB608006")
                    If Not IsDBNull(.Item("DB608A07")) Then basModulo.DB608A07 = .Item("DB608A07")
                    If Not IsDBNull(.Item("DB608B07")) Then basModulo.DB608B07 = .Item("DB608B07")
                    If Not IsDBNull(.Item("DB608008")) Then basModulo.DB608008 = .Item("DB608008")

                    If Not IsDBNull(.Item("DB609001")) Then basModulo.DB609001 = .Item("DB609001")
                    If Not IsDBNull(.Item("DB609004")) Then basModulo.DB609004 = .Item("DB609004")
                    If Not IsDBNull(.Item("DB609005")) Then basModulo.DB609005 = .Item("DB609005")
                    If Not IsDBNull(.Item("DB609006")) Then basModulo.DB609006 = .Item("DB609006")
                    If Not IsDBNull(.Item("DB609A07")) Then basModulo.DB609A07 = .Item("DB609A07")
                    If Not IsDBNull(.Item("DB609B07")) Then basModulo.DB609B07 = .Item("DB609B07")
                    If Not IsDBNull(.Item("DB609008")) Then basModulo.DB609008 = .Item("DB609008")

                    ' The DB610 group reads a single column, DB610001, before the DC columns
                    ' begin.
                    If Not IsDBNull(.Item("DB610001")) Then basModulo.DB610001 = .Item("DB610001")

                    ' DC001001 to DC001006 open the DC columns. The numbering carries on unbroken
                    ' after the blank line.
                    If Not IsDBNull(.Item("DC001001")) Then basModulo.DC001001 = .Item("DC001001")
                    If Not IsDBNull(.Item("DC001002")) Then basModulo.DC001002 = .Item("DC001002")
                    If Not IsDBNull(.Item("DC001003")) Then basModulo.DC001003 = .Item("DC001003")
                    If Not IsDBNull(.Item("DC001004")) Then basModulo.DC001004 = .Item("DC001004")
                    If Not IsDBNull(.Item("DC001005")) Then basModulo.DC001005 = .Item("DC001005")
                    If Not IsDBNull(.Item("DC001006")) Then basModulo.DC001006 = .Item("DC001006")

                    ' DC001007 to DC001018 are twelve columns. The number 19 is then read only as
                    ' the pair DC001A19 and DC001B19, before DC001020.
                    If Not IsDBNull(.Item("DC001007")) Then basModulo.DC001007 = .Item("DC001007")
                    If Not IsDBNull(.Item("DC001008")) Then basModulo.DC001008 = .Item("DC001008")
                    If Not IsDBNull(.Item("DC001009")) Then basModulo.DC001009 = .Item("DC001009")
                    If Not IsDBNull(.Item("DC001010")) Then basModulo.DC001010 = .Item("DC001010")
                    If Not IsDBNull(.Item("DC001011")) Then basModulo.DC001011 = .Item("DC001011")
                    If Not IsDBNull(.Item("DC001012")) Then basModulo.DC001012 = .Item("DC001012")
                    If Not IsDBNull(.Item("DC001013")) Then basModulo.DC001013 = .Item("DC001013")
                    If Not IsDBNull(.Item("DC001014")) Then basModulo.DC001014 = .Item("DC001014")
                    If Not IsDBNull(.Item("DC001015")) Then basModulo.DC001015 = .Item("DC001015")
                    If Not IsDBNull(.Item("DC001016")) Then basModulo.DC001016 = .Item("DC001016")
                    If Not IsDBNull(.Item("DC001017")) Then basModulo.DC001017 = .Item("DC001017")
                    If Not IsDBNull(.Item("DC001018")) Then basModulo.DC001018 = .Item("DC001018")
                    If Not IsDBNull(.Item("DC001A19")) Then basModulo.DC001A19 = .Item("DC001A19")
                    If Not IsDBNull(.Item("DC001B19")) Then basModulo.DC001B19 = .Item("DC001B19")
                    If Not IsDBNull(.Item("DC001020")) Then basModulo.DC001020 = .Item("DC001020")

                    ' DC001021 to DC001034 are fourteen columns. The run then jumps to DC001049,
                    ' so DC001035 to DC001048 are not read.
                    If Not IsDBNull(.Item("DC001021")) Then basModulo.DC001021 = .Item("DC001021")
                    If Not IsDBNull(.Item("DC001022")) Then basModulo.DC001022 = .Item("DC001022")
                    If Not IsDBNull(.Item("DC001023")) Then basModulo.DC001023 = .Item("DC001023")
                    If Not IsDBNull(.Item("DC001024")) Then basModulo.DC001024 = .Item("DC001024")
                    If Not IsDBNull(.Item("DC001025")) Then basModulo.DC001025 = .Item("DC001025")
                    If Not IsDBNull(.Item("DC001026")) Then basModulo.DC001026 = .Item("DC001026")
                    If Not IsDBNull(.Item("DC001027")) Then basModulo.DC001027 = .Item("DC001027")
                    If Not IsDBNull(.Item("DC001028")) Then basModulo.DC001028 = .Item("DC001028")
                    If Not IsDBNull(.Item("DC001029")) Then basModulo.DC001029 = .Item("DC001029")
                    If Not IsDBNull(.Item("DC001030")) Then basModulo.DC001030 = .Item("DC001030")
                    If Not IsDBNull(.Item("DC001031")) Then basModulo.DC001031 = .Item("DC001031")
                    If Not IsDBNull(.Item("DC001032")) Then basModulo.DC001032 = .Item("DC001032")
                    If Not IsDBNull(.Item("DC001033")) Then basModulo.DC001033 = .Item("DC001033")
                    If Not IsDBNull(.Item("DC001034")) Then basModulo.DC001034 = .Item("DC001034")
                    ' DC001049 to DC001059 are eleven consecutive columns.
                    If Not IsDBNull(.Item("DC001049")) Then basModulo.DC001049 = .Item("DC001049")
                    If Not IsDBNull(.Item("DC001050")) Then basModulo.DC001050 = .Item("DC001050")
                    If Not IsDBNull(.Item("DC001051")) Then basModulo.DC001051 = .Item("DC001051")
                    If Not IsDBNull(.Item("DC001052")) Then basModulo.DC001052 = .Item("DC001052")
                    If Not IsDBNull(.Item("DC001053")) Then basModulo.DC001053 = .Item("DC001053")
                    If Not IsDBNull(.Item("DC001054")) Then basModulo.DC001054 = .Item("DC001054")
                    If Not IsDBNull(.Item("DC001055")) Then basModulo.DC001055 = .Item("DC001055")
                    If Not IsDBNull(.Item("DC001056")) Then basModulo.DC001056 = .Item("DC001056")
                    If Not IsDBNull(.Item("DC001057")) Then basModulo.DC001057 = .Item("DC001057")
                    If Not IsDBNull(.Item("DC001058")) Then basModulo.DC001058 = .Item("DC001058")
                    If Not IsDBNull(.Item("DC001059")) Then basModulo.DC001059 = .Item("DC001059")
                    ' After DC001059 the run jumps to DC001071, so DC001060 to DC001070 are not
                    ' read. DC001071 to DC001076 are the last DC columns.
                    If Not IsDBNull(.Item("DC001071")) Then basModulo.DC001071 = .Item("DC001071")
                    If Not IsDBNull(.Item("DC001072")) Then basModulo.DC001072 = .Item("DC001072")
                    If Not IsDBNull(.Item("DC001073")) Then basModulo.DC001073 = .Item("DC001073")
                    If Not IsDBNull(.Item("DC001074")) Then basModulo.DC001074 = .Item("DC001074")
                    If Not IsDBNull(.Item("DC001075")) Then basModulo.DC001075 = .Item("DC001075")
                    If Not IsDBNull(.Item("DC001076")) Then basModulo.DC001076 = .Item("DC001076")

                    ' DF001801 to DF001819 are nineteen consecutive columns.
                    If Not IsDBNull(.Item("DF001801")) Then basModulo.DF001801 = .Item("DF001801")
                    If Not IsDBNull(.Item("DF001802")) Then basModulo.DF001802 = .Item("DF001802")
                    If Not IsDBNull(.Item("DF001803")) Then basModulo.DF001803 = .Item("DF001803")
                    If Not IsDBNull(.Item("DF001804")) Then basModulo.DF001804 = .Item("DF001804")
                    If Not IsDBNull(.Item("DF001805")) Then basModulo.DF001805 = .Item("DF001805")
                    If Not IsDBNull(.Item("DF001806")) Then basModulo.DF001806 = .Item("DF001806")
                    If Not IsDBNull(.Item("DF001807")) Then basModulo.DF001807 = .Item("DF001807")
                    If Not IsDBNull(.Item("DF001808")) Then basModulo.DF001808 = .Item("DF001808")
                    If Not IsDBNull(.Item("DF001809")) Then basModulo.DF001809 = .Item("DF001809")
                    If Not IsDBNull(.Item("DF001810")) Then basModulo.DF001810 = .Item("DF001810")
                    If Not IsDBNull(.Item("DF001811")) Then basModulo.DF001811 = .Item("DF001811")
                    If Not IsDBNull(.Item("DF001812")) Then basModulo.DF001812 = .Item("DF001812")
                    If Not IsDBNull(.Item("DF001813")) Then basModulo.DF001813 = .Item("DF001813")
                    If Not IsDBNull(.Item("DF001814")) Then basModulo.DF001814 = .Item("DF001814")
                    If Not IsDBNull(.Item("DF001815")) Then basModulo.DF001815 = .Item("DF001815")
                    If Not IsDBNull(.Item("DF001816")) Then basModulo.DF001816 = .Item("DF001816")
                    If Not IsDBNull(.Item("DF001817")) Then basModulo.DF001817 = .Item("DF001817")
                    If Not IsDBNull(.Item("DF001818")) Then basModulo.DF001818 = .Item("DF001818")
                    If Not IsDBNull(.Item("DF001819")) Then basModulo.DF001819 = .Item("DF001819")

                    ' From 20 to 22, each number is read only as an A and B pair, giving six
                    ' columns. Plain numbering returns at DF001823.
                    If Not IsDBNull(.Item("DF001A20")) Then basModulo.DF001A20 = .Item("DF001A20")
                    If Not IsDBNull(.Item("DF001B20")) Then basModulo.DF001B20 = .Item("DF001B20")

                    If Not IsDBNull(.Item("DF001A21")) Then basModulo.DF001A21 = .Item("DF001A21")
                    If Not IsDBNull(.Item("DF001B21")) Then basModulo.DF001B21 = .Item("DF001B21")

                    If Not IsDBNull(.Item("DF001A22")) Then basModulo.DF001A22 = .Item("DF001A22")
                    If Not IsDBNull(.Item("DF001B22")) Then basModulo.DF001B22 = .Item("DF001B22")


                    ' DF001823 to DF001834 are twelve consecutive columns.
                    If Not IsDBNull(.Item("DF001823")) Then basModulo.DF001823 = .Item("DF001823")
                    If Not IsDBNull(.Item("DF001824")) Then basModulo.DF001824 = .Item("DF001824")
                    If Not IsDBNull(.Item("DF001825")) Then basModulo.DF001825 = .Item("DF001825")
                    If Not IsDBNull(.Item("DF001826")) Then basModulo.DF001826 = .Item("DF001826")
                    If Not IsDBNull(.Item("DF001827")) Then basModulo.DF001827 = .Item("DF001827")
                    If Not IsDBNull(.Item("DF001828")) Then basModulo.DF001828 = .Item("DF001828")
                    If Not IsDBNull(.Item("DF001829")) Then basModulo.DF001829 = .Item("DF001829")
                    If Not IsDBNull(.Item("DF001830")) Then basModulo.DF001830 = .Item("DF001830")
                    If Not IsDBNull(.Item("DF001831")) Then basModulo.DF001831 = .Item("DF001831")
                    If Not IsDBNull(.Item("DF001832")) Then basModulo.DF001832 = .Item("DF001832")
                    If Not IsDBNull(.Item("DF001833")) Then basModulo.DF001833 = .Item("DF001833")
                    If Not IsDBNull(.Item("DF001834")) Then basModulo.DF001834 = .Item("DF001834")

                    ' Numbers 35 to 37 are again read only as A and B pairs.
                    If Not IsDBNull(.Item("DF001A35")) Then basModulo.DF001A35 = .Item("DF001A35")
                    If Not IsDBNull(.Item("DF001B35")) Then basModulo.DF001B35 = .Item("DF001B35")

                    If Not IsDBNull(.Item("DF001A36")) Then basModulo.DF001A36 = .Item("DF001A36")
                    If Not IsDBNull(.Item("DF001B36")) Then basModulo.DF001B36 = .Item("DF001B36")

                    If Not IsDBNull(.Item("DF001A37")) Then basModulo.DF001A37 = .Item("DF001A37")
                    If Not IsDBNull(.Item("DF001B37")) Then basModulo.DF001B37 = .Item("DF001B37")


                    ' DF001838 to DF001853 are sixteen consecutive columns, the last ones read
                    ' from a G2 row.
                    If Not IsDBNull(.Item("DF001838")) Then basModulo.DF001838 = .Item("DF001838")
                    If Not IsDBNull(.Item("DF001839")) Then basModulo.DF001839 = .Item("DF001839")
                    If Not IsDBNull(.Item("DF001840")) Then basModulo.DF001840 = .Item("DF001840")
                    If Not IsDBNull(.Item("DF001841")) Then basModulo.DF001841 = .Item("DF001841")
                    If Not IsDBNull(.Item("DF001842")) Then basModulo.DF001842 = .Item("DF001842")
                    If Not IsDBNull(.Item("DF001843")) Then basModulo.DF001843 = .Item("DF001843")
                    If Not IsDBNull(.Item("DF001844")) Then basModulo.DF001844 = .Item("DF001844")
                    If Not IsDBNull(.Item("DF001845")) Then basModulo.DF001845 = .Item("DF001845")
                    If Not IsDBNull(.Item("DF001846")) Then basModulo.DF001846 = .Item("DF001846")
                    If Not IsDBNull(.Item("DF001847")) Then basModulo.DF001847 = .Item("DF001847")
                    If Not IsDBNull(.Item("DF001848")) Then basModulo.DF001848 = .Item("DF001848")
                    If Not IsDBNull(.Item("DF001849")) Then basModulo.DF001849 = .Item("DF001849")
                    If Not IsDBNull(.Item("DF001850")) Then basModulo.DF001850 = .Item("DF001850")
                    If Not IsDBNull(.Item("DF001851")) Then basModulo.DF001851 = .Item("DF001851")
                    If Not IsDBNull(.Item("DF001852")) Then basModulo.DF001852 = .Item("DF001852")
                    If Not IsDBNull(.Item("DF001853")) Then basModulo.DF001853 = .Item("DF001853")
                End With
            Next

            ' The G3 view is created after the G2 loop ends. It uses the same PROGRESSIVO and
            ' rdgModolo values as G1 and G2.
            Dim dvG3 As BindingSource

            dvG3 = New BindingSource
            dvG3.DataSource = frmModello.dsG3
            dvG3.DataMember = "G3"
            ' With rdhgProgressivo = 7 and rdgModolo = 3, this filter reads PROGRESSIVO =7 AND
            ' MODULO=3. That is the same text as the G1 and G2 filters in that call.
            dvG3.Filter = "PROGRESSIVO =" & rdhgProgressivo & " AND " & "MODULO=" & rdgModolo & ""

            For rdgcnt3 = 0 To dvG3.Count - 1
                ' The row at the current position is fetched, checked for deletion below, and only
                ' then read.
                rdg3 = dvG3.Item(rdgcnt3)
                With rdg3
                    If .Row.RowState = DataRowState.Deleted Then
                        'SE ALCUNI RECORD SONO STATE CANCELLATI LI SALTO (A TEMPO DI ESECUZIONE VENGONO CANCELLATI DEFINITIVAMENTE)
                        Continue For
                    End If
                    ' G3 picks up the DF run at DF001854, where G2 stopped, followed by the DN
                    ' columns and ANNOTAZIONI.
                    If Not IsDBNull(.Item("DF001854")) Then basModulo.DF001854 = .Item("DF001854")
                    If Not IsDBNull(.Item("DF001855")) Then basModulo.DF001855 = .Item("DF001855")
                    If Not IsDBNull(.Item("DF001856")) Then basModulo.DF001856 = .Item("DF001856")

                    ' Numbers 57 to 59 are read only as A and B pairs, six columns in all.
                    If Not IsDBNull(.Item("DF001A57")) Then basModulo.DF001A57 = .Item("DF001A57")
                    If Not IsDBNull(.Item("DF001B57")) Then basModulo.DF001B57 = .Item("DF001B57")

                    If Not IsDBNull(.Item("DF001A58")) Then basModulo.DF001A58 = .Item("DF001A58")
                    If Not IsDBNull(.Item("DF001B58")) Then basModulo.DF001B58 = .Item("DF001B58")

                    If Not IsDBNull(.Item("DF001A59")) Then basModulo.DF001A59 = .Item("DF001A59")
                    If Not IsDBNull(.Item("DF001B59")) Then basModulo.DF001B59 = .Item("DF001B59")

                    ' DF001860 to DF001874 are fifteen consecutive columns.
                    If Not IsDBNull(.Item("DF001860")) Then basModulo.DF001860 = .Item("DF001860")
                    If Not IsDBNull(.Item("DF001861")) Then basModulo.DF001861 = .Item("DF001861")
                    If Not IsDBNull(.Item("DF001862")) Then basModulo.DF001862 = .Item("DF001862")
                    If Not IsDBNull(.Item("DF001863")) Then basModulo.DF001863 = .Item("DF001863")
                    If Not IsDBNull(.Item("DF001864")) Then basModulo.DF001864 = .Item("DF001864")
                    If Not IsDBNull(.Item("DF001865")) Then basModulo.DF001865 = .Item("DF001865")
                    If Not IsDBNull(.Item("DF001866")) Then basModulo.DF001866 = .Item("DF001866")
                    If Not IsDBNull(.Item("DF001867")) Then basModulo.DF001867 = .Item("DF001867")
                    If Not IsDBNull(.Item("DF001868")) Then basModulo.DF001868 = .Item("DF001868")
                    If Not IsDBNull(.Item("DF001869")) Then basModulo.DF001869 = .Item("DF001869")
                    If Not IsDBNull(.Item("DF001870")) Then basModulo.DF001870 = .Item("DF001870")
                    If Not IsDBNull(.Item("DF001871")) Then basModulo.DF001871 = .Item("DF001871")
                    If Not IsDBNull(.Item("DF001872")) Then basModulo.DF001872 = .Item("DF001872")
                    If Not IsDBNull(.Item("DF001873")) Then basModulo.DF001873 = .Item("DF001873")
                    If Not IsDBNull(.Item("DF001874")) Then basModulo.DF001874 = .Item("DF001874")

                    ' Number 75 is an A and B pair, and DF001876 to DF001882, seven columns,
                    ' follow.
                    If Not IsDBNull(.Item("DF001A75")) Then basModulo.DF001A75 = .Item("DF001A75")
                    If Not IsDBNull(.Item("DF001B75")) Then basModulo.DF001B75 = .Item("DF001B75")

                    If Not IsDBNull(.Item("DF001876")) Then basModulo.DF001876 = .Item("DF001876")
                    If Not IsDBNull(.Item("DF001877")) Then basModulo.DF001877 = .Item("DF001877")
                    If Not IsDBNull(.Item("DF001878")) Then basModulo.DF001878 = .Item("DF001878")
                    If Not IsDBNull(.Item("DF001879")) Then basModulo.DF001879 = .Item("DF001879")
                    If Not IsDBNull(.Item("DF001880")) Then basModulo.DF001880 = .Item("DF001880")
                    If Not IsDBNull(.Item("DF001881")) Then basModulo.DF001881 = .Item("DF001881")
                    If Not IsDBNull(.Item("DF001882")) Then basModulo.DF001882 = .Item("DF001882")

                    ' Number 83 is an A and B pair, and DF001884 to DF001895, twelve columns,
                    ' follow.
                    If Not IsDBNull(.Item("DF001A83")) Then basModulo.DF001A83 = .Item("DF001A83")
                    If Not IsDBNull(.Item("DF001B83")) Then basModulo.DF001B83 = .Item("DF001B83")

                    If Not IsDBNull(.Item("DF001884")) Then basModulo.DF001884 = .Item("DF001884")
                    If Not IsDBNull(.Item("DF001885")) Then basModulo.DF001885 = .Item("DF001885")
                    If Not IsDBNull(.Item("DF001886")) Then basModulo.DF001886 = .Item("DF001886")
                    If Not IsDBNull(.Item("DF001887")) Then basModulo.DF001887 = .Item("DF001887")
                    If Not IsDBNull(.Item("DF001888")) Then basModulo.DF001888 = .Item("DF001888")
                    If Not IsDBNull(.Item("DF001889")) Then basModulo.DF001889 = .Item("DF001889")
                    If Not IsDBNull(.Item("DF001890")) Then basModulo.DF001890 = .Item("DF001890")
                    If Not IsDBNull(.Item("DF001891")) Then basModulo.DF001891 = .Item("DF001891")
                    If Not IsDBNull(.Item("DF001892")) Then basModulo.DF001892 = .Item("DF001892")
                    If Not IsDBNull(.Item("DF001893")) Then basModulo.DF001893 = .Item("DF001893")
                    If Not IsDBNull(.Item("DF001894")) Then basModulo.DF001894 = .Item("DF001894")
                    If Not IsDBNull(.Item("DF001895")) Then basModulo.DF001895 = .Item("DF001895")

                    ' Numbers 96 and 97 are A and B pairs, followed by DF001898 to DF001900.
                    If Not IsDBNull(.Item("DF001A96")) Then basModulo.DF001A96 = .Item("DF001A96")
                    If Not IsDBNull(.Item("DF001B96")) Then basModulo.DF001B96 = .Item("DF001B96")

                    If Not IsDBNull(.Item("DF001A97")) Then basModulo.DF001A97 = .Item("DF001A97")
                    If Not IsDBNull(.Item("DF001B97")) Then basModulo.DF001B97 = .Item("DF001B97")

                    If Not IsDBNull(.Item("DF001898")) Then basModulo.DF001898 = .Item("DF001898")
                    If Not IsDBNull(.Item("DF001899")) Then basModulo.DF001899 = .Item("DF001899")
                    If Not IsDBNull(.Item("DF001900")) Then basModulo.DF001900 = .Item("DF001900")

                    ' DF001901 to DF001911 are eleven columns. DF001912 and DF001913 are not read,
                    ' and the DF columns end with DF001914 to DF001916.
                    If Not IsDBNull(.Item("DF001901")) Then basModulo.DF001901 = .Item("DF001901")
                    If Not IsDBNull(.Item("DF001902")) Then basModulo.DF001902 = .Item("DF001902")
                    If Not IsDBNull(.Item("DF001903")) Then basModulo.DF001903 = .Item("DF001903")
                    If Not IsDBNull(.Item("DF001904")) Then basModulo.DF001904 = .Item("DF001904")
                    If Not IsDBNull(.Item("DF001905")) Then basModulo.DF001905 = .Item("DF001905")
                    If Not IsDBNull(.Item("DF001906")) Then basModulo.DF001906 = .Item("DF001906")
                    If Not IsDBNull(.Item("DF001907")) Then basModulo.DF001907 = .Item("DF001907")
                    If Not IsDBNull(.Item("DF001908")) Then basModulo.DF001908 = .Item("DF001908")
                    If Not IsDBNull(.Item("DF001909")) Then basModulo.DF001909 = .Item("DF001909")
                    If Not IsDBNull(.Item("DF001910")) Then basModulo.DF001910 = .Item("DF001910")
                    If Not IsDBNull(.Item("DF001911")) Then basModulo.DF001911 = .Item("DF001911")

                    If Not IsDBNull(.Item("DF001914")) Then basModulo.DF001914 = .Item("DF001914")
                    If Not IsDBNull(.Item("DF001915")) Then basModulo.DF001915 = .Item("DF001915")
                    If Not IsDBNull(.Item("DF001916")) Then basModulo.DF001916 = .Item("DF001916")

                    ' DN001001 to DN001043 are forty-three consecutive columns, with no gaps and
                    ' no A and B pairs.
                    If Not IsDBNull(.Item("DN001001")) Then basModulo.DN001001 = .Item("DN001001")
                    If Not IsDBNull(.Item("DN001002")) Then basModulo.DN001002 = .Item("DN001002")
                    If Not IsDBNull(.Item("DN001003")) Then basModulo.DN001003 = .Item("DN001003")
                    If Not IsDBNull(.Item("DN001004")) Then basModulo.DN001004 = .Item("DN001004")
                    If Not IsDBNull(.Item("DN001005")) Then basModulo.DN001005 = .Item("DN001005")
                    If Not IsDBNull(.Item("DN001006")) Then basModulo.DN001006 = .Item("DN001006")
                    If Not IsDBNull(.Item("DN001007")) Then basModulo.DN001007 = .Item("DN001007")
                    If Not IsDBNull(.Item("DN001008")) Then basModulo.DN001008 = .Item("DN001008")
                    If Not IsDBNull(.Item("DN001009")) Then basModulo.DN001009 = .Item("DN001009")
                    If Not IsDBNull(.Item("DN001010")) Then basModulo.DN001010 = .Item("DN001010")
                    If Not IsDBNull(.Item("DN001011")) Then basModulo.DN001011 = .Item("DN001011")
                    If Not IsDBNull(.Item("DN001012")) Then basModulo.DN001012 = .Item("DN001012")
                    If Not IsDBNull(.Item("DN001013")) Then basModulo.DN001013 = .Item("DN001013")
                    If Not IsDBNull(.Item("DN001014")) Then basModulo.DN001014 = .Item("DN001014")
                    If Not IsDBNull(.Item("DN001015")) Then basModulo.DN001015 = .Item("DN001015")
                    If Not IsDBNull(.Item("DN001016")) Then basModulo.DN001016 = .Item("DN001016")
                    If Not IsDBNull(.Item("DN001017")) Then basModulo.DN001017 = .Item("DN001017")
                    If Not IsDBNull(.Item("DN001018")) Then basModulo.DN001018 = .Item("DN001018")
                    If Not IsDBNull(.Item("DN001019")) Then basModulo.DN001019 = .Item("DN001019")
                    If Not IsDBNull(.Item("DN001020")) Then basModulo.DN001020 = .Item("DN001020")
                    If Not IsDBNull(.Item("DN001021")) Then basModulo.DN001021 = .Item("DN001021")
                    If Not IsDBNull(.Item("DN001022")) Then basModulo.DN001022 = .Item("DN001022")
                    If Not IsDBNull(.Item("DN001023")) Then basModulo.DN001023 = .Item("DN001023")
                    If Not IsDBNull(.Item("DN001024")) Then basModulo.DN001024 = .Item("DN001024")
                    If Not IsDBNull(.Item("DN001025")) Then basModulo.DN001025 = .Item("DN001025")
                    If Not IsDBNull(.Item("DN001026")) Then basModulo.DN001026 = .Item("DN001026")
                    If Not IsDBNull(.Item("DN001027")) Then basModulo.DN001027 = .Item("DN001027")
                    If Not IsDBNull(.Item("DN001028")) Then basModulo.DN001028 = .Item("DN001028")
                    If Not IsDBNull(.Item("DN001029")) Then basModulo.DN001029 = .Item("DN001029")
                    If Not IsDBNull(.Item("DN001030")) Then basModulo.DN001030 = .Item("DN001030")
                    If Not IsDBNull(.Item("DN001031")) Then basModulo.DN001031 = .Item("DN001031")
                    If Not IsDBNull(.Item("DN001032")) Then basModulo.DN001032 = .Item("DN001032")
                    If Not IsDBNull(.Item("DN001033")) Then basModulo.DN001033 = .Item("DN001033")
                    If Not IsDBNull(.Item("DN001034")) Then basModulo.DN001034 = .Item("DN001034")
                    If Not IsDBNull(.Item("DN001035")) Then basModulo.DN001035 = .Item("DN001035")
                    If Not IsDBNull(.Item("DN001036")) Then basModulo.DN001036 = .Item("DN001036")
                    If Not IsDBNull(.Item("DN001037")) Then basModulo.DN001037 = .Item("DN001037")
                    If Not IsDBNull(.Item("DN001038")) Then basModulo.DN001038 = .Item("DN001038")
                    If Not IsDBNull(.Item("DN001039")) Then basModulo.DN001039 = .Item("DN001039")
                    If Not IsDBNull(.Item("DN001040")) Then basModulo.DN001040 = .Item("DN001040")
                    If Not IsDBNull(.Item("DN001041")) Then basModulo.DN001041 = .Item("DN001041")
                    If Not IsDBNull(.Item("DN001042")) Then basModulo.DN001042 = .Item("DN001042")
                    If Not IsDBNull(.Item("DN001043")) Then basModulo.DN001043 = .Item("DN001043")


                    ' ANNOTAZIONI is read only from G3 and follows the same null rule as the
                    ' numbered fields.
                    If Not IsDBNull(.Item("ANNOTAZIONI")) Then basModulo.ANNOTAZIONI = .Item("ANNOTAZIONI")

                End With
            Next
        End If

        ' This keeps the normal path from falling into the error handler below.
        Exit Sub
' Errore is reached only through On Error GoTo, since the normal path leaves at Exit Sub. At this
' point Err still holds the number and text of the error that caused the jump.
Errore:
        ' The handler receives the error number, its text, and the form caption joined to the
        ' method name as the location. Any answer other than "N" resumes inside the same loop and
        ' With block, so the following fields and rows are still read. On "N" the End statement
        ' below stops the whole application at once, not just this form.
        If basGestioneErrore.GestioneERRORE(Err.Number, Err.Description, Me.Text & " - " & "RiempiDatiHG", False) <> "N" Then
            ' Resume Next clears the error and carries on with the statement after the failing
            ' one. For example, if a G1 row lacks DB001003, that line fails and the handler runs.
            ' On any answer but N, reading continues with DB001004 in the same row. The handler
            ' runs once per failing line, so a table missing many columns produces one handler
            ' call for each.
            Resume Next
        End If
        End


    End Sub
End Class
