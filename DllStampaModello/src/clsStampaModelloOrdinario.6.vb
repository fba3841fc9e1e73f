' Fills in one page of a form by opening the PDF template "7.pdf" from PathModelli, writing text
' at fixed page coordinates and handing the document to SalvaFile. CreaFoglio7 writes, in order:
' the CF and MODULO header, the values from Dato (indices 531–572), and a grid from DatoG (indices
' 1–67). The DatoG values are first cleaned in a loop. Zero values in some columns become blank,
' and checkbox-like values become "X" or blank. The Dato and DatoG arrays passed in are changed in
' place, so the caller sees the rewritten values afterwards.
Imports PDFCreatorPilotLib

Partial Public Class clsStampaModelloOrdinario

    Public Sub CreaFoglio7(ByVal Dato() As String, ByVal PROGRESSIVO As String, ByVal MODULO As String, ByVal CF As String, ByVal DatoG() As String)
        Dim LNumPage As Integer
        Dim Prima As Short
        Dim PrimaCar, SecondaCar As String
        Dim Printer As New PDFDocument4
        PrimaCar = ""
        SecondaCar = ""


        ' The license data is set before Open so the library works with the template from the
        ' start.
        Printer.SetLicenseData("YOUR_LICENSE_NAME", "YOUR_LICENSE_KEY")
        Printer.Open(PathModelli & "\7.pdf", "")

        ' AddFont returns a font handle, and UseFont selects it at size 8. A font must be selected
        ' before any ShowTextAt call, so this order matters.
        LNumPage = Printer.AddFont("Lucida Console", False, False, False, False, fontCharset.DEFAULT_CHARSET)

        Printer.UseFont(LNumPage, 8)

        Printer.ShowTextAt(128, 27, CF)
        ' MODULO is written as separate characters, each in its own box. With two characters, "12"
        ' puts "1" at x 544 and "2" at x 560. With one character, "5" goes only in the right box
        ' at 560. An empty MODULO, or one longer than two characters, prints nothing.
        If Len(MODULO) = 2 Then
            PrimaCar = Mid(MODULO, 1, 1)
            SecondaCar = Mid(MODULO, 2, 1)
            Printer.ShowTextAt(544, 27, PrimaCar)
            Printer.ShowTextAt(560, 27, SecondaCar)
        ElseIf Len(MODULO) = 1 Then
            PrimaCar = Mid(MODULO, 1, 1)
            Printer.ShowTextAt(560, 27, PrimaCar)
        End If

        ' Each value passed through FormattaADestra gets two numbers: 13 (or 11, 15 or 8 on later
        ' rows) and 2. Dato must hold at least index 572.
        Printer.ShowTextAt(134, 88, FormattaADestra(Dato(531), 13, 2))
        Printer.ShowTextAt(225, 88, FormattaADestra(Dato(532), 13, 2))
        Printer.ShowTextAt(313, 88, FormattaADestra(Dato(533), 13, 2))
        Printer.ShowTextAt(400, 88, FormattaADestra(Dato(534), 13, 2))
        Printer.ShowTextAt(489, 88, FormattaADestra(Dato(535), 13, 2))

        Printer.ShowTextAt(134, 112, Dato(536))
        Printer.ShowTextAt(361, 112, Dato(537))
        Printer.ShowTextAt(400, 112, FormattaADestra(Dato(538), 13, 2))
        Printer.ShowTextAt(489, 112, FormattaADestra(Dato(539), 13, 2))

        Printer.ShowTextAt(134, 136, FormattaADestra(Dato(540), 13, 2))
        Printer.ShowTextAt(225, 136, FormattaADestra(Dato(541), 13, 2))
        Printer.ShowTextAt(313, 136, FormattaADestra(Dato(542), 13, 2))
        Printer.ShowTextAt(400, 136, FormattaADestra(Dato(543), 13, 2))
        Printer.ShowTextAt(489, 136, FormattaADestra(Dato(544), 13, 2))

        Printer.ShowTextAt(134, 160, FormattaADestra(Dato(545), 13, 2))
        Printer.ShowTextAt(225, 160, FormattaADestra(Dato(546), 13, 2))

        Printer.ShowTextAt(134, 186, FormattaADestra(Dato(547), 13, 2))
        Printer.ShowTextAt(254, 186, FormattaADestra(Dato(548), 13, 2))
        Printer.ShowTextAt(371, 186, FormattaADestra(Dato(549), 13, 2))
        Printer.ShowTextAt(489, 186, FormattaADestra(Dato(550), 13, 2))

        Printer.ShowTextAt(134, 221, Dato(551))
        Printer.ShowTextAt(164, 221, FormattaADestra(Dato(552), 11, 2))
        Printer.ShowTextAt(243, 221, Dato(553))
        Printer.ShowTextAt(272, 221, FormattaADestra(Dato(554), 11, 2))

        Printer.ShowTextAt(134, 256, FormattaADestra(Dato(561), 15, 2))
        Printer.ShowTextAt(245, 256, FormattaADestra(Dato(562), 15, 2))
        Printer.ShowTextAt(360, 256, FormattaADestra(Dato(563), 15, 2))
        Printer.ShowTextAt(460, 256, FormattaADestra(Dato(564), 15, 2))

        Printer.ShowTextAt(134, 292, FormattaADestra(Dato(565), 13, 2))
        Printer.ShowTextAt(245, 292, FormattaADestra(Dato(566), 8, 2))

        Printer.ShowTextAt(136, 317, Dato(571))
        ' When Prova is True, Dato(572) is forced to "1". An empty value becomes "0" before
        ' DaBooleanAX receives it. Both writes go back into the caller's array.
        If Prova = True Then Dato(572) = "1"
        If Len(Dato(572)) = 0 Then Dato(572) = "0"
        Printer.ShowTextAt(382, 317, DaBooleanAX(Dato(572)))

        ' The Select tests Prima - 1 but writes to DatoG(Prima), so each case number is one less
        ' than the index it touches. For example, case 2 cleans DatoG(3), and case 9 cleans
        ' DatoG(10). DatoG must hold at least index 67.
        For Prima = 1 To 67
            Select Case Prima - 1
                ' In these positions, a value of exactly "0" is blanked. This includes DatoG(9),
                ' DatoG(17) and the rest of that column, so a zero there reaches FormattaADestra
                ' as an empty string.
                Case 2, 6, 7, 8, 14, 15, 16, 22, 23, 24, 30, 31, 32, 38, 39, 40, 46, 47, 48, 54, 55, 56, 62, 63, 64
                    If DatoG(Prima) = "0" Then DatoG(Prima) = ""
                Case 0, 9, 17, 25, 33, 41, 49, 57, 65
                    ' Campi checkbox
                    If Len(DatoG(Prima)) > "0" Then
                        If DatoG(Prima) <> "X" Then
                            If CBool(DatoG(Prima)) Then DatoG(Prima) = "X" Else DatoG(Prima) = ""
                        End If
                    End If

            End Select
        Next

        ' The first grid row places DatoG(1), DatoG(2) and DatoG(3) only. Each later row holds
        ' eight values at y steps of 12. The checkbox values DatoG(10), DatoG(18) and so on down
        ' to DatoG(66) always fall at x 545.
        Printer.ShowTextAt(140, 352, DatoG(1))
        Printer.ShowTextAt(242, 352, DatoG(2))
        Printer.ShowTextAt(435, 352, DatoG(3))

        Printer.ShowTextAt(140, 364, DatoG(4))
        Printer.ShowTextAt(214, 364, DatoG(5))
        Printer.ShowTextAt(242, 364, DatoG(6))
        Printer.ShowTextAt(435, 364, DatoG(7))
        Printer.ShowTextAt(473, 364, DatoG(8))
        Printer.ShowTextAt(500, 364, FormattaADestra(DatoG(9), 1, 3))
        Printer.ShowTextAt(545, 364, DatoG(10))

        Printer.ShowTextAt(140, 376, DatoG(11))
        Printer.ShowTextAt(176, 376, DatoG(12))
        Printer.ShowTextAt(214, 376, DatoG(13))
        Printer.ShowTextAt(242, 376, DatoG(14))
        Printer.ShowTextAt(435, 376, DatoG(15))
        Printer.ShowTextAt(473, 376, DatoG(16))
        Printer.ShowTextAt(500, 376, FormattaADestra(DatoG(17), 1, 3))
        Printer.ShowTextAt(545, 376, DatoG(18))

        Printer.ShowTextAt(140, 388, DatoG(19))
        Printer.ShowTextAt(176, 388, DatoG(20))
        Printer.ShowTextAt(214, 388, DatoG(21))
        Printer.ShowTextAt(242, 388, DatoG(22))
        Printer.ShowTextAt(435, 388, DatoG(23))
        Printer.ShowTextAt(473, 388, DatoG(24))
        Printer.ShowTextAt(500, 388, FormattaADestra(DatoG(25), 1, 3))
        Printer.ShowTextAt(545, 388, DatoG(26))

        Printer.ShowTextAt(140, 400, DatoG(27))
        Printer.ShowTextAt(176, 400, DatoG(28))
        Printer.ShowTextAt(214, 400, DatoG(29))
        Printer.ShowTextAt(242, 400, DatoG(30))
        Printer.ShowTextAt(435, 400, DatoG(31))
        Printer.ShowTextAt(473, 400, DatoG(32))
        Printer.ShowTextAt(500, 400, FormattaADestra(DatoG(33), 1, 3))
        Printer.ShowTextAt(545, 400, DatoG(34))

        Printer.ShowTextAt(140, 412, DatoG(35))
        Printer.ShowTextAt(176, 412, DatoG(36))
        Printer.ShowTextAt(214, 412, DatoG(37))
        Printer.ShowTextAt(242, 412, DatoG(38))
        Printer.ShowTextAt(435, 412, DatoG(39))
        Printer.ShowTextAt(473, 412, DatoG(40))
        Printer.ShowTextAt(500, 412, FormattaADestra(DatoG(41), 1, 3))
        Printer.ShowTextAt(545, 412, DatoG(42))

        Printer.ShowTextAt(140, 424, DatoG(43))
        Printer.ShowTextAt(176, 424, DatoG(44))
        Printer.ShowTextAt(214, 424, DatoG(45))
        Printer.ShowTextAt(242, 424, DatoG(46))
        Printer.ShowTextAt(435, 424, DatoG(47))
        Printer.ShowTextAt(473, 424, DatoG(48))
        Printer.ShowTextAt(500, 424, FormattaADestra(DatoG(49), 1, 3))
        Printer.ShowTextAt(545, 424, DatoG(50))

        Printer.ShowTextAt(140, 436, DatoG(51))
        Printer.ShowTextAt(176, 436, DatoG(52))
        Printer.ShowTextAt(214, 436, DatoG(53))
        Printer.ShowTextAt(242, 436, DatoG(54))
        Printer.ShowTextAt(435, 436, DatoG(55))
        Printer.ShowTextAt(473, 436, DatoG(56))
        Printer.ShowTextAt(500, 436, FormattaADestra(DatoG(57), 1, 3))
        Printer.ShowTextAt(545, 436, DatoG(58))

        Printer.ShowTextAt(140, 448, DatoG(59))
        Printer.ShowTextAt(176, 448, DatoG(60))
        Printer.ShowTextAt(214, 448, DatoG(61))
        Printer.ShowTextAt(242, 448, DatoG(62))
        Printer.ShowTextAt(435, 448, DatoG(63))
        Printer.ShowTextAt(473, 448, DatoG(64))
        Printer.ShowTextAt(500, 448, FormattaADestra(DatoG(65), 1, 3))
        Printer.ShowTextAt(545, 448, DatoG(66))

        ' DatoG(67) stands alone on the last line, and the cleaning loop leaves it unchanged.
        Printer.ShowTextAt(388, 460, DatoG(67))

        ' SalvaFile receives the filled document, and nothing is written after this call.
        SalvaFile(Printer)

    End Sub

End Class
