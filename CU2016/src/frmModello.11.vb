' Writes the current values of the form's G2 fields back into the dataset, either by editing the
' matching row or by handing off to the record-creation routine. The row is found by progressive
' number and module through a filtered BindingSource over the G2 table of dsG2, and each column is
' filled from the form-level variable of the same name. Errors go to a shared handler that decides
' whether to carry on with the next statement or end the program.
Imports ZallaFenGestioneErrore.basGestioneErrore
Imports System.Drawing.Printing
Imports Chilkat


Partial Public Class frmModello
    Inherits System.Windows.Forms.Form

#Region "Dichiarazione Variabili generali corpo maschera "
#End Region

#Region "Routine"

    ''' <summary>
    ''' Keys the update on the pair mrg2Progressivo and mrg2Modulo; every form-level field variable
    ''' it reads must already hold the values to store, since nothing here recomputes or checks
    ''' them.
    ''' </summary>
    Private Sub ModificaRecordG2(ByVal mrg2Progressivo As Long, ByVal mrg2Modulo As Long)
        ' With this handler active, a failing assignment, such as a value the target column cannot
        ' convert, jumps to errori instead of stopping at that column.
        On Error GoTo errori
        '********************************************************************
        '*    revisione:  v.7.0 del 03/02/2014                              *
        '*    reso compatibile al tracciato 730                             *
        '********************************************************************
        '*    revisione:  v.6.0 del 03/12/2012                              *
        '*    reso compatibile al tracciato 730                             *
        '********************************************************************
        Dim bsG2 As New BindingSource
        ' Holds the row that is edited in place; it stays Nothing when no row matches, and then it
        ' is never touched.
        Dim drvG2 As DataRowView
        ' The BindingSource is local, so its filter shapes only this lookup over dsG2 and is
        ' dropped when the method returns.
        bsG2.DataSource = dsG2
        bsG2.DataMember = "G2"
        ' Both keys are numbers joined into the expression without quotes, for example progressive
        ' 5 and module 2 give "PROGRESSIVO =5 AND MODULO=2".
        bsG2.Filter = "PROGRESSIVO =" & mrg2Progressivo & " AND MODULO=" & mrg2Modulo & ""
        ' The count is tested as a Boolean, so any non-zero number of matches takes the edit path
        ' and zero takes the create path.
        If bsG2.Count Then
            ' Only the first matching row is edited; if several rows share the same progressive
            ' and module, the others keep their old values.
            drvG2 = bsG2(0)
            ' BeginEdit holds the column writes below as proposed values until EndEdit commits
            ' them to the underlying DataRow together.
            drvG2.BeginEdit()
            ' The CF column takes Dato(1) rather than a field variable of its own name.
            drvG2("CF") = Dato(1)
            '****** DATI ANAGRAFICI QUADRO G1 ******
            drvG2("DB001511") = DB001511
            ' From here on each column name matches its source variable one for one, so a new
            ' field needs a column in G2, a variable on the form and a line here.
            drvG2("DB001512") = DB001512
            drvG2("DB001513") = DB001513
            drvG2("DB001514") = DB001514
            drvG2("DB001515") = DB001515
            drvG2("DB001516") = DB001516
            drvG2("DB001517") = DB001517
            drvG2("DB001518") = DB001518
            drvG2("DB001519") = DB001519
            drvG2("DB001520") = DB001520
            drvG2("DB001521") = DB001521
            drvG2("DB001522") = DB001522
            drvG2("DB001531") = DB001531
            drvG2("DB001532") = DB001532
            drvG2("DB001533") = DB001533
            drvG2("DB001534") = DB001534
            drvG2("DB001535") = DB001535
            drvG2("DB001536") = DB001536
            drvG2("DB001537") = DB001537
            drvG2("DB001538") = DB001538
            drvG2("DB001539") = DB001539
            drvG2("DB001540") = DB001540
            drvG2("DB001541") = DB001541
            drvG2("DB001542") = DB001542
            drvG2("DB001543") = DB001543
            drvG2("DB001544") = DB001544
            drvG2("DB001545") = DB001545
            drvG2("DB001546") = DB001546
            drvG2("DB001547") = DB001547
            drvG2("DB001548") = DB001548
            drvG2("DB001549") = DB001549
            drvG2("DB001550") = DB001550
            drvG2("DB001551") = DB001551
            drvG2("DB001552") = DB001552
            drvG2("DB001553") = DB001553
            drvG2("DB001554") = DB001554

            ' The personal-data block continues with the numbers in the sixties and seventies.
            drvG2("DB001561") = DB001561
            drvG2("DB001562") = DB001562
            drvG2("DB001563") = DB001563
            drvG2("DB001564") = DB001564
            drvG2("DB001565") = DB001565
            drvG2("DB001566") = DB001566
            drvG2("DB001571") = DB001571
            drvG2("DB001572") = DB001572
            '****** QUADRO B (OLD) ******
            drvG2("DB601001") = DB601001
            ' Each numbered row of this block writes columns 001, 004 and 005, and from row 602 on
            ' also 006, the A07 and B07 pair and 008.
            drvG2("DB601004") = DB601004
            drvG2("DB601005") = DB601005
            drvG2("DB602001") = DB602001
            drvG2("DB602004") = DB602004
            drvG2("DB602005") = DB602005
            drvG2("DB602006") = DB602006
            ' A07 and B07 are separate columns of the same line, and each needs its own
            ' assignment.
            drvG2("DB602A07") = DB602A07
            drvG2("DB602B07") = DB602B07
            drvG2("DB602008") = DB602008
            drvG2("DB603001") = DB603001
            drvG2("DB603004") = DB603004
            drvG2("DB603005") = DB603005
            drvG2("DB603006") = DB603006
            drvG2("DB603A07") = DB603A07
            drvG2("DB603B07") = DB603B07
            drvG2("DB603008") = DB603008
            drvG2("DB604001") = DB604001
            drvG2("DB604004") = DB604004
            drvG2("DB604005") = DB604005
            drvG2("DB604006") = DB604006
            drvG2("DB604A07") = DB604A07
            drvG2("DB604B07") = DB604B07
            drvG2("DB604008") = DB604008
            drvG2("DB605001") = DB605001
            drvG2("DB605004") = DB605004
            drvG2("DB605005") = DB605005
            drvG2("DB605006") = DB605006
            drvG2("DB605A07") = DB605A07
            drvG2("DB605B07") = DB605B07
            drvG2("DB605008") = DB605008
            drvG2("DB606001") = DB606001
            drvG2("DB606004") = DB606004
            drvG2("DB606005") = DB606005
            drvG2("DB606006") = DB606006
            drvG2("DB606A07") = DB606A07
            drvG2("DB606B07") = DB606B07
            drvG2("DB606008") = DB606008
            drvG2("DB607001") = DB607001
            drvG2("DB607004") = DB607004
            drvG2("DB607005") = DB607005
            drvG2("DB607006") = DB607006
            drvG2("DB607A07") = DB607A07
            drvG2("DB607B07") = DB607B07
            drvG2("DB607008") = DB607008
            drvG2("DB608001") = DB608001
            drvG2("DB608004") = DB608004
            drvG2("DB608005") = DB608005
            drvG2("DB608006") = DB608006
            drvG2("DB608A07") = DB608A07
            drvG2("DB608B07") = DB608B07
            drvG2("DB608008") = DB608008
            drvG2("DB609001") = DB609001
            drvG2("DB609004") = DB609004
            drvG2("DB609005") = DB609005
            drvG2("DB609006") = DB609006
            drvG2("DB609A07") = DB609A07
            drvG2("DB609B07") = DB609B07
            drvG2("DB609008") = DB609008
            drvG2("DB610001") = DB610001
            '****** QUADRO C ******
            drvG2("DC001001") = DC001001
            ' The C block writes its lines in numeric order, with the single split column 19
            ' stored as DC001A19 and DC001B19.
            drvG2("DC001002") = DC001002
            drvG2("DC001003") = DC001003
            drvG2("DC001004") = DC001004
            drvG2("DC001005") = DC001005
            drvG2("DC001006") = DC001006
            drvG2("DC001007") = DC001007
            drvG2("DC001008") = DC001008
            drvG2("DC001009") = DC001009
            drvG2("DC001010") = DC001010
            drvG2("DC001011") = DC001011
            drvG2("DC001012") = DC001012
            drvG2("DC001013") = DC001013
            drvG2("DC001014") = DC001014
            drvG2("DC001015") = DC001015
            drvG2("DC001016") = DC001016
            drvG2("DC001017") = DC001017
            drvG2("DC001018") = DC001018
            drvG2("DC001A19") = DC001A19
            drvG2("DC001B19") = DC001B19
            drvG2("DC001020") = DC001020
            drvG2("DC001021") = DC001021
            drvG2("DC001022") = DC001022
            drvG2("DC001023") = DC001023
            drvG2("DC001024") = DC001024
            drvG2("DC001025") = DC001025
            drvG2("DC001026") = DC001026
            drvG2("DC001027") = DC001027
            drvG2("DC001028") = DC001028
            drvG2("DC001029") = DC001029
            drvG2("DC001030") = DC001030
            drvG2("DC001031") = DC001031
            drvG2("DC001032") = DC001032
            drvG2("DC001033") = DC001033
            drvG2("DC001034") = DC001034
            ' After column 34 the C block jumps to 49; only the columns named here are written.
            drvG2("DC001049") = DC001049
            drvG2("DC001050") = DC001050
            drvG2("DC001051") = DC001051
            drvG2("DC001052") = DC001052
            drvG2("DC001053") = DC001053
            drvG2("DC001054") = DC001054
            drvG2("DC001055") = DC001055
            drvG2("DC001056") = DC001056
            drvG2("DC001057") = DC001057
            drvG2("DC001058") = DC001058
            drvG2("DC001059") = DC001059
            ' The last C group runs from 71 to 76 and reaches only columns that exist in the G2
            ' table.
            drvG2("DC001071") = DC001071
            drvG2("DC001072") = DC001072
            drvG2("DC001073") = DC001073
            drvG2("DC001074") = DC001074
            drvG2("DC001075") = DC001075
            drvG2("DC001076") = DC001076
            '****** QUADRO F ******
            drvG2("DF001801") = DF001801
            drvG2("DF001802") = DF001802
            drvG2("DF001803") = DF001803
            drvG2("DF001804") = DF001804
            drvG2("DF001805") = DF001805
            drvG2("DF001806") = DF001806
            drvG2("DF001807") = DF001807
            drvG2("DF001808") = DF001808
            drvG2("DF001809") = DF001809
            drvG2("DF001810") = DF001810
            drvG2("DF001811") = DF001811
            drvG2("DF001812") = DF001812
            drvG2("DF001813") = DF001813
            drvG2("DF001814") = DF001814
            drvG2("DF001815") = DF001815
            drvG2("DF001816") = DF001816
            drvG2("DF001817") = DF001817
            drvG2("DF001818") = DF001818
            drvG2("DF001819") = DF001819
            drvG2("DF001A20") = DF001A20
            drvG2("DF001B20") = DF001B20
            drvG2("DF001A21") = DF001A21
            drvG2("DF001B21") = DF001B21
            drvG2("DF001A22") = DF001A22
            drvG2("DF001B22") = DF001B22
            drvG2("DF001823") = DF001823
            drvG2("DF001824") = DF001824
            drvG2("DF001825") = DF001825
            drvG2("DF001826") = DF001826
            drvG2("DF001827") = DF001827
            drvG2("DF001828") = DF001828
            drvG2("DF001829") = DF001829
            drvG2("DF001830") = DF001830
            drvG2("DF001831") = DF001831
            drvG2("DF001832") = DF001832
            drvG2("DF001833") = DF001833
            drvG2("DF001834") = DF001834
            drvG2("DF001A35") = DF001A35
            drvG2("DF001B35") = DF001B35
            drvG2("DF001A36") = DF001A36
            drvG2("DF001B36") = DF001B36
            drvG2("DF001A37") = DF001A37
            drvG2("DF001B37") = DF001B37
            ' The single-letter-free numbering resumes at 38 and runs to the end of the block.
            drvG2("DF001838") = DF001838
            drvG2("DF001839") = DF001839
            drvG2("DF001840") = DF001840
            drvG2("DF001841") = DF001841
            drvG2("DF001842") = DF001842
            drvG2("DF001843") = DF001843
            drvG2("DF001844") = DF001844
            drvG2("DF001845") = DF001845
            drvG2("DF001846") = DF001846
            drvG2("DF001847") = DF001847
            drvG2("DF001848") = DF001848
            drvG2("DF001849") = DF001849
            drvG2("DF001850") = DF001850
            drvG2("DF001851") = DF001851
            drvG2("DF001852") = DF001852
            drvG2("DF001853") = DF001853

            ' Commits every proposed value at once; after a resumed error this line is still
            ' reached, so the columns that did take a value are kept.
            drvG2.EndEdit()
        Else
            ' No edit happens here when nothing matches; the same two keys are passed on to
            ' CreaRecordG2 unchanged.
            CreaRecordG2(mrg2Progressivo, mrg2Modulo)
        End If
        ' Keeps the normal path from falling through into the error handler below.
        Exit Sub
errori:
        ' The handler gets the error number, its text and a context made of the form title plus
        ' this method name; any answer other than "N" resumes at the statement after the failing
        ' one, while "N" falls to End, which stops the whole application.
        If GestioneERRORE(Err.Number, Err.Description, Me.Text & " - ModificaRecordG2") <> "N" Then Resume Next
        End
    End Sub

#End Region

End Class
