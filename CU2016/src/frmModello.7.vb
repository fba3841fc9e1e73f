' Builds one new row in the G1 table of the dsG1 data set from values already held in basModulo,
' so the row records that module's state at the moment of the call. CreaRecordG1 attaches the
' empty row to the table first, then fills it inside a BeginEdit/EndEdit pair. Its key columns
' come from the two arguments, the lblID label and the company data in basModulo, and each DB001
' column is copied from the basModulo member of the same name. After the row is filled, the lblNG
' label goes up by one. The caller must load basModulo's fields before the call, because this code
' reads them from nowhere else. Runtime errors go to GestioneERRORE, whose reply decides whether
' execution continues or the program ends.
Option Explicit On

Imports System.Data.OleDb

Partial Public Class frmModello
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Both arguments are written to the row exactly as given, with no check here for zero,
    ''' negative or repeated values. If the G1 table has a constraint on these columns, a clash
    ''' reaches the Errore handler like any other runtime error.
    ''' </summary>
    Sub CreaRecordG1(ByVal crg1Progressivo As Long, _
                     ByVal crg1Modulo As Long)

        ' From here on, any runtime error jumps to Errore. Because the handler can Resume Next, a
        ' failing column assignment skips only that statement and the rest of the row is still
        ' filled. For example, a column name that does not exist in G1 leaves that one value out
        ' without stopping the copy.
        On Error GoTo Errore

        Dim drG1 As DataRow
        ' NewRow creates a detached row with G1's schema and column defaults. Adding it to Rows at
        ' once puts it in the table before any value is set, so it stays in the table even if a
        ' later assignment fails and the handler resumes.
        drG1 = dsG1.Tables("G1").NewRow()
        dsG1.Tables("G1").Rows.Add(drG1)
        With drG1

            ' BeginEdit holds back the row's change events and constraint checks until EndEdit.
            ' The many assignments below are then checked together, not after each one.
            .BeginEdit()

            ' The record ID comes from the text of lblID. CLng turns text such as "42" into 42,
            ' but empty or non-numeric text raises an error; if the handler resumes, ID is left
            ' unset.
            .Item("ID") = CLng(lblID.Text)

            .Item("PROGRESSIVO") = crg1Progressivo

            ' The company code and element 1 of basModulo.Dato fill CodiceAz and CF, so the row
            ' carries the company and tax code currently held in basModulo rather than values
            ' passed in.
            .Item("CodiceAz") = basModulo.CodAnaAzienda
            .Item("CF") = basModulo.Dato(1)

            ' MODULO comes from the second argument, so several G1 rows for the same ID can be
            ' told apart by their PROGRESSIVO and MODULO pair.
            .Item("MODULO") = crg1Modulo


            ' From here to EndEdit, each DB001 column gets the basModulo member with exactly the
            ' same name, paired by name only. A new field needs both a module member and a line
            ' here; a column not listed keeps the default it got from NewRow. Only the names
            ' written out are stored, and the numbering jumps between blank-line groups (011 then
            ' 021).
            .Item("DB001001") = basModulo.DB001001
            .Item("DB001002") = basModulo.DB001002
            .Item("DB001003") = basModulo.DB001003
            .Item("DB001004") = basModulo.DB001004
            .Item("DB001005") = basModulo.DB001005
            .Item("DB001006") = basModulo.DB001006
            .Item("DB001007") = basModulo.DB001007
            .Item("DB001008") = basModulo.DB001008
            .Item("DB001009") = basModulo.DB001009
            .Item("DB001010") = basModulo.DB001010
            .Item("DB001011") = basModulo.DB001011

            .Item("DB001021") = basModulo.DB001021
            .Item("DB001022") = basModulo.DB001022
            .Item("DB001023") = basModulo.DB001023
            .Item("DB001024") = basModulo.DB001024
            .Item("DB001025") = basModulo.DB001025
            .Item("DB001026") = basModulo.DB001026
            .Item("DB001027") = basModulo.DB001027
            .Item("DB001028") = basModulo.DB001028
            .Item("DB001029") = basModulo.DB001029
            .Item("DB001030") = basModulo.DB001030
            .Item("DB001031") = basModulo.DB001031
            .Item("DB001032") = basModulo.DB001032
            .Item("DB001033") = basModulo.DB001033
            .Item("DB001034") = basModulo.DB001034
            .Item("DB001035") = basModulo.DB001035
            .Item("DB001036") = basModulo.DB001036

            .Item("DB001051") = basModulo.DB001051
            .Item("DB001052") = basModulo.DB001052

            .Item("DB001061") = basModulo.DB001061
            .Item("DB001062") = basModulo.DB001062
            .Item("DB001063") = basModulo.DB001063
            .Item("DB001064") = basModulo.DB001064

            .Item("DB001071") = basModulo.DB001071
            .Item("DB001072") = basModulo.DB001072
            .Item("DB001073") = basModulo.DB001073
            .Item("DB001074") = basModulo.DB001074
            .Item("DB001075") = basModulo.DB001075

            .Item("DB001081") = basModulo.DB001081
            .Item("DB001082") = basModulo.DB001082
            .Item("DB001083") = basModulo.DB001083
            .Item("DB001084") = basModulo.DB001084
            .Item("DB001085") = basModulo.DB001085

            .Item("DB001091") = basModulo.DB001091
            .Item("DB001092") = basModulo.DB001092
            .Item("DB001093") = basModulo.DB001093
            .Item("DB001094") = basModulo.DB001094

            .Item("DB001101") = basModulo.DB001101
            .Item("DB001102") = basModulo.DB001102

            .Item("DB001106") = basModulo.DB001106
            .Item("DB001107") = basModulo.DB001107


            .Item("DB001111") = basModulo.DB001111
            .Item("DB001112") = basModulo.DB001112


            .Item("DB001121") = basModulo.DB001121
            .Item("DB001122") = basModulo.DB001122
            .Item("DB001123") = basModulo.DB001123
            .Item("DB001124") = basModulo.DB001124
            .Item("DB001125") = basModulo.DB001125
            .Item("DB001126") = basModulo.DB001126
            .Item("DB001127") = basModulo.DB001127
            .Item("DB001128") = basModulo.DB001128

            .Item("DB001131") = basModulo.DB001131
            .Item("DB001132") = basModulo.DB001132
            .Item("DB001133") = basModulo.DB001133


            .Item("DB001141") = basModulo.DB001141
            .Item("DB001142") = basModulo.DB001142
            .Item("DB001143") = basModulo.DB001143
            'Frontespizio - Sezione 11 - Informazioni sullo stabile non locato e sulle superfici accessorie 
            '                            relative a conduttori esenti
            'Frontespizio - Sezione 11 - Reddito fondiario dell'anno 2015
            .Item("DB001151") = basModulo.DB001151
            .Item("DB001152") = basModulo.DB001152
            .Item("DB001153") = basModulo.DB001153

            .Item("DB001161") = basModulo.DB001161
            .Item("DB001162") = basModulo.DB001162
            .Item("DB001163") = basModulo.DB001163
            'Frontespizio - Sezione 12 - Infostruz. ptr immob. utili immediatam. e ptr immob. costr. e non accatastati
            .Item("DB001164") = basModulo.DB001164
            .Item("DB001165") = basModulo.DB001165
            .Item("DB001166") = basModulo.DB001166
            .Item("DB001167") = basModulo.DB001167

            ' The DB0012xx and DB0013xx groups from here on repeat the suffix pattern of the
            ' DB0010xx and DB0011xx groups above, 200 higher (1061 to 1261, 1121 to 1321, and so
            ' on). A change to one group's set of columns may therefore need to be matched in the
            ' other.
            .Item("DB001261") = basModulo.DB001261
            .Item("DB001262") = basModulo.DB001262
            .Item("DB001263") = basModulo.DB001263
            .Item("DB001264") = basModulo.DB001264

            .Item("DB001271") = basModulo.DB001271
            .Item("DB001272") = basModulo.DB001272
            .Item("DB001273") = basModulo.DB001273
            .Item("DB001274") = basModulo.DB001274
            .Item("DB001275") = basModulo.DB001275

            .Item("DB001281") = basModulo.DB001281
            .Item("DB001282") = basModulo.DB001282
            .Item("DB001283") = basModulo.DB001283
            .Item("DB001284") = basModulo.DB001284
            .Item("DB001285") = basModulo.DB001285

            .Item("DB001291") = basModulo.DB001291
            .Item("DB001292") = basModulo.DB001292
            .Item("DB001293") = basModulo.DB001293
            .Item("DB001294") = basModulo.DB001294

            .Item("DB001301") = basModulo.DB001301
            .Item("DB001302") = basModulo.DB001302

            .Item("DB001306") = basModulo.DB001306
            .Item("DB001307") = basModulo.DB001307


            .Item("DB001311") = basModulo.DB001311
            .Item("DB001312") = basModulo.DB001312


            .Item("DB001321") = basModulo.DB001321
            .Item("DB001322") = basModulo.DB001322
            .Item("DB001323") = basModulo.DB001323
            .Item("DB001324") = basModulo.DB001324
            .Item("DB001325") = basModulo.DB001325
            .Item("DB001326") = basModulo.DB001326
            .Item("DB001327") = basModulo.DB001327
            .Item("DB001328") = basModulo.DB001328


            .Item("DB001331") = basModulo.DB001331
            .Item("DB001332") = basModulo.DB001332
            .Item("DB001333") = basModulo.DB001333
            ' No line in this list reads a value set by another line; each writes its own column.
            ' That makes the order of the assignments irrelevant, so lines can be regrouped or
            ' moved without changing the result.
            .Item("DB001341") = basModulo.DB001341
            .Item("DB001342") = basModulo.DB001342
            .Item("DB001343") = basModulo.DB001343
            .Item("DB001344") = basModulo.DB001344
            .Item("DB001345") = basModulo.DB001345
            .Item("DB001346") = basModulo.DB001346
            .Item("DB001347") = basModulo.DB001347
            .Item("DB001348") = basModulo.DB001348
            .Item("DB001349") = basModulo.DB001349
            .Item("DB001350") = basModulo.DB001350
            .Item("DB001351") = basModulo.DB001351
            .Item("DB001352") = basModulo.DB001352
            .Item("DB001361") = basModulo.DB001361
            .Item("DB001362") = basModulo.DB001362
            .Item("DB001363") = basModulo.DB001363
            .Item("DB001364") = basModulo.DB001364
            .Item("DB001365") = basModulo.DB001365
            .Item("DB001366") = basModulo.DB001366
            .Item("DB001367") = basModulo.DB001367
            .Item("DB001368") = basModulo.DB001368
            .Item("DB001369") = basModulo.DB001369
            .Item("DB001370") = basModulo.DB001370
            .Item("DB001371") = basModulo.DB001371
            .Item("DB001372") = basModulo.DB001372
            .Item("DB001373") = basModulo.DB001373
            .Item("DB001374") = basModulo.DB001374
            .Item("DB001375") = basModulo.DB001375
            .Item("DB001376") = basModulo.DB001376
            .Item("DB001377") = basModulo.DB001377
            .Item("DB001378") = basModulo.DB001378
            .Item("DB001391") = basModulo.DB001391
            .Item("DB001392") = basModulo.DB001392
            .Item("DB001393") = basModulo.DB001393
            .Item("DB001394") = basModulo.DB001394
            .Item("DB001395") = basModulo.DB001395
            .Item("DB001396") = basModulo.DB001396
            .Item("DB001397") = basModulo.DB001397
            .Item("DB001399") = basModulo.DB001399


            .Item("DB001411") = basModulo.DB001411
            .Item("DB001412") = basModulo.DB001412
            .Item("DB001413") = basModulo.DB001413
            .Item("DB001414") = basModulo.DB001414
            .Item("DB001415") = basModulo.DB001415
            .Item("DB001416") = basModulo.DB001416
            .Item("DB001417") = basModulo.DB001417
            .Item("DB001418") = basModulo.DB001418
            .Item("DB001419") = basModulo.DB001419
            .Item("DB001420") = basModulo.DB001420
            .Item("DB001421") = basModulo.DB001421
            .Item("DB001422") = basModulo.DB001422
            .Item("DB001423") = basModulo.DB001423
            .Item("DB001424") = basModulo.DB001424
            .Item("DB001425") = basModulo.DB001425
            .Item("DB001426") = basModulo.DB001426
            .Item("DB001427") = basModulo.DB001427
            .Item("DB001431") = basModulo.DB001431
            .Item("DB001432") = basModulo.DB001432
            .Item("DB001433") = basModulo.DB001433
            .Item("DB001434") = basModulo.DB001434
            .Item("DB001435") = basModulo.DB001435
            .Item("DB001436") = basModulo.DB001436
            .Item("DB001437") = basModulo.DB001437
            .Item("DB001438") = basModulo.DB001438
            .Item("DB001439") = basModulo.DB001439
            .Item("DB001440") = basModulo.DB001440
            .Item("DB001441") = basModulo.DB001441
            .Item("DB001442") = basModulo.DB001442
            .Item("DB001443") = basModulo.DB001443
            .Item("DB001444") = basModulo.DB001444
            .Item("DB001451") = basModulo.DB001451
            .Item("DB001452") = basModulo.DB001452
            .Item("DB001453") = basModulo.DB001453
            .Item("DB001454") = basModulo.DB001454
            .Item("DB001455") = basModulo.DB001455
            .Item("DB001456") = basModulo.DB001456
            .Item("DB001457") = basModulo.DB001457
            .Item("DB001458") = basModulo.DB001458
            .Item("DB001459") = basModulo.DB001459
            .Item("DB001460") = basModulo.DB001460
            .Item("DB001461") = basModulo.DB001461
            .Item("DB001462") = basModulo.DB001462

            ' **********************************************************************************************************
            ' Frontespizio - Sezione 14
            ' **********************************************************************************************************
            'Immobili - Immobili situati nello Stato - Codice stato
            .Item("DB001465") = basModulo.DB001465
            'Immobili - Immobili situati nello Stato - Codice catastale (o di Comune)
            .Item("DB001466") = basModulo.DB001466
            'Immobili - Immobili situati nello Stato - Sezione 
            .Item("DB001467") = basModulo.DB001467
            'Immobili - Immobili situati nello Stato - Foglio o particella
            .Item("DB001468") = basModulo.DB001468
            'Immobili - Immobili situati nello Stato - Subalterno
            .Item("DB001469") = basModulo.DB001469

            'Immobili - Immobili situati all'estero - Codice stato estero
            .Item("DB001470") = basModulo.DB001470

            'Immobili - Immobili situati nello Stato e all'estero - Codice comune estero
            .Item("DB001471") = basModulo.DB001471
            'Immobili - Immobili situati all'estero - Codice comune sconosciuto
            .Item("DB001472") = basModulo.DB001472
            'Immobili - Immobili situati nello Stato - Imm. non accatast. requisiti art. 2 decr. legge n. 047/90 
            'conv. in legge n. 130/90, convertito dalla legge n. 106/2011
            .Item("DB001473") = basModulo.DB001473

            ' **********************************************************************************************************
            ' Frontespizio - Casella da contrassegnare in caso di presentazione nella forma sintetica
            ' **********************************************************************************************************
            .Item("DB001474") = basModulo.DB001474

            ' **********************************************************************************************************
            ' Frontespizio - Dati relativi all'equivalenza agli effetti della detrazione figlio a carico e al 
            ' rinvio alle annualita precedenti al 2014
            ' **********************************************************************************************************
            'Casella Barrare in caso di presentazione nella forma sintetica (Identificativo)
            .Item("DB001475") = basModulo.DB001475
            'Equivalenza agli effetti della detrazione figlio a carico
            'Periodo dal
            .Item("DB001476") = basModulo.DB001476

            ' Periodo al
            .Item("DB001477") = basModulo.DB001477

            'Immobili - Immobili situati nello Stato - Rendita catastale
            .Item("DB001481") = basModulo.DB001481
            ' These assignments continue the group named by the comment above them. The layout is
            ' for reading only, and the code treats every column the same way.
            .Item("DB001482") = basModulo.DB001482
            .Item("DB001483") = basModulo.DB001483


            'Immobili - Immobili situati all'estero - Rendita catastale in euro
            .Item("DB001484") = basModulo.DB001484
            .Item("DB001485") = basModulo.DB001485
            .Item("DB001486") = basModulo.DB001486


            'Immobili - Canone di affitto non percepito o percepito in eccedenza
            .Item("DB001487") = basModulo.DB001487
            .Item("DB001488") = basModulo.DB001488

            'Immobili - Immobili situati all'estero - Codice identificativo di 7 cifre
            .Item("DB001A89") = basModulo.DB001A89
            'Immobili - Immobili situati all'estero - Codice identificativo di 6 cifre
            .Item("DB001B89") = basModulo.DB001B89

            'Immobili - Immobili situati all'estero 
            '- Immobili situati all'estero - Codice identificativo 
            'oppure
            '- Immobili situati all'estero - NON Identificati
            .Item("DB001490") = basModulo.DB001490
            .Item("DB001491") = basModulo.DB001491
            .Item("DB001492") = basModulo.DB001492

            'Dichiarazioni dei sostituti - Partita IVA sostituto d'imposta
            .Item("DB001496") = basModulo.DB001496
            'Dichiarazioni dei sostituti - Codice Fiscale Sostituto
            .Item("DB001497") = basModulo.DB001497

            ' Dichiarazioni dei sostituti - Codice Fiscale coniuge in caso di dichiarazione congiunta
            .Item("DB001498") = basModulo.DB001498

            ' Dichiarazioni dei sostituti - Codice carica 
            .Item("DB001499") = basModulo.DB001499
            'Immobili e terreni di Stato e all'estero senza rendita - Crediti d'Imposta Riservato 
            .Item("DB001500") = basModulo.DB001500
            .Item("DB001501") = basModulo.DB001501

            ' EndEdit closes the edit opened above and runs the deferred checks in one go. If a
            ' check fails, control goes to Errore like any other error, and a Resume Next
            ' continues after this line.
            .EndEdit()

        End With

        ' Increments the counter shown in lblNG. CInt reads the label text, for example "3"
        ' becomes 3; adding 1 gives 4, which is written back as "4". This line also runs after any
        ' error the handler resumed past above, so it counts calls that got this far, not rows
        ' filled without error. Non-numeric label text raises an error here too.
        lblNG.Text = CInt(lblNG.Text) + 1

        '****************************
        Exit Sub
' The handler passes GestioneERRORE the error number, the description and a context string made of
' the form caption followed by " - CreaRecordG1", so a report shows both the window and the
' method. The False argument is passed as given.
Errore:
        ' A reply other than "N" resumes at the statement after the one that failed, so the row
        ' building carries on. A reply of "N" falls through to End, which stops the whole
        ' application immediately, not just this method.
        If GestioneERRORE(Err.Number, Err.Description, Me.Text & " - CreaRecordG1", False) <> "N" Then
            Resume Next
        End If
        End
        '****************************

    End Sub

End Class
