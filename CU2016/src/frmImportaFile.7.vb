Partial Public Class frmImportaFile
    Inherits System.Windows.Forms.Form

    ' Kinds of the G1, G2 and G3 columns as frmImportaCSV.ImportaG reads them: flags, dates
    ' (ddmmyyyy or mmyy in the file, stored as csData gives them), text (also every DN001xxx);
    ' every other column is an amount.
    Private Const GFlag As String = " " & _
        "DB001010 DB001052 DB001123 DB001128 DB001323 DB001328 DB001444 DB001475 DB001572 " & _
        "DB601001 DB602008 DB603008 DB604008 DB605008 DB606008 DB607008 DB608008 DB609008 " & _
        "DC001002 DC001003 DC001007 DC001013 DC001033 DC001058 DC001076 DF001818 DF001854 " & _
        "DF001855 DF001889 DF001895 "
    Private Const GData As String = " " & _
        "DB001008 DB001009 DB001415 DC001073 DC001074 DF001814 DF001815 "
    Private Const GTesto As String = " " & _
        "ANNOTAZIONI DB001051 DB001085 DB001125 DB001285 DB001325 DB001376 DB001399 " & _
        "DB001424 DB001425 DB001426 DB001427 DB001443 DB001470 DB001476 DB001486 DB001492 " & _
        "DB001515 DB001521 DB001522 DB001536 DB001571 DB601004 DB602001 DB602004 DB602B07 " & _
        "DB603001 DB603004 DB603B07 DB604001 DB604004 DB604B07 DB605001 DB605004 DB605B07 " & _
        "DB606001 DB606004 DB606B07 DB607001 DB607004 DB607B07 DB608001 DB608004 DB608B07 " & _
        "DB609001 DB609004 DB609B07 DC001001 DC001008 DC001014 DC001015 DC001016 DC001017 " & _
        "DC001022 DC001034 DC001049 DC001050 DC001051 DC001052 DC001053 DC001071 DC001075 " & _
        "DF001819 DF001825 DF001829 DF001831 DF001833 DF001834 DF001841 DF001845 DF001850 " & _
        "DF001852 DF001853 DF001856 DF001863 DF001867 DF001870 DF001872 DF001873 DF001877 " & _
        "DF001879 DF001880 DF001885 DF001887 DF001914 DF001915 DF001B96 DF001B97 "

    ''' <summary>
    ''' The G twin of ScriviH: writes one section-G module of a recipient, kept like the program
    ''' keeps it in the G1, G2 and G3 rows of the same ID, PROGRESSIVO and MODULO, then flags the
    ''' recipient's D row. Each field code goes to the table with a column of that name; a code no
    ''' table has is ignored. A module continued on a further G record updates its rows.
    ''' </summary>
    Private Sub ScriviG(ID As Long, sgProgressivo As Long, sgModulo As Long, _
                        CodiceAz As String, CFPercipiente As String, ParamArray Dato() As String)
        On Error GoTo gestioneerrori
        Dim Valori As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
        Dim sCampo As String = "", sValore As String = ""
        Dim rec As ADODB.Recordset
        Dim NuovoModulo As Boolean = False
        Dim i As Integer, k As Integer

        For i = LBound(Dato) To UBound(Dato)
            If IsNothing(Dato(i)) Then
                Dato(i) = ""
            End If
        Next i
        ' Characters 1-8 are the field code and 9-24 the value. A long text comes as repeated
        ' codes whose chunks are joined with "+" removed; for other codes the last one wins.
        For k = 1 To 75
            sCampo = Trim(Mid(Dato(k), 1, 8))
            sValore = Trim(Mid(Dato(k), 9, 16))
            If sCampo <> "" Then
                If TipoCampoG(sCampo) <> "T" Then
                    Valori(sCampo) = sValore
                ElseIf Valori.ContainsKey(sCampo) Then
                    Valori(sCampo) = Valori(sCampo) & Replace(sValore, "+", "")
                Else
                    Valori(sCampo) = Replace(sValore, "+", "")
                End If
            End If
        Next k

        For Each Tabella As String In New String() {"G1", "G2", "G3"}
            rec = New ADODB.Recordset
            rec.Open(Comando("SELECT * FROM " & Tabella & " WHERE ID=? AND PROGRESSIVO=? AND MODULO=?", ID, sgProgressivo, sgModulo), , ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockPessimistic)
            ' A new row starts with "" for text, 0 for amounts and False for flags.
            If rec.EOF Then
                If Tabella = "G1" Then NuovoModulo = True
                rec.AddNew()
                For Each Campo As ADODB.Field In rec.Fields
                    Select Case UCase(Campo.Name)
                        Case "ID" : Campo.Value = ID
                        Case "PROGRESSIVO" : Campo.Value = sgProgressivo
                        Case "MODULO" : Campo.Value = sgModulo
                        Case "CODICEAZ" : Campo.Value = CodiceAz
                        Case "CF" : Campo.Value = CFPercipiente
                        Case Else : Campo.Value = ValoreCampoG(Campo.Name, "")
                    End Select
                Next
            End If
            For Each Campo As ADODB.Field In rec.Fields
                If Valori.ContainsKey(Campo.Name) Then
                    Campo.Value = ValoreCampoG(Campo.Name, Valori(Campo.Name))
                End If
            Next
            rec.Update()
            rec.Close()
        Next

        Dim recD As New ADODB.Recordset
        recD.Open(Comando("SELECT * FROM D WHERE ID=? AND PROGRESSIVO=?", ID, sgProgressivo), , ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockPessimistic)
        If recD.EOF = False Then
            recD.Fields("QUADROG").Value = True
            ' Counted once per module, though a module may run over several G records.
            If NuovoModulo Then
                recD.Fields("NMODULIG").Value = recD.Fields("NMODULIG").Value + 1
            End If
            recD.Update()
        End If
        recD.Close()
        Exit Sub
