Partial Public Class frmInvioTelematico
    Inherits System.Windows.Forms.Form

    ' Records of each kind written in the current file, for record Z: 1 B, 2 C, 3 D, 4 G, 5 H.
    Private NRecordTipo(5) As Long
    Private CartellaFile As String = ""

    Private Sub cmdTelematico_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdTelematico.Click
        If VersioneDemo() = True Then Exit Sub
        CreaFileTelematico()
    End Sub

    ''' <summary>
    ''' Writes the ticked models to the telematic file (A, then B, C, D, G, H per model, then Z),
    ''' in several files when ContaRecord says so, then marks them sent and reloads the list.
    ''' </summary>
    Private Sub CreaFileTelematico()
        On Error GoTo errCreaFileTelematico
        Dim Modelli As New List(Of Long)
        Dim X As Janus.Windows.GridEX.GridEXRow
        Dim Rs As ADODB.Recordset
        Dim I As Integer

        If Not Controlladati() Then Exit Sub
        ContaRecord()
        If FolderBrowserDialogFileTelematico.ShowDialog() <> DialogResult.OK Then Exit Sub
        CartellaFile = FolderBrowserDialogFileTelematico.SelectedPath

        For I = 0 To rptcListaModelli.RowCount - 1
            rptcListaModelli.Row = I
            X = rptcListaModelli.SelectedItems(0).GetRow
            If X.Cells(0).Value = True Then Modelli.Add(CLng(X.Cells(1).Value))
        Next

        lblAttesa.Visible = True
        Me.Refresh()
        Cursor.Current = Cursors.WaitCursor

        ApriFile()
        For Each ID As Long In Modelli
            ScriviModello(ID)
        Next
        ChiudiFile()

        For Each ID As Long In Modelli
            Rs = New ADODB.Recordset
            Rs.Open(Comando("SELECT * FROM AB_FRONTESPIZIO WHERE ID=?", ID), , ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockOptimistic)
            If Not Rs.EOF Then
                Rs.Fields("INVIATO").Value = True
                Rs.Update()
            End If
            Rs.Close()
        Next

        lblAttesa.Visible = False
        Cursor.Current = Cursors.Default
        RichiamaModelli()
        Exit Sub

