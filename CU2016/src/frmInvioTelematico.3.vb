' Builds the fixed-width text records of the submission file and the field formatters they rely
' on, and checks the model list before generation. RecordAdiTesta builds the header record, which
' starts with "A", and RecordZdiCoda builds the trailer record, which starts with "Z". Both pad
' every field through FormattaStringaCPosizionali, so each record has a fixed length and ends in
' "A". FormattaStringaCNonPosizionali instead fits a value into a 16-character slot, chosen by a
' type code. The date helpers fall back to "00000000" for blank or unparsable input, and
' Controlladati must return True before any records are worth building.
Imports System.Data.OleDb

Imports Janus.Windows.GridEX
Imports System.Resources
Imports RegistrazioneCU2016

Partial Public Class frmInvioTelematico
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds the trailer record holding five module counts, each zero-filled to 9 digits by the
    ''' "NU" case, so a count of 3 becomes "000000003". The Long arguments are converted implicitly
    ''' to the String parameter. Total length is 1 + 14 + 5×9 + 27 + 1810 + 1 = 1898 characters,
    ''' which matches the header record.
    ''' </summary>
    Private Function RecordZdiCoda(ByVal zNRModuloB As Long, ByVal zNRModuloC As Long, ByVal zNRModuloD As Long, _
                                   ByVal zNRModuloG As Long, _
                                   ByVal zNRModuloH As Long) As String
        Dim Stringa As String = ""

        Stringa = "Z"
        Stringa = Stringa & Space(14)
        Stringa = Stringa & FormattaStringaCPosizionali(zNRModuloB, 9, "NU")
        Stringa = Stringa & FormattaStringaCPosizionali(zNRModuloC, 9, "NU")
        Stringa = Stringa & FormattaStringaCPosizionali(zNRModuloD, 9, "NU")
        Stringa = Stringa & FormattaStringaCPosizionali(zNRModuloG, 9, "NU")
        Stringa = Stringa & FormattaStringaCPosizionali(zNRModuloH, 9, "NU")
        Stringa = Stringa & Space(9)
        Stringa = Stringa & Space(9)
        Stringa = Stringa & Space(9)
        ' Filler that keeps the record at its fixed total length; changing any width above without
        ' adjusting this one shifts the closing "A".
        Stringa = Stringa & Space(1810)
        Stringa = Stringa & "A"

        RecordZdiCoda = Stringa
    End Function
    ''' <summary>
    ''' Returns an Object built by + concatenation of strings. Its length is 1 + 14 + 5 + 2 + 16 +
    ''' 483 + 4 + 4 + 100 + 1068 + 200 + 1 = 1898 characters, the same as the trailer record.
    ''' </summary>
    Private Function RecordAdiTesta(ByVal CFrA As String) As Object
        RecordAdiTesta = "A"

        RecordAdiTesta = RecordAdiTesta + Space(14)

        RecordAdiTesta = RecordAdiTesta + "CUR16"

        ' The two-character code depends only on which option button is ticked: "10" when
        ' optIntermediario1 is checked, otherwise "01".
        If optIntermediario1.Checked Then
            RecordAdiTesta = RecordAdiTesta + "10"
        Else
            RecordAdiTesta = RecordAdiTesta + "01"
        End If

        ' The sender code is cut or space-padded on the right to exactly 16 characters, so a
        ' shorter code still keeps the later fields in place.
        RecordAdiTesta = RecordAdiTesta + FormattaStringaCPosizionali(CFrA, 16, "AN")

        RecordAdiTesta = RecordAdiTesta + Space(483)
        RecordAdiTesta = RecordAdiTesta + Space(4)
        RecordAdiTesta = RecordAdiTesta + Space(4)
        RecordAdiTesta = RecordAdiTesta + Space(100)

        RecordAdiTesta = RecordAdiTesta + Space(1068)
        RecordAdiTesta = RecordAdiTesta + Space(200)
        RecordAdiTesta = RecordAdiTesta + "A"
    End Function

    ''' <summary>
    ''' Removes "/" and "." from a valid date string and keeps its digits in the order they were
    ''' typed, so "05/03/2016" becomes "05032016". Blank input or input that IsDate rejects under
    ''' the current culture gives "00000000".
    ''' </summary>
    Private Function FormattaData(ByVal DData As String) As String
        If Trim(DData) <> "" Then
            If IsDate(DData) Then
                FormattaData = Replace(DData, "/", "")
                FormattaData = Replace(FormattaData, ".", "")
            Else
                FormattaData = "00000000"
            End If
        Else
            FormattaData = "00000000"
        End If

    End Function

    ''' <summary>
    ''' Reorders the parsed date as year, then two-digit month, then two-digit day, so a date of 5
    ''' March 2016 gives "20160305". How the input string is read depends on the current culture.
    ''' Blank or unparsable input gives "00000000".
    ''' </summary>
    Private Function FormattaDataFile(ByVal DData As String) As String
        If Trim(DData) <> "" Then
            If IsDate(DData) Then
                FormattaDataFile = Year(CDate(DData)) & Format(Month(CDate(DData)), "00") & Format(DateAndTime.Day(CDate(DData)), "00")
            Else
                FormattaDataFile = "00000000"
            End If
        Else
            FormattaDataFile = "00000000"
        End If

    End Function
    ''' <summary>
    ''' Returns True only when the grid has records and at least one row has its first cell ticked.
    ''' Each failure shows its own message and returns False.
    ''' </summary>
    Private Function Controlladati() As Boolean
        Dim i As Integer
        Dim e As GridEXRow
        Dim Selezionato As Boolean

        Controlladati = True
        If rptcListaModelli.RecordCount = 0 Then
            MsgBox("Non esistono modelli in elenco.", vbExclamation, "Controllo")
            Controlladati = False
            Exit Function
        End If
        Selezionato = False
        ' Setting Row moves the grid's current row, and SelectedItems(0) is then read as that row.
        ' After the loop, the grid is left positioned on its last row.
        For i = 0 To rptcListaModelli.RowCount - 1
            rptcListaModelli.Row = i
            e = rptcListaModelli.SelectedItems(0).GetRow
            ' Cell 0 holds the row's tick box; one ticked row is enough, but the loop still visits
            ' every row.
            If e.Cells(0).Value = True Then
                Selezionato = True
            End If
        Next i
        If Selezionato = False Then
            MsgBox("Non è stato selezionato nessun modello in elenco.", vbExclamation, "Controllo")
            Controlladati = False
            Exit Function
        End If

    End Function

    ''' <summary>
    ''' Closes and disposes the form without any further checks.
    ''' </summary>
    Private Sub cmdCambioAzienda_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCambioAzienda.Click
        'Esce dalla maschera
        Me.Close()
        Me.Dispose()
    End Sub


    ''' <summary>
    ''' Titles the page header with the form caption and stamps the footer with today's short date
    ''' before passing the document, this form and the caption to frmPrintPreview.
    ''' </summary>
    Private Sub cmdStampa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdStampa.Click

        printDocument.DocumentName = Me.Text
        printDocument.PageHeaderCenter = Me.Text
        printDocument.PageFooterCenter = FormatDateTime(Now, DateFormat.ShortDate)

        Dim dlg As New frmPrintPreview

        dlg.Show(printDocument, Me, Me.Text)
    End Sub


    ''' <summary>
    ''' Pads or converts a value to a positional field according to Tipo. Some cases honour Lung,
    ''' while "PI"/"CN" always give 11 digits, "DA" gives 4 digits and "CB" gives a single
    ''' character. An unknown Tipo shows a message and returns an empty string.
    ''' </summary>
    Private Function FormattaStringaCPosizionali(ByVal Stringa As String, _
                                                ByVal Lung As Integer, _
                                                ByVal Tipo As String) _
                                                As String
        Dim i As Integer
        Dim LungBlanks As Integer
        Dim StrZeri As String
        Dim NewStringa As String
        LungBlanks = 0
        NewStringa = ""
        Select Case Tipo
            ' Text is cut on the right to Lung and padded with trailing spaces, so "ABC" with Lung
            ' 5 becomes "ABC  ". The closing check replaces only an empty result.
            Case "AN" ' alfanumerico
                If Len(Stringa) > Lung Then
                    Stringa = Microsoft.VisualBasic.Left(Stringa, Lung)
                End If
                LungBlanks = Lung - Len(Stringa)
                NewStringa = Stringa & Space(LungBlanks)
                If Len(NewStringa) <> Lung And Len(NewStringa) = 0 Then
                    NewStringa = Space(Lung)
                End If
            Case "CF" ' Codice fiscale sia numerico che alfanumerico
                ' The value is cut at 16 characters regardless of Lung and then padded on the
                ' right with spaces up to Lung.
                If Len(Stringa) > 16 Then
                    Stringa = Microsoft.VisualBasic.Left(Stringa, 16)
                End If
                LungBlanks = Lung - Len(Stringa)
                NewStringa = Stringa & Space(LungBlanks)
                If Len(NewStringa) <> Lung And Len(NewStringa) = 0 Then
                    NewStringa = Space(Lung)
                End If
            ' Lung is ignored here: blank becomes "0", and CLng plus an 11-zero format gives
            ' "00000000000". A value of 42 becomes "00000000042". Non-numeric text makes CLng
            ' throw.
            Case "PI", "CN" 'Numerico signed
                If Trim(Stringa) = "" Then
                    Stringa = "0"
                End If

                StrZeri = ""
                For i = 1 To 11
                    StrZeri = StrZeri & "0"
                Next i
                NewStringa = Format(CLng(Stringa), StrZeri)

            Case "DT"     ' Date numeriche (Le virgole non NON le conta)
                ' * determinare se la lunghezza è corretta
                ' * lasciare a destra eliminando le virgole

                If Not IsDate(Stringa) Then
                    Stringa = "00000000"
                End If
                Stringa = Replace(Stringa, "/", "")
                Stringa = Replace(Stringa, ".", "")

                If Len(Stringa) > 8 Then
                    Stringa = Microsoft.VisualBasic.Left(Stringa, 8)
                End If
                LungBlanks = Lung - Len(Stringa)
                NewStringa = Space(LungBlanks) & Stringa

                If Len(NewStringa) <> Lung And Len(NewStringa) = 0 Then
                    NewStringa = Space(Lung)
                End If

            ' Zero-fills to 4 digits independently of Lung, so "7" becomes "0007".
            Case "DA"
                If Trim(Stringa) = "" Then
                    Stringa = "0"
                End If

                StrZeri = ""
                For i = 1 To 4
                    StrZeri = StrZeri & "0"
                Next i
                NewStringa = Format(CLng(Stringa), StrZeri)

            ' Blank becomes "0". A value longer than Lung keeps its rightmost Lung characters
            ' before zero-filling to Lung, so 42 with Lung 9 gives "000000042".
            Case "NU"    'Numerica NON signed
                If Trim(Stringa) = "" Then
                    Stringa = "0"
                End If
                If Len(Stringa) > Lung Then
                    Stringa = Microsoft.VisualBasic.Right(Stringa, Lung)
                End If

                StrZeri = ""
                For i = 1 To Lung
                    StrZeri = StrZeri & "0"
                Next i
                NewStringa = Format(CLng(Stringa), StrZeri)

            ' The value is cut from the left to Lung and right-aligned with leading spaces, with
            ' no numeric conversion or zero fill.
            Case "PN", "PE", "PR" 'Numerica + eventuali campi decimali impliciti con seconda sottocasistica tutti caratteri numerici
                If Len(Stringa) > Lung Then
                    Stringa = Microsoft.VisualBasic.Left(Stringa, Lung)
                End If
                LungBlanks = Lung - Len(Stringa)
                NewStringa = Space(LungBlanks) & Stringa
                If Len(NewStringa) <> Lung And Len(NewStringa) = 0 Then
                    NewStringa = Space(Lung)
                End If
            ' Only an exact uppercase "X" becomes "1"; every other value, including blank, becomes
            ' "0". The result is always one character long.
            Case "CB"
                If Stringa = "X" Then
                    Stringa = "1"
                Else
                    Stringa = "0"
                End If
                If Not Stringa = "0" Then
                    If Not Stringa = "1" Then
                        Stringa = "0"
                    End If
                End If
                NewStringa = Stringa
            Case Else
                MsgBox("Casistica " & Tipo & " non prevista")

        End Select

        FormattaStringaCPosizionali = NewStringa
    End Function

    ''' <summary>
    ''' Fits a value into a 16-character slot chosen by Tipo. The result is preset to 16 spaces, so
    ''' an unknown Tipo shows a message and still returns 16 spaces.
    ''' </summary>
    Private Function FormattaStringaCNonPosizionali(ByVal Stringa As String, _
                                                    ByVal Tipo As String, _
                                                    Optional ByVal x_Nx As Integer = 1) As String
        Dim i As Integer
        Dim LungBlanks As Integer
        Dim StrZeri As String
        Dim Lung As Integer
        LungBlanks = 0
        Lung = 16

        FormattaStringaCNonPosizionali = Space(Lung)
        Select Case Tipo
            ' Text codes are cut to 16 characters and left-aligned with trailing spaces.
            Case "AN", "CF", "PI", "CN"
                If Len(Stringa) > Lung Then
                    Stringa = Microsoft.VisualBasic.Left(Stringa, Lung)
                End If
                LungBlanks = Lung - Len(Stringa)
                FormattaStringaCNonPosizionali = Stringa & Space(LungBlanks)
                If Len(FormattaStringaCNonPosizionali) <> Lung And Len(FormattaStringaCNonPosizionali) = 0 Then
                    FormattaStringaCNonPosizionali = Space(Lung)
                End If
            ' Produces "0" or "1" right-aligned, so "X" gives 15 spaces followed by "1".
            Case "CB"
                If Stringa = "X" Then
                    Stringa = "1"
                Else
                    Stringa = "0"
                End If
                If Not Stringa = "0" Then
                    If Not Stringa = "1" Then
                        Stringa = "0"
                    End If
                End If
                LungBlanks = Lung - Len(Stringa)
                FormattaStringaCNonPosizionali = Space(LungBlanks) & Stringa
                If Len(FormattaStringaCNonPosizionali) <> Lung And Len(FormattaStringaCNonPosizionali) = 0 Then
                    FormattaStringaCNonPosizionali = Space(Lung)
                End If
            ' Blank or non-numeric input becomes twelve zeros. Longer input keeps its rightmost 12
            ' digits. Zero-filling to 12 digits and adding 4 leading spaces gives 16 characters,
            ' so "123456" becomes four spaces plus "000000123456".
            Case "CB12"
                If Trim(Stringa) = "" Then
                    Stringa = "000000000000"
                End If
                If Not IsNumeric(Stringa) Then
                    Stringa = "000000000000"
                End If
                If Len(Stringa) > 12 Then
                    Stringa = Microsoft.VisualBasic.Right(Stringa, 12)
                End If
                StrZeri = "000000000000"
                Stringa = Format(CLng(Stringa), StrZeri)
                LungBlanks = 4
                FormattaStringaCNonPosizionali = Space(LungBlanks) & Stringa
                If Len(FormattaStringaCNonPosizionali) <> Lung And Len(FormattaStringaCNonPosizionali) = 0 Then
                    FormattaStringaCNonPosizionali = Space(Lung)
                End If
            ' These codes are left-aligned like text, unlike the numeric codes below, which are
            ' right-aligned.
            Case "PN", "PR", "PE"
                ''tutti caratteri numerici
                If Len(Stringa) > Lung Then
                    Stringa = Microsoft.VisualBasic.Left(Stringa, Lung)
                End If
                LungBlanks = Lung - Len(Stringa)
                FormattaStringaCNonPosizionali = Stringa & Space(LungBlanks)
                If Len(FormattaStringaCNonPosizionali) <> Lung And Len(FormattaStringaCNonPosizionali) = 0 Then
                    FormattaStringaCNonPosizionali = Space(Lung)
                End If
            ' The value is right-aligned with leading spaces but neither converted nor
            ' zero-filled, so "42" becomes 14 spaces followed by "42".
            Case "QU", "NU", "DA", "NP", "PC"  '1GAB2015    'Numerica NON signed
                If Len(Stringa) > Lung Then
                    Stringa = Microsoft.VisualBasic.Left(Stringa, Lung)
                End If
                LungBlanks = Lung - Len(Stringa)
                FormattaStringaCNonPosizionali = Space(LungBlanks) & Stringa
                If Len(FormattaStringaCNonPosizionali) <> Lung And Len(FormattaStringaCNonPosizionali) = 0 Then
                    FormattaStringaCNonPosizionali = Space(Lung)
                End If

            Case "VP", "VN"   '1GAB2015
                If Len(Stringa) > Lung Then
                    Stringa = Microsoft.VisualBasic.Left(Stringa, Lung)
                End If
                ' The value is formatted with two decimals, using the current culture's decimal
                ' separator, after the 16-character cut, so 12.5 becomes "12.50" in an
                ' invariant-style culture. CDbl throws on text it cannot convert.
                Stringa = Format(CDbl(Stringa), "0.00")
                LungBlanks = Lung - Len(Stringa)
                FormattaStringaCNonPosizionali = Space(LungBlanks) & Stringa
                If Len(FormattaStringaCNonPosizionali) <> Lung And Len(FormattaStringaCNonPosizionali) = 0 Then
                    FormattaStringaCNonPosizionali = Space(Lung)
                End If

            ' Blank or non-numeric input becomes 0, and the value is zero-filled to at least x_Nx
            ' digits and then right-aligned. With "7" and x_Nx 3 the result is "007" after 13
            ' spaces. With the default of 1, no leading zeros are added.
            Case "Nx"  'Numerica NON signed
                If Trim(Stringa) = "" Then
                    Stringa = "0"
                End If
                If Not IsNumeric(Stringa) Then
                    Stringa = "0"
                End If

                If Len(Stringa) > Lung Then
                    Stringa = Microsoft.VisualBasic.Right(Stringa, Lung)
                End If

                StrZeri = ""
                For i = 1 To x_Nx
                    StrZeri = StrZeri & "0"
                Next i
                ' A format with fewer zeros than the number has digits does not cut the number, so
                ' longer values pass through whole.
                Stringa = Format(CLng(Stringa), StrZeri)

                LungBlanks = Lung - Len(Stringa)
                FormattaStringaCNonPosizionali = Space(LungBlanks) & Stringa
                If Len(FormattaStringaCNonPosizionali) <> Lung And Len(FormattaStringaCNonPosizionali) = 0 Then
                    FormattaStringaCNonPosizionali = Space(Lung)
                End If

            Case "DT", "DN"     ' Date numeriche (SIMILI a DT MA con gestione delle virgole)
                ' * determinare se la lunghezza è corretta
                ' * lasciare a destra eliminando le virgole

                If Not IsDate(Stringa) Then
                    Stringa = "00000000"
                End If
                Stringa = Replace(Stringa, "/", "")
                Stringa = Replace(Stringa, ".", "")
                If Len(Stringa) > Lung Then
                    Stringa = Microsoft.VisualBasic.Left(Stringa, Lung)
                End If
                LungBlanks = Lung - Len(Stringa)
                FormattaStringaCNonPosizionali = Space(LungBlanks) & Stringa
                If Len(FormattaStringaCNonPosizionali) <> Lung And Len(FormattaStringaCNonPosizionali) = 0 Then
                    FormattaStringaCNonPosizionali = Space(Lung)
                End If

            Case "D4"     ' Date numeriche (SIMILI a DT MA con gestione delle virgole)
                ' * determinare se la lunghezza è corretta
                ' * lasciare a destra eliminando le virgole

                If Not IsDate(Stringa) Then
                    Stringa = "0000"
                End If
                Stringa = Replace(Stringa, "/", "")
                Stringa = Replace(Stringa, ".", "")
                If Len(Stringa) > Lung Then
                    Stringa = Microsoft.VisualBasic.Left(Stringa, Lung)
                End If
                LungBlanks = Lung - Len(Stringa)
                FormattaStringaCNonPosizionali = Space(LungBlanks) & Stringa
                If Len(FormattaStringaCNonPosizionali) <> Lung And Len(FormattaStringaCNonPosizionali) = 0 Then
                    FormattaStringaCNonPosizionali = Space(Lung)
                End If

            Case "D6"     ' Date numeriche (SIMILI a DT MA con gestione delle virgole)
                ' * determinare se la lunghezza è corretta
                ' * lasciare a destra eliminando le virgole

                If Not IsDate(Stringa) Then
                    Stringa = "000000"
                End If
                Stringa = Replace(Stringa, "/", "")
                Stringa = Replace(Stringa, ".", "")
                If Len(Stringa) > Lung Then
                    Stringa = Microsoft.VisualBasic.Left(Stringa, Lung)
                End If
                LungBlanks = Lung - Len(Stringa)
                FormattaStringaCNonPosizionali = Space(LungBlanks) & Stringa
                If Len(FormattaStringaCNonPosizionali) <> Lung And Len(FormattaStringaCNonPosizionali) = 0 Then
                    FormattaStringaCNonPosizionali = Space(Lung)
                End If

            Case Else
                MsgBox("Casistica " & Tipo & " non prevista")
        End Select
    End Function

End Class
