' Fills two pages of a printed form by opening the PDF templates 5.pdf and 6.pdf from PathModelli,
' writing entries of the Dato string array at fixed page coordinates, and passing each document to
' SalvaFile. Both methods write the same header first: a Lucida Console font at size 8, the CF
' value, and the characters of MODULO in two boxes. CreaFoglio5 reads entries 261 to 399 and
' CreaFoglio6 reads entries 411 to 522, so the caller must pass an array long enough for the
' highest index used. When Prova is True, some entries are overwritten with sample values before
' printing. Arrays are passed by reference, so those overwrites stay in the caller's array.
Imports PDFCreatorPilotLib
Imports ZallaFenGestioneErrore
Partial Public Class clsStampaModelloOrdinario

    ''' <summary>
    ''' Builds sheet 5. Each value has one fixed coordinate pair, so if a box moves on the template,
    ''' its pair here must change to match.
    ''' </summary>
    Public Sub CreaFoglio5(ByVal Dato() As String, ByVal PROGRESSIVO As String, ByVal MODULO As String, ByVal CF As String)

        Dim Dest As New PDFDocument4
        Dim i As Integer
        Dim MODELLO_M As String = ""
        Dim MODELLO_N As String = ""

        Dest.SetLicenseData("ExampleLicensee", "YOUR-LICENSE-KEY")

        ' The template path is PathModelli followed by \5.pdf. The text drawn below is placed on
        ' the page of that opened file.
        Dest.Open(PathModelli & "\5.pdf", "")

        ' AddFont returns the index that UseFont needs. Every later ShowTextAt uses this font at
        ' size 8, and Lucida Console is monospaced, so characters keep equal widths within a box.
        i = Dest.AddFont("Lucida Console", False, False, False, False, fontCharset.fontCharsetANSI)
        Dest.UseFont(i, 8)
        Dest.ShowTextAt(128, 27, CF)

        ' MODULO of length 2, such as "12", puts "1" at 544 and "2" at 560. A single character,
        ' such as "7", goes to 560, the same box as the second character. Any other length,
        ' including empty, prints nothing.
        If Len(MODULO) = 2 Then
            MODELLO_M = Mid(MODULO, 1, 1)
            MODELLO_N = Mid(MODULO, 2, 1)
            Dest.ShowTextAt(544, 27, MODELLO_M)
            Dest.ShowTextAt(560, 27, MODELLO_N)
        ElseIf Len(MODULO) = 1 Then
            MODELLO_M = Mid(MODULO, 1, 1)
            Dest.ShowTextAt(560, 27, MODELLO_M)
        End If


        ' Amounts go through FormattaADestra with a width (11, 13 or 16 on this sheet) and a
        ' second argument of 2. Codes such as Dato(275) are printed unchanged. All values on one
        ' row share the same second coordinate.
        Dest.ShowTextAt(134, 76, FormattaADestra(Dato(261), 11, 2))
        Dest.ShowTextAt(224, 76, FormattaADestra(Dato(262), 11, 2))
        Dest.ShowTextAt(314, 76, FormattaADestra(Dato(263), 13, 2))
        Dest.ShowTextAt(417, 76, FormattaADestra(Dato(264), 13, 2))
        Dest.ShowTextAt(134, 112, FormattaADestra(Dato(271), 11, 2))
        Dest.ShowTextAt(224, 112, FormattaADestra(Dato(272), 11, 2))
        Dest.ShowTextAt(314, 112, FormattaADestra(Dato(273), 13, 2))
        Dest.ShowTextAt(417, 112, FormattaADestra(Dato(274), 13, 2))
        Dest.ShowTextAt(518, 112, Dato(275))
        Dest.ShowTextAt(134, 149, FormattaADestra(Dato(281), 11, 2))
        Dest.ShowTextAt(224, 149, FormattaADestra(Dato(282), 11, 2))
        Dest.ShowTextAt(314, 149, FormattaADestra(Dato(283), 13, 2))
        Dest.ShowTextAt(417, 149, FormattaADestra(Dato(284), 13, 2))
        Dest.ShowTextAt(518, 149, Dato(285))
        Dest.ShowTextAt(134, 184, FormattaADestra(Dato(291), 11, 2))
        Dest.ShowTextAt(224, 184, FormattaADestra(Dato(292), 11, 2))
        Dest.ShowTextAt(314, 184, FormattaADestra(Dato(293), 11, 2))
        Dest.ShowTextAt(417, 184, FormattaADestra(Dato(294), 11, 2))

        ' Entries 303 to 305 are not placed on this sheet. This row continues with 306 and 307.
        Dest.ShowTextAt(134, 221, FormattaADestra(Dato(301), 13, 2))
        Dest.ShowTextAt(241, 221, FormattaADestra(Dato(302), 13, 2))

        Dest.ShowTextAt(370, 221, FormattaADestra(Dato(306), 13, 2))
        Dest.ShowTextAt(474, 221, FormattaADestra(Dato(307), 13, 2))
        Dest.ShowTextAt(134, 256, FormattaADestra(Dato(311), 13, 2))
        Dest.ShowTextAt(241, 256, FormattaADestra(Dato(312), 13, 2))
        Dest.ShowTextAt(134, 292, FormattaADestra(Dato(321), 11, 2))
        Dest.ShowTextAt(218, 292, FormattaADestra(Dato(322), 11, 2))
        ' In Prova mode this box is forced to "1". An empty or Nothing value becomes "0" (Len
        ' returns 0 for both), so DaBooleanAX never receives an empty string. Entry 328 below
        ' follows the same steps.
        If Prova = True Then Dato(323) = "1"
        If Len(Dato(323)) = 0 Then Dato(323) = "0"
        Dest.ShowTextAt(300, 292, DaBooleanAX(Dato(323)))
        Dest.ShowTextAt(338, 292, FormattaADestra(Dato(324), 11, 2))
        Dest.ShowTextAt(424, 292, Dato(325))
        Dest.ShowTextAt(494, 292, FormattaADestra(Dato(326), 11, 2))
        Dest.ShowTextAt(134, 328, FormattaADestra(Dato(327), 11, 2))
        If Prova = True Then Dato(328) = "1"
        If Len(Dato(328)) = 0 Then Dato(328) = "0"
        Dest.ShowTextAt(239, 328, DaBooleanAX(Dato(328)))
        Dest.ShowTextAt(288, 328, FormattaADestra(Dato(331), 11, 2))
        Dest.ShowTextAt(391, 328, FormattaADestra(Dato(332), 11, 2))
        Dest.ShowTextAt(497, 328, FormattaADestra(Dato(333), 11, 2))

        ' These two rows pair each short code, taken from the odd entries starting at 341, with
        ' the amount in the next entry. Each row holds three pairs.
        Dest.ShowTextAt(134, 353, Dato(341))
        Dest.ShowTextAt(168, 353, FormattaADestra(Dato(342), 13, 2))
        Dest.ShowTextAt(256, 353, Dato(343))
        Dest.ShowTextAt(287, 353, FormattaADestra(Dato(344), 13, 2))
        Dest.ShowTextAt(375, 353, Dato(345))
        Dest.ShowTextAt(407, 353, FormattaADestra(Dato(346), 13, 2))
        Dest.ShowTextAt(134, 377, Dato(347))
        Dest.ShowTextAt(168, 377, FormattaADestra(Dato(348), 13, 2))
        Dest.ShowTextAt(256, 377, Dato(349))
        Dest.ShowTextAt(287, 377, FormattaADestra(Dato(350), 13, 2))
        Dest.ShowTextAt(375, 377, Dato(351))
        Dest.ShowTextAt(407, 377, FormattaADestra(Dato(352), 13, 2))
        ' Four rows follow, each with four columns of width 16. On the row at 473, entries 375 and
        ' 376 are printed without formatting.
        Dest.ShowTextAt(134, 400, FormattaADestra(Dato(361), 16, 2))
        Dest.ShowTextAt(248, 400, FormattaADestra(Dato(362), 16, 2))
        Dest.ShowTextAt(361, 400, FormattaADestra(Dato(363), 16, 2))
        Dest.ShowTextAt(474, 400, FormattaADestra(Dato(364), 16, 2))
        Dest.ShowTextAt(134, 425, FormattaADestra(Dato(365), 16, 2))
        Dest.ShowTextAt(248, 425, FormattaADestra(Dato(366), 16, 2))
        Dest.ShowTextAt(361, 425, FormattaADestra(Dato(367), 16, 2))
        Dest.ShowTextAt(474, 425, FormattaADestra(Dato(368), 16, 2))

        Dest.ShowTextAt(134, 449, FormattaADestra(Dato(369), 16, 2))
        Dest.ShowTextAt(248, 449, FormattaADestra(Dato(370), 16, 2))
        Dest.ShowTextAt(361, 449, FormattaADestra(Dato(371), 16, 2))
        Dest.ShowTextAt(474, 449, FormattaADestra(Dato(372), 16, 2))
        Dest.ShowTextAt(134, 473, FormattaADestra(Dato(373), 16, 2))
        Dest.ShowTextAt(248, 473, FormattaADestra(Dato(374), 16, 2))
        Dest.ShowTextAt(361, 473, Dato(375))
        Dest.ShowTextAt(474, 473, Dato(376))
        Dest.ShowTextAt(134, 496, FormattaADestra(Dato(377), 16, 2))
        Dest.ShowTextAt(248, 496, FormattaADestra(Dato(378), 16, 2))
        ' On this last row, widths differ per box (12, 15 and 11). Entries 391, 395, 397 and 399
        ' are printed as given, and entry 398 is not placed.
        Dest.ShowTextAt(134, 532, Dato(391))
        Dest.ShowTextAt(173, 532, FormattaADestra(Dato(392), 12, 2))
        Dest.ShowTextAt(248, 532, FormattaADestra(Dato(393), 15, 2))
        Dest.ShowTextAt(353, 532, FormattaADestra(Dato(394), 11, 2))
        Dest.ShowTextAt(446, 532, Dato(395))
        Dest.ShowTextAt(483, 532, FormattaADestra(Dato(396), 11, 2))
        Dest.ShowTextAt(134, 556, Dato(397))
        Dest.ShowTextAt(333, 556, Dato(399))


        ' The document is handed to SalvaFile only after every value has been drawn.
        SalvaFile(Dest)


    End Sub

    ''' <summary>
    ''' Builds sheet 6 from 6.pdf with the same header as CreaFoglio5. K holds the position of the
    ''' dash found in entry 489.
    ''' </summary>
    Public Sub CreaFoglio6(ByVal Dato() As String, ByVal PROGRESSIVO As String, ByVal MODULO As String, ByVal CF As String)

        Dim Dest As New PDFDocument4
        Dim i As Integer
        Dim MODELLO_M As String = ""
        Dim MODELLO_N As String = ""
        Dim K As Short

        Dest.SetLicenseData("ExampleLicensee", "YOUR-LICENSE-KEY")

        Dest.Open(PathModelli & "\6.pdf", "")

        i = Dest.AddFont("Lucida Console", False, False, False, False, fontCharset.fontCharsetANSI)
        Dest.UseFont(i, 8)
        Dest.ShowTextAt(128, 27, CF)

        If Len(MODULO) = 2 Then
            MODELLO_M = Mid(MODULO, 1, 1)
            MODELLO_N = Mid(MODULO, 2, 1)
            Dest.ShowTextAt(544, 27, MODELLO_M)
            Dest.ShowTextAt(560, 27, MODELLO_N)
        ElseIf Len(MODULO) = 1 Then
            MODELLO_M = Mid(MODULO, 1, 1)
            Dest.ShowTextAt(560, 27, MODELLO_M)
        End If

        Dest.ShowTextAt(131, 75, Dato(411))
        Dest.ShowTextAt(173, 75, FormattaADestra(Dato(412), 11, 2))
        Dest.ShowTextAt(281, 75, FormattaADestra(Dato(413), 11, 2))
        Dest.ShowTextAt(390, 75, FormattaADestra(Dato(414), 11, 2))
        ' In Prova mode the current date and time is stored as text. Assigning it to the String
        ' array converts it with the current culture, so the IsDate check below accepts it.
        If Prova = True Then Dato(415) = Now

        ' An empty or unparseable entry prints nothing. A valid date is split into three boxes.
        ' For example, day 5 of month 3 prints "05" and "03", and the year is printed as a number.
        If Len(Dato(415)) > 0 Then
            If IsDate(Dato(415)) Then
                Dest.ShowTextAt(494, 75, Format(CDate(Dato(415)).Day, "00"))
                Dest.ShowTextAt(515, 75, Format(CDate(Dato(415)).Month, "00"))
                Dest.ShowTextAt(533, 75, CDate(Dato(415)).Year)

            End If
        End If
        ' These rows use width 11. Entries 420, 424 and 425 to 427 are printed unchanged.
        Dest.ShowTextAt(137, 124, FormattaADestra(Dato(416), 11, 2))
        Dest.ShowTextAt(239, 124, FormattaADestra(Dato(417), 11, 2))
        Dest.ShowTextAt(342, 124, FormattaADestra(Dato(418), 11, 2))
        Dest.ShowTextAt(446, 124, FormattaADestra(Dato(419), 11, 2))
        Dest.ShowTextAt(546, 124, Dato(420))
        Dest.ShowTextAt(137, 161, FormattaADestra(Dato(421), 11, 2))
        Dest.ShowTextAt(239, 161, FormattaADestra(Dato(422), 11, 2))
        Dest.ShowTextAt(342, 161, FormattaADestra(Dato(423), 11, 2))
        Dest.ShowTextAt(446, 161, Dato(424))
        Dest.ShowTextAt(137, 195, Dato(425))
        Dest.ShowTextAt(274, 195, Dato(426))
        Dest.ShowTextAt(411, 195, Dato(427))
        Dest.ShowTextAt(137, 232, FormattaADestra(Dato(431), 11, 2))
        Dest.ShowTextAt(239, 232, Dato(432))
        Dest.ShowTextAt(274, 232, FormattaADestra(Dato(433), 11, 2))
        Dest.ShowTextAt(354, 232, Dato(434))
        Dest.ShowTextAt(392, 232, FormattaADestra(Dato(435), 11, 2))
        Dest.ShowTextAt(469, 232, Dato(436))
        Dest.ShowTextAt(503, 232, FormattaADestra(Dato(437), 11, 2))
        Dest.ShowTextAt(137, 269, FormattaADestra(Dato(438), 11, 2))
        Dest.ShowTextAt(239, 269, FormattaADestra(Dato(439), 11, 2))

        ' Entries 440 and 441 use width 13, while the rest of this row uses 11.
        Dest.ShowTextAt(337, 269, FormattaADestra(Dato(440), 13, 2))
        Dest.ShowTextAt(438, 269, FormattaADestra(Dato(441), 13, 2))

        Dest.ShowTextAt(137, 303, FormattaADestra(Dato(442), 11, 2))
        Dest.ShowTextAt(240, 303, Dato(443))
        ' This is the same pattern as the boxes on sheet 5: forced to "1" in Prova mode, and
        ' defaulted to "0" when empty before DaBooleanAX.
        If Prova = True Then Dato(444) = "1"
        If Len(Dato(444)) = 0 Then Dato(444) = "0"
        Dest.ShowTextAt(340, 303, DaBooleanAX(Dato(444)))
        ' These two rows use width 6, except entry 460, which is printed as given.
        Dest.ShowTextAt(137, 339, FormattaADestra(Dato(451), 6, 2))
        Dest.ShowTextAt(201, 339, FormattaADestra(Dato(452), 6, 2))
        Dest.ShowTextAt(295, 339, FormattaADestra(Dato(453), 6, 2))
        Dest.ShowTextAt(361, 339, FormattaADestra(Dato(454), 6, 2))
        Dest.ShowTextAt(454, 339, FormattaADestra(Dato(455), 6, 2))
        Dest.ShowTextAt(520, 339, FormattaADestra(Dato(456), 6, 2))
        Dest.ShowTextAt(137, 376, FormattaADestra(Dato(457), 6, 2))
        Dest.ShowTextAt(201, 376, FormattaADestra(Dato(458), 6, 2))
        Dest.ShowTextAt(266, 376, FormattaADestra(Dato(459), 6, 2))
        Dest.ShowTextAt(352, 376, Dato(460))
        Dest.ShowTextAt(431, 376, FormattaADestra(Dato(461), 6, 2))
        Dest.ShowTextAt(512, 376, FormattaADestra(Dato(462), 6, 2))

        ' Codes in 465, 466, 468 and 470 sit before amounts of width 4, 4 and 9.
        Dest.ShowTextAt(137, 412, Dato(465))
        Dest.ShowTextAt(201, 412, Dato(466))
        Dest.ShowTextAt(227, 412, FormattaADestra(Dato(467), 4, 2))
        Dest.ShowTextAt(281, 412, Dato(468))
        Dest.ShowTextAt(309, 412, FormattaADestra(Dato(469), 4, 2))
        Dest.ShowTextAt(402, 412, Dato(470))
        Dest.ShowTextAt(446, 412, FormattaADestra(Dato(471), 9, 2))


        Dest.ShowTextAt(137, 448, FormattaADestra(Dato(472), 11, 2))
        Dest.ShowTextAt(230, 448, FormattaADestra(Dato(473), 11, 2))
        Dest.ShowTextAt(325, 448, FormattaADestra(Dato(474), 11, 2))
        ' Prova forces both 475 and 476 to "1". Only 475 is defaulted to "0" and passed through
        ' DaBooleanAX, while 476 is printed as it stands.
        If Prova = True Then Dato(475) = "1"
        If Prova = True Then Dato(476) = "1"
        If Len(Dato(475)) = 0 Then Dato(475) = "0"
        Dest.ShowTextAt(433, 448, DaBooleanAX(Dato(475)))
        Dest.ShowTextAt(475, 448, Dato(476))
        Dest.ShowTextAt(509, 448, FormattaADestra(Dato(477), 10, 2))

        Dest.ShowTextAt(137, 484, FormattaADestra(Dato(481), 13, 2))
        Dest.ShowTextAt(253, 484, FormattaADestra(Dato(482), 13, 2))
        Dest.ShowTextAt(375, 484, FormattaADestra(Dato(483), 13, 2))

        Dest.ShowTextAt(136, 507, Dato(484))

        Dest.ShowTextAt(176, 507, FormattaADestra(Dato(485), 11, 2))
        Dest.ShowTextAt(270, 507, Dato(486))
        Dest.ShowTextAt(307, 507, FormattaADestra(Dato(487), 11, 2))
        Dest.ShowTextAt(398, 507, FormattaADestra(Dato(488), 11, 2))

        ' In Prova mode the entry becomes "XX-XX", which has a dash, so both boxes below print
        ' "XX".
        If Prova = True Then Dato(489) = "XX-XX"

        ' A lone "-" is skipped, and so is text without a dash (K = 0). For "12-2023", K is 3,
        ' giving "12" and "2023". Trim removes spaces after the dash, and the length of 255 takes
        ' the rest of the text. With a leading dash, as in "-05", the first box gets an empty
        ' string.
        If Dato(489) <> "-" Then
            K = InStr(1, Dato(489), "-")
            If K > 0 Then
                ' These two boxes use 512, not the 507 used by the rest of this row.
                Dest.ShowTextAt(498, 512, Mid(Dato(489), 1, K - 1))
                Dest.ShowTextAt(521, 512, Trim(Mid(Dato(489), K + 1, 255)))
            End If
        End If


        Dest.ShowTextAt(134, 533, Dato(490))
        Dest.ShowTextAt(176, 533, FormattaADestra(Dato(491), 11, 2))
        Dest.ShowTextAt(270, 533, Dato(492))

        ' Two rows of width 13: four amounts on the first row and two on the second.
        Dest.ShowTextAt(137, 568, FormattaADestra(Dato(496), 13, 2))
        Dest.ShowTextAt(250, 568, FormattaADestra(Dato(497), 13, 2))
        Dest.ShowTextAt(369, 568, FormattaADestra(Dato(498), 13, 2))
        Dest.ShowTextAt(475, 568, FormattaADestra(Dato(499), 13, 2))
        Dest.ShowTextAt(137, 594, FormattaADestra(Dato(500), 13, 2))
        Dest.ShowTextAt(250, 594, FormattaADestra(Dato(501), 13, 2))


        ' Three rows of width 11. Entries 515, 521 and 522 are printed without formatting.
        Dest.ShowTextAt(137, 640, FormattaADestra(Dato(511), 11, 2))
        Dest.ShowTextAt(253, 640, FormattaADestra(Dato(512), 11, 2))
        Dest.ShowTextAt(369, 640, FormattaADestra(Dato(513), 11, 2))
        Dest.ShowTextAt(483, 640, FormattaADestra(Dato(514), 11, 2))

        Dest.ShowTextAt(137, 676, Dato(515))
        Dest.ShowTextAt(253, 676, FormattaADestra(Dato(516), 11, 2))
        Dest.ShowTextAt(369, 676, FormattaADestra(Dato(517), 11, 2))
        Dest.ShowTextAt(483, 676, FormattaADestra(Dato(518), 11, 2))

        Dest.ShowTextAt(137, 700, FormattaADestra(Dato(519), 11, 2))
        Dest.ShowTextAt(253, 700, FormattaADestra(Dato(520), 11, 2))
        Dest.ShowTextAt(369, 700, Dato(521))
        Dest.ShowTextAt(424, 700, Dato(522))

        ' The finished document is saved through SalvaFile, as at the end of CreaFoglio5.
        SalvaFile(Dest)


    End Sub

End Class
