' Creates one new row in the "G2" table of the dsG2 dataset. The row is filled from the form's ID
' label, the two arguments, and a long run of same-named members of basModulo. The row is added to
' the table before any value is set, then filled inside a BeginEdit/EndEdit bracket. Any runtime
' error goes to a single handler that either resumes at the next statement or ends the
' application. The method makes no database call, so the row exists only in memory in dsG2.
Imports Janus.Windows.GridEX
Imports ADODB
Imports System.ComponentModel
Imports System.Data.SqlClient

Imports Janus.Windows.GridEX.EditControls

Partial Public Class frmModello
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds one G2 row; crg2Progressivo goes to PROGRESSIVO and crg2Modulo to MODULO, and every
    ''' other value comes from the form or basModulo. The caller must have filled the basModulo
    ''' members first, because they are read as they stand at call time.
    ''' </summary>
    Public Sub CreaRecordG2(ByVal crg2Progressivo As Long, ByVal crg2Modulo As Long)

        ' An error in any single assignment jumps to errori. When execution resumes, it continues
        ' with the next assignment, so one failing column leaves that column at its default while
        ' the rest are still filled.
        On Error GoTo errori

        Dim NewRiga As DataRow

        ' NewRow gives a detached row with the G2 schema and column defaults; no values are set
        ' yet.
        NewRiga = dsG2.Tables("G2").NewRow
        ' Adding before filling puts the row in the table at once, with RowState Added. The table
        ' checks its constraints against the default values at this point, and the row stays in
        ' the table even if later assignments fail.
        dsG2.Tables("G2").Rows.Add(NewRiga)
        ' Edit mode suspends row events and constraint checks until EndEdit, so the many
        ' assignments below are validated once, as a whole.
        NewRiga.BeginEdit()

        ' The label text must convert to a whole number, for example "123" gives 123. Empty or
        ' non-numeric text raises an error here, and on resume ID keeps its default.
        NewRiga("ID") = CLng(Me.lblID.Text)
        NewRiga("PROGRESSIVO") = crg2Progressivo
        ' CodiceAz and CF come from shared module state rather than parameters, so they reflect
        ' whatever basModulo holds when the method runs.
        NewRiga("CodiceAz") = basModulo.CodAnaAzienda
        NewRiga("CF") = basModulo.Dato(1)
        NewRiga("MODULO") = crg2Modulo
        ' From here every column is copied from the basModulo member of the same name. Adding a
        ' field means adding both the G2 column and the module member. A name missing from the
        ' table makes the indexer raise an error, which the handler then catches.
        NewRiga("DB001511") = basModulo.DB001511
        NewRiga("DB001512") = basModulo.DB001512
        NewRiga("DB001513") = basModulo.DB001513
        NewRiga("DB001514") = basModulo.DB001514
        NewRiga("DB001515") = basModulo.DB001515
        NewRiga("DB001516") = basModulo.DB001516
        NewRiga("DB001517") = basModulo.DB001517
        NewRiga("DB001518") = basModulo.DB001518
        NewRiga("DB001519") = basModulo.DB001519
        NewRiga("DB001520") = basModulo.DB001520
        NewRiga("DB001521") = basModulo.DB001521
        NewRiga("DB001522") = basModulo.DB001522
        ' The DB0015 series runs 11–22, then 31–54, then 61–66 and 71–72. These are not contiguous
        ' ranges.
        NewRiga("DB001531") = basModulo.DB001531
        NewRiga("DB001532") = basModulo.DB001532
        NewRiga("DB001533") = basModulo.DB001533
        NewRiga("DB001534") = basModulo.DB001534
        NewRiga("DB001535") = basModulo.DB001535
        NewRiga("DB001536") = basModulo.DB001536
        NewRiga("DB001537") = basModulo.DB001537
        NewRiga("DB001538") = basModulo.DB001538
        NewRiga("DB001539") = basModulo.DB001539
        NewRiga("DB001540") = basModulo.DB001540
        NewRiga("DB001541") = basModulo.DB001541
        NewRiga("DB001542") = basModulo.DB001542
        NewRiga("DB001543") = basModulo.DB001543
        NewRiga("DB001544") = basModulo.DB001544
        NewRiga("DB001545") = basModulo.DB001545
        NewRiga("DB001546") = basModulo.DB001546
        NewRiga("DB001547") = basModulo.DB001547
        NewRiga("DB001548") = basModulo.DB001548
        NewRiga("DB001549") = basModulo.DB001549
        NewRiga("DB001550") = basModulo.DB001550
        NewRiga("DB001551") = basModulo.DB001551
        NewRiga("DB001552") = basModulo.DB001552
        NewRiga("DB001553") = basModulo.DB001553
        NewRiga("DB001554") = basModulo.DB001554
        NewRiga("DB001561") = basModulo.DB001561
        NewRiga("DB001562") = basModulo.DB001562
        NewRiga("DB001563") = basModulo.DB001563
        NewRiga("DB001564") = basModulo.DB001564
        NewRiga("DB001565") = basModulo.DB001565
        NewRiga("DB001566") = basModulo.DB001566
        NewRiga("DB001571") = basModulo.DB001571
        NewRiga("DB001572") = basModulo.DB001572
        ' Group 601 has only suffixes 001, 004 and 005. Groups 602 through 609 each have seven:
        ' 001, 004, 005, 006, A07, B07 and 008. Group 610 has only 001.
        NewRiga("DB601001") = basModulo.DB601001
        NewRiga("DB601004") = basModulo.DB601004
        NewRiga("DB601005") = basModulo.DB601005
        NewRiga("DB602001") = basModulo.DB602001
        NewRiga("DB602004") = basModulo.DB602004
        NewRiga("DB602005") = basModulo.DB602005
        NewRiga("DB602006") = basModulo.DB602006
        ' Position seven is split into an A and a B column in each group that has it. There is no
        ' plain 007 column.
        NewRiga("DB602A07") = basModulo.DB602A07
        NewRiga("DB602B07") = basModulo.DB602B07
        NewRiga("DB602008") = basModulo.DB602008
        NewRiga("DB603001") = basModulo.DB603001
        NewRiga("DB603004") = basModulo.DB603004
        NewRiga("DB603005") = basModulo.DB603005
        NewRiga("DB603006") = basModulo.DB603006
        NewRiga("DB603A07") = basModulo.DB603A07
        NewRiga("DB603B07") = basModulo.DB603B07
        NewRiga("DB603008") = basModulo.DB603008
        NewRiga("DB604001") = basModulo.DB604001
        NewRiga("DB604004") = basModulo.DB604004
        NewRiga("DB604005") = basModulo.DB604005
        NewRiga("DB604006") = basModulo.DB604006
        NewRiga("DB604A07") = basModulo.DB604A07
        NewRiga("DB604B07") = basModulo.DB604B07
        NewRiga("DB604008") = basModulo.DB604008
        NewRiga("DB605001") = basModulo.DB605001
        NewRiga("DB605004") = basModulo.DB605004
        NewRiga("DB605005") = basModulo.DB605005
        NewRiga("DB605006") = basModulo.DB605006
        NewRiga("DB605A07") = basModulo.DB605A07
        NewRiga("DB605B07") = basModulo.DB605B07
        NewRiga("DB605008") = basModulo.DB605008
        NewRiga("DB606001") = basModulo.DB606001
        NewRiga("DB606004") = basModulo.DB606004
        NewRiga("DB606005") = basModulo.DB606005
        NewRiga("DB606006") = basModulo.DB606006
        NewRiga("DB606A07") = basModulo.DB606A07
        NewRiga("DB606B07") = basModulo.DB606B07
        NewRiga("DB606008") = basModulo.DB606008
        NewRiga("DB607001") = basModulo.DB607001
        NewRiga("DB607004") = basModulo.DB607004
        NewRiga("DB607005") = basModulo.DB607005
        NewRiga("DB607006") = basModulo.DB607006
        NewRiga("DB607A07") = basModulo.DB607A07
        NewRiga("DB607B07") = basModulo.DB607B07
        NewRiga("DB607008") = basModulo.DB607008
        NewRiga("DB608001") = basModulo.DB608001
        NewRiga("DB608004") = basModulo.DB608004
        NewRiga("DB608005") = basModulo.DB608005
        NewRiga("DB608006") = basModulo.DB608006
        NewRiga("DB608A07") = basModulo.DB608A07
        NewRiga("DB608B07") = basModulo.DB608B07
        NewRiga("DB608008") = basModulo.DB608008
        NewRiga("DB609001") = basModulo.DB609001
        NewRiga("DB609004") = basModulo.DB609004
        NewRiga("DB609005") = basModulo.DB609005
        NewRiga("DB609006") = basModulo.DB609006
        NewRiga("DB609A07") = basModulo.DB609A07
        NewRiga("DB609B07") = basModulo.DB609B07
        NewRiga("DB609008") = basModulo.DB609008
        NewRiga("DB610001") = basModulo.DB610001
        ' The DC001 series runs 001–018, then A19/B19, then 020–034, then 049–059, then 071–076.
        ' Nothing is assigned in the gaps.
        NewRiga("DC001001") = basModulo.DC001001
        NewRiga("DC001002") = basModulo.DC001002
        NewRiga("DC001003") = basModulo.DC001003
        NewRiga("DC001004") = basModulo.DC001004
        NewRiga("DC001005") = basModulo.DC001005
        NewRiga("DC001006") = basModulo.DC001006
        NewRiga("DC001007") = basModulo.DC001007
        NewRiga("DC001008") = basModulo.DC001008
        NewRiga("DC001009") = basModulo.DC001009
        NewRiga("DC001010") = basModulo.DC001010
        NewRiga("DC001011") = basModulo.DC001011
        NewRiga("DC001012") = basModulo.DC001012
        NewRiga("DC001013") = basModulo.DC001013
        NewRiga("DC001014") = basModulo.DC001014
        NewRiga("DC001015") = basModulo.DC001015
        NewRiga("DC001016") = basModulo.DC001016
        NewRiga("DC001017") = basModulo.DC001017
        NewRiga("DC001018") = basModulo.DC001018
        NewRiga("DC001A19") = basModulo.DC001A19
        NewRiga("DC001B19") = basModulo.DC001B19
        NewRiga("DC001020") = basModulo.DC001020
        NewRiga("DC001021") = basModulo.DC001021
        NewRiga("DC001022") = basModulo.DC001022
        NewRiga("DC001023") = basModulo.DC001023
        NewRiga("DC001024") = basModulo.DC001024
        NewRiga("DC001025") = basModulo.DC001025
        NewRiga("DC001026") = basModulo.DC001026
        NewRiga("DC001027") = basModulo.DC001027
        NewRiga("DC001028") = basModulo.DC001028
        NewRiga("DC001029") = basModulo.DC001029
        NewRiga("DC001030") = basModulo.DC001030
        NewRiga("DC001031") = basModulo.DC001031
        NewRiga("DC001032") = basModulo.DC001032
        NewRiga("DC001033") = basModulo.DC001033
        NewRiga("DC001034") = basModulo.DC001034
        NewRiga("DC001049") = basModulo.DC001049
        NewRiga("DC001050") = basModulo.DC001050
        NewRiga("DC001051") = basModulo.DC001051
        NewRiga("DC001052") = basModulo.DC001052
        NewRiga("DC001053") = basModulo.DC001053
        NewRiga("DC001054") = basModulo.DC001054
        NewRiga("DC001055") = basModulo.DC001055
        NewRiga("DC001056") = basModulo.DC001056
        NewRiga("DC001057") = basModulo.DC001057
        NewRiga("DC001058") = basModulo.DC001058
        NewRiga("DC001059") = basModulo.DC001059
        NewRiga("DC001071") = basModulo.DC001071
        NewRiga("DC001072") = basModulo.DC001072
        NewRiga("DC001073") = basModulo.DC001073
        NewRiga("DC001074") = basModulo.DC001074
        NewRiga("DC001075") = basModulo.DC001075
        NewRiga("DC001076") = basModulo.DC001076
        ' The DF001 series runs 801–819, then A20/B20 through A22/B22, then 823–834, then A35/B35
        ' through A37/B37, then 838–853.
        NewRiga("DF001801") = basModulo.DF001801
        NewRiga("DF001802") = basModulo.DF001802
        NewRiga("DF001803") = basModulo.DF001803
        NewRiga("DF001804") = basModulo.DF001804
        NewRiga("DF001805") = basModulo.DF001805
        NewRiga("DF001806") = basModulo.DF001806
        NewRiga("DF001807") = basModulo.DF001807
        NewRiga("DF001808") = basModulo.DF001808
        NewRiga("DF001809") = basModulo.DF001809
        NewRiga("DF001810") = basModulo.DF001810
        NewRiga("DF001811") = basModulo.DF001811
        NewRiga("DF001812") = basModulo.DF001812
        NewRiga("DF001813") = basModulo.DF001813
        NewRiga("DF001814") = basModulo.DF001814
        NewRiga("DF001815") = basModulo.DF001815
        NewRiga("DF001816") = basModulo.DF001816
        NewRiga("DF001817") = basModulo.DF001817
        NewRiga("DF001818") = basModulo.DF001818
        NewRiga("DF001819") = basModulo.DF001819
        ' In DF001 the A/B pairs replace the numbered columns 820–822 and 835–837, which are never
        ' assigned.
        NewRiga("DF001A20") = basModulo.DF001A20
        NewRiga("DF001B20") = basModulo.DF001B20
        NewRiga("DF001A21") = basModulo.DF001A21
        NewRiga("DF001B21") = basModulo.DF001B21
        NewRiga("DF001A22") = basModulo.DF001A22
        NewRiga("DF001B22") = basModulo.DF001B22
        NewRiga("DF001823") = basModulo.DF001823
        NewRiga("DF001824") = basModulo.DF001824
        NewRiga("DF001825") = basModulo.DF001825
        NewRiga("DF001826") = basModulo.DF001826
        NewRiga("DF001827") = basModulo.DF001827
        NewRiga("DF001828") = basModulo.DF001828
        NewRiga("DF001829") = basModulo.DF001829
        NewRiga("DF001830") = basModulo.DF001830
        NewRiga("DF001831") = basModulo.DF001831
        NewRiga("DF001832") = basModulo.DF001832
        NewRiga("DF001833") = basModulo.DF001833
        NewRiga("DF001834") = basModulo.DF001834
        NewRiga("DF001A35") = basModulo.DF001A35
        NewRiga("DF001B35") = basModulo.DF001B35
        NewRiga("DF001A36") = basModulo.DF001A36
        NewRiga("DF001B36") = basModulo.DF001B36
        NewRiga("DF001A37") = basModulo.DF001A37
        NewRiga("DF001B37") = basModulo.DF001B37
        NewRiga("DF001838") = basModulo.DF001838
        NewRiga("DF001839") = basModulo.DF001839
        NewRiga("DF001840") = basModulo.DF001840
        NewRiga("DF001841") = basModulo.DF001841
        NewRiga("DF001842") = basModulo.DF001842
        NewRiga("DF001843") = basModulo.DF001843
        NewRiga("DF001844") = basModulo.DF001844
        NewRiga("DF001845") = basModulo.DF001845
        NewRiga("DF001846") = basModulo.DF001846
        NewRiga("DF001847") = basModulo.DF001847
        NewRiga("DF001848") = basModulo.DF001848
        NewRiga("DF001849") = basModulo.DF001849
        NewRiga("DF001850") = basModulo.DF001850
        NewRiga("DF001851") = basModulo.DF001851
        NewRiga("DF001852") = basModulo.DF001852
        NewRiga("DF001853") = basModulo.DF001853

        ' Ends edit mode and runs the deferred constraint checks and row events. A violation
        ' detected here goes to errori like any other error.
        NewRiga.EndEdit()

        ' Leaves before the label so a successful run never enters the handler.
        Exit Sub

errori:
        ' Passes the error number, its description, the form caption plus the method name, and
        ' False to the shared handler. A result of "N" ends the whole application through End. Any
        ' other result resumes at the statement after the one that failed, so filling continues
        ' with the next column.
        If basGestioneErrore.GestioneERRORE(Err.Number, Err.Description, Me.Text & " - CreaRecordG2", False) <> "N" Then Resume Next Else End

    End Sub

End Class
