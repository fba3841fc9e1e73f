' Writes the form's current values into in-memory DataSet tables. One routine always appends a new
' G3 row keyed by progressivo and module. The other updates the matching H row, or passes to
' CreaRecordH when none exists. Both read their values from same-named members of the form, and
' take CF from Dato(1), so those members must be filled before either routine is called. Errors in
' both go to GestioneERRORE, whose answer decides whether execution resumes at the next statement
' or the whole application ends.
Imports Chilkat
Imports ADODB
Imports ZallaFenGestioneErrore.basGestioneErrore
Imports CU2016.DllModulistica
Imports CU2016.basModulo

Partial Public Class frmModello
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Always adds a new row and never looks for an existing G3 row with the same PROGRESSIVO and
    ''' MODULO, so calling it twice with the same pair leaves two rows.
    ''' </summary>
    Public Sub CreaRecordG3(ByVal crg3Progressivo As Long, ByVal crg3Modulo As Long)

        On Error GoTo errori

        Dim drG3 As DataRow
        drG3 = dsG3.Tables("G3").NewRow
        ' The row joins the table before any field is set, so if a later assignment fails and the
        ' handler resumes, the partly filled row stays in the table.
        dsG3.Tables("G3").Rows.Add(drG3)
        drG3.BeginEdit()
        ' CLng throws on label text that is not numeric; the handler's Resume Next then skips only
        ' this assignment, leaving ID at its column default.
        drG3("ID") = CLng(lblID.Text)
        drG3("PROGRESSIVO") = crg3Progressivo
        drG3("CodiceAz") = CodAnaAzienda
        drG3("CF") = Dato(1)
        drG3("MODULO") = crg3Modulo

        'DATI FISCALI E PREVIDENZIALI RELATIVI AL QUADRO A
        drG3("DF001854") = DF001854
        drG3("DF001855") = DF001855
        drG3("DF001856") = DF001856
        drG3("DF001A57") = DF001A57
        drG3("DF001B57") = DF001B57
        drG3("DF001A58") = DF001A58
        drG3("DF001B58") = DF001B58
        drG3("DF001A59") = DF001A59
        drG3("DF001B59") = DF001B59

        'DATI FISCALI QUADRO B
        drG3("DF001860") = DF001860
        drG3("DF001861") = DF001861
        drG3("DF001862") = DF001862
        drG3("DF001863") = DF001863
        drG3("DF001864") = DF001864
        drG3("DF001865") = DF001865
        drG3("DF001866") = DF001866
        drG3("DF001867") = DF001867
        drG3("DF001868") = DF001868
        drG3("DF001869") = DF001869
        drG3("DF001870") = DF001870
        drG3("DF001871") = DF001871
        drG3("DF001872") = DF001872
        drG3("DF001873") = DF001873
        drG3("DF001874") = DF001874
        drG3("DF001A75") = DF001A75
        drG3("DF001B75") = DF001B75
        drG3("DF001876") = DF001876
        drG3("DF001877") = DF001877
        drG3("DF001878") = DF001878
        drG3("DF001879") = DF001879
        drG3("DF001880") = DF001880
        drG3("DF001881") = DF001881
        drG3("DF001882") = DF001882
        drG3("DF001A83") = DF001A83
        drG3("DF001B83") = DF001B83
        drG3("DF001884") = DF001884
        drG3("DF001885") = DF001885
        drG3("DF001886") = DF001886
        drG3("DF001887") = DF001887
        drG3("DF001888") = DF001888
        drG3("DF001889") = DF001889
        drG3("DF001890") = DF001890
        drG3("DF001891") = DF001891
        drG3("DF001892") = DF001892
        drG3("DF001893") = DF001893
        drG3("DF001894") = DF001894
        drG3("DF001895") = DF001895

        'DATI FISCALI QUADRO C
        drG3("DF001A96") = DF001A96
        drG3("DF001B96") = DF001B96
        drG3("DF001A97") = DF001A97
        drG3("DF001B97") = DF001B97
        drG3("DF001898") = DF001898
        drG3("DF001899") = DF001899
        drG3("DF001900") = DF001900
        drG3("DF001901") = DF001901
        drG3("DF001902") = DF001902
        drG3("DF001903") = DF001903
        drG3("DF001904") = DF001904
        drG3("DF001905") = DF001905
        drG3("DF001906") = DF001906
        drG3("DF001907") = DF001907
        drG3("DF001908") = DF001908
        drG3("DF001909") = DF001909
        drG3("DF001910") = DF001910
        drG3("DF001911") = DF001911

        'DATI FISCALI QUADRO D
        drG3("DF001914") = DF001914
        drG3("DF001915") = DF001915
        drG3("DF001916") = DF001916

        'DATI FISCALI QUADRO DN
        drG3("DN001001") = DN001001
        drG3("DN001002") = DN001002
        drG3("DN001003") = DN001003
        drG3("DN001004") = DN001004
        drG3("DN001005") = DN001005
        drG3("DN001006") = DN001006
        drG3("DN001007") = DN001007
        drG3("DN001008") = DN001008
        drG3("DN001009") = DN001009
        drG3("DN001010") = DN001010
        drG3("DN001011") = DN001011
        drG3("DN001012") = DN001012
        drG3("DN001013") = DN001013
        drG3("DN001014") = DN001014
        drG3("DN001015") = DN001015
        drG3("DN001016") = DN001016
        drG3("DN001017") = DN001017
        drG3("DN001018") = DN001018
        drG3("DN001019") = DN001019
        drG3("DN001020") = DN001020
        drG3("DN001021") = DN001021
        drG3("DN001022") = DN001022
        drG3("DN001023") = DN001023
        drG3("DN001024") = DN001024
        drG3("DN001025") = DN001025
        drG3("DN001026") = DN001026
        drG3("DN001027") = DN001027
        drG3("DN001028") = DN001028
        drG3("DN001029") = DN001029
        drG3("DN001030") = DN001030
        drG3("DN001031") = DN001031
        drG3("DN001032") = DN001032
        drG3("DN001033") = DN001033
        drG3("DN001034") = DN001034
        drG3("DN001035") = DN001035
        drG3("DN001036") = DN001036
        drG3("DN001037") = DN001037
        drG3("DN001038") = DN001038
        drG3("DN001039") = DN001039
        drG3("DN001040") = DN001040
        drG3("DN001041") = DN001041
        drG3("DN001042") = DN001042
        drG3("DN001043") = DN001043

        'ANNOTAZIONI
        drG3("ANNOTAZIONI") = ANNOTAZIONI

        ' EndEdit finalizes the column values. The row was added to the table before BeginEdit,
        ' and nothing here calls AcceptChanges, so the row keeps the Added row state.
        drG3.EndEdit()

        Exit Sub
