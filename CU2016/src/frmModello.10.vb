' Writes the form's current G1 values into dsG1 for one PROGRESSIVO/MODULO pair. ModificaRecordG1
' finds the row through a temporary filtered BindingSource. It then overwrites CF and each DB001
' column it lists from same-named members of the form, inside a single BeginEdit/EndEdit pair.
' When no row matches, it hands the pair to CreaRecordG1 instead. Errors go to GestioneERRORE,
' whose answer decides whether execution carries on at the next statement or the program ends.
Partial Public Class frmModello
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The two arguments only select the row. Every value written comes from form state (Dato(1)
    ''' and the DB001 members), so that state must be filled before the call. If several rows match,
    ''' only the first in the view's order is changed.
    ''' </summary>
    Private Sub ModificaRecordG1(ByVal mrg1Progressivo As Long, ByVal mrg1Modulo As Long)
        ' Any run-time error jumps to errori below, including a column name the G1 table lacks or
        ' a value its column type rejects.
        On Error GoTo errori

        ' This local BindingSource is used only as a filtered lookup over the G1 table and is not
        ' bound to any control in this method.
        Dim G1BS As BindingSource
        Dim G1DV As DataRowView

        'G1

        G1BS = New BindingSource
        G1BS.DataSource = dsG1
        G1BS.DataMember = "G1"
        ' Builds a filter in DataView expression syntax. For 12 and 3 it reads PROGRESSIVO =12 AND
        ' MODULO=3. Both values are Long, so no quoting is needed, and the trailing empty string
        ' adds nothing.
        G1BS.Filter = "PROGRESSIVO =" & mrg1Progressivo & " AND MODULO=" & mrg1Modulo & ""
        ' A non-zero count means at least one row already exists for the pair. Zero sends the call
        ' to the creation branch instead.
        If G1BS.Count <> 0 Then

            ' Item returns Object, which is assigned to a DataRowView by late binding, giving the
            ' first filtered row.
            G1DV = G1BS.Item(0)
            ' Column writes are held as proposed values until EndEdit, so the row changes as one
            ' unit rather than column by column. PROGRESSIVO and MODULO are never written here, so
            ' the row keeps matching the filter during the edit.
            G1DV.BeginEdit()
            ' CF takes element 1 of Dato, not a DB001 member.
            G1DV.Item("CF") = Dato(1)
            ' Each following line copies the form member of the same name into the column of the
            ' same name. The numbering has gaps, for example nothing between 011 and 021. A new
            ' column needs both a form member and a line here. Because of Resume Next, a
            ' misspelled column name makes only that line fail while the remaining lines still
            ' run.
            G1DV.Item("DB001001") = DB001001
            G1DV.Item("DB001002") = DB001002
            G1DV.Item("DB001003") = DB001003
            G1DV.Item("DB001004") = DB001004
            G1DV.Item("DB001005") = DB001005
            G1DV.Item("DB001006") = DB001006
            G1DV.Item("DB001007") = DB001007
            G1DV.Item("DB001008") = DB001008
            G1DV.Item("DB001009") = DB001009
            G1DV.Item("DB001010") = DB001010
            G1DV.Item("DB001011") = DB001011
            G1DV.Item("DB001021") = DB001021
            G1DV.Item("DB001022") = DB001022
            G1DV.Item("DB001023") = DB001023
            G1DV.Item("DB001024") = DB001024
            G1DV.Item("DB001025") = DB001025
            G1DV.Item("DB001026") = DB001026
            G1DV.Item("DB001027") = DB001027
            G1DV.Item("DB001028") = DB001028
            G1DV.Item("DB001029") = DB001029
            G1DV.Item("DB001030") = DB001030
            G1DV.Item("DB001031") = DB001031
            G1DV.Item("DB001032") = DB001032
            G1DV.Item("DB001033") = DB001033
            G1DV.Item("DB001034") = DB001034
            G1DV.Item("DB001035") = DB001035
            G1DV.Item("DB001036") = DB001036
            G1DV.Item("DB001051") = DB001051
            G1DV.Item("DB001052") = DB001052
            G1DV.Item("DB001061") = DB001061
            G1DV.Item("DB001062") = DB001062
            G1DV.Item("DB001063") = DB001063
            G1DV.Item("DB001064") = DB001064
            G1DV.Item("DB001071") = DB001071
            G1DV.Item("DB001072") = DB001072
            G1DV.Item("DB001073") = DB001073
            G1DV.Item("DB001074") = DB001074
            G1DV.Item("DB001075") = DB001075
            G1DV.Item("DB001081") = DB001081
            G1DV.Item("DB001082") = DB001082
            G1DV.Item("DB001083") = DB001083
            G1DV.Item("DB001084") = DB001084
            G1DV.Item("DB001085") = DB001085
            G1DV.Item("DB001091") = DB001091
            G1DV.Item("DB001092") = DB001092
            G1DV.Item("DB001093") = DB001093
            G1DV.Item("DB001094") = DB001094
            G1DV.Item("DB001101") = DB001101
            G1DV.Item("DB001102") = DB001102
            G1DV.Item("DB001106") = DB001106
            G1DV.Item("DB001107") = DB001107
            G1DV.Item("DB001111") = DB001111
            G1DV.Item("DB001112") = DB001112
            G1DV.Item("DB001121") = DB001121
            G1DV.Item("DB001122") = DB001122
            G1DV.Item("DB001123") = DB001123
            G1DV.Item("DB001124") = DB001124
            G1DV.Item("DB001125") = DB001125
            G1DV.Item("DB001126") = DB001126
            G1DV.Item("DB001127") = DB001127
            G1DV.Item("DB001128") = DB001128
            G1DV.Item("DB001131") = DB001131
            G1DV.Item("DB001132") = DB001132
            G1DV.Item("DB001133") = DB001133
            G1DV.Item("DB001141") = DB001141
            G1DV.Item("DB001142") = DB001142
            G1DV.Item("DB001143") = DB001143
            G1DV.Item("DB001151") = DB001151
            G1DV.Item("DB001152") = DB001152
            G1DV.Item("DB001153") = DB001153
            G1DV.Item("DB001161") = DB001161
            G1DV.Item("DB001162") = DB001162
            G1DV.Item("DB001163") = DB001163
            G1DV.Item("DB001164") = DB001164
            G1DV.Item("DB001165") = DB001165
            G1DV.Item("DB001166") = DB001166
            G1DV.Item("DB001167") = DB001167
            ' The column numbers jump here from the 160s to the 260s, and the sequence follows the
            ' same one-to-one copy pattern.
            G1DV.Item("DB001261") = DB001261
            G1DV.Item("DB001262") = DB001262
            G1DV.Item("DB001263") = DB001263
            G1DV.Item("DB001264") = DB001264
            G1DV.Item("DB001271") = DB001271
            G1DV.Item("DB001272") = DB001272
            G1DV.Item("DB001273") = DB001273
            G1DV.Item("DB001274") = DB001274
            G1DV.Item("DB001275") = DB001275
            G1DV.Item("DB001281") = DB001281
            G1DV.Item("DB001282") = DB001282
            G1DV.Item("DB001283") = DB001283
            G1DV.Item("DB001284") = DB001284
            G1DV.Item("DB001285") = DB001285
            G1DV.Item("DB001291") = DB001291
            G1DV.Item("DB001292") = DB001292
            G1DV.Item("DB001293") = DB001293
            G1DV.Item("DB001294") = DB001294
            G1DV.Item("DB001301") = DB001301
            G1DV.Item("DB001302") = DB001302
            G1DV.Item("DB001306") = DB001306
            G1DV.Item("DB001307") = DB001307
            G1DV.Item("DB001311") = DB001311
            G1DV.Item("DB001312") = DB001312
            G1DV.Item("DB001321") = DB001321
            G1DV.Item("DB001322") = DB001322
            G1DV.Item("DB001323") = DB001323
            G1DV.Item("DB001324") = DB001324
            G1DV.Item("DB001325") = DB001325
            G1DV.Item("DB001326") = DB001326
            G1DV.Item("DB001327") = DB001327
            G1DV.Item("DB001328") = DB001328
            G1DV.Item("DB001331") = DB001331
            G1DV.Item("DB001332") = DB001332
            G1DV.Item("DB001333") = DB001333
            G1DV.Item("DB001341") = DB001341
            G1DV.Item("DB001342") = DB001342
            G1DV.Item("DB001343") = DB001343
            G1DV.Item("DB001344") = DB001344
            G1DV.Item("DB001345") = DB001345
            G1DV.Item("DB001346") = DB001346
            G1DV.Item("DB001347") = DB001347
            G1DV.Item("DB001348") = DB001348
            G1DV.Item("DB001349") = DB001349
            G1DV.Item("DB001350") = DB001350
            G1DV.Item("DB001351") = DB001351
            G1DV.Item("DB001352") = DB001352
            G1DV.Item("DB001361") = DB001361
            G1DV.Item("DB001362") = DB001362
            G1DV.Item("DB001363") = DB001363
            G1DV.Item("DB001364") = DB001364
            G1DV.Item("DB001365") = DB001365
            G1DV.Item("DB001366") = DB001366
            G1DV.Item("DB001367") = DB001367
            G1DV.Item("DB001368") = DB001368
            G1DV.Item("DB001369") = DB001369
            G1DV.Item("DB001370") = DB001370
            G1DV.Item("DB001371") = DB001371
            G1DV.Item("DB001372") = DB001372
            G1DV.Item("DB001373") = DB001373
            G1DV.Item("DB001374") = DB001374
            G1DV.Item("DB001375") = DB001375
            G1DV.Item("DB001376") = DB001376
            G1DV.Item("DB001377") = DB001377
            G1DV.Item("DB001378") = DB001378
            G1DV.Item("DB001391") = DB001391
            G1DV.Item("DB001392") = DB001392
            G1DV.Item("DB001393") = DB001393
            G1DV.Item("DB001394") = DB001394
            G1DV.Item("DB001395") = DB001395
            G1DV.Item("DB001396") = DB001396
            G1DV.Item("DB001397") = DB001397
            G1DV.Item("DB001399") = DB001399
            G1DV.Item("DB001411") = DB001411
            G1DV.Item("DB001412") = DB001412
            G1DV.Item("DB001413") = DB001413
            G1DV.Item("DB001414") = DB001414
            G1DV.Item("DB001415") = DB001415
            G1DV.Item("DB001416") = DB001416
            G1DV.Item("DB001417") = DB001417
            G1DV.Item("DB001418") = DB001418
            G1DV.Item("DB001419") = DB001419
            G1DV.Item("DB001420") = DB001420
            G1DV.Item("DB001421") = DB001421
            G1DV.Item("DB001422") = DB001422
            G1DV.Item("DB001423") = DB001423
            G1DV.Item("DB001424") = DB001424
            G1DV.Item("DB001425") = DB001425
            G1DV.Item("DB001426") = DB001426
            G1DV.Item("DB001427") = DB001427
            G1DV.Item("DB001431") = DB001431
            G1DV.Item("DB001432") = DB001432
            G1DV.Item("DB001433") = DB001433
            G1DV.Item("DB001434") = DB001434
            G1DV.Item("DB001435") = DB001435
            G1DV.Item("DB001436") = DB001436
            G1DV.Item("DB001437") = DB001437
            G1DV.Item("DB001438") = DB001438
            G1DV.Item("DB001439") = DB001439
            G1DV.Item("DB001440") = DB001440
            G1DV.Item("DB001441") = DB001441
            G1DV.Item("DB001442") = DB001442
            G1DV.Item("DB001443") = DB001443
            G1DV.Item("DB001444") = DB001444
            G1DV.Item("DB001451") = DB001451
            G1DV.Item("DB001452") = DB001452
            G1DV.Item("DB001453") = DB001453
            G1DV.Item("DB001454") = DB001454
            G1DV.Item("DB001455") = DB001455
            G1DV.Item("DB001456") = DB001456
            G1DV.Item("DB001457") = DB001457
            G1DV.Item("DB001458") = DB001458
            G1DV.Item("DB001459") = DB001459
            G1DV.Item("DB001460") = DB001460
            G1DV.Item("DB001461") = DB001461
            G1DV.Item("DB001462") = DB001462
            G1DV.Item("DB001465") = DB001465
            G1DV.Item("DB001466") = DB001466
            G1DV.Item("DB001467") = DB001467
            G1DV.Item("DB001468") = DB001468
            G1DV.Item("DB001469") = DB001469
            G1DV.Item("DB001470") = DB001470
            G1DV.Item("DB001471") = DB001471
            G1DV.Item("DB001472") = DB001472
            G1DV.Item("DB001473") = DB001473
            G1DV.Item("DB001474") = DB001474
            G1DV.Item("DB001475") = DB001475
            G1DV.Item("DB001476") = DB001476
            G1DV.Item("DB001477") = DB001477
            G1DV.Item("DB001481") = DB001481
            G1DV.Item("DB001482") = DB001482
            G1DV.Item("DB001483") = DB001483
            G1DV.Item("DB001484") = DB001484
            G1DV.Item("DB001485") = DB001485
            G1DV.Item("DB001486") = DB001486
            G1DV.Item("DB001487") = DB001487
            G1DV.Item("DB001488") = DB001488
            ' DB001A89 and DB001B89 break the all-digit pattern. Each name must match both the
            ' table column and the form member exactly.
            G1DV.Item("DB001A89") = DB001A89
            G1DV.Item("DB001B89") = DB001B89
            G1DV.Item("DB001490") = DB001490
            G1DV.Item("DB001491") = DB001491
            G1DV.Item("DB001492") = DB001492
            G1DV.Item("DB001496") = DB001496
            G1DV.Item("DB001497") = DB001497
            G1DV.Item("DB001498") = DB001498
            G1DV.Item("DB001499") = DB001499
            G1DV.Item("DB001500") = DB001500
            G1DV.Item("DB001501") = DB001501
            ' Commits all proposed values to the underlying DataRow. If an earlier assignment
            ' failed and was resumed, this still runs, so every value set before and after the
            ' failure is saved.
            G1DV.EndEdit()
        Else
            ' No row exists for the pair, so creation is delegated to CreaRecordG1 with the same
            ' two keys and nothing is written in this method.
            CreaRecordG1(mrg1Progressivo, mrg1Modulo)
        End If



' Keeps the normal path from falling through into the error handler below.
Exit Sub
errori:
        ' GestioneERRORE receives the error number, its text, and the form caption plus method
        ' name for context. Any answer other than N resumes at the statement after the one that
        ' failed. N reaches End, which stops the whole application rather than just this method.
        If GestioneERRORE(Err.Number, Err.Description, Me.Text & " - ModificaRecordG1") <> "N" Then Resume Next
        End

    End Sub

End Class
