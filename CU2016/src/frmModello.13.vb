' Imports withholding movements for one company for calendar year 2015 from an external ADO
' database and turns each payee and tax code pair into one row. ImportQuadroH_Da_Abaco opens the
' connection through ApriDBAbaco and lists the distinct CodiceAna/TipoTributo pairs in MovRA. For
' each pair it fills EnteAzienda from Anagrafiche and AnaPerFis, sums the matching MovRA
' movements, and copies the results into Dato and the AU001xxx members, which are declared outside
' this method. Two rounds of checks set Anomalia, which is stored in Dato(24) before AggiungiRiga
' is called. Afterwards the connection is closed and AttivaFiltro and AccendiLBLAnomalie run once;
' runtime errors go to GestioneERRORE.
Imports Janus.Windows.GridEX
Imports System.Data.OleDb
Imports ADODB
Imports Chilkat
Imports DllStampaModello

Partial Public Class frmModello
    Inherits System.Windows.Forms.Form

#Region " Importazione da Abaco Enterprise "

    ''' <summary>
    ''' Expects CodAnaAzienda to hold the company code, and relies on ApriDBAbaco to leave BaseAbaco
    ''' open. Every query, row and check below depends on BaseAbaco being open.
    ''' </summary>
    Private Sub ImportQuadroH_Da_Abaco()

        ' Any runtime error jumps to errori. If the handler resumes, execution continues with the
        ' statement after the failing one, so a row can still be added with whatever values were
        ' filled before the error.
        On Error GoTo errori
        Cursor.Current = Cursors.WaitCursor

        Dim AnnoImposta As String
        Dim EnteAzienda() As String
        Dim DataInizio, DataFine As Date
        ' The literals are converted to Date with the current culture's rules. Both ends are
        ' inclusive, because the queries use >= and <=.
        DataInizio = "01/01/2015"
        DataFine = "31/12/2015"

        ' Selects the tab at index 2 and repaints the form before the long import starts.
        Me.tabModello.TabPages(2).Selected = True

        Me.Refresh()

        Dim rsAnagrafica As New ADODB.Recordset
        Dim rsAziende As New ADODB.Recordset
        Dim rsEnti As New ADODB.Recordset
        Dim rsMov As New ADODB.Recordset
        ' Gives indexes 0 to 21. Only 1 to 21 are used, so each slot number matches the Dato index
        ' it is later copied to.
        ReDim EnteAzienda(21)
        Dim TipoTributo As String
        Dim ImponibileRit As Decimal
        Dim AddizionaleComunale As Decimal
        Dim AddizionaleComunaleSosp As Decimal
        Dim TotaleAddizionaleReg As Decimal
        Dim AddizionaleComunaleCessato As Decimal
        Dim TotaleRitenute As Decimal
        Dim RitenuteSospese As Decimal
        Dim Anomalia As Boolean
        Dim Flag_Conversione As String
        Dim NomeSocieta As String

        TipoTributo = ""
        ' Default used only if no movement supplies a date. Inside the movement loop it is
        ' overwritten with each movement's year.
        AnnoImposta = "2015"
        ' The server type read from the user's settings, with "ACCESS" as the default. DQ uses it
        ' to format the date literals in both MovRA queries.
        Flag_Conversione = GetSetting("AbaAziendale", "Costanti", "TipoServer", "ACCESS")
        'apro il DB di Abaco
        If ApriDBAbaco() = False Then
            ' Leaves before any recordset is opened, so nothing needs closing on this path.
            MsgBox("Non è stato trovato l'archivio di Abaco Enterprise oppure non è più in linea.",
                    MsgBoxStyle.Exclamation, "Controllo archivio Abaco Enterprise")
            Exit Sub
        End If

        'prelevo l'elenco degli enti percipienti
        rsAziende.Open("SELECT CodiceAna, TipoTributo FROM MovRA WHERE CODICEAZ='" & Replace(CodAnaAzienda & "", "'", "''") & "' AND DataOperazione>=" &
                        DQ(DataInizio, "MM/dd/yyyy", Flag_Conversione) & " and DataOperazione<=" &
                        DQ(DataFine, "MM/dd/yyyy", Flag_Conversione) & " And AzioneSuRitenuta='R'" &
                        " GROUP BY CodiceAna, TipoTributo", BaseAbaco, 1, 1)
        ' An empty pair list only shows a message. The loop is skipped, and the connection close
        ' and filter refresh below still run.
        If rsAziende.EOF Then
            MsgBox("Nessun dato da importare.", MsgBoxStyle.Information, "Importazione da Abaco Enterprise")
        End If
        'ciclo per collocarli sulla griglia
        Do While Not rsAziende.EOF

            ' The array is reused for every pair. Clearing it stops a previous payee's values from
            ' surviving in slots this payee leaves empty.
            For i As Integer = 1 To 21
                EnteAzienda(i) = ""
            Next

            'prelevo l'anagrafica
            rsEnti.Open("SELECT * FROM Anagrafiche where CodiceAna='" & Replace(rsAziende.Fields("CodiceAna").Value & "", "'", "''") & "'", BaseAbaco, 1, 1)
            ' With no Anagrafiche row every slot stays blank. The empty code and name then flag
            ' the row as anomalous further down.
            If Not rsEnti.EOF Then
                If Not IsDBNull(rsEnti.Fields("CodiceFiscale").Value) Then
                    EnteAzienda(1) = rsEnti.Fields("CodiceFiscale").Value
                End If
                If Not IsDBNull(rsEnti.Fields("RagioneSociale").Value) Then
                    ' Line breaks are stripped so a multi-line name fits a single field.
                    EnteAzienda(2) = Replace(rsEnti.Fields("RagioneSociale").Value, vbNewLine, "")
                End If
                If Not IsDBNull(rsEnti.Fields("Nome").Value) Then
                    EnteAzienda(3) = Replace(rsEnti.Fields("Nome").Value, vbNewLine, "")
                End If
                ' Default sex for a payee with no personal record. It is overwritten by AnaPerFis
                ' or by the fiscal-code lookup further down.
                EnteAzienda(4) = "M"
                EnteAzienda(5) = ""
                EnteAzienda(6) = ""
                EnteAzienda(7) = ""
                EnteAzienda(8) = ""
                EnteAzienda(9) = ""
                EnteAzienda(10) = ""
                ' Slots 11–13 and 14–16 are both filled from the same Comune/Provincia pair. A
                ' blank province falls back to ProvinciaDaComune, and the municipality code comes
                ' from CodiceComuneDaComune.
                If Not IsDBNull(rsEnti.Fields("Comune").Value) Then EnteAzienda(11) = rsEnti.Fields("Comune").Value
                If Not IsDBNull(rsEnti.Fields("Provincia").Value) Then EnteAzienda(12) = rsEnti.Fields("Provincia").Value
                If Trim(EnteAzienda(12)) = "" Then EnteAzienda(12) = ProvinciaDaComune(EnteAzienda(11))
                EnteAzienda(13) = CodiceComuneDaComune(EnteAzienda(11))
                If Not IsDBNull(rsEnti.Fields("Comune").Value) Then EnteAzienda(14) = rsEnti.Fields("Comune").Value
                If Not IsDBNull(rsEnti.Fields("Provincia").Value) Then EnteAzienda(15) = rsEnti.Fields("Provincia").Value
                If Trim(EnteAzienda(15)) = "" Then EnteAzienda(15) = ProvinciaDaComune(EnteAzienda(14))
                EnteAzienda(16) = CodiceComuneDaComune(EnteAzienda(14))
                EnteAzienda(17) = ""
                EnteAzienda(18) = ""
                EnteAzienda(19) = ""
                EnteAzienda(20) = ""
                EnteAzienda(21) = ""
                ' Opened only when an Anagrafiche row exists. Its Cognome and Nome overwrite slots
                ' 2 and 3, so a person's own name replaces RagioneSociale.
                rsAnagrafica.Open("SELECT * FROM AnaPerFis where CodiceAna='" & Replace(rsAziende.Fields("CodiceAna").Value & "", "'", "''") & "'", BaseAbaco, 1, 1)
                If Not rsAnagrafica.EOF Then
                    ' The fiscal code from AnaPerFis is used only when Anagrafiche had none.
                    If EnteAzienda(1) = "" Then
                        If Not IsDBNull(rsAnagrafica.Fields("CodiceFiscale").Value) Then
                            EnteAzienda(1) = rsAnagrafica.Fields("CodiceFiscale").Value
                        End If
                    End If
                    'cognome e nome della persona fisica
                    If Not IsDBNull(rsAnagrafica.Fields("Cognome").Value) Then
                        EnteAzienda(2) = Replace(rsAnagrafica.Fields("Cognome").Value, vbNewLine, "")
                    End If
                    If Not IsDBNull(rsAnagrafica.Fields("Nome").Value) Then
                        EnteAzienda(3) = Replace(rsAnagrafica.Fields("Nome").Value, vbNewLine, "")
                    End If

                    If Not IsDBNull(rsAnagrafica.Fields("Sesso").Value) Then
                        EnteAzienda(4) = rsAnagrafica.Fields("Sesso").Value
                    End If
                    If Not IsDBNull(rsAnagrafica.Fields("DataNascita").Value) Then
                        EnteAzienda(5) = FormatDateTime(rsAnagrafica.Fields("DataNascita").Value, DateFormat.ShortDate)
                    End If
                    If Not IsDBNull(rsAnagrafica.Fields("ComuneNascita").Value) Then
                        EnteAzienda(6) = rsAnagrafica.Fields("ComuneNascita").Value
                    End If
                    If Not IsDBNull(rsAnagrafica.Fields("ProvinciaNascita").Value) Then
                        EnteAzienda(7) = rsAnagrafica.Fields("ProvinciaNascita").Value
                    End If
                    ' If no birth province is stored, it is looked up from the birth municipality.
                    If Trim(EnteAzienda(7)) = "" Then
                        If Not IsDBNull(rsAnagrafica.Fields("ComuneNascita").Value) Then EnteAzienda(7) = ProvinciaDaComune(rsAnagrafica.Fields("ComuneNascita").Value)
                    End If
                    ' Residence data from AnaPerFis only fills slots Anagrafiche left blank. The
                    ' municipality codes are then recomputed from the final names.
                    If Trim(EnteAzienda(11)) = "" Then
                        If Not IsDBNull(rsAnagrafica.Fields("Comune").Value) Then EnteAzienda(11) = rsAnagrafica.Fields("Comune").Value
                    End If
                    If Trim(EnteAzienda(12)) = "" Then
                        If Not IsDBNull(rsAnagrafica.Fields("Provincia").Value) Then EnteAzienda(12) = rsAnagrafica.Fields("Provincia").Value
                    End If
                    If Trim(EnteAzienda(12)) = "" Then
                        If Not IsDBNull(rsAnagrafica.Fields("Comune").Value) Then EnteAzienda(12) = ProvinciaDaComune(rsAnagrafica.Fields("Comune").Value)
                    End If
                    EnteAzienda(13) = CodiceComuneDaComune(EnteAzienda(11))
                    If Trim(EnteAzienda(14)) = "" Then
                        If Not IsDBNull(rsAnagrafica.Fields("Comune").Value) Then EnteAzienda(14) = rsAnagrafica.Fields("Comune").Value
                    End If
                    If Trim(EnteAzienda(15)) = "" Then
                        If Not IsDBNull(rsAnagrafica.Fields("Provincia").Value) Then EnteAzienda(15) = rsAnagrafica.Fields("Provincia").Value
                    End If
                    If Trim(EnteAzienda(15)) = "" Then
                        If Not IsDBNull(rsAnagrafica.Fields("Comune").Value) Then EnteAzienda(15) = ProvinciaDaComune(rsAnagrafica.Fields("Comune").Value)
                    End If
                    EnteAzienda(16) = CodiceComuneDaComune(EnteAzienda(14))

                End If
                ' Closed inside the If, because it is opened only there. It must be closed before
                ' the next pair reopens it.
                rsAnagrafica.Close()
            End If
            rsEnti.Close()
            ' When a fiscal code exists, sex, birth date and birth municipality are replaced by
            ' these functions' results. This overrides even the values taken from AnaPerFis.
            If Trim(EnteAzienda(1)) <> "" Then
                EnteAzienda(4) = SessoDaCodiceFiscale(EnteAzienda(1))
            End If
            If Trim(EnteAzienda(1)) <> "" Then
                EnteAzienda(5) = DataNascitaDaCodiceFicale(EnteAzienda(1))
            End If
            If Trim(EnteAzienda(1)) <> "" Then
                EnteAzienda(6) = ComuneNascitaDaCodiceFiscale(EnteAzienda(1))
            End If
            'calcolo la somma della ritenuta per il CodiceAna e TipoTributo
            TotaleAddizionaleReg = 0
            ' Totals are reset for each pair, so sums never mix payees or tax codes.
            AddizionaleComunale = 0
            AddizionaleComunaleSosp = 0
            AddizionaleComunaleCessato = 0
            ImponibileRit = 0
            TotaleRitenute = 0
            RitenuteSospese = 0
            rsMov.Open("SELECT * FROM MovRA WHERE CODICEAZ='" & Replace(CodAnaAzienda & "", "'", "''") &
                       "' AND DataOperazione>=" & DQ(DataInizio, "MM/dd/yyyy", Flag_Conversione) &
                       " and DataOperazione<=" & DQ(DataFine, "MM/dd/yyyy", Flag_Conversione) &
                       " And AzioneSuRitenuta='R' AND CodiceAna='" & Replace(rsAziende.Fields("CodiceAna").Value & "", "'", "''") &
                       "' AND TipoTributo='" & Replace(rsAziende.Fields("TipoTributo").Value & "", "'", "''") & "'", BaseAbaco, 1, 1)
            ' Sums every matching movement for this pair. Null fields are skipped rather than
            ' treated as errors.
            Do Until rsMov.EOF
                If Not IsDBNull(rsMov.Fields("TipoTributo").Value) Then
                    TipoTributo = rsMov.Fields("TipoTributo").Value
                End If
                If Not IsDBNull(rsMov.Fields("DataOperazione").Value) Then
                    ' Ends holding the year of the last movement read.
                    AnnoImposta = Year(rsMov.Fields("DataOperazione").Value)
                End If

                If Not IsDBNull(rsMov.Fields("TotaleCorrisposto").Value) Then
                    ' TotaleCorrisposto accumulates here and is later copied into AU001004.
                    TotaleAddizionaleReg = TotaleAddizionaleReg + rsMov.Fields("TotaleCorrisposto").Value
                End If
                If Not IsDBNull(rsMov.Fields("SommaNonSoggetta").Value) Then
                    ' SommaNonSoggetta and QuotaProvvigioni are both added into
                    ' AddizionaleComunale, which later becomes AU001005.
                    AddizionaleComunale = AddizionaleComunale + rsMov.Fields("SommaNonSoggetta").Value
                End If
                If Not IsDBNull(rsMov.Fields("QuotaProvvigioni").Value) Then
                    AddizionaleComunale = AddizionaleComunale + rsMov.Fields("QuotaProvvigioni").Value
                End If
                If Not IsDBNull(rsMov.Fields("SommaNonSoggettaConv").Value) Then
                    ' SommaNonSoggettaConv and SpeseAnticipate are both added into
                    ' AddizionaleComunaleSosp, which later becomes AU001007.
                    AddizionaleComunaleSosp = AddizionaleComunaleSosp + rsMov.Fields("SommaNonSoggettaConv").Value
                End If
                If Not IsDBNull(rsMov.Fields("SpeseAnticipate").Value) Then
                    AddizionaleComunaleSosp = AddizionaleComunaleSosp + rsMov.Fields("SpeseAnticipate").Value
                End If
                If Not IsDBNull(rsMov.Fields("Imponibile").Value) Then
                    ImponibileRit = ImponibileRit + rsMov.Fields("Imponibile").Value
                End If
                If Not IsDBNull(rsMov.Fields("ImportoRitenuta").Value) Then
                    TotaleRitenute = TotaleRitenute + rsMov.Fields("ImportoRitenuta").Value
                End If
                If Not IsDBNull(rsMov.Fields("RitenutaSospesa").Value) Then
                    RitenuteSospese = RitenuteSospese + rsMov.Fields("RitenutaSospesa").Value
                End If

                rsMov.MoveNext()
            Loop
            rsMov.Close()
            ' Reset for each pair. From here it is only ever set to True, so any single failed
            ' check marks the row.
            Anomalia = False


            If Trim(EnteAzienda(1)) = "" Then
                Anomalia = True
            End If
            If CheckCodFiscale(EnteAzienda(1)) = False Then
                Anomalia = True
            End If
            If Trim(EnteAzienda(2)) = "" Then
                Anomalia = True
            End If
            ' A non-numeric fiscal code is treated as a person's, so name, sex, valid birth date,
            ' birth municipality and birth province are all required. A purely numeric code such
            ' as "12345678901" skips these checks.
            If IsNumeric(EnteAzienda(1)) = False Then
                If Trim(EnteAzienda(3)) = "" Then
                    Anomalia = True
                End If
                If Trim(EnteAzienda(4)) = "" Then
                    Anomalia = True
                End If
                If Trim(EnteAzienda(5)) = "" Then
                    Anomalia = True
                End If
                If IsDate(EnteAzienda(5)) = False Then
                    Anomalia = True
                End If
                If Trim(EnteAzienda(6)) = "" Then
                    Anomalia = True
                End If
                If Trim(EnteAzienda(7)) = "" Then
                    Anomalia = True
                End If
            End If

            ' An empty municipality also clears its province and code. The row is flagged here
            ' only when the trimmed TipoTributo's first two characters equal "N", which means the
            ' whole value is "N".
            If Trim(EnteAzienda(11)) = "" Then
                EnteAzienda(12) = ""
                EnteAzienda(13) = ""
                If Mid(Trim(TipoTributo), 1, 2) = "N" Then
                    Anomalia = True
                End If
            End If
            If Trim(EnteAzienda(14)) = "" Then
                EnteAzienda(15) = ""
                EnteAzienda(16) = ""
                If Mid(Trim(TipoTributo), 1, 2) = "N" Then
                    Anomalia = True
                End If
            End If

            ' A pair whose paid total or taxable amount sums to zero is flagged.
            If TotaleAddizionaleReg = 0 Then
                Anomalia = True
            End If

            If ImponibileRit = 0 Then
                Anomalia = True
            End If


            Dato(0) = "1"
            ' Mid(Trim(x), 1, n) keeps at most the first n characters. For example, a 30-character
            ' company name keeps its first 24 in Dato(2), and an empty value stays empty.
            Dato(1) = Mid(Trim(EnteAzienda(1)), 1, 16)
            Dato(2) = Mid(Trim(EnteAzienda(2)), 1, 24)
            Dato(3) = Mid(Trim(EnteAzienda(3)), 1, 20)
            Dato(4) = Mid(Trim(EnteAzienda(4)), 1, 1)
            Dato(5) = Mid(Trim(EnteAzienda(5)), 1, 10)
            Dato(6) = Mid(Trim(EnteAzienda(6)), 1, 35)
            Dato(7) = Mid(Trim(EnteAzienda(7)), 1, 2)
            Dato(8) = Mid(Trim(EnteAzienda(8)), 1, 3)
            Dato(9) = Mid(Trim(EnteAzienda(9)), 1, 1)
            Dato(10) = Mid(Trim(EnteAzienda(10)), 1, 1)
            Dato(11) = Mid(Trim(EnteAzienda(11)), 1, 35)
            Dato(12) = Mid(Trim(EnteAzienda(12)), 1, 2)
            Dato(13) = Mid(Trim(EnteAzienda(13)), 1, 4)
            Dato(14) = Mid(Trim(EnteAzienda(14)), 1, 35)
            Dato(15) = Mid(Trim(EnteAzienda(15)), 1, 2)
            Dato(16) = Mid(Trim(EnteAzienda(16)), 1, 4)
            Dato(17) = Mid(Trim(EnteAzienda(17)), 1, 16)
            Dato(18) = Mid(Trim(EnteAzienda(18)), 1, 16)
            Dato(19) = Mid(Trim(EnteAzienda(19)), 1, 40)
            Dato(20) = Mid(Trim(EnteAzienda(20)), 1, 40)
            Dato(21) = Mid(Trim(EnteAzienda(21)), 1, 16)
            Dato(32) = False
            Dato(22) = False
            Dato(23) = True
            ' Stored now and stored again after the second round of checks, so the final value
            ' wins.
            Dato(24) = Anomalia
            Dato(25) = ""
            Dato(26) = 0
            Dato(27) = 1
            Dato(28) = "0"
            Dato(29) = "0"
            Dato(30) = "000000"
            ' The tax code is cut to its first two characters.
            AU001001 = Mid(Trim(TipoTributo), 1, 2)
            AU001002 = ""
            AU001003 = False
            AU001004 = TotaleAddizionaleReg
            AU001005 = AddizionaleComunale
            ' AU001006 is nonzero exactly when the suspended amount is nonzero. This keeps the
            ' later check on AU001007 and AU001006 from flagging these rows.
            If AddizionaleComunaleSosp <> 0 Then
                AU001006 = 3
            Else
                AU001006 = 0
            End If
            AU001007 = AddizionaleComunaleSosp
            AU001008 = ImponibileRit
            AU001009 = TotaleRitenute
            ' Every remaining AU001xxx field is set on each pass, so nothing from the previous row
            ' carries into the next AggiungiRiga call.
            AU001010 = 0

            AU001011 = RitenuteSospese
            AU001012 = 0
            AU001013 = 0
            AU001014 = 0
            AU001015 = 0
            AU001016 = 0
            AU001017 = 0
            AU001018 = 0
            AU001019 = 0
            AU001020 = 0
            AU001021 = 0
            AU001029 = ""
            AU001030 = ""
            AU001031 = ""
            AU001032 = ""
            AU001033 = ""
            AU001034 = 0
            AU001035 = 0
            AU001036 = False
            AU001037 = 0
            AU001038 = 0
            AU001039 = 0
            AU001041 = 0
            AU001042 = 0
            AU001052 = ""
            AU001053 = 0
            AU001054 = 0
            AU001055 = 0
            AU001056 = 0
            AU001057 = 0
            AU001058 = 0
            AU001059 = 0
            AU001060 = 0
            AU001061 = 0
            AU001062 = 0
            AU001071 = ""
            AU001072 = ""
            AU001073 = ""
            AU001101 = ""
            AU001102 = 0
            AU001103 = 0
            AU001104 = False
            AU001105 = ""
            AU001106 = 0
            AU001107 = 0
            AU001108 = False
            AU001131 = 0
            AU001132 = 0
            AU001133 = 0
            AU001134 = 0
            AU001135 = 0
            AU001136 = 0
            AU001137 = 0
            AU001138 = 0
            'provo a fare la cruscotto
            If Trim(Dato(1)) = "" Then
                ' Second round on the truncated Dato values. Anomalia is not reset first, so flags
                ' from the first round stay.
                Anomalia = True
            End If
            If CheckCodFiscale(Dato(1)) = False Then
                Anomalia = True
            End If
            If Trim(Dato(2)) = "" Then
                Anomalia = True
            End If
            If IsNumeric(Dato(1)) = False Then
                If Trim(Dato(3)) = "" Then
                    Anomalia = True
                End If
                If Trim(Dato(4)) = "" Then
                    Anomalia = True
                End If
                If Trim(Dato(5)) = "" Then
                    Anomalia = True
                End If
                If IsDate(Dato(5)) = False Then
                    Anomalia = True
                End If
                If Trim(Dato(6)) = "" Then
                    Anomalia = True
                End If
                If Trim(Dato(7)) = "" Then
                    Anomalia = True
                End If
            End If
            ' Unlike the first round, an empty municipality is flagged here whatever the tax code.
            If Trim(Dato(11)) = "" Then
                Anomalia = True
            End If
            If Trim(Dato(14)) = "" Then
                Anomalia = True
            End If
            If AU001001 = "" Then
                Anomalia = True
            End If
            If Trim(AU001002) = "" Then
                If AU001001 = "G" Or AU001001 = "H" Or AU001001 = "I" Or AU001003 Then
                    Anomalia = True
                End If
            End If
            ' Flags a zero AU001004 unless the code is X or Y. The next check then flags a zero
            ' AU001004 in every case.
            If AU001001 <> "X" Then
                If AU001001 <> "Y" Then
                    If AU001003 = False Then
                        If AU001004 = 0 Then
                            Anomalia = True
                        End If
                    End If
                End If
            End If
            If CDec(AU001004) = 0 Then
                Anomalia = True
            End If
            Dim Conguaglio As Decimal
            ' The taxable amount must equal total minus both exempt amounts. For example, total
            ' 1000, AU001005 200 and AU001007 50 require AU001008 = 750; an Imponibile sum of 800
            ' flags the row.
            Conguaglio = CDec(AU001004) - CDec(AU001005) - CDec(AU001007)
            If CDec(AU001008) <> Conguaglio Then
                Anomalia = True
            End If
            ' The exempt amounts together may not exceed the total paid.
            If CDec(AU001005) + CDec(AU001007) > CDec(AU001004) Then
                Anomalia = True
            End If
            If AU001007 <> 0 Then
                If AU001006 = 0 Then
                    Anomalia = True
                End If
            End If
            ' With AU001010 set to 0, this compares withheld tax to taxable amount. For example,
            ' 200 withheld on 150 taxable is flagged.
            If AU001009 + AU001010 > AU001008 Then
                Anomalia = True
            End If
            ' A nonzero AU001012 is allowed only for code "N". With AU001012 to AU001019 all set
            ' to 0 above, this check and the three that follow do not flag these rows.
            If AU001001 <> "N" Then
                If AU001012 <> 0 Then
                    Anomalia = True
                End If
            End If
            If AU001014 > AU001012 + AU001013 Then
                Anomalia = True
            End If
            If AU001017 > AU001015 + AU001016 Then
                Anomalia = True
            End If
            If AU001019 > AU001018 Then
                Anomalia = True
            End If
            ' Final flag after both rounds, read by the AggiungiRiga call that follows.
            Dato(24) = Anomalia
            AggiungiRiga(False, 1, 0, True)
            ' Moves to the next CodiceAna/TipoTributo pair. The inner recordsets are all closed by
            ' now, so they can be reopened.
            rsAziende.MoveNext()
        Loop
        rsAziende.Close()

        ' The connection is closed only after every pair has been processed, because each pass
        ' queries it several times.
        BaseAbaco.Close()


        ' Runs once after all rows are added, not once per row.
        AttivaFiltro()
        AccendiLBLAnomalie()
        Cursor.Current = Cursors.Default
        ' Keeps the normal path from falling into the error handler.
        Exit Sub

errori:
        ' Restores the cursor and re-enables the form before GestioneERRORE is consulted.
        Cursor.Current = Cursors.Default
        Me.Enabled = True

        ' Any result other than "N" resumes at the statement after the failing one. "N" falls
        ' through to the cleanup and ends the method.
        If GestioneERRORE(Err.Number, Err.Description, Me.Text & " - ImportQuadroH_Da_Abaco", False) <> "N" Then
            Resume Next
        End If
        ' Each recordset and the connection is closed only if still open, because closing an
        ' already closed ADO object raises another error.
        If rsMov.State <> ObjectStateEnum.adStateClosed Then rsMov.Close()
        If rsAnagrafica.State <> ObjectStateEnum.adStateClosed Then rsAnagrafica.Close()
        If rsEnti.State <> ObjectStateEnum.adStateClosed Then rsEnti.Close()
        If rsAziende.State <> ObjectStateEnum.adStateClosed Then rsAziende.Close()
        If BaseAbaco.State <> ObjectStateEnum.adStateClosed Then BaseAbaco.Close()
    End Sub
#End Region

End Class
