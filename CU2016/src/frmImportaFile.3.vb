' Turns parsed lines of an import file into database rows: ScriviCT adds a CT record and ScriviD
' adds or updates a D record, both through ADODB recordsets opened on basModulo.Base. Each method
' receives the record's lines as a ParamArray in which every element holds an 8-character field
' code followed by up to 16 characters of value, and copies each recognised code into its column.
' Values split over several lines with the same code are joined, with every '+' removed. ScriviD
' also reads the send type and the two protocol columns from DDato, so that array must be filled
' before it runs. Errors in both methods go to basGestioneErrore.GestioneERRORE, which decides
' whether to continue after the failing statement or end the program.
Partial Public Class frmImportaFile
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Always inserts a new CT row for ID, even when rows with that ID already exist. Dato needs at
    ''' least 76 elements because the field loop reads indices 1 to 75; element 0 is never examined
    ''' there.
    ''' </summary>
    Private Sub ScriviCT(ByVal ID As Long, ByVal CodiceAz As String, ByVal ParamArray Dato() As String)
        On Error GoTo errScriviCT

        Dim RsCT As New ADODB.Recordset
        Dim myN As Long
        Dim I As Integer, J As Integer

        myN = 0
        RsCT.Open("SELECT * FROM CT WHERE ID=" & ID & "", basModulo.Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockPessimistic)
        If Not RsCT.EOF Then
            RsCT.MoveLast()
            RsCT.MoveFirst()
            myN = RsCT.RecordCount
        End If

        ' Replacing Nothing with an empty string lets Mid and Trim below work on every element; an
        ' element shorter than 9 characters simply yields an empty value.
        For I = LBound(Dato) To UBound(Dato)
            If IsNothing(Dato(I)) Then
                Dato(I) = ""
            End If
        Next I
        ' Every column gets a default first, so a column whose code never appears is stored as an
        ' empty string or False, and FIRMASOSTITUTO is stored as True.
        RsCT.AddNew()
        RsCT.Fields("ID").Value = ID
        RsCT.Fields("CodiceAz").Value = CodiceAz
        RsCT.Fields("CELLULARE").Value = ""
        RsCT.Fields("EMAIL").Value = ""
        RsCT.Fields("FISCONLINE").Value = False
        RsCT.Fields("CODSEDEENTRATEL").Value = ""
        RsCT.Fields("INTCF").Value = ""
        RsCT.Fields("INTCODSEDEENTRATEL").Value = ""
        RsCT.Fields("INTCELLULARE").Value = ""
        RsCT.Fields("INTEMAIL").Value = ""
        RsCT.Fields("FIRMASOSTITUTO").Value = True
        ' Each element is split by position: characters 1-8 are the code and characters 9-24 are
        ' the value. For example, 'CT002002' followed by '  ABC' sets CODSEDEENTRATEL to 'ABC'.
        For J = 1 To 75

            If Trim(Mid(Dato(J), 1, 8)) = "CT001002" Then
                ' Phone and e-mail codes may repeat, and each piece is appended after dropping
                ' every '+'. For example, 'ABCDEFGHIJKLMNOP' then '+QRS' gives
                ' 'ABCDEFGHIJKLMNOPQRS'. A leading '+' in a phone number is dropped as well.
                RsCT.Fields("CELLULARE").Value = RsCT.Fields("CELLULARE").Value + (Replace(Trim(Mid(Dato(J), 9, 16)), "+", ""))
            End If
            If Trim(Mid(Dato(J), 1, 8)) = "CT001003" Then
                RsCT.Fields("EMAIL").Value = RsCT.Fields("EMAIL").Value + (Replace(Trim(Mid(Dato(J), 9, 16)), "+", ""))
            End If
            If Trim(Mid(Dato(J), 1, 8)) = "CT002001" Then
                ' A value of 1 gives True and 0 gives False. A non-numeric or empty value makes
                ' CLng raise an error, which jumps to errScriviCT.
                RsCT.Fields("FISCONLINE").Value = CLng(Trim(Mid(Dato(J), 9, 16))) <> 0
            End If
            If Trim(Mid(Dato(J), 1, 8)) = "CT002002" Then
                RsCT.Fields("CODSEDEENTRATEL").Value = Trim(Mid(Dato(J), 9, 16))
            End If
            If Trim(Mid(Dato(J), 1, 8)) = "CT003001" Then
                RsCT.Fields("INTCF").Value = Trim(Mid(Dato(J), 9, 16))
            End If
            If Trim(Mid(Dato(J), 1, 8)) = "CT003002" Then
                RsCT.Fields("INTCODSEDEENTRATEL").Value = Trim(Mid(Dato(J), 9, 16))
            End If
            If Trim(Mid(Dato(J), 1, 8)) = "CT003003" Then
                RsCT.Fields("INTCELLULARE").Value = RsCT.Fields("INTCELLULARE").Value + (Replace(Trim(Mid(Dato(J), 9, 16)), "+", ""))
            End If
            If Trim(Mid(Dato(J), 1, 8)) = "CT003004" Then
                RsCT.Fields("INTEMAIL").Value = RsCT.Fields("INTEMAIL").Value + (Replace(Trim(Mid(Dato(J), 9, 16)), "+", ""))
            End If
        Next J
        RsCT.Update()
        RsCT.Close()


        Exit Sub

errScriviCT:
        ' If GestioneERRORE returns 'N', End stops the whole program. Any other answer resumes at
        ' the statement after the one that failed, so the method keeps filling and saving the row.
        If basGestioneErrore.GestioneERRORE(Err.Number, Err.Description, Me.Text & " ScriviCT", False) <> "N" Then
            Resume Next
        Else
            End
        End If
    End Sub

    ''' <summary>
    ''' Unlike ScriviCT, this method looks up ID together with PROGRESSIVO first. It adds a row only
    ''' when none exists; otherwise it edits the matching row in place.
    ''' </summary>
    Private Sub ScriviD(ByVal ID As Long, ByVal sdProgressivo As Long, ByVal CodiceAz As String, ByVal ParamArray Dato() As String)
        On Error GoTo errScriviD
        Dim RsD As New ADODB.Recordset
        Dim I As Integer, J As Integer

        RsD.Open("SELECT * FROM D WHERE ID=" & ID & " AND PROGRESSIVO=" & sdProgressivo & "", basModulo.Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockPessimistic)
        For I = LBound(Dato) To UBound(Dato)
            If IsNothing(Dato(I)) Then
                Dato(I) = ""
            End If
        Next I
        ' Defaults are set only for a new row. On an existing row, the appending fields below
        ' start from the text already stored.
        If RsD.EOF Then
            RsD.AddNew()
            RsD.Fields("ID").Value = ID
            RsD.Fields("PROGRESSIVO").Value = sdProgressivo
            RsD.Fields("CodiceAz").Value = CodiceAz
            RsD.Fields("CF").Value = ""
            RsD.Fields("COGNOME").Value = ""
            RsD.Fields("NOME").Value = ""
            RsD.Fields("SESSO").Value = ""
            RsD.Fields("DATANASCITA").Value = ""
            RsD.Fields("COMUNENASCITA").Value = ""
            RsD.Fields("PRNASCITA").Value = ""
            RsD.Fields("CATECORIEPARTICOLARI").Value = ""
            RsD.Fields("EVENTIECCEZ").Value = ""
            RsD.Fields("CASIDIESCLUSIONE").Value = ""
            RsD.Fields("COMUNE2015").Value = ""
            RsD.Fields("PR2015").Value = ""
            RsD.Fields("CODICECOMUNE2015").Value = ""
            RsD.Fields("COMUNE2016").Value = ""
            RsD.Fields("PR2016").Value = ""
            RsD.Fields("CODICECOMUNE2016").Value = ""
            RsD.Fields("RCF").Value = ""
            RsD.Fields("ECF").Value = ""
            RsD.Fields("ELOCALITA").Value = ""
            RsD.Fields("EINDIRIZZO").Value = ""
            RsD.Fields("ECODICESTATO").Value = ""
        End If

        For J = 1 To 75


            If Trim(Mid(Dato(J), 1, 8)) = "DA002001" Then
                RsD.Fields("CF").Value = Trim(Mid(Dato(J), 9, 16))
            End If
            If Trim(Mid(Dato(J), 1, 8)) = "DA002002" Then
                ' Pieces are joined as in ScriviCT and then cut to a fixed length. The limits are
                ' 24 characters here, 20 for NOME, 35 for the comune fields, 40 for ELOCALITA and
                ' EINDIRIZZO, and 16 for ECODICESTATO.
                RsD.Fields("COGNOME").Value = Mid(RsD.Fields("COGNOME").Value + (Replace(Trim(Mid(Dato(J), 9, 16)), "+", "")), 1, 24)
            End If
            If Trim(Mid(Dato(J), 1, 8)) = "DA002003" Then
                RsD.Fields("NOME").Value = Mid(RsD.Fields("NOME").Value + (Replace(Trim(Mid(Dato(J), 9, 16)), "+", "")), 1, 20)
            End If
            If Trim(Mid(Dato(J), 1, 8)) = "DA002004" Then
                RsD.Fields("SESSO").Value = Trim(Mid(Dato(J), 9, 16))
            End If
            If Trim(Mid(Dato(J), 1, 8)) = "DA002005" Then
                ' The raw date text is passed through csData, and csData's result is what gets
                ' stored.
                RsD.Fields("DATANASCITA").Value = csData(Trim(Mid(Dato(J), 9, 16)))
            End If
            If Trim(Mid(Dato(J), 1, 8)) = "DA002006" Then
                RsD.Fields("COMUNENASCITA").Value = Mid(RsD.Fields("COMUNENASCITA").Value + (Replace(Trim(Mid(Dato(J), 9, 16)), "+", "")), 1, 35)
            End If
            If Trim(Mid(Dato(J), 1, 8)) = "DA002007" Then
                RsD.Fields("PRNASCITA").Value = Trim(Mid(Dato(J), 9, 16))
            End If
            If Trim(Mid(Dato(J), 1, 8)) = "DA002008" Then
                RsD.Fields("CATECORIEPARTICOLARI").Value = Trim(Mid(Dato(J), 9, 16))
            End If
            If Trim(Mid(Dato(J), 1, 8)) = "DA002009" Then
                RsD.Fields("EVENTIECCEZ").Value = Trim(Mid(Dato(J), 9, 16))
            End If
            If Trim(Mid(Dato(J), 1, 8)) = "DA002010" Then
                RsD.Fields("CASIDIESCLUSIONE").Value = Trim(Mid(Dato(J), 9, 16))
            End If
            If Trim(Mid(Dato(J), 1, 8)) = "DA002020" Then
                RsD.Fields("COMUNE2015").Value = Mid(RsD.Fields("COMUNE2015").Value + (Replace(Trim(Mid(Dato(J), 9, 16)), "+", "")), 1, 35)
            End If
            If Trim(Mid(Dato(J), 1, 8)) = "DA002021" Then
                RsD.Fields("PR2015").Value = Trim(Mid(Dato(J), 9, 16))
            End If
            If Trim(Mid(Dato(J), 1, 8)) = "DA002022" Then
                RsD.Fields("CODICECOMUNE2015").Value = Trim(Mid(Dato(J), 9, 16))
            End If
            If Trim(Mid(Dato(J), 1, 8)) = "DA002023" Then
                RsD.Fields("COMUNE2016").Value = Mid(RsD.Fields("COMUNE2016").Value + (Replace(Trim(Mid(Dato(J), 9, 16)), "+", "")), 1, 35)
            End If
            If Trim(Mid(Dato(J), 1, 8)) = "DA002024" Then
                RsD.Fields("PR2016").Value = Trim(Mid(Dato(J), 9, 16))
            End If
            If Trim(Mid(Dato(J), 1, 8)) = "DA002025" Then
                RsD.Fields("CODICECOMUNE2016").Value = Trim(Mid(Dato(J), 9, 16))
            End If
            If Trim(Mid(Dato(J), 1, 8)) = "DA002030" Then
                RsD.Fields("RCF").Value = Trim(Mid(Dato(J), 9, 16))
            End If
            If Trim(Mid(Dato(J), 1, 8)) = "DA002040" Then
                RsD.Fields("ECF").Value = Trim(Mid(Dato(J), 9, 16))
            End If
            If Trim(Mid(Dato(J), 1, 8)) = "DA002041" Then
                RsD.Fields("ELOCALITA").Value = Mid(RsD.Fields("ELOCALITA").Value + (Replace(Trim(Mid(Dato(J), 9, 16)), "+", "")), 1, 40)
            End If
            If Trim(Mid(Dato(J), 1, 8)) = "DA002042" Then
                RsD.Fields("EINDIRIZZO").Value = Mid(RsD.Fields("EINDIRIZZO").Value + (Replace(Trim(Mid(Dato(J), 9, 16)), "+", "")), 1, 40)
            End If
            If Trim(Mid(Dato(J), 1, 8)) = "DA002043" Then
                RsD.Fields("ENORESSHUMAKER").Value = Trim(Mid(Dato(J), 9, 16))
            End If
            If Trim(Mid(Dato(J), 1, 8)) = "DA002044" Then
                RsD.Fields("ECODICESTATO").Value = Mid(RsD.Fields("ECODICESTATO").Value + (Replace(Trim(Mid(Dato(J), 9, 16)), "+", "")), 1, 16)
            End If
        Next J
        ' These columns are reset on every call, including when an existing row is being updated.
        RsD.Fields("QUADROG").Value = False
        RsD.Fields("QUADROH").Value = False
        RsD.Fields("DatoAnomalo").Value = False
        RsD.Fields("ORDINEINTERNO").Value = ""
        RsD.Fields("NMODULIG").Value = 0
        RsD.Fields("NMODULIH").Value = 0
        ' DDato(9) selects the send type: 'A' stores '2', 'S' stores '1', and anything else,
        ' including an empty value, stores '0'.
        If DDato(9) = "A" Then
            RsD.Fields("TIPOINVIO").Value = "2"
        Else
            If DDato(9) = "S" Then
                RsD.Fields("TIPOINVIO").Value = "1"
            Else
                RsD.Fields("TIPOINVIO").Value = "0"
            End If
        End If
        ' DDato(6) and DDato(7) are copied unchanged into the two protocol columns, so the same
        ' values go to every D row written while DDato stays the same.
        RsD.Fields("PROTOCOLLO_SOST_ANN").Value = DDato(6)
        RsD.Fields("PROTOCOLLO").Value = DDato(7)
        RsD.Update()
        RsD.Close()

        Exit Sub
errScriviD:
        ' The error is handled as in ScriviCT: 'N' ends the program, and any other answer resumes
        ' after the failing statement.
        If basGestioneErrore.GestioneERRORE(Err.Number, Err.Description, Me.Text & " ScriviD", False) <> "N" Then
            Resume Next
        Else
            End
        End If
    End Sub

End Class
