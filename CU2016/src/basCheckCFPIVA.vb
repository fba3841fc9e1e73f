''' <summary>
''' Implements the Italian fiscal-code and VAT-number checks, and reads birth place, birth date and
''' sex out of a 16-character fiscal code. CheckCodFiscale sends an 11-digit numeric value to
''' CheckPartitaIVA; otherwise it recomputes the check letter of a 16-character code and compares it
''' with the last character. The three extraction functions each read fixed positions of the trimmed
''' code, and return an empty string (or "M" for sex) when the length is not 16. The birthplace
''' lookup reads the _Comuni table through the Base connection. Errors in the extraction functions
''' are passed to GestioneERRORE, whose return value decides whether execution resumes.
''' </summary>
Module basCheckCFPIVA

    ''' <summary>
    ''' Returns True only when the value passes its check. An 11-digit numeric value is judged as a
    ''' VAT number; any other value must be 16 characters with a matching check letter.
    ''' </summary>
    Function CheckCodFiscale(aValue As String) As Boolean
        Dim Obj As String
        Dim givezero As String = ""
        Dim ControlloTotale As Boolean
        Dim S1 As Long
        Dim S2 As Long
        Dim Rc As Long
        Dim i As Integer
        Dim j As Integer

        ControlloTotale = True
        ' Only an all-numeric value of exactly 11 characters leaves early; a numeric value of any
        ' other length still goes through the 16-character test below.
        If IsNumeric(aValue) Then
            If Len(aValue) = 11 Then
                ControlloTotale = CheckPartitaIVA(aValue)
                Return ControlloTotale
            End If
        End If

        If Not Len(aValue) = 16 Then
            ControlloTotale = False
        End If

        If ControlloTotale = True Then
            ' Sums positions 2, 4, ... 14 using the even-position weights (digit value, or A=0
            ' through Z=25). The loop ends at Len - 1 = 15, so the 16th character, which holds the
            ' check letter, never enters the sum.
            S1 = 0 'pari
            For i = 2 To Len(aValue) - 1 Step 2
                Obj = Mid(aValue, i, 1)
                ' A character that matches no Case, for example punctuation, adds nothing to the
                ' sum.
                Select Case Obj
                Case "0"
                    S1 = S1 + 0
                Case "1"
                    S1 = S1 + 1
                Case "2"
                    S1 = S1 + 2
                Case "3"
                    S1 = S1 + 3
                Case "4"
                    S1 = S1 + 4
                Case "5"
                    S1 = S1 + 5
                Case "6"
                    S1 = S1 + 6
                Case "7"
                    S1 = S1 + 7
                Case "8"
                    S1 = S1 + 8
                Case "9"
                    S1 = S1 + 9
                Case "A"
                    S1 = S1 + 0
                Case "B"
                    S1 = S1 + 1
                Case "C"
                    S1 = S1 + 2
                Case "D"
                    S1 = S1 + 3
                Case "E"
                    S1 = S1 + 4
                Case "F"
                    S1 = S1 + 5
                Case "G"
                    S1 = S1 + 6
                Case "H"
                    S1 = S1 + 7
                Case "I"
                    S1 = S1 + 8
                Case "J"
                    S1 = S1 + 9
                Case "K"
                    S1 = S1 + 10
                Case "L"
                    S1 = S1 + 11
                Case "M"
                    S1 = S1 + 12
                Case "N"
                    S1 = S1 + 13
                Case "O"
                    S1 = S1 + 14
                Case "P"
                    S1 = S1 + 15
                Case "Q"
                    S1 = S1 + 16
                Case "R"
                    S1 = S1 + 17
                Case "S"
                    S1 = S1 + 18
                Case "T"
                    S1 = S1 + 19
                Case "U"
                    S1 = S1 + 20
                Case "V"
                    S1 = S1 + 21
                Case "W"
                    S1 = S1 + 22
                Case "X"
                    S1 = S1 + 23
                Case "Y"
                    S1 = S1 + 24
                Case "Z"
                    S1 = S1 + 25
                End Select
            Next
            S2 = 0 'DISPARI
            ' Sums the odd positions 1, 3, ... 15 with the separate odd-position weight table,
            ' where digits and the letters A-J share the same weights.
            For j = 1 To Len(aValue) - 1 Step 2
                Obj = Mid(aValue, j, 1)
                Select Case Obj
                Case "0"
                    S2 = S2 + 1
                Case "1"
                    S2 = S2 + 0
                Case "2"
                    S2 = S2 + 5
                Case "3"
                    S2 = S2 + 7
                Case "4"
                    S2 = S2 + 9
                Case "5"
                    S2 = S2 + 13
                Case "6"
                    S2 = S2 + 15
                Case "7"
                    S2 = S2 + 17
                Case "8"
                    S2 = S2 + 19
                Case "9"
                    S2 = S2 + 21
                Case "A"
                    S2 = S2 + 1
                Case "B"
                    S2 = S2 + 0
                Case "C"
                    S2 = S2 + 5
                Case "D"
                    S2 = S2 + 7
                Case "E"
                    S2 = S2 + 9
                Case "F"
                    S2 = S2 + 13
                Case "G"
                    S2 = S2 + 15
                Case "H"
                    S2 = S2 + 17
                Case "I"
                    S2 = S2 + 19
                Case "J"
                    S2 = S2 + 21
                Case "K"
                    S2 = S2 + 2
                Case "L"
                    S2 = S2 + 4
                Case "M"
                    S2 = S2 + 18
                Case "N"
                    S2 = S2 + 20
                Case "O"
                    S2 = S2 + 11
                Case "P"
                    S2 = S2 + 3
                Case "Q"
                    S2 = S2 + 6
                Case "R"
                    S2 = S2 + 8
                Case "S"
                    S2 = S2 + 12
                Case "T"
                    S2 = S2 + 14
                Case "U"
                    S2 = S2 + 16
                Case "V"
                    S2 = S2 + 10
                Case "W"
                    S2 = S2 + 22
                Case "X"
                    S2 = S2 + 25
                Case "Y"
                    S2 = S2 + 24
                Case "Z"
                    S2 = S2 + 23
                End Select
            Next
            ' These four steps compute (S1 + S2) mod 26. For example, with a total of 110, Int(110
            ' / 26) = 4, 4 * 26 = 104, and Rc = 110 - 104 = 6.
            Rc = S1 + S2
            Rc = Int(Rc / 26)
            Rc = Rc * 26
            Rc = S1 + S2 - Rc

            ' Maps the remainder 0..25 to A..Z, so a remainder of 6 expects "G". Both sums are
            ' non-negative, so Rc always falls in this range and givezero is always set.
            If Rc = 0 Then givezero = "A"
            If Rc = 1 Then givezero = "B"
            If Rc = 2 Then givezero = "C"
            If Rc = 3 Then givezero = "D"
            If Rc = 4 Then givezero = "E"
            If Rc = 5 Then givezero = "F"
            If Rc = 6 Then givezero = "G"
            If Rc = 7 Then givezero = "H"
            If Rc = 8 Then givezero = "I"
            If Rc = 9 Then givezero = "J"
            If Rc = 10 Then givezero = "K"
            If Rc = 11 Then givezero = "L"
            If Rc = 12 Then givezero = "M"
            If Rc = 13 Then givezero = "N"
            If Rc = 14 Then givezero = "O"
            If Rc = 15 Then givezero = "P"
            If Rc = 16 Then givezero = "Q"
            If Rc = 17 Then givezero = "R"
            If Rc = 18 Then givezero = "S"
            If Rc = 19 Then givezero = "T"
            If Rc = 20 Then givezero = "U"
            If Rc = 21 Then givezero = "V"
            If Rc = 22 Then givezero = "W"
            If Rc = 23 Then givezero = "X"
            If Rc = 24 Then givezero = "Y"
            If Rc = 25 Then givezero = "Z"

            ' The check letter is compared exactly as given, against the last character of the
            ' input.
            If Not Right(aValue, 1) = givezero Then ControlloTotale = False
        End If

        CheckCodFiscale = ControlloTotale

    End Function

    ''' <summary>
    ''' Returns True for a valid 11-digit VAT check digit. When StatoPiva is anything other than
    ''' "IT" it returns True whatever the digits are.
    ''' </summary>
    Function CheckPartitaIVA(PIVA As String, Optional StatoPiva As String = "IT") As Boolean
        Dim V(5) As Integer
        Dim S1 As Integer
        Dim Rc As Decimal
        Dim Esamina As Integer
        Dim PV(5) As Integer, S(3) As Integer, S0(1) As Integer
        Dim ControlloTotale As Boolean
        ControlloTotale = True
        On Error Resume Next
        ' If the conversion fails, Resume Next skips the assignment and Rc stays 0. So a value
        ' that does not convert is rejected just like a value equal to zero.
        Rc = CDec(PIVA)
        ' An empty country code is treated as "IT".
        If StatoPiva = "" Then StatoPiva = "IT"

        If Rc = 0 Then
            ControlloTotale = False
        End If

        ' Exactly 11 characters are required, and only the odd positions 1, 3, 5, 7 and 9
        ' are tested for digits here.
        If Len(PIVA) <> 11 Then ControlloTotale = False
        Esamina = 1
        For S1 = 1 To 5
            If Not IsNumeric(Mid(PIVA, Esamina, 1)) Then
                ControlloTotale = False
            End If
            Esamina = Esamina + 2
        Next S1
        ' From here on, errors are no longer ignored and go up to the caller.
        On Error GoTo 0

        If ControlloTotale = True Then

            ' Collects the digits at the odd positions 1, 3, 5, 7 and 9 and adds them into S(1).
            Esamina = 1
            For S1 = 1 To 5
                V(S1) = Mid(PIVA, Esamina, 1)
                Esamina = Esamina + 2
            Next S1

            S(1) = V(1) + V(2) + V(3) + V(4) + V(5)

            ' Doubles each digit at the even positions 2 through 10 and, when the result is above
            ' 9, replaces it with the sum of its two digits (7 becomes 14, then 1 + 4 = 5).
            ' Doubling gives at most 18, so the loop runs at most once.
            Esamina = 2
            For S1 = 1 To 5
                PV(S1) = Mid(PIVA, Esamina, 1)
                Esamina = Esamina + 2
                PV(S1) = PV(S1) + PV(S1)
                Do Until PV(S1) <= 9
                    S0(0) = Mid(PV(S1), 1, 1)
                    S0(1) = Mid(PV(S1), 2, 1)
                    PV(S1) = S0(0) + S0(1)
                Loop
            Next S1

            S(2) = PV(1) + PV(2) + PV(3) + PV(4) + PV(5)

            S(3) = S(1) + S(2)

            ' The total is at most 45 + 45 = 90, so a total above 9 has two digits, and the second
            ' character is its units digit.
            If S(3) > 9 Then S(3) = Mid(S(3), 2, 1)

            ' The expected check digit is 10 minus the units digit, with 10 wrapped to 0.
            S(3) = 10 - S(3)

            If S(3) = 10 Then S(3) = 0

            S0(0) = Mid(PIVA, 11, 1)

            ' For example, with "12345678903": the odd digits sum to 25, the doubled even digits
            ' give 4 + 8 + 3 + 7 + 0 = 22, the total is 47, and 10 - 7 = 3 matches the last digit.
            If S(3) = S0(0) Then
                ControlloTotale = True
            Else
                ControlloTotale = False
            End If
        End If

        ' For a non-IT country this overrides every result above, including a failed length or
        ' zero check.
        If Not StatoPiva = "IT" Then ControlloTotale = True


        CheckPartitaIVA = ControlloTotale

    End Function

    ''' <summary>
    ''' Returns the Comune name whose CodiceFiscale matches characters 12 to 15 of the trimmed code.
    ''' It returns an empty string when the code is not 16 characters long or no row matches.
    ''' </summary>
    Function ComuneNascitaDaCodiceFiscale(CF As String) As String
        On Error GoTo gest
        Dim CCF As String
        Dim rs As New ADODB.Recordset
        ComuneNascitaDaCodiceFiscale = ""
        If Len(Trim(CF)) = 16 Then
            CCF = Mid(Trim(CF), 12, 4)
            ' Single quotes are doubled so the code value can sit inside the quoted SQL literal.
            rs.Open("SELECT Comune FROM _Comuni WHERE CodiceFiscale='" & Replace(CCF, "'", "''") & "'", Base, ADODB.CursorTypeEnum.adOpenForwardOnly, ADODB.LockTypeEnum.adLockReadOnly)
            If Not rs.EOF Then
                ComuneNascitaDaCodiceFiscale = rs.Fields("Comune").Value
            End If
            rs.Close()
        End If
        Exit Function
gest:
        ' Restores the default cursor before reporting the error. A result of "N" from
        ' GestioneERRORE ends the whole program through End; any other result resumes at the
        ' statement after the one that failed.
        Cursor.Current = Cursors.Default
        If GestioneERRORE(Err.Number, Err.Description, "ComuneNascitaDaCodiceFiscale", False) <> "N" Then
            Resume Next
        Else
            End
        End If
    End Function

    ''' Descrizione: Dato il codice fiscale, restituisce la data di nascita.
    Function DataNascitaDaCodiceFicale(CF As String) As String
        ' Builds a "dd/MM/yyyy" string from characters 7-8 (year), 9 (month letter) and 10-11
        ' (day). It returns an empty string if the code is not 16 characters long or any part is
        ' not recognised.
        On Error GoTo gest
        Dim Anno As String
        Dim Giorno As String
        Dim Mese As String

        DataNascitaDaCodiceFicale = ""

        If Len(Trim(CF)) = 16 Then

            ' Upper-casing lets lower-case month letters match the Select Case below.
            CF = UCase(CF)

            ' Record anno
            Anno = Mid(CF, 7, 2)

            ' Record Giorno
            Giorno = Mid(CF, 10, 2)
            If IsNumeric(Giorno) Then
                ' A day value above 40 has 40 added for the other sex, so "45" becomes day "05".
                If CInt(Giorno) > 40 Then
                    Giorno = Format(CInt(Giorno) - 40, "00")
                End If
            End If

            ' Only the twelve letters listed here map to a month; any other letter gives "NO",
            ' which later makes the date empty.
            Select Case Mid(CF, 9, 1)
                Case "A"
                    Mese = "01"
                Case "B"
                    Mese = "02"
                Case "C"
                    Mese = "03"
                Case "D"
                    Mese = "04"
                Case "E"
                    Mese = "05"
                Case "H"
                    Mese = "06"
                Case "L"
                    Mese = "07"
                Case "M"
                    Mese = "08"
                Case "P"
                    Mese = "09"
                Case "R"
                    Mese = "10"
                Case "S"
                    Mese = "11"
                Case "T"
                    Mese = "12"
                Case Else
                    Mese = "NO"
            End Select

            If IsNumeric(Anno) Then
                ' The two-digit year is compared with the last two digits of the current year. A
                ' larger value is taken as 19xx; an equal or smaller one, such as "00", is taken
                ' as 20xx.
                If CInt(Anno) > CInt(Mid(CStr(Year(Now)), 3, 2)) Then
                    Anno = "19" & Anno
                Else
                    Anno = "20" & Anno
                End If
            Else
                Anno = "NO"
            End If

            ' The date is returned only when the day, month and year are all numeric.
            If IsNumeric(Giorno) Then
                If IsNumeric(Mese) Then
                    If IsNumeric(Anno) Then
                        DataNascitaDaCodiceFicale = Giorno & "/" & Mese & "/" & Anno
                    End If
                End If
            End If

        End If

        Exit Function
