' Fills a one-page PDF form by opening the template 4.pdf from the folder in PathModelli, drawing
' text at fixed coordinates and passing the finished document to SalvaFile. CreaFoglio4 writes the
' fiscal code and module number in the header. It then places selected elements of Dato, mostly
' through FormattaADestra with a column width and 2, and some as raw text or through DaBooleanAX.
' The shared Prova flag fills some date and flag fields with sample values before they are drawn.
' All drawing happens after the font is selected and before SalvaFile is called.
Imports PDFCreatorPilotLib
Imports ADODB
Partial Public Class clsStampaModelloOrdinario

#Region "Dichiarazioni di variabili"
#End Region

#Region "Definizione metodi"

#Region "Definizione metodi pubblici"
    ''' <summary>
    ''' Dato is read by fixed index up to 167, so the array needs at least 168 elements or an
    ''' IndexOutOfRangeException is thrown. The indices are not contiguous, and gaps such as 12 to
    ''' 20 or 37 to 50 are never read. Arrays are reference types, so the assignments below to
    ''' Dato(8), Dato(9), Dato(51), Dato(52), Dato(123) and Dato(128) also change the caller's
    ''' array.
    ''' </summary>
    Sub CreaFoglio4(ByVal Dato() As String, ByVal PROGRESSIVO As String, ByVal MODULO As String, ByVal CF As String)
        Dim doc As New PDFDocument4
        Dim NuovoFont As Integer
        Dim ModuloSx As String = ""
        Dim ModuloDx As String = ""
        doc.SetLicenseData("ExampleLicensee", "YOUR-LICENSE-KEY")
        doc.Open(PathModelli & "\" & "4.pdf", "")

        ' The font is registered once and selected at size 8, and every later ShowTextAt call
        ' draws in it.
        NuovoFont = doc.AddFont("Lucida Console", False, False, False, False, 1)
        doc.UseFont(NuovoFont, 8)
        doc.ShowTextAt(128, 27, CF)

        ' MODULO is split across two character positions. "12" puts "1" at x 544 and "2" at x 560,
        ' while a single "7" goes only to the right position at 560. An empty value or one longer
        ' than two characters prints nothing here.
        If Len(MODULO) = 2 Then
            ModuloSx = Mid(MODULO, 1, 1)
            ModuloDx = Mid(MODULO, 2, 1)
            doc.ShowTextAt(544, 27, ModuloSx)
            doc.ShowTextAt(560, 27, ModuloDx)
        ElseIf Len(MODULO) = 1 Then
            ModuloSx = Mid(MODULO, 1, 1)
            doc.ShowTextAt(560, 27, ModuloSx)
        End If

        doc.ShowTextAt(132, 101, FormattaADestra(Dato(1), 18, 2))
        doc.ShowTextAt(242, 101, FormattaADestra(Dato(2), 18, 2))
        doc.ShowTextAt(352, 101, FormattaADestra(Dato(3), 18, 2))
        doc.ShowTextAt(462, 101, FormattaADestra(Dato(4), 18, 2))

        doc.ShowTextAt(132, 148, FormattaADestra(Dato(5), 18, 2))
        doc.ShowTextAt(242, 148, Dato(6))
        doc.ShowTextAt(290, 148, Dato(7))

        ' When Prova is True the field gets the current date and time. Assigning Now to a String
        ' element converts it with the current culture, and IsDate and CDate then parse it back.
        If Prova = True Then
            Dato(8) = Now
        End If

        ' A value that is empty or not a date is skipped without error. Day and month are padded
        ' to two digits, so 5 March prints as "05" and "03", while the year is drawn without
        ' formatting.
        If Len(Dato(8)) > 0 Then
            If IsDate(Dato(8)) = True Then
                doc.ShowTextAt(342, 148, Format(CDate(Dato(8)).Day, "00"))
                doc.ShowTextAt(366, 148, Format(CDate(Dato(8)).Month, "00"))
                doc.ShowTextAt(380, 148, CDate(Dato(8)).Year)
            End If
        End If

        If Prova = True Then
            Dato(9) = Now
        End If

        If Len(Dato(9)) > 0 Then
            If IsDate(Dato(9)) = True Then
                doc.ShowTextAt(428, 148, Format(CDate(Dato(9)).Day, "00"))
                doc.ShowTextAt(450, 148, Format(CDate(Dato(9)).Month, "00"))
                doc.ShowTextAt(476, 148, CDate(Dato(9)).Year)
            End If
        End If

        doc.ShowTextAt(514, 148, DaBooleanAX(Dato(10)))
        doc.ShowTextAt(542, 148, Dato(11))

        doc.ShowTextAt(132, 184, FormattaADestra(Dato(21), 13, 2))
        doc.ShowTextAt(220, 184, FormattaADestra(Dato(22), 13, 2))
        doc.ShowTextAt(310, 184, FormattaADestra(Dato(23), 13, 2))
        doc.ShowTextAt(396, 184, FormattaADestra(Dato(24), 13, 2))

        doc.ShowTextAt(132, 221, FormattaADestra(Dato(25), 13, 2))
        doc.ShowTextAt(220, 221, FormattaADestra(Dato(26), 13, 2))
        doc.ShowTextAt(310, 221, FormattaADestra(Dato(27), 13, 2))
        doc.ShowTextAt(396, 221, FormattaADestra(Dato(28), 13, 2))
        doc.ShowTextAt(485, 221, FormattaADestra(Dato(29), 13, 2))

        doc.ShowTextAt(132, 256, FormattaADestra(Dato(30), 13, 2))
        doc.ShowTextAt(220, 256, FormattaADestra(Dato(31), 13, 2))
        doc.ShowTextAt(310, 256, FormattaADestra(Dato(32), 13, 2))

        doc.ShowTextAt(132, 292, FormattaADestra(Dato(33), 13, 2))
        doc.ShowTextAt(220, 292, FormattaADestra(Dato(34), 13, 2))
        doc.ShowTextAt(310, 292, FormattaADestra(Dato(35), 13, 2))
        doc.ShowTextAt(396, 292, FormattaADestra(Dato(36), 13, 2))

        If Prova = True Then
            Dato(51) = "1"
        End If
        ' Dato(51) is drawn as given, with no default applied to an empty value.
        doc.ShowTextAt(132, 319, Dato(51))

        If Prova = True Then
            Dato(52) = "1"
        End If
        ' An empty flag becomes "0" before DaBooleanAX is called, so that function always receives
        ' a non-empty string. The same default is applied to Dato(123) and Dato(128).
        If Len(Dato(52)) = 0 Then
            Dato(52) = "0"
        End If
        doc.ShowTextAt(168, 319, DaBooleanAX(Dato(52)))

        doc.ShowTextAt(132, 341, FormattaADestra(Dato(61), 13, 2))
        doc.ShowTextAt(220, 341, FormattaADestra(Dato(62), 13, 2))
        doc.ShowTextAt(310, 341, FormattaADestra(Dato(63), 13, 2))
        ' On this row and the next three, the fourth column uses width 18, while the other
        ' formatted columns on these rows use 13.
        doc.ShowTextAt(396, 341, FormattaADestra(Dato(64), 18, 2))

        doc.ShowTextAt(132, 377, FormattaADestra(Dato(71), 13, 2))
        doc.ShowTextAt(220, 377, FormattaADestra(Dato(72), 13, 2))
        doc.ShowTextAt(310, 377, FormattaADestra(Dato(73), 13, 2))
        doc.ShowTextAt(396, 377, FormattaADestra(Dato(74), 18, 2))
        doc.ShowTextAt(515, 377, Dato(75))

        doc.ShowTextAt(132, 414, FormattaADestra(Dato(81), 13, 2))
        doc.ShowTextAt(220, 414, FormattaADestra(Dato(82), 13, 2))
        doc.ShowTextAt(310, 414, FormattaADestra(Dato(83), 13, 2))
        doc.ShowTextAt(396, 414, FormattaADestra(Dato(84), 18, 2))
        doc.ShowTextAt(515, 414, Dato(85))

        doc.ShowTextAt(132, 449, FormattaADestra(Dato(91), 13, 2))
        doc.ShowTextAt(220, 449, FormattaADestra(Dato(92), 13, 2))
        doc.ShowTextAt(310, 449, FormattaADestra(Dato(93), 13, 2))
        doc.ShowTextAt(396, 449, FormattaADestra(Dato(94), 18, 2))

        doc.ShowTextAt(132, 484, FormattaADestra(Dato(101), 13, 2))
        doc.ShowTextAt(240, 484, FormattaADestra(Dato(102), 13, 2))
        doc.ShowTextAt(370, 484, FormattaADestra(Dato(106), 13, 2))
        doc.ShowTextAt(475, 484, FormattaADestra(Dato(107), 13, 2))

        doc.ShowTextAt(132, 521, FormattaADestra(Dato(111), 13, 2))
        doc.ShowTextAt(240, 521, FormattaADestra(Dato(112), 13, 2))

        ' From here to Dato(133) the formatted values use width 11. Dato(125) is drawn raw between
        ' formatted ones.
        doc.ShowTextAt(132, 556, FormattaADestra(Dato(121), 11, 2))
        doc.ShowTextAt(214, 556, FormattaADestra(Dato(122), 11, 2))
        If Prova = True Then
            Dato(123) = "1"
        End If
        If Len(Dato(123)) = 0 Then
            Dato(123) = "0"
        End If
        doc.ShowTextAt(300, 556, DaBooleanAX(Dato(123)))
        doc.ShowTextAt(338, 556, FormattaADestra(Dato(124), 11, 2))
        doc.ShowTextAt(424, 556, Dato(125))
        doc.ShowTextAt(494, 556, FormattaADestra(Dato(126), 11, 2))

        doc.ShowTextAt(132, 593, FormattaADestra(Dato(127), 11, 2))
        If Prova = True Then
            Dato(128) = "1"
        End If
        If Len(Dato(128)) = 0 Then
            Dato(128) = "0"
        End If
        doc.ShowTextAt(237, 593, DaBooleanAX(Dato(128)))
        doc.ShowTextAt(288, 593, FormattaADestra(Dato(131), 11, 2))
        doc.ShowTextAt(393, 593, FormattaADestra(Dato(132), 11, 2))
        doc.ShowTextAt(494, 593, FormattaADestra(Dato(133), 11, 2))

        doc.ShowTextAt(132, 631, FormattaADestra(Dato(141), 13, 2))
        doc.ShowTextAt(220, 631, FormattaADestra(Dato(142), 13, 2))
        doc.ShowTextAt(315, 631, FormattaADestra(Dato(143), 13, 2))

        doc.ShowTextAt(132, 664, FormattaADestra(Dato(151), 13, 2))
        doc.ShowTextAt(220, 664, FormattaADestra(Dato(152), 13, 2))
        doc.ShowTextAt(315, 664, FormattaADestra(Dato(153), 13, 2))

        doc.ShowTextAt(132, 689, FormattaADestra(Dato(161), 13, 2))
        doc.ShowTextAt(220, 689, FormattaADestra(Dato(162), 13, 2))
        doc.ShowTextAt(315, 689, FormattaADestra(Dato(163), 13, 2))
        doc.ShowTextAt(400, 689, FormattaADestra(Dato(164), 13, 2))
        doc.ShowTextAt(489, 689, FormattaADestra(Dato(165), 13, 2))
        doc.ShowTextAt(132, 711, FormattaADestra(Dato(166), 13, 2))
        doc.ShowTextAt(220, 711, FormattaADestra(Dato(167), 13, 2))

        ' SalvaFile receives the fully drawn document, so any new field must be written before
        ' this call.
        SalvaFile(doc)


    End Sub


#End Region

#End Region

End Class
