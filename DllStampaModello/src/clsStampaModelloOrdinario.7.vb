' Fills page 8 of a PDF form by opening the template "8.pdf" from the PathModelli folder and
' writing caller-supplied values at fixed page coordinates in 8-point Lucida Console, then handing
' the document to SalvaFile. Calls on the PDF object follow a required order: license data, Open,
' font selection, all text placement, and saving last. The class-level Prova flag is read
' throughout and forces every checkbox-style value to "1" before it is printed.
Partial Public Class clsStampaModelloOrdinario

    ''' <summary>
    ''' Dato is read at indices 1 to 76 (not all of them) and each DatoG array at 1 to 12, so their
    ''' upper bounds must reach those indices. Element 0 is never read. Flag and date entries are
    ''' overwritten in place, and the caller sees those changes because the array elements are
    ''' shared.
    ''' </summary>
    Public Sub CreaFoglio8(ByVal Dato() As String, ByVal PROGRESSIVO As String, ByVal MODULO As String, _
                           ByVal CF As String, ByVal DatoG1() As String, ByVal DatoG2() As String, _
                           ByVal DatoG3() As String)
        Dim f As New PDFCreatorPilotLib.PDFDocument4
        Dim idxFont As Integer
        Dim i As Short
        Dim LegTitstuModello As String
        Dim LegCodModello As String
        Dim x As Short

        LegTitstuModello = ""
        LegCodModello = ""

        f.SetLicenseData("LICENSEE_NAME", "LICENSE_KEY")

        ' The template must be opened before any font or text call, since every later ShowTextAt
        ' writes onto it.
        f.Open(PathModelli & "\8.pdf")

        'Add some fonts
        idxFont = f.AddFont("Lucida Console")

        'Use font
        f.UseFont(idxFont, 8)
        'Add text
        f.ShowTextAt(128, 27, CF)
        ' A two-character MODULO is split across two boxes, so "AB" puts A at x=544 and B at
        ' x=560. A single character goes only in the right-hand box at 560, and any other length
        ' prints nothing.
        If Len(MODULO) = 2 Then
            LegTitstuModello = Mid(MODULO, 1, 1)
            LegCodModello = Mid(MODULO, 2, 1)
            f.ShowTextAt(544, 27, LegTitstuModello)
            f.ShowTextAt(560, 27, LegCodModello)
        ElseIf Len(MODULO) = 1 Then
            LegTitstuModello = Mid(MODULO, 1, 1)
            f.ShowTextAt(560, 27, LegTitstuModello)
        End If
        f.ShowTextAt(126, 76, Dato(1))
        ' When Prova is set, the flag is forced to "1" before the empty check. An empty flag
        ' becomes "0", so DaBooleanAX never receives an empty string.
        If Prova Then Dato(2) = "1"
        If Prova Then Dato(3) = "1"
        If Len(Dato(2)) = 0 Then Dato(2) = "0"
        If Len(Dato(3)) = 0 Then Dato(3) = "0"
        f.ShowTextAt(228, 76, DaBooleanAX(Dato(2)))
        f.ShowTextAt(270, 76, DaBooleanAX(Dato(3)))
        f.ShowTextAt(303, 76, FormattaADestra(Dato(4), 13, 2))
        f.ShowTextAt(404, 76, FormattaADestra(Dato(5), 13, 2))
        f.ShowTextAt(490, 76, FormattaADestra(Dato(6), 13, 2))
        If Prova Then Dato(7) = "1"
        If Len(Dato(7)) = 0 Then Dato(7) = "0"
        f.ShowTextAt(373, 112, DaBooleanAX(Dato(7)))
        ' Twelve cells start at x=394 and step 14 points, so the twelfth lands at 394+11*14=548.
        x = 394
        For i = 1 To 12
            'Add text
            f.ShowTextAt(x, 112, DatoG1(i))
            x = x + 14
        Next i
        f.ShowTextAt(126, 136, FormattaADestra(Dato(9), 13, 2))
        f.ShowTextAt(248, 136, FormattaADestra(Dato(10), 13, 2))
        f.ShowTextAt(363, 136, FormattaADestra(Dato(11), 13, 2))
        f.ShowTextAt(480, 136, FormattaADestra(Dato(12), 13, 2))
        If Prova Then Dato(13) = "1"
        If Len(Dato(13)) = 0 Then Dato(13) = "0"
        f.ShowTextAt(373, 172, DaBooleanAX(Dato(13)))
        x = 394
        For i = 1 To 12
            'Add text
            f.ShowTextAt(x, 172, DatoG2(i))
            x = x + 14
        Next i
        ' These values are printed as given, with no right-alignment formatting.
        f.ShowTextAt(126, 209, Dato(15))
        f.ShowTextAt(248, 209, Dato(16))
        f.ShowTextAt(342, 209, Dato(17))
        f.ShowTextAt(412, 209, Dato(18))
        f.ShowTextAt(430, 209, Dato(19))
        f.ShowTextAt(469, 209, Dato(20))
        f.ShowTextAt(483, 209, Dato(21))
        f.ShowTextAt(521, 209, Dato(22))
        ' From here the amounts are formatted to width 11 rather than the 13 used above.
        f.ShowTextAt(126, 232, FormattaADestra(Dato(23), 11, 2))
        f.ShowTextAt(223, 232, FormattaADestra(Dato(24), 11, 2))
        f.ShowTextAt(313, 232, FormattaADestra(Dato(25), 11, 2))
        f.ShowTextAt(402, 232, FormattaADestra(Dato(26), 11, 2))
        f.ShowTextAt(493, 232, FormattaADestra(Dato(27), 11, 2))
        f.ShowTextAt(126, 256, FormattaADestra(Dato(28), 11, 2))
        f.ShowTextAt(223, 256, FormattaADestra(Dato(29), 11, 2))
        f.ShowTextAt(313, 256, FormattaADestra(Dato(30), 11, 2))
        f.ShowTextAt(402, 256, FormattaADestra(Dato(31), 11, 2))
        f.ShowTextAt(493, 256, FormattaADestra(Dato(32), 11, 2))
        If Prova Then Dato(33) = "1"
        If Len(Dato(33)) = 0 Then Dato(33) = "0"
        f.ShowTextAt(373, 291, DaBooleanAX(Dato(33)))
        x = 394
        For i = 1 To 12
            'Add text
            f.ShowTextAt(x, 291, DatoG3(i))
            x = x + 14
        Next i
        f.ShowTextAt(126, 317, Dato(49))
        f.ShowTextAt(249, 317, Dato(50))
        f.ShowTextAt(126, 339, Dato(51))
        f.ShowTextAt(184, 339, Dato(52))
        f.ShowTextAt(284, 339, Dato(53))
        f.ShowTextAt(342, 339, FormattaADestra(Dato(54), 11, 2))
        f.ShowTextAt(443, 339, FormattaADestra(Dato(55), 11, 2))
        f.ShowTextAt(126, 362, FormattaADestra(Dato(56), 11, 2))
        f.ShowTextAt(235, 362, FormattaADestra(Dato(57), 11, 2))
        If Prova Then Dato(58) = "1"
        If Len(Dato(58)) = 0 Then Dato(58) = "0"
        f.ShowTextAt(345, 362, DaBooleanAX(Dato(58)))
        f.ShowTextAt(394, 362, FormattaADestra(Dato(59), 11, 2))

        f.ShowTextAt(126, 400, Dato(71))
        ' A lone "X" is expanded to eleven X's so that every one of the eleven cells below gets a
        ' character. A shorter string leaves the trailing cells blank because Mid returns "" past
        ' the end, and characters beyond the eleventh are ignored.
        If Dato(72) = "X" Then Dato(72) = "XXXXXXXXXXX"
        If Len(Dato(72)) > 0 Then
            f.ShowTextAt(164, 400, Mid(Dato(72), 1, 1))
            f.ShowTextAt(175, 400, Mid(Dato(72), 2, 1))
            f.ShowTextAt(193, 400, Mid(Dato(72), 3, 1))
            f.ShowTextAt(209, 400, Mid(Dato(72), 4, 1))
            f.ShowTextAt(222, 400, Mid(Dato(72), 5, 1))
            f.ShowTextAt(237, 400, Mid(Dato(72), 6, 1))
            f.ShowTextAt(251, 400, Mid(Dato(72), 7, 1))
            f.ShowTextAt(265, 400, Mid(Dato(72), 8, 1))
            f.ShowTextAt(278, 400, Mid(Dato(72), 9, 1))
            f.ShowTextAt(294, 400, Mid(Dato(72), 10, 1))
            f.ShowTextAt(307, 400, Mid(Dato(72), 11, 1))
        End If
        ' Slashes are removed so that "12/34" becomes "1234" and splits into "12" and "34". After
        ' removal, any length other than 4, apart from "X", prints nothing.
        Dato(73) = Replace(Dato(73), "/", "")
        Dato(74) = Replace(Dato(74), "/", "")
        If Dato(73) = "X" Then
            f.ShowTextAt(341, 400, "XX")
            f.ShowTextAt(361, 400, "XX")
        ElseIf Len(Dato(73)) = 4 Then
            f.ShowTextAt(341, 400, Mid(Dato(73), 1, 2))
            f.ShowTextAt(361, 400, Mid(Dato(73), 3, 2))
        End If
        If Dato(74) = "X" Then
            f.ShowTextAt(412, 400, "XX")
            f.ShowTextAt(432, 400, "XX")
        ElseIf Len(Dato(74)) = 4 Then
            f.ShowTextAt(412, 400, Mid(Dato(74), 1, 2))
            f.ShowTextAt(432, 400, Mid(Dato(74), 3, 2))
        End If
        f.ShowTextAt(480, 400, Dato(75))
        If Prova Then Dato(76) = "1"
        If Len(Dato(76)) = 0 Then Dato(76) = "0"
        f.ShowTextAt(548, 400, DaBooleanAX(Dato(76)))

        ' Saving comes last so that all placed text is included in the output.
        SalvaFile(f)

    End Sub

End Class