gest:
        Cursor.Current = Cursors.Default
        ' Unlike the other handlers, an "N" result does not end the program; the function simply
        ' returns what it has built so far.
        If GestioneERRORE(Err.Number, Err.Description, "DataNascitaDaCodiceFiscale", False) <> "N" Then
            Resume Next
        End If

    End Function

    ''' <summary>
    ''' Returns "F" when the day field (characters 10-11) is above 40. It returns "M" in every other
    ''' case, including a code of the wrong length or a day that is not numeric.
    ''' </summary>
    Function SessoDaCodiceFiscale(CF As String) As String
        On Error GoTo gest
        Dim Giorno As String
        SessoDaCodiceFiscale = "M"

        If Len(Trim(CF)) = 16 Then
            CF = UCase(CF)
            Giorno = Mid(CF, 10, 2)
            If IsNumeric(Giorno) Then
                If CInt(Giorno) > 40 Then
                    SessoDaCodiceFiscale = "F"
                End If
            End If
        End If
        Exit Function
gest:
        Cursor.Current = Cursors.Default
        ' An "N" result from GestioneERRORE ends the program through End; any other result resumes
        ' after the failing statement.
        If GestioneERRORE(Err.Number, Err.Description, "SessoDaCodiceFiscale", False) <> "N" Then
            Resume Next
        Else
            End
        End If
    End Function
End Module
