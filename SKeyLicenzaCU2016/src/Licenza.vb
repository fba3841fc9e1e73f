Imports System.Management

Public Class Licenza
    Public m15GG As Boolean    ' prova 15 gg
    Public mLicenza As Boolean
    Public mMultiAzienda As Boolean
    Public mDataAttivazione As String
    Public NLicenza As String
    Public GUID As String

    Public Function RestuiscimLicenza() As Boolean
        RestuiscimLicenza = mLicenza
    End Function
    Public Function RestuisciM15GG() As Boolean
        RestuisciM15GG = m15GG
    End Function
    Public Function RestuisciMultiAzienda() As Boolean
        RestuisciMultiAzienda = mMultiAzienda
    End Function
    Public Function RestituiscimDataAttivazione() As String
        Dim AppoggioStringa As String

        AppoggioStringa = mDataAttivazione
        If Len(AppoggioStringa) > 0 Then
            AppoggioStringa = Mid(AppoggioStringa, 1, 2) & "/" & Mid(AppoggioStringa, 3, 2) & "/" & Mid(AppoggioStringa, 5, 4)
        Else
            AppoggioStringa = Now
        End If
        ' VERIFICO SE LA DATA E' VALIDA
        If IsDate(AppoggioStringa) = False Then
            AppoggioStringa = Now
        End If
        'Esco dalla funzione
        RestituiscimDataAttivazione = AppoggioStringa
    End Function
    ''' <summary>
    ''' Verifica che la licenza sia corretta in funzione del codice della macchina
    ''' </summary>
    Public Sub ControlloLicenza()
        mLicenza = False
        m15GG = False
        mMultiAzienda = False
        mDataAttivazione = ""
        'Recuperiamo il codice della macchina
        Dim xCodiceMacchina As String


        If Not NLicenza = "" Then
            xCodiceMacchina = CodiceMacchinaRilevato()

            If Not xCodiceMacchina = "" Then
                xCodiceMacchina = Hex2Dec(xCodiceMacchina)
                xCodiceMacchina = Right(xCodiceMacchina, 14)
                For i = 1 To 14 - Len(xCodiceMacchina)
                    xCodiceMacchina = xCodiceMacchina & "0"
                Next
                If Not IsNumeric(xCodiceMacchina) Then
                    MsgBox("Chiave di attivazione licenza non valido. Contattare l'assistenza!", MsgBoxStyle.Critical, "Controllo Licenza")
                    Exit Sub
                End If
                If Not NLicenza = "" Then
                    Dim xCodiceLicenza As String
                    Dim xOutput As String
                    'Eseguiamo la decodifica del codice della Licenza
                    xCodiceLicenza = Hex2Dec(NLicenza)
                    xOutput = (xCodiceMacchina + 12021971 - xCodiceLicenza) * -1
                    'Verifichiamo il se la chiave può essere accettata
                    If xOutput <= 0 Then
                        MsgBox("Chiave di attivazione licenza non valido. Contattare l'assistenza!", MsgBoxStyle.Critical, "Controllo Licenza")
                        Exit Sub
                    End If
                    'Verifico se il numero di licenza è quello corretto
                    If Not Len(xOutput) = 14 Then
                        MsgBox("Chiave di attivazione licenza non valido. Contattare l'assistenza!", MsgBoxStyle.Critical, "Controllo Licenza")
                        Exit Sub
                    End If
                    'Se arriva fin qui siamo in controllo
                    For i = 2 To 8
                        If Mid(xOutput, 1, 1) = CStr(i) Then
                            MsgBox("Chiave di attivazione licenza non valido. Contattare l'assistenza!", MsgBoxStyle.Critical, "Controllo Licenza")
                            Exit Sub
                        End If
                        If Mid(xOutput, 2, 1) = CStr(i) Then
                            MsgBox("Chiave di attivazione licenza non valido. Contattare l'assistenza!", MsgBoxStyle.Critical, "Controllo Licenza")
                            Exit Sub
                        End If
                        If Mid(xOutput, 3, 1) = CStr(i) Then
                            MsgBox("Chiave di attivazione licenza non valido. Contattare l'assistenza!", MsgBoxStyle.Critical, "Controllo Licenza")
                            Exit Sub
                        End If
                        If Mid(xOutput, 4, 1) = CStr(i) Then
                            MsgBox("Chiave di attivazione licenza non valido. Contattare l'assistenza!", MsgBoxStyle.Critical, "Controllo Licenza")

                            Exit Sub
                        End If
                        If Mid(xOutput, 5, 1) = CStr(i) Then
                            MsgBox("Chiave di attivazione licenza non valido. Contattare l'assistenza!", MsgBoxStyle.Critical, "Controllo Licenza")
                            Exit Sub
                        End If
                        If Mid(xOutput, 6, 1) = CStr(i) Then
                            MsgBox("Chiave di attivazione licenza non valido. Contattare l'assistenza!", MsgBoxStyle.Critical, "Controllo Licenza")
                            Exit Sub
                        End If
                    Next
                    'Se mi arriva fino qui ho un numero di licenza valido e riftras la licenza
                    If Mid(xOutput, 1, 1) = "1" Then mLicenza = True
                    If Mid(xOutput, 2, 1) = "1" Then m15GG = True
                    If Mid(xOutput, 3, 1) = "1" Then mMultiAzienda = True
                    'Rilevo il numero di attivazione
                    mDataAttivazione = Mid(xOutput, 7, 8)
                End If
            End If
        End If

    End Sub
    ''' <summary>
    ''' Verifica che la licenza sia corretta in funzione del codice della macchina
    ''' </summary>
    Public Function VerificaNumeroLicenza() As Boolean
        VerificaNumeroLicenza = True 'Inizialment la chiave è corretta
        'Recuperiamo il codice della macchina
        Dim xCodiceMacchina As String

        xCodiceMacchina = CodiceMacchinaRilevato()
        If Not xCodiceMacchina = "" Then
            xCodiceMacchina = Hex2Dec(xCodiceMacchina)
            xCodiceMacchina = Right(xCodiceMacchina, 14)
            For i = 1 To 14 - Len(xCodiceMacchina)
                xCodiceMacchina = xCodiceMacchina & "0"
            Next
            If Not IsNumeric(xCodiceMacchina) Then
                VerificaNumeroLicenza = False
                Exit Function
            End If
            If Not NLicenza = "" Then
                Dim xCodiceLicenza As String
                Dim xOutput As String
                'Eseguiamo la decodifica del codice della Licenza
                xCodiceLicenza = Hex2Dec(NLicenza)
                xOutput = (xCodiceMacchina + 12021971 - xCodiceLicenza) * -1
                'Verifichiamo il se la chiave può essere accettata
                If xOutput <= 0 Then
                    VerificaNumeroLicenza = False
                    Exit Function
                End If
                'Verifico se il numero di licenza è quello corretto
                If Not Len(xOutput) = 14 Then
                    VerificaNumeroLicenza = False
                    Exit Function
                End If
                'Se arriva fin qui siamo in controllo
                For i = 2 To 8
                    If Mid(xOutput, 1, 1) = CStr(i) Then
                        VerificaNumeroLicenza = False
                        Exit Function
                    End If
                    If Mid(xOutput, 2, 1) = CStr(i) Then
                        VerificaNumeroLicenza = False
                        Exit Function
                    End If
                    If Mid(xOutput, 3, 1) = CStr(i) Then
                        VerificaNumeroLicenza = False
                        Exit Function
                    End If
                    If Mid(xOutput, 4, 1) = CStr(i) Then
                        VerificaNumeroLicenza = False
                        Exit Function
                    End If
                    If Mid(xOutput, 5, 1) = CStr(i) Then
                        VerificaNumeroLicenza = False
                        Exit Function
                    End If
                    If Mid(xOutput, 6, 1) = CStr(i) Then
                        VerificaNumeroLicenza = False
                        Exit Function
                    End If
                Next
                'Se mi arriva fino qui ho un numero di licenza valido e riftras la licenza
                If Mid(xOutput, 1, 1) = "1" Then mLicenza = True
                If Mid(xOutput, 2, 1) = "1" Then m15GG = True
                If Mid(xOutput, 3, 1) = "1" Then mMultiAzienda = True
                'Rilevo il numero di attivazione
                mDataAttivazione = Mid(xOutput, 7, 8)
            Else
                VerificaNumeroLicenza = False
            End If
        Else

        End If
    End Function
    Public Function CodiceMacchinaRilevato() As String
        Dim xOutput As String
        Dim xCodiceScr As String
        Dim mo As ManagementObject

        'Recuperiamo il codice CPU della macchina
        xOutput = ""
        'VERIFICA SE CODICE MACCHINA ERRORE COME NEL CASO DI MICROSOFT VPC
        xCodiceScr = mLeggiDatoXml("CU2016", "CodiceMacchinaNullo")
        If Len(xCodiceScr) > 0 Then
            xOutput = "1F8BFBFF000206C2"
        Else
            'Testiamo se il codice della macchina è del processore è leggibile e corretto
            Try
            Dim query As New ManagementObjectSearcher("Select * From Win32_Processor")
            Dim queryCollection As ManagementObjectCollection = query.Get()

            For Each mo In queryCollection
                xOutput = mo("ProcessorID")
            Next
            query = Nothing
            Catch
            End Try
            mo = Nothing
            If Len(Trim(xOutput)) = 0 Then
                'Inserisco il numero della macchina virtuale
                xOutput = "1F8BFBFF000206C2"
                'Scrivo il parametro nullo
                mScriviDatoXml("CU2016", "CodiceMacchinaNullo", "SI")
            Else
                If Not IsNumeric(Hex2Dec(xOutput)) Then
                    'Inserisco il numero della macchina virtuale
                    xOutput = "1F8BFBFF000206C2"
                    'Scrivo il parametro nullo
                    mScriviDatoXml("CU2016", "CodiceMacchinaNullo", "SI")
                Else
                    'Scrivo il parametro nullo
                    mScriviDatoXml("CU2016", "CodiceMacchinaNullo", "")
                End If
            End If
        End If
        ' Ripassiamo l'output
        Return xOutput
    End Function

    Public Sub SalvaLicenza()
        Call mScriviDatoXml("CU2016", "NLicenza", NLicenza)
    End Sub
    Public Function RecuperaLicenza() As String
        NLicenza = mLeggiDatoXml("CU2016", "NLicenza")
        Return NLicenza
    End Function
    Public Sub SalvaGUID()
        Call mScriviDatoXml("CU2016", "GUID", GUID)
    End Sub
    Public Function RecuperaGUID() As String
        GUID = mLeggiDatoXml("CU2016", "GUID")
        Return GUID
    End Function
    Private Function Hex2Dec(ByVal numero) As String
        Dim i, d, c
        d = 0
        For i = 1 To Len(numero)
            d = d * 16
            c = Mid(numero, i, 1)
            d = d + InStr("0123456789ABCDEF", c) - 1
        Next

        Hex2Dec = d
    End Function
End Class
