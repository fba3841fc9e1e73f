' Turns raw imported text fields into check marks, numbers and slash-separated dates, deletes one
' imported model's rows, and writes the frontispiece record of an imported company.
' SalvaAzienda_Frontespizio adjusts TipoInvio, passes values from the BDato and DDato arrays to
' SalvaAB_AZIENDE, then appends an AB_FRONTESPIZIO row and keeps its ID in IDcom. In both routines
' an error goes to GestioneERRORE: an "N" answer resumes at the next statement, any other answer
' ends the program.
Imports ADODB

Partial Public Class frmImportaFile
    Inherits Form

#Region "Funzioni GESTMODELLI"
    ''' <summary>
    ''' Returns "X" only for exactly "1"; any other text, including " 1", gives an empty string.
    ''' </summary>
    Private Function csX(ByVal val As String) As String
        Dim Appo_Ret As String = ""

        If val = "1" Then
            Appo_Ret = "X"
        End If

        Return Appo_Ret
    End Function
    ''' <summary>
    ''' Blank or non-numeric text becomes 0; a numeric string outside the Long range makes CLng
    ''' throw.
    ''' </summary>
    Private Function csLong(ByVal val As String) As Long
        Dim Appo_Ret As Long = 0

        If Trim(val) = "" Then
            val = "0"
        End If

        If IsNumeric(val) = False Then
            val = "0"
        End If

        Appo_Ret = CLng(val)

        Return Appo_Ret
    End Function
    Private Function csDbl(ByVal val As String) As Double
        Dim Appo_Ret As Double = 0

        If Trim(val) = "" Then
            val = "0"
        End If

        If IsNumeric(val) = False Then
            val = "0"
        End If

        Appo_Ret = CDbl(val)

        Return Appo_Ret
    End Function
    ''' <summary>
    ''' Zero dates and non-numeric text give "". Eight digits such as "31122016" become
    ''' "31/12/2016", and four digits such as "1216" become "12/16". Other lengths come back
    ''' unchanged.
    ''' </summary>
    Private Function csData(ByVal val As String) As String
        Dim Appo_Ret As String = ""
        If Trim(val) = "00000000" Then
            val = ""
        End If
        If IsNumeric(val) = False Then
            val = ""
        End If

        ' After this step the length is 10, so the four-digit branch below cannot also fire.
        If Len(val) = 8 Then
            val = Mid(val, 1, 2) & "/" & Mid(val, 3, 2) & "/" & Mid(val, 5, 4)
        End If

        If Len(val) = 4 Then
            val = Mid(val, 1, 2) & "/" & Mid(val, 3, 2)
        End If

        Appo_Ret = val
        Return Appo_Ret
    End Function
#End Region

#Region "ELIMINAZIONE MODELLO IMPORTATO"
    ''' <summary>
    ''' The ID is joined into the SQL text. When GestioneERRORE answers "N", a failed delete still
    ''' lets the next table be cleared.
    ''' </summary>
    Private Sub EliminaModelloImportato(ByVal IDimportato As Long)
        On Error GoTo errore

        Base.Execute("DELETE * FROM H WHERE ID=" & IDimportato & "")
        Base.Execute("DELETE * FROM G1 WHERE ID=" & IDimportato & "")
        Base.Execute("DELETE * FROM G2 WHERE ID=" & IDimportato & "")
        Base.Execute("DELETE * FROM AB_FRONTESPIZIO WHERE ID=" & IDimportato & "")

        Exit Sub

errore:
        If (GestioneERRORE(Err.Number, Err.Description, Me.Text & " EliminaModelloAnnualeEsistente")) = "N" Then Resume Next
        End
    End Sub
#End Region

#Region "IMPORTAZIONE MODELLO FRONTESPIZIO"
    Private Sub SalvaAzienda_Frontespizio()
        On Error GoTo errore

        '13/12/2016 - FORZATURA TIPOINVIO
        If BDato(10) = "1" Then TipoInvio = "1"
        If BDato(11) = "1" Then TipoInvio = "1"

        'INSERIMENTO DATI AZIENDA PER VERIFICARE SE ESISTE O MENO
        Dim IsRappresentante As Boolean = True
        ' An empty BDato(12) means no representative is passed to SalvaAB_AZIENDE.
        If BDato(12) = "" Then
            IsRappresentante = False
        End If
        Call SalvaAB_AZIENDE(BDato(2), _
                     IsRappresentante, BDato(12), BDato(13), BDato(14), DDato(12), DDato(13), DDato(14), _
                     DDato(15), BDato(16), BDato(15), DDato(18), DDato(19), BDato(18), BDato(19), BDato(20), BDato(21), BDato(22), BDato(27), _
                     False, "")

        Dim rs As Recordset
        rs = New Recordset
        rs.Open("SELECT * FROM AB_FRONTESPIZIO", Base, CursorTypeEnum.adOpenDynamic, LockTypeEnum.adLockOptimistic)
        rs.AddNew()
        rs.Fields("CodiceAz").Value = CodAnaAzienda
        rs.Fields("TIPOINVIO").Value = TipoInvio
        'formModello.CODICE FISCALE DICHIARANTE
        rs.Fields("NG").Value = csLong(BDato(24))
        'formModello.CODICE FISCALE SOGGETTO INCARICATO DI FORNIRE I DATI
        rs.Fields("NH").Value = csLong(BDato(24))
        ' CT is true only when BDato(25) parses to a non-zero number.
        rs.Fields("CT").Value = csLong(BDato(25)) <> 0
        rs.Fields("TIPO_IMPEGNO").Value = BDato(28)
        rs.Fields("DATAIMPEGNO").Value = csData(BDato(29))
        ' IMPEGNO is true only when TIPO_IMPEGNO is "2".
        If BDato(28) = "2" Then
            rs.Fields("IMPEGNO").Value = True
        Else
            rs.Fields("IMPEGNO").Value = False
        End If

        rs.Fields("INVIATO").Value = False
        'formModello.PROTOCOLLO PER SOTITUZIONE
        If csLong(DDato(6)) <> 0 Then
            rs.Fields("PROTOCOLLO_SOST_ANN").Value = DDato(6)
        Else
            rs.Fields("PROTOCOLLO_SOST_ANN").Value = ""
        End If
        'formModello.PROTOCOLLO DELLA DICHIARAZIONE ORIGINARIA PER SOTITUZIONE
        If csLong(DDato(7)) <> 0 Then
            rs.Fields("PROTOCOLLO").Value = DDato(7)
        Else
            rs.Fields("PROTOCOLLO").Value = ""
        End If

        rs.Fields("DATAFIRMA").Value = csData(DDato(20))
        'SPUNTA DICHIARAZIONE INDIPENDENTE
        rs.Fields("FIRMA").Value = csLong(DDato(21)) <> 0

        rs.Fields("FIRMASTINT").Value = ""
        rs.Fields("FIRMAST").Value = ""

        ' Formatting to a short date and parsing it back drops the time part.
        rs.Fields("DATACREAZIONEMOD").Value = CDate(FormatDateTime(Now, DateFormat.ShortDate))

        rs.Update()
        ' Read after Update so the new row's ID is available to later steps through IDcom.
        IDcom = rs.Fields("ID").Value
        rs.Close()

        Exit Sub

errore:
        If (GestioneERRORE(Err.Number, Err.Description, Me.Text & " SalvaAzienda_Frontespizio")) = "N" Then Resume Next
        End
    End Sub
#End Region

End Class