errori:

        ' GestioneERRORE receives the error number, the description, and the form title with a
        ' routine label. Any answer other than "N" resumes at the statement after the failing one,
        ' so the remaining fields are still written. "N" terminates the whole application through
        ' End.
        If GestioneERRORE(Err.Number, Err.Description, Me.Text & " - CreaRecordG2") <> "N" Then
            Resume Next
        Else
            End
        End If

    End Sub

    ''' <summary>
    ''' Updates the first H row whose PROGRESSIVO and MODULO equal the arguments, and writes every
    ''' AU field plus CF from the form's members.
    ''' </summary>
    Private Sub ModificaRecordH(ByVal mrhProgressivo As Long, ByVal mrhModulo As Long)

        On Error GoTo errori

        Dim bsH As BindingSource
        bsH = New BindingSource
        bsH.DataSource = dsH
        bsH.DataMember = "H"
        ' The filter is a DataView expression built from the two numbers: for progressivo 5 and
        ' module 2 it reads "PROGRESSIVO =5 AND MODULO=2". Both values are Long, so no quoting is
        ' needed.
        bsH.Filter = "PROGRESSIVO =" & mrhProgressivo & " AND MODULO=" & mrhModulo & ""

        Dim drvH As DataRowView

        If bsH.Count <> 0 Then
            ' Only the first matching row is edited, so any duplicates keep their old values. The
            ' DataRowView writes through to the underlying row in dsH, which means the local
            ' BindingSource does not need to outlive this method.
            drvH = bsH.Item(0)
            drvH.BeginEdit()
            drvH("CF") = Dato(1)
            'AU001001 Codice fiscale del figlio         
            drvH("AU001001") = AU001001
            'AU001002 Codice fiscale dell'altro genitore
            drvH("AU001002") = AU001002
            'AU001003 Figlio a carico non presente nella dichiarazione dei redditi 
            drvH("AU001003") = AU001003
            'AU001004 Affidamento esclusivo da parte di un Giudice
            drvH("AU001004") = AU001004
            'AU001005 Informazioni del sostituto persona fisica
            drvH("AU001005") = AU001005
            drvH("AU001006") = AU001006
            drvH("AU001007") = AU001007
            drvH("AU001008") = AU001008
            drvH("AU001009") = AU001009
            drvH("AU001010") = AU001010
            drvH("AU001011") = AU001011
            drvH("AU001012") = AU001012
            drvH("AU001013") = AU001013
            drvH("AU001014") = AU001014
            drvH("AU001015") = AU001015
            drvH("AU001016") = AU001016
            drvH("AU001017") = AU001017
            drvH("AU001018") = AU001018
            drvH("AU001019") = AU001019
            drvH("AU001020") = AU001020
            drvH("AU001021") = AU001021
            drvH("AU001030") = AU001030
            drvH("AU001031") = AU001031
            drvH("AU001032") = AU001032
            drvH("AU001033") = AU001033
            drvH("AU001034") = AU001034
            drvH("AU001035") = AU001035
            drvH("AU001036") = AU001036
            drvH("AU001037") = AU001037
            drvH("AU001038") = AU001038
            drvH("AU001039") = AU001039
            'AU001041 Somma, quota o parte della spesa sanitaria
            drvH("AU001041") = AU001041
            'AU001042 Interventi di recupero del patrimonio edilizio
            drvH("AU001042") = AU001042

            drvH("AU001052") = AU001052
            drvH("AU001053") = AU001053
            drvH("AU001054") = AU001054
            drvH("AU001055") = AU001055
            drvH("AU001056") = AU001056
            drvH("AU001057") = AU001057
            drvH("AU001058") = AU001058
            drvH("AU001059") = AU001059
            drvH("AU001060") = AU001060
            drvH("AU001061") = AU001061
            drvH("AU001062") = AU001062

            drvH("AU001071") = AU001071
            drvH("AU001072") = AU001072
            drvH("AU001073") = AU001073
            drvH("AU001101") = AU001101
            drvH("AU001102") = AU001102
            drvH("AU001103") = AU001103
            drvH("AU001104") = AU001104
            drvH("AU001105") = AU001105
            drvH("AU001106") = AU001106
            drvH("AU001107") = AU001107
            drvH("AU001108") = AU001108

            drvH("AU001131") = AU001131
            drvH("AU001132") = AU001132
            drvH("AU001133") = AU001133
            drvH("AU001134") = AU001134
            drvH("AU001135") = AU001135
            drvH("AU001136") = AU001136
            drvH("AU001137") = AU001137
            drvH("AU001138") = AU001138

            ' Commits the proposed values to the underlying row. An Unchanged row becomes
            ' Modified, and a row that is still Added stays Added.
            drvH.EndEdit()
        Else
            ' When no row matches, control passes to CreaRecordH with the unchanged keys, and no
            ' field is written here.
            Call CreaRecordH(mrhProgressivo, mrhModulo)
        End If

        Exit Sub
errori:

        ' Uses the same policy as CreaRecordG3: execution resumes after the failing statement
        ' unless GestioneERRORE answers "N", which ends the application. A resume during the edit
        ' still reaches EndEdit, so the fields assigned before the failure are committed.
        If GestioneERRORE(Err.Number, Err.Description, Me.Text & " - ModificaRecordH") <> "N" Then
            Resume Next
        Else
            End
        End If

    End Sub
End Class
