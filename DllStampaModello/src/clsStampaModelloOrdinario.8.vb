' Fills one page of a PDF form by opening the template "9.pdf" from the folder in PathModelli and
' writing a tax code and module number in the header. It then places the values at indices 801 to
' 893 of Dato at fixed coordinates, one form row at a time, and hands the document to SalvaFile.
' Amounts go through FormattaADestra, dates are split into day, month and year, values of the form
' "a-b" are split at the hyphen into two boxes, and flags become marks via DaBooleanAX. When Prova
' is set, date, flag and pair fields are first overwritten with sample values, and those writes
' reach the caller's array.
Imports DllStampaModello.clsStampaModelloOrdinario
Imports DllStampaModello.basGestioneErrore
Imports ADODB
Imports PDFCreatorPilotLib
Partial Public Class clsStampaModelloOrdinario


    '//////////////////////////////////CREA FOGLIO 9////////////////////////////////////////////////////////////

    Public Sub CreaFoglio9(ByVal Dato() As String, ByVal PROGRESSIVO As String, ByVal MODULO As String, ByVal CF As String)

        Dim xFont As Integer
        Dim x As Short
        Dim PDFDoc As New PDFCreatorPilotLib.PDFDocument4
        Dim [MOD] As String
        Dim MOD_ULTIMA As String
        [MOD] = ""
        MOD_ULTIMA = ""
        Dim POS_Y As Integer = 0


        ' License data is set on the fresh document before the template is opened and any text is
        ' drawn.
        PDFDoc.SetLicenseData("LICENSE_NAME", "LICENSE_KEY")

        ' All later text is drawn onto this opened template, so the coordinates below assume its
        ' layout.
        PDFDoc.Open(PathModelli & "\9.pdf", "")

        ' Lucida Console is a fixed-width font. At 8 points it is used by every ShowTextAt call
        ' that follows.
        xFont = PDFDoc.AddFont("Lucida Console", False, False, False, False, fontCharset.fcDefault)
        PDFDoc.UseFont(xFont, 8)

        PDFDoc.ShowTextAt(128, 27, CF)

        ' A two-character MODULO puts its first character at x 544 and its second at 560. A single
        ' character goes only in the 560 box, so "7" lands where the second digit of "17" would.
        ' An empty MODULO, or one longer than two characters, prints nothing.
        If Len(MODULO) = 2 Then
            [MOD] = Mid(MODULO, 1, 1)
            MOD_ULTIMA = Mid(MODULO, 2, 1)
            PDFDoc.ShowTextAt(544, 27, [MOD])
            PDFDoc.ShowTextAt(560, 27, MOD_ULTIMA)
        Else
            If Len(MODULO) = 1 Then
                [MOD] = Mid(MODULO, 1, 1)
                PDFDoc.ShowTextAt(560, 27, [MOD])
            End If
        End If


        ' Each block sets POS_Y once and draws every field of that row at the same height. Only
        ' the x coordinates differ between fields.
        POS_Y = 87
        ' Amount fields pass through FormattaADestra with 11 and 2 here. The row at 378 passes 13
        ' instead.
        PDFDoc.ShowTextAt(137, POS_Y, FormattaADestra(Dato(801), 11, 2))
        PDFDoc.ShowTextAt(223, POS_Y, FormattaADestra(Dato(802), 11, 2))
        PDFDoc.ShowTextAt(309, POS_Y, FormattaADestra(Dato(803), 11, 2))
        PDFDoc.ShowTextAt(396, POS_Y, FormattaADestra(Dato(804), 11, 2))
        PDFDoc.ShowTextAt(482, POS_Y, FormattaADestra(Dato(805), 11, 2))
        POS_Y = 112
        PDFDoc.ShowTextAt(137, POS_Y, FormattaADestra(Dato(806), 11, 2))
        PDFDoc.ShowTextAt(223, POS_Y, FormattaADestra(Dato(807), 11, 2))
        PDFDoc.ShowTextAt(309, POS_Y, FormattaADestra(Dato(808), 11, 2))
        PDFDoc.ShowTextAt(396, POS_Y, FormattaADestra(Dato(809), 11, 2))
        PDFDoc.ShowTextAt(482, POS_Y, FormattaADestra(Dato(810), 11, 2))

        POS_Y = 136
        PDFDoc.ShowTextAt(137, POS_Y, FormattaADestra(Dato(811), 11, 2))
        PDFDoc.ShowTextAt(223, POS_Y, FormattaADestra(Dato(812), 11, 2))
        PDFDoc.ShowTextAt(309, POS_Y, FormattaADestra(Dato(813), 11, 2))


        POS_Y = 181
        ' In test mode the current time replaces the date, so the layout can be checked with a
        ' real value.
        If Prova Then Dato(814) = Now
        ' An empty or non-date value prints nothing. Otherwise day and month are padded to two
        ' digits by the "00" format, so day 5 prints "05", and the year is printed as a plain
        ' number.
        If Len(Dato(814)) > 0 Then
            If IsDate(Dato(814)) Then
                PDFDoc.ShowTextAt(135, POS_Y, Format(CDate(Dato(814)).Day, "00"))
                PDFDoc.ShowTextAt(157, POS_Y, Format(CDate(Dato(814)).Month, "00"))
                PDFDoc.ShowTextAt(176, POS_Y, CDate(Dato(814)).Year)
            End If
        End If

        If Prova Then Dato(815) = Now
        If Len(Dato(815)) > 0 Then
            If IsDate(Dato(815)) Then
                PDFDoc.ShowTextAt(218, POS_Y, Format(CDate(Dato(815)).Day, "00"))
                PDFDoc.ShowTextAt(241, POS_Y, Format(CDate(Dato(815)).Month, "00"))
                PDFDoc.ShowTextAt(263, POS_Y, CDate(Dato(815)).Year)
            End If
        End If

        PDFDoc.ShowTextAt(308, POS_Y, FormattaADestra(Dato(816), 11, 2))
        PDFDoc.ShowTextAt(393, POS_Y, Dato(817))

        ' An empty flag becomes "0" so CBool gets a number. "0" gives False and "1" gives True,
        ' while a string that is neither numeric nor "True"/"False" makes CBool throw.
        If Prova Then Dato(818) = "1"
        If Len(Dato(818)) = 0 Then Dato(818) = "0"
        PDFDoc.ShowTextAt(438, POS_Y, DaBooleanAX(CBool(Dato(818))))

        PDFDoc.ShowTextAt(469, POS_Y, Dato(819))


        POS_Y = 234
        ' The sample "XX-XX" fills both halves of the split below.
        If Prova Then Dato(820) = "XX-XX"
        ' x is the position of the first hyphen. For "12-34", x is 3, so "12" goes at 133 and "34"
        ' at 155. With no hyphen x is 0: the left box is skipped and the whole value goes in the
        ' right box. A trailing hyphen, as in "12-", prints only the left part. An empty string
        ' prints nothing, and a lone "-" is skipped by the test above. Only the right part is
        ' trimmed, and it is capped at 255 characters.
        If Dato(820) <> "-" Then
            x = InStr(1, Dato(820), "-")
            If x > 0 Then PDFDoc.ShowTextAt(133, POS_Y, Mid(Dato(820), 1, x - 1))
            If x < Len(Dato(820)) Then PDFDoc.ShowTextAt(155, POS_Y, Trim(Mid(Dato(820), x + 1, 255)))
        End If

        ' Same split as above, with boxes at 176 and 204.
        If Prova Then Dato(821) = "XX-XX"
        If Dato(821) <> "-" Then
            x = InStr(1, Dato(821), "-")
            If x > 0 Then PDFDoc.ShowTextAt(176, POS_Y, Mid(Dato(821), 1, x - 1))
            If x < Len(Dato(821)) Then PDFDoc.ShowTextAt(204, POS_Y, Trim(Mid(Dato(821), x + 1, 255)))
        End If

        ' Same split, with boxes at 227 and 254.
        If Prova Then Dato(822) = "XX-XX"
        If Dato(822) <> "-" Then
            x = InStr(1, Dato(822), "-")
            If x > 0 Then PDFDoc.ShowTextAt(227, POS_Y, Mid(Dato(822), 1, x - 1))
            If x < Len(Dato(822)) Then PDFDoc.ShowTextAt(254, POS_Y, Trim(Mid(Dato(822), x + 1, 255)))
        End If

        PDFDoc.ShowTextAt(281, POS_Y, Dato(823))
        PDFDoc.ShowTextAt(332, POS_Y, FormattaADestra(Dato(824), 11, 2))
        PDFDoc.ShowTextAt(418, POS_Y, Dato(825))
        PDFDoc.ShowTextAt(439, POS_Y, Dato(826))
        PDFDoc.ShowTextAt(458, POS_Y, Dato(827))
        PDFDoc.ShowTextAt(488, POS_Y, FormattaADestra(Dato(828), 11, 2))



        ' This row mixes plain text fields with two formatted amounts.
        POS_Y = 283
        PDFDoc.ShowTextAt(135, POS_Y, Dato(829))
        PDFDoc.ShowTextAt(170, POS_Y, FormattaADestra(Dato(830), 11, 2))
        PDFDoc.ShowTextAt(264, POS_Y, Dato(831))
        PDFDoc.ShowTextAt(294, POS_Y, FormattaADestra(Dato(832), 11, 2))
        PDFDoc.ShowTextAt(387, POS_Y, Dato(833))
        PDFDoc.ShowTextAt(431, POS_Y, Dato(834))



        ' Same hyphen split as on row 234, but the second pair's right box sits further right, at
        ' 212.
        POS_Y = 341
        If Prova Then Dato(835) = "XX-XX"
        If Dato(835) <> "-" Then
            x = InStr(1, Dato(835), "-")
            If x > 0 Then PDFDoc.ShowTextAt(135, POS_Y, Mid(Dato(835), 1, x - 1))
            If x < Len(Dato(835)) Then PDFDoc.ShowTextAt(157, POS_Y, Trim(Mid(Dato(835), x + 1, 255)))
        End If

        If Prova Then Dato(836) = "XX-XX"
        If Dato(836) <> "-" Then
            x = InStr(1, Dato(836), "-")
            If x > 0 Then PDFDoc.ShowTextAt(176, POS_Y, Mid(Dato(836), 1, x - 1))
            If x < Len(Dato(836)) Then PDFDoc.ShowTextAt(212, POS_Y, Trim(Mid(Dato(836), x + 1, 255)))
        End If

        If Prova Then Dato(837) = "XX-XX"
        If Dato(837) <> "-" Then
            x = InStr(1, Dato(837), "-")
            If x > 0 Then PDFDoc.ShowTextAt(238, POS_Y, Mid(Dato(837), 1, x - 1))
            If x < Len(Dato(837)) Then PDFDoc.ShowTextAt(261, POS_Y, Trim(Mid(Dato(837), x + 1, 255)))
        End If

        PDFDoc.ShowTextAt(289, POS_Y, Dato(838))
        PDFDoc.ShowTextAt(336, POS_Y, FormattaADestra(Dato(839), 11, 2))
        PDFDoc.ShowTextAt(423, POS_Y, FormattaADestra(Dato(840), 11, 2))
        PDFDoc.ShowTextAt(500, POS_Y, Dato(841))
        PDFDoc.ShowTextAt(523, POS_Y, Dato(842))
        PDFDoc.ShowTextAt(543, POS_Y, Dato(843))


        POS_Y = 378
        ' This row passes width 13 to FormattaADestra for its three amounts.
        PDFDoc.ShowTextAt(135, POS_Y, FormattaADestra(Dato(844), 13, 2))
        PDFDoc.ShowTextAt(243, POS_Y, Dato(845))
        PDFDoc.ShowTextAt(286, POS_Y, FormattaADestra(Dato(846), 13, 2))
        PDFDoc.ShowTextAt(387, POS_Y, Dato(847))
        PDFDoc.ShowTextAt(433, POS_Y, FormattaADestra(Dato(848), 13, 2))


        POS_Y = 427
        PDFDoc.ShowTextAt(135, POS_Y, FormattaADestra(Dato(849), 11, 2))
        PDFDoc.ShowTextAt(217, POS_Y, Dato(850))
        PDFDoc.ShowTextAt(251, POS_Y, FormattaADestra(Dato(851), 11, 2))
        PDFDoc.ShowTextAt(339, POS_Y, Dato(852))
        PDFDoc.ShowTextAt(384, POS_Y, Dato(853))


        POS_Y = 473
        ' Both flags on this row are forced to "1" in test mode and default to "0" when empty,
        ' following the same CBool rule as Dato(818).
        If Prova Then Dato(854) = "1"
        If Prova Then Dato(855) = "1"
        If Len(Dato(854)) = 0 Then Dato(854) = "0"
        If Len(Dato(855)) = 0 Then Dato(855) = "0"
        PDFDoc.ShowTextAt(134, POS_Y, DaBooleanAX(CBool(Dato(854))))
        PDFDoc.ShowTextAt(186, POS_Y, DaBooleanAX(CBool(Dato(855))))
        PDFDoc.ShowTextAt(237, POS_Y, Dato(856))


        POS_Y = 509
        ' Three more hyphen-split pairs, with tighter spacing than the earlier rows.
        If Prova Then Dato(857) = "XX-XX"
        If Dato(857) <> "-" Then
            x = InStr(1, Dato(857), "-")
            If x > 0 Then PDFDoc.ShowTextAt(135, POS_Y, Mid(Dato(857), 1, x - 1))
            If x < Len(Dato(857)) Then PDFDoc.ShowTextAt(157, POS_Y, Trim(Mid(Dato(857), x + 1, 255)))
        End If

        If Prova Then Dato(858) = "XX-XX"
        If Dato(858) <> "-" Then
            x = InStr(1, Dato(858), "-")
            If x > 0 Then PDFDoc.ShowTextAt(211, POS_Y, Mid(Dato(858), 1, x - 1))
            If x < Len(Dato(858)) Then PDFDoc.ShowTextAt(231, POS_Y, Trim(Mid(Dato(858), x + 1, 255)))
        End If

        If Prova Then Dato(859) = "XX-XX"
        If Dato(859) <> "-" Then
            x = InStr(1, Dato(859), "-")
            If x > 0 Then PDFDoc.ShowTextAt(291, POS_Y, Mid(Dato(859), 1, x - 1))
            If x < Len(Dato(859)) Then PDFDoc.ShowTextAt(310, POS_Y, Trim(Mid(Dato(859), x + 1, 255)))
        End If

        PDFDoc.ShowTextAt(342, POS_Y, Dato(860))
        PDFDoc.ShowTextAt(416, POS_Y, FormattaADestra(Dato(861), 11, 2))
        PDFDoc.ShowTextAt(496, POS_Y, FormattaADestra(Dato(862), 11, 2))


        POS_Y = 545
        ' Three plain values sit close together at 133, 154 and 169, so long values may run into
        ' the next box.
        PDFDoc.ShowTextAt(133, POS_Y, Dato(863))
        PDFDoc.ShowTextAt(154, POS_Y, Dato(864))
        PDFDoc.ShowTextAt(169, POS_Y, Dato(865))
        PDFDoc.ShowTextAt(215, POS_Y, FormattaADestra(Dato(866), 11, 2))
        PDFDoc.ShowTextAt(415, POS_Y, Dato(867))
        PDFDoc.ShowTextAt(476, POS_Y, FormattaADestra(Dato(868), 11, 2))

        ' This row has two amounts and three plain text fields.
        POS_Y = 595
        PDFDoc.ShowTextAt(135, POS_Y, FormattaADestra(Dato(869), 11, 2))
        PDFDoc.ShowTextAt(225, POS_Y, Dato(870))
        PDFDoc.ShowTextAt(254, POS_Y, FormattaADestra(Dato(871), 11, 2))
        PDFDoc.ShowTextAt(342, POS_Y, Dato(872))
        PDFDoc.ShowTextAt(418, POS_Y, Dato(873))

        POS_Y = 651
        ' The first field is plain text, and the split pair starts at 193.
        PDFDoc.ShowTextAt(135, POS_Y, Dato(874))

        If Prova Then Dato(875) = "XX-XX"
        If Dato(875) <> "-" Then
            x = InStr(1, Dato(875), "-")
            If x > 0 Then PDFDoc.ShowTextAt(193, POS_Y, Mid(Dato(875), 1, x - 1))
            If x < Len(Dato(875)) Then PDFDoc.ShowTextAt(217, POS_Y, Trim(Mid(Dato(875), x + 1, 255)))
        End If

        PDFDoc.ShowTextAt(296, POS_Y, FormattaADestra(Dato(876), 11, 2))
        PDFDoc.ShowTextAt(421, POS_Y, Dato(877))
        PDFDoc.ShowTextAt(482, POS_Y, FormattaADestra(Dato(878), 11, 2))


        ' This row has three text fields, with a wide gap between 203 and 421, and one amount at
        ' 482.
        POS_Y = 678
        PDFDoc.ShowTextAt(135, POS_Y, Dato(879))
        PDFDoc.ShowTextAt(203, POS_Y, Dato(880))
        PDFDoc.ShowTextAt(421, POS_Y, Dato(881))
        PDFDoc.ShowTextAt(482, POS_Y, FormattaADestra(Dato(882), 11, 2))

        POS_Y = 736
        ' This row uses the hyphen split once, then prints three amounts interleaved with text
        ' fields.
        If Prova Then Dato(883) = "XX-XX"
        If Dato(883) <> "-" Then
            x = InStr(1, Dato(883), "-")
            If x > 0 Then PDFDoc.ShowTextAt(133, POS_Y, Mid(Dato(883), 1, x - 1))
            If x < Len(Dato(883)) Then PDFDoc.ShowTextAt(155, POS_Y, Trim(Mid(Dato(883), x + 1, 255)))
        End If

        PDFDoc.ShowTextAt(170, POS_Y, FormattaADestra(Dato(884), 11, 2))
        PDFDoc.ShowTextAt(282, POS_Y, Dato(885))
        PDFDoc.ShowTextAt(312, POS_Y, FormattaADestra(Dato(886), 11, 2))
        PDFDoc.ShowTextAt(409, POS_Y, Dato(887))
        PDFDoc.ShowTextAt(453, POS_Y, FormattaADestra(Dato(888), 11, 2))

        ' The row ends with a single flag at 544, defaulting to "0" when empty.
        If Prova Then Dato(889) = "1"
        If Len(Dato(889)) = 0 Then Dato(889) = "0"
        PDFDoc.ShowTextAt(544, POS_Y, DaBooleanAX(CBool(Dato(889))))

        ' The last row holds three amounts and one text field.
        POS_Y = 783
        PDFDoc.ShowTextAt(135, POS_Y, FormattaADestra(Dato(890), 11, 2))
        PDFDoc.ShowTextAt(240, POS_Y, Dato(891))
        PDFDoc.ShowTextAt(389, POS_Y, FormattaADestra(Dato(892), 11, 2))
        PDFDoc.ShowTextAt(483, POS_Y, FormattaADestra(Dato(893), 11, 2))


        ' The finished document goes to SalvaFile only after every row has been drawn. An
        ' exception from a CBool conversion earlier in the method stops it before this point.
        SalvaFile(PDFDoc)

    End Sub

End Class