errCreaFileTelematico:
        If GestioneERRORE(Err.Number, Err.Description, Me.Text & " - CreaFileTelematico", False) <> "N" Then Resume Next
        End
    End Sub

    ' A file is named after the sender and the day, with the part number when split.
    Private Sub ApriFile()
        Dim Nome As String = cmbCF.SelectedValue & "_" & FormattaDataFile(Now)
        If ProgrInvio > 0 Then Nome = Nome & "_" & ProgrInvio
        wNomeFile = New IO.StreamWriter(IO.Path.Combine(CartellaFile, Nome & ".txt"))
        NRecordScritto = 0
        Array.Clear(NRecordTipo, 0, NRecordTipo.Length)
        ScriviRecord(RecordAdiTesta(cmbCF.SelectedValue))
    End Sub

    Private Sub ChiudiFile()
        ScriviRecord(RecordZdiCoda(NRecordTipo(1), NRecordTipo(2), NRecordTipo(3), NRecordTipo(4), NRecordTipo(5)))
        wNomeFile.Close()
    End Sub

    Private Sub ScriviRecord(ByVal Record As String)
        wNomeFile.Write(Record & vbCrLf)
        NRecordScritto = NRecordScritto + 1
        NRecordTipo(InStr("BCDGH", Microsoft.VisualBasic.Left(Record, 1))) += 1
    End Sub

    ''' <summary>
    ''' One model: B and C, then each payee's D with its G and H modules. Past LimiteRecordXFile
    ''' a split filing goes on in the next file, which repeats A, B and C.
    ''' </summary>
    Private Sub ScriviModello(ByVal ID As Long)
        Dim Rs As New ADODB.Recordset, RsD As New ADODB.Recordset, RsM As ADODB.Recordset, RsX As ADODB.Recordset
        Dim Campi As List(Of List(Of String))
        Dim Testa As String, CFSostituto As String, Progressivo As String

        Rs.Open(Comando("SELECT AB_AZIENDE.*, AB_FRONTESPIZIO.* FROM AB_AZIENDE INNER JOIN AB_FRONTESPIZIO ON AB_AZIENDE.CodiceAz = AB_FRONTESPIZIO.CodiceAz " & _
                "WHERE AB_FRONTESPIZIO.ID=?", ID), , ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)
        If Rs.EOF Then
            Rs.Close()
            Exit Sub
        End If
        CFSostituto = Rs.Fields("CF").Value & ""
        ScriviRecordBC(ID, Rs)

        RsD.Open(Comando("SELECT * FROM D WHERE ID=? ORDER BY PROGRESSIVO", ID), , ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)
        While Not RsD.EOF
            If TotInvii > 0 And NRecordScritto >= LimiteRecordXFile Then
                ChiudiFile()
                ProgrInvio = ProgrInvio + 1
                ApriFile()
                ScriviRecordBC(ID, Rs)
            End If
            Progressivo = RsD.Fields("PROGRESSIVO").Value & ""

            Campi = New List(Of List(Of String))
            AggiungiCampi(Campi, Rs, "DA001004=COMUNE DA001005=PR DA001006=CAP DA001007=INDIRIZZO DA001010=CODICEATTIVITA DA001011=CODICESEDE")
            AggiungiCampi(Campi, RsD, "DA002001=CF DA002002=COGNOME DA002003=NOME DA002004=SESSO DA002005=DATANASCITA " & _
                          "DA002006=COMUNENASCITA DA002007=PRNASCITA DA002008=CATECORIEPARTICOLARI DA002009=EVENTIECCEZ " & _
                          "DA002010=CASIDIESCLUSIONE DA002020=COMUNE2015 DA002021=PR2015 DA002022=CODICECOMUNE2015 " & _
                          "DA002023=COMUNE2016 DA002024=PR2016 DA002025=CODICECOMUNE2016 DA002030=RCF DA002040=ECF " & _
                          "DA002041=ELOCALITA DA002042=EINDIRIZZO DA002043=ENORESSHUMAKER DA002044=ECODICESTATO")
            AggiungiCampi(Campi, Rs, "DA003001=DATAFIRMA DA003002=FIRMA")
            Testa = Intestazione("D", CFSostituto, 1, RsD.Fields("CF").Value, Progressivo)
            Posiziona(Testa, 47, 17, RsD.Fields("PROTOCOLLO_SOST_ANN").Value)
            Posiziona(Testa, 64, 6, RsD.Fields("PROTOCOLLO").Value)
            If RsD.Fields("TIPOINVIO").Value & "" = "1" Then Posiziona(Testa, 84, 1, "S")
            If RsD.Fields("TIPOINVIO").Value & "" = "2" Then Posiziona(Testa, 84, 1, "A")
            ScriviCampi(Testa, Campi)

            ' A G module is its G1 row with the G2 and G3 rows of the same module.
            RsM = New ADODB.Recordset
            RsM.Open(Comando("SELECT * FROM G1 WHERE ID=? AND PROGRESSIVO=? ORDER BY MODULO", ID, RsD.Fields("PROGRESSIVO").Value), , ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)
            While Not RsM.EOF
                Campi = New List(Of List(Of String))
                AggiungiCampiCodice(Campi, RsM)
                For Each Tabella As String In New String() {"G2", "G3"}
                    RsX = New ADODB.Recordset
                    RsX.Open(Comando("SELECT * FROM " & Tabella & " WHERE ID=? AND PROGRESSIVO=? AND MODULO=?", ID, RsD.Fields("PROGRESSIVO").Value, RsM.Fields("MODULO").Value), , ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)
                    If Not RsX.EOF Then AggiungiCampiCodice(Campi, RsX)
                    RsX.Close()
                Next
                ScriviCampi(Intestazione("G", CFSostituto, RsM.Fields("MODULO").Value, RsM.Fields("CF").Value, Progressivo), Campi)
                RsM.MoveNext()
            End While
            RsM.Close()

            RsM = New ADODB.Recordset
            RsM.Open(Comando("SELECT * FROM H WHERE ID=? AND PROGRESSIVO=? ORDER BY MODULO", ID, RsD.Fields("PROGRESSIVO").Value), , ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)
            While Not RsM.EOF
                Campi = New List(Of List(Of String))
                AggiungiCampiCodice(Campi, RsM)
                ScriviCampi(Intestazione("H", CFSostituto, RsM.Fields("MODULO").Value, RsM.Fields("CF").Value, Progressivo), Campi)
                RsM.MoveNext()
            End While
            RsM.Close()

            RsD.MoveNext()
        End While
        RsD.Close()
        Rs.Close()
    End Sub

    ''' <summary>
    ''' Record B (the frontespizio at the positions frmImportaFile reads) and, when the model has a
    ''' CT row, record C.
    ''' </summary>
    Private Sub ScriviRecordBC(ByVal ID As Long, ByVal Rs As ADODB.Recordset)
        Dim B As String = "B" & Space(1896) & "A"
        Dim RsCT As New ADODB.Recordset
        Dim Campi As New List(Of List(Of String))

        Posiziona(B, 2, 16, Rs.Fields("CF").Value)
        Posiziona(B, 91, 1, If(EsistonoRecorDiAnnullamento(ID), "1", "0"))
        Posiziona(B, 92, 1, If(EsistonoRecorDiSostituzione(ID), "1", "0"))
        If Rs.Fields("Persona").Value = True Then
            Posiziona(B, 93, 24, Rs.Fields("COGNOME").Value)
            Posiziona(B, 117, 20, Rs.Fields("NOME").Value)
        Else
            Posiziona(B, 137, 60, Rs.Fields("RS").Value)
        End If
        Posiziona(B, 197, 100, Rs.Fields("EMAIL").Value)
        Posiziona(B, 297, 12, Rs.Fields("TEL_FAX").Value)
        Posiziona(B, 321, 16, Rs.Fields("RCF").Value)
        Posiziona(B, 337, 2, Rs.Fields("RCODICECARICA").Value)
        Posiziona(B, 339, 24, Rs.Fields("RCOGNOME").Value)
        Posiziona(B, 363, 20, Rs.Fields("RNOME").Value)
        Posiziona(B, 383, 11, Rs.Fields("RCFRS").Value)
        Posiziona(B, 402, 8, FormattaStringaCPosizionali(Rs.Fields("NG").Value & "", 8, "NU"))
        Posiziona(B, 410, 1, If(Rs.Fields("CT").Value = True, "1", "0"))
        Posiziona(B, 412, 16, Rs.Fields("INTCF").Value)
        Posiziona(B, 428, 1, Rs.Fields("TIPO_IMPEGNO").Value)
        Posiziona(B, 429, 8, Replace(Rs.Fields("DATAIMPEGNO").Value & "", "/", ""))
        ScriviRecord(B)

        RsCT.Open(Comando("SELECT * FROM CT WHERE ID=?", ID), , ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)
        If Not RsCT.EOF Then
            AggiungiCampi(Campi, RsCT, "CT001002=CELLULARE CT001003=EMAIL CT002001=FISCONLINE CT002002=CODSEDEENTRATEL " & _
                          "CT003001=INTCF CT003002=INTCODSEDEENTRATEL CT003003=INTCELLULARE CT003004=INTEMAIL")
            ScriviCampi(Intestazione("C", Rs.Fields("CF").Value, 1, "", 0), Campi)
        End If
        RsCT.Close()
    End Sub

    ' Columns 1-89 of a C, D, G or H record: type, CF sostituto, module, CF percipiente, progressivo.
    Private Function Intestazione(ByVal Tipo As String, ByVal CFSostituto As Object, ByVal Modulo As Object, _
                                  ByVal CFPercipiente As Object, ByVal Progressivo As Object) As String
        Intestazione = Tipo & Space(88)
        Posiziona(Intestazione, 2, 16, CFSostituto)
        Posiziona(Intestazione, 18, 8, FormattaStringaCPosizionali(Modulo & "", 8, "NU"))
        Posiziona(Intestazione, 26, 16, CFPercipiente)
        Posiziona(Intestazione, 42, 5, FormattaStringaCPosizionali(Progressivo & "", 5, "NU"))
    End Function

    Private Sub Posiziona(ByRef Record As String, ByVal Colonna As Integer, ByVal Lung As Integer, ByVal Valore As Object)
        Mid(Record, Colonna, Lung) = FormattaStringaCPosizionali(Valore & "", Lung, "AN")
    End Sub

    ''' <summary>
    ''' Writes the header and the field pairs from column 90, 75 a record, in as many records as
    ''' they need; the pairs of one field stay in one record. Each record ends at 1898 with "A".
    ''' </summary>
    Private Sub ScriviCampi(ByVal Testa As String, ByVal Campi As List(Of List(Of String)))
        Dim Corpo As String = ""
        Dim N As Integer = 0

        For Each Campo As List(Of String) In Campi
            If N + Campo.Count > 75 Then
                ScriviRecord(Testa & Corpo.PadRight(1808) & "A")
                Corpo = ""
                N = 0
            End If
            Corpo = Corpo & String.Join("", Campo)
            N = N + Campo.Count
        Next
        ScriviRecord(Testa & Corpo.PadRight(1808) & "A")
    End Sub

    ' Fields named in Mappa ("CODICE=COLONNA ..."), read from the current row of Rs.
    Private Sub AggiungiCampi(ByVal Campi As List(Of List(Of String)), ByVal Rs As ADODB.Recordset, ByVal Mappa As String)
        For Each Coppia As String In Split(Mappa, " ")
            Campi.Add(CampoTelematico(Microsoft.VisualBasic.Left(Coppia, 8), Rs.Fields(Mid(Coppia, 10)).Value))
        Next
    End Sub

    ' Every column of the row whose name is a field code (two letters, three digits, 8 in all).
    Private Sub AggiungiCampiCodice(ByVal Campi As List(Of List(Of String)), ByVal Rs As ADODB.Recordset)
        For Each Colonna As ADODB.Field In Rs.Fields
            If Len(Colonna.Name) = 8 AndAlso Colonna.Name Like "[A-Z][A-Z]###*" Then
                Campi.Add(CampoTelematico(Colonna.Name, Colonna.Value))
            End If
        Next
    End Sub

    ''' <summary>
    ''' The code/value pairs (8 + 16 characters) of one field; none when it is empty, zero or
    ''' False. A flag is "1", a whole number is plain, an amount has two decimals, a dd/mm/yyyy or
    ''' mm/yy date loses its "/", and a text past 16 characters goes on in pairs that begin with "+".
    ''' </summary>
    Private Function CampoTelematico(ByVal Codice As String, ByVal Valore As Object) As List(Of String)
        Dim Coppie As New List(Of String)
        Dim Testo As String
        Dim I As Integer
        Dim Intero As Reflection.FieldInfo
        Dim Tipo As String

        Codice = FormattaStringaCPosizionali(Codice, 8, "AN")
        If IsDBNull(Valore) OrElse Valore Is Nothing Then Return Coppie
        If TypeOf Valore Is Boolean Then
            If Valore = True Then Coppie.Add(Codice & FormattaStringaCNonPosizionali("X", "CB"))
        ElseIf TypeOf Valore Is String Then
            Testo = Trim(Valore)
            If Testo Like "##/##/####" OrElse Testo Like "##/##" Then
                Coppie.Add(Codice & FormattaStringaCNonPosizionali(Replace(Testo, "/", ""), "NU"))
            ElseIf Testo <> "" Then
                Coppie.Add(Codice & FormattaStringaCNonPosizionali(Microsoft.VisualBasic.Left(Testo, 16), "AN"))
                For I = 17 To Len(Testo) Step 15
                    Coppie.Add(Codice & FormattaStringaCNonPosizionali("+" & Mid(Testo, I, 15), "AN"))
                Next
            End If
        ElseIf IsNumeric(Valore) Then
            ' A field basModulo keeps as a whole number (Integer or Short) is a plain number.
            Intero = GetType(basModulo).GetField(Trim(Codice))
            Tipo = If(Intero IsNot Nothing AndAlso (Intero.FieldType Is GetType(Integer) OrElse Intero.FieldType Is GetType(Short)), "NP", "VP")
            If Valore <> 0 Then Coppie.Add(Codice & FormattaStringaCNonPosizionali(Valore, Tipo))
        End If
        Return Coppie
    End Function

End Class