gestioneerrori:
        If GestioneERRORE(Err.Number, Err.Description, Me.Text & " ScriviG", False) <> "N" Then
            Resume Next
        End If
        End

    End Sub

    ' "F" flag, "D" date, "T" text, "N" amount.
    Private Function TipoCampoG(ByVal sCampo As String) As String
        sCampo = " " & UCase(sCampo) & " "
        If InStr(GFlag, sCampo) > 0 Then Return "F"
        If InStr(GData, sCampo) > 0 Then Return "D"
        If InStr(GTesto, sCampo) > 0 OrElse Mid(sCampo, 1, 3) = " DN" Then Return "T"
        Return "N"
    End Function

    Private Function ValoreCampoG(ByVal sCampo As String, ByVal sValore As String) As Object
        Select Case TipoCampoG(sCampo)
            Case "F" : Return csLong(sValore) <> 0
            Case "D" : Return csData(sValore)
            Case "T" : Return sValore
            Case Else : Return csDbl(sValore)
        End Select
    End Function

    ''' <summary>
    ''' True when the file can be read, each non-blank line is a record of 1898 characters that
    ''' starts with a record type Importa reads (A, B, C, D, G, H, Z), and the first is the A record
    ''' of a CU supply (CUR16, as RecordAdiTesta writes it); otherwise it says why and returns False.
    ''' </summary>
    Private Function ProvaLetturaFileTelematico(ByVal Percorso As String) As Boolean
        Dim Primo As Boolean = True
        Try
            For Each Riga As String In IO.File.ReadLines(Percorso)
                If Trim(Riga) = "" Then Continue For
                If Len(Riga) <> 1898 OrElse InStr("ABCDGHZ", Mid(Riga, 1, 1)) = 0 OrElse _
                   (Primo AndAlso Mid(Riga, 1, 20) <> "A" & Space(14) & "CUR16") Then
                    MsgBox("Il file selezionato non è un file telematico della Certificazione Unica.", MsgBoxStyle.Exclamation, "Controllo file")
                    Return False
                End If
                Primo = False
            Next
            Return True
        Catch ex As Exception
            MsgBox("Errore durante la lettura del file. " & ex.Message, MsgBoxStyle.Exclamation, "Controllo file")
            Return False
        End Try
    End Function

End Class
