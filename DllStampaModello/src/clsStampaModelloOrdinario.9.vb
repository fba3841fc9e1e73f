' Fills three page templates, 10.pdf, 11.pdf and 12.pdf from the PathModelli folder, by drawing
' strings at fixed coordinates on top of them. Each CreaFoglio method follows the same path: open
' its template, select an 8-point Lucida Console font, print CF and the MODULO digits in the
' header, place values taken from fixed positions of the Dato array, and hand the document to
' SalvaFile. Amounts go through FormattaADestra and flags through DaBooleanAX before drawing. When
' Prova is set, several flag and range entries of Dato are overwritten with sample values before
' they are read.
Imports ADODB
Imports PDFCreatorPilotLib

Partial Public Class clsStampaModelloOrdinario

    ''' <summary>
    ''' Reads Dato(894) to Dato(916), so the array needs at least 917 elements; indexes 912 and 913
    ''' are not printed here. Arrays are reference types, so the "0" defaults and Prova values
    ''' written into Dato below stay in the caller's array after the call.
    ''' </summary>
    Public Sub CreaFoglio10(ByVal Dato() As String, ByVal PROGRESSIVO As String, ByVal MODULO As String, ByVal CF As String)
        ' A new PDFDocument4 is built on every call, so no drawing state carries over between
        ' pages or between calls.
        Dim Documento As New PDFDocument4
        Dim Font As Integer
        Dim MODULO1 As String
        Dim MODULO2 As String
        Dim Start As Short
        Dim Riga As Integer
        Start = 0
        MODULO1 = ""
        MODULO2 = ""
        Riga = 0
        Documento.SetLicenseData("YOUR_LICENSE_NAME", "YOUR_LICENSE_KEY")
        ' Every coordinate that follows is tied to the layout of this template page, since the
        ' text is drawn onto the page opened here.
        Documento.Open(PathModelli & "\10.pdf", "")
        Font = Documento.AddFont("Lucida Console", 0, 0, 0, 0, 1)
        ' The font must be selected before the first ShowTextAt, so that every value in this
        ' method is drawn in the same 8-point face.
        Documento.UseFont(Font, 8)
        ' CF goes at x 128 on header row y 27, the same spot in all three methods.
        Documento.ShowTextAt(128, 27, CF)
        ' The two module boxes are filled from the right: "12" puts "1" at x 544 and "2" at x 560,
        ' while "7" puts only "7" at x 560. An empty MODULO, or one longer than two characters,
        ' prints nothing here.
        If Len(MODULO) = 2 Then
            MODULO1 = Mid(MODULO, 1, 1)
            MODULO2 = Mid(MODULO, 2, 1)
            Documento.ShowTextAt(544, 27, MODULO1)
            Documento.ShowTextAt(560, 27, MODULO2)
        ElseIf Len(MODULO) = 1 Then
            MODULO1 = Mid(MODULO, 1, 1)
            Documento.ShowTextAt(560, 27, MODULO1)
        End If
        ' Riga is the vertical coordinate shared by every field on one printed row, and it is
        ' reassigned before each new row.
        Riga = 87
        ' The second argument of FormattaADestra changes per column (23, 20, 11 or 13 in this
        ' method), while the third is 2 in every call here.
        Documento.ShowTextAt(137, Riga, FormattaADestra(Dato(894), 23, 2))
        If Prova Then Dato(895) = "1"
        ' Len of Nothing is also 0, so a missing entry becomes "0" as well and CBool reads it as
        ' False.
        If Len(Dato(895)) = 0 Then Dato(895) = "0"
        Documento.ShowTextAt(275, Riga, DaBooleanAX(CBool(Dato(895))))
        If Prova Then Dato(896) = "XX-XX"
        ' The value is split at its first dash. For "AB-CD", Start is 3, so "AB" is drawn at x 311
        ' and "CD" at x 333. A value that is exactly "-" draws nothing.
        If Dato(896) <> "-" Then
            Start = InStr(1, Dato(896), "-")
            If Start > 0 Then
                Documento.ShowTextAt(311, Riga, Mid(Dato(896), 1, Start - 1))
            End If
            ' With no dash, Start is 0: the first part is skipped and the whole trimmed value goes
            ' to x 333. For "AB-", Start equals the length, so only "AB" is drawn.
            If Start < Len(Dato(896)) Then
                Documento.ShowTextAt(333, Riga, Trim(Mid(Dato(896), Start + 1, 255)))
            End If
        End If
        ' Same split as the previous range, for the second pair of boxes at x 372 and 399.
        If Prova Then Dato(897) = "XX-XX"
        If Dato(897) <> "-" Then
            Start = InStr(1, Dato(897), "-")
            If Start > 0 Then
                Documento.ShowTextAt(372, Riga, Mid(Dato(897), 1, Start - 1))
            End If
            If Start < Len(Dato(897)) Then
                Documento.ShowTextAt(399, Riga, Trim(Mid(Dato(897), Start + 1, 255)))
            End If
        End If
        Documento.ShowTextAt(445, Riga, FormattaADestra(Dato(898), 20, 2))
        ' Rows 125 and 161 share one layout of five amounts at x 137, 223, 312, 397 and 482, with
        ' second argument 11.
        Riga = 125
        Documento.ShowTextAt(137, Riga, FormattaADestra(Dato(899), 11, 2))
        Documento.ShowTextAt(223, Riga, FormattaADestra(Dato(900), 11, 2))
        Documento.ShowTextAt(312, Riga, FormattaADestra(Dato(901), 11, 2))
        Documento.ShowTextAt(397, Riga, FormattaADestra(Dato(902), 11, 2))
        Documento.ShowTextAt(482, Riga, FormattaADestra(Dato(903), 11, 2))
        Riga = 161
        Documento.ShowTextAt(137, Riga, FormattaADestra(Dato(904), 11, 2))
        Documento.ShowTextAt(223, Riga, FormattaADestra(Dato(905), 11, 2))
        Documento.ShowTextAt(312, Riga, FormattaADestra(Dato(906), 11, 2))
        Documento.ShowTextAt(397, Riga, FormattaADestra(Dato(907), 11, 2))
        Documento.ShowTextAt(482, Riga, FormattaADestra(Dato(908), 11, 2))
        Riga = 196
        Documento.ShowTextAt(137, Riga, FormattaADestra(Dato(909), 11, 2))
        Documento.ShowTextAt(230, Riga, FormattaADestra(Dato(910), 11, 2))
        Documento.ShowTextAt(338, Riga, FormattaADestra(Dato(911), 11, 2))
        Riga = 243
        Documento.ShowTextAt(137, Riga, FormattaADestra(Dato(914), 20, 2))
        Documento.ShowTextAt(312, Riga, FormattaADestra(Dato(915), 20, 2))
        Documento.ShowTextAt(475, Riga, FormattaADestra(Dato(916), 13, 2))
        ' Drawing ends here, and only text placed before this call is passed to SalvaFile.
        SalvaFile(Documento)
    End Sub

    ''' <summary>
    ''' Prints Dato(1) through Dato(43) as given, one value per box, so Dato needs at least 44
    ''' elements. The first row starts at x 154, while the next rows start at 130, which gives 19,
    ''' 20 and 4 boxes.
    ''' </summary>
    Public Sub CreaFoglio11(ByVal Dato() As String, ByVal PROGRESSIVO As String, ByVal MODULO As String, ByVal CF As String)
        Dim Documento As New PDFDocument4
        Dim Font As Integer
        Dim MODULO1 As String
        Dim MODULO2 As String
        Dim Start As Short
        Dim Riga As Integer
        Start = 0
        MODULO1 = ""
        MODULO2 = ""
        Riga = 0
        Documento.SetLicenseData("YOUR_LICENSE_NAME", "YOUR_LICENSE_KEY")
        Documento.Open(PathModelli & "\11.pdf", "")
        Font = Documento.AddFont("Lucida Console", 0, 0, 0, 0, 1)
        Documento.UseFont(Font, 8)
        Documento.ShowTextAt(128, 27, CF)
        If Len(MODULO) = 2 Then
            MODULO1 = Mid(MODULO, 1, 1)
            MODULO2 = Mid(MODULO, 2, 1)
            Documento.ShowTextAt(544, 27, MODULO1)
            Documento.ShowTextAt(560, 27, MODULO2)
        ElseIf Len(MODULO) = 1 Then
            MODULO1 = Mid(MODULO, 1, 1)
            Documento.ShowTextAt(560, 27, MODULO1)
        End If
        ' From x 154 onward, box positions are the same in rows 64 and 88, stepping about 20 to 24
        ' points, so a column shift has to be made in both rows.
        Riga = 64
        Documento.ShowTextAt(154, Riga, Dato(1))
        Documento.ShowTextAt(176, Riga, Dato(2))
        Documento.ShowTextAt(199, Riga, Dato(3))
        Documento.ShowTextAt(221, Riga, Dato(4))
        Documento.ShowTextAt(243, Riga, Dato(5))
        Documento.ShowTextAt(263, Riga, Dato(6))
        Documento.ShowTextAt(285, Riga, Dato(7))
        Documento.ShowTextAt(307, Riga, Dato(8))
        Documento.ShowTextAt(327, Riga, Dato(9))
        Documento.ShowTextAt(349, Riga, Dato(10))
        Documento.ShowTextAt(373, Riga, Dato(11))
        Documento.ShowTextAt(394, Riga, Dato(12))
        Documento.ShowTextAt(415, Riga, Dato(13))
        Documento.ShowTextAt(438, Riga, Dato(14))
        Documento.ShowTextAt(458, Riga, Dato(15))
        Documento.ShowTextAt(481, Riga, Dato(16))
        Documento.ShowTextAt(501, Riga, Dato(17))
        Documento.ShowTextAt(523, Riga, Dato(18))
        Documento.ShowTextAt(544, Riga, Dato(19))
        Riga = 88
        Documento.ShowTextAt(130, Riga, Dato(20))
        Documento.ShowTextAt(154, Riga, Dato(21))
        Documento.ShowTextAt(176, Riga, Dato(22))
        Documento.ShowTextAt(199, Riga, Dato(23))
        Documento.ShowTextAt(221, Riga, Dato(24))
        Documento.ShowTextAt(243, Riga, Dato(25))
        Documento.ShowTextAt(263, Riga, Dato(26))
        Documento.ShowTextAt(285, Riga, Dato(27))
        Documento.ShowTextAt(307, Riga, Dato(28))
        Documento.ShowTextAt(327, Riga, Dato(29))
        Documento.ShowTextAt(349, Riga, Dato(30))
        Documento.ShowTextAt(373, Riga, Dato(31))
        Documento.ShowTextAt(394, Riga, Dato(32))
        Documento.ShowTextAt(415, Riga, Dato(33))
        Documento.ShowTextAt(438, Riga, Dato(34))
        Documento.ShowTextAt(458, Riga, Dato(35))
        Documento.ShowTextAt(481, Riga, Dato(36))
        Documento.ShowTextAt(501, Riga, Dato(37))
        Documento.ShowTextAt(523, Riga, Dato(38))
        Documento.ShowTextAt(544, Riga, Dato(39))
        Riga = 109
        Documento.ShowTextAt(130, Riga, Dato(40))
        Documento.ShowTextAt(154, Riga, Dato(41))
        Documento.ShowTextAt(176, Riga, Dato(42))
        Documento.ShowTextAt(199, Riga, Dato(43))
        SalvaFile(Documento)
    End Sub

    ''' <summary>
    ''' Reads scattered indexes of Dato up to 138, so the array needs at least 139 elements. The
    ''' ranges 22 to 28, 40, 43 to 51, 63 to 70, 74 to 100 and 109 to 130 are not printed here.
    ''' </summary>
    Public Sub CreaFoglio12(ByVal Dato() As String, ByVal PROGRESSIVO As String, ByVal MODULO As String, ByVal CF As String)
        Dim Documento As New PDFDocument4
        Dim Font As Integer
        Dim MODULO1 As String
        Dim MODULO2 As String
        Dim Start As Short
        Dim Riga As Integer
        Start = 0
        MODULO1 = ""
        MODULO2 = ""
        Riga = 0
        Documento.SetLicenseData("YOUR_LICENSE_NAME", "YOUR_LICENSE_KEY")
        Documento.Open(PathModelli & "\12.pdf", "")
        Font = Documento.AddFont("Lucida Console", 0, 0, 0, 0, 1)
        Documento.UseFont(Font, 8)
        Documento.ShowTextAt(128, 27, CF)
        If Len(MODULO) = 2 Then
            MODULO1 = Mid(MODULO, 1, 1)
            MODULO2 = Mid(MODULO, 2, 1)
            Documento.ShowTextAt(544, 27, MODULO1)
            Documento.ShowTextAt(560, 27, MODULO2)
        ElseIf Len(MODULO) = 1 Then
            MODULO1 = Mid(MODULO, 1, 1)
            Documento.ShowTextAt(560, 27, MODULO1)
        End If
        Riga = 111
        Documento.ShowTextAt(131, Riga, Dato(1))
        Riga = 146
        Documento.ShowTextAt(168, Riga, Dato(2))
        ' As with the flag on page 10, an empty flag here is replaced with "0". CBool otherwise
        ' needs "1", "0", a number, or "True"/"False" in Dato(3), 36, 104 and 108.
        If Prova Then Dato(3) = "1"
        If Len(Dato(3)) = 0 Then Dato(3) = "0"
        Documento.ShowTextAt(225, Riga, DaBooleanAX(CBool(Dato(3))))
        ' Most amounts on this page use second argument 18 and sit in the columns at x 168, 312
        ' and 466.
        Documento.ShowTextAt(312, Riga, FormattaADestra(Dato(4), 18, 2))
        Documento.ShowTextAt(466, Riga, FormattaADestra(Dato(5), 18, 2))
        Riga = 183
        Documento.ShowTextAt(131, Riga, Dato(6))
        Documento.ShowTextAt(168, Riga, FormattaADestra(Dato(7), 18, 2))
        Documento.ShowTextAt(312, Riga, FormattaADestra(Dato(8), 18, 2))
        Documento.ShowTextAt(466, Riga, FormattaADestra(Dato(9), 18, 2))
        Riga = 219
        Documento.ShowTextAt(168, Riga, FormattaADestra(Dato(10), 18, 2))
        Documento.ShowTextAt(312, Riga, FormattaADestra(Dato(11), 18, 2))
        Documento.ShowTextAt(466, Riga, FormattaADestra(Dato(12), 18, 2))
        Riga = 255
        Documento.ShowTextAt(168, Riga, FormattaADestra(Dato(13), 18, 2))
        Documento.ShowTextAt(312, Riga, FormattaADestra(Dato(14), 18, 2))
        Documento.ShowTextAt(466, Riga, FormattaADestra(Dato(15), 18, 2))
        Riga = 292
        Documento.ShowTextAt(168, Riga, FormattaADestra(Dato(16), 18, 2))
        Documento.ShowTextAt(312, Riga, FormattaADestra(Dato(17), 18, 2))
        Documento.ShowTextAt(466, Riga, FormattaADestra(Dato(18), 18, 2))
        Riga = 327
        Documento.ShowTextAt(168, Riga, FormattaADestra(Dato(19), 18, 2))
        Documento.ShowTextAt(312, Riga, FormattaADestra(Dato(20), 18, 2))
        Documento.ShowTextAt(466, Riga, FormattaADestra(Dato(21), 18, 2))
        Riga = 363
        ' These rows, like Dato(1), Dato(6), Dato(52), Dato(101) and Dato(105), are printed as
        ' given, without FormattaADestra.
        Documento.ShowTextAt(168, Riga, Dato(29))
        Documento.ShowTextAt(312, Riga, Dato(30))
        Riga = 398
        Documento.ShowTextAt(168, Riga, Dato(31))
        Documento.ShowTextAt(312, Riga, Dato(32))
        Documento.ShowTextAt(466, Riga, Dato(33))
        Riga = 435
        Documento.ShowTextAt(168, Riga, FormattaADestra(Dato(34), 18, 2))
        Documento.ShowTextAt(312, Riga, FormattaADestra(Dato(35), 18, 2))
        If Prova Then Dato(36) = "1"
        If Len(Dato(36)) = 0 Then Dato(36) = "0"
        ' In this row the flag box is at x 464, slightly left of the x 466 used for amounts.
        Documento.ShowTextAt(464, Riga, DaBooleanAX(CBool(Dato(36))))
        Riga = 471
        Documento.ShowTextAt(168, Riga, FormattaADestra(Dato(37), 18, 2))
        Documento.ShowTextAt(312, Riga, FormattaADestra(Dato(38), 18, 2))
        Documento.ShowTextAt(466, Riga, FormattaADestra(Dato(39), 18, 2))
        Riga = 508
        Documento.ShowTextAt(168, Riga, FormattaADestra(Dato(41), 18, 2))
        Documento.ShowTextAt(312, Riga, FormattaADestra(Dato(42), 18, 2))
        Riga = 534
        Documento.ShowTextAt(312, Riga, Dato(52))
        Documento.ShowTextAt(466, Riga, FormattaADestra(Dato(53), 18, 2))
        Riga = 557
        Documento.ShowTextAt(168, Riga, FormattaADestra(Dato(54), 18, 2))
        Documento.ShowTextAt(312, Riga, FormattaADestra(Dato(55), 18, 2))
        Documento.ShowTextAt(466, Riga, FormattaADestra(Dato(56), 18, 2))
        Riga = 581
        Documento.ShowTextAt(168, Riga, FormattaADestra(Dato(57), 18, 2))
        Documento.ShowTextAt(312, Riga, FormattaADestra(Dato(58), 18, 2))
        Documento.ShowTextAt(466, Riga, FormattaADestra(Dato(59), 18, 2))
        Riga = 603
        Documento.ShowTextAt(168, Riga, FormattaADestra(Dato(60), 18, 2))
        Documento.ShowTextAt(312, Riga, FormattaADestra(Dato(61), 18, 2))
        Documento.ShowTextAt(466, Riga, FormattaADestra(Dato(62), 18, 2))
        Riga = 637
        Documento.ShowTextAt(140, Riga, Dato(71))
        Documento.ShowTextAt(291, Riga, Dato(72))
        Documento.ShowTextAt(444, Riga, Dato(73))
        ' Rows 685 and 709 share one layout: a plain value at x 140, two amounts with second
        ' argument 13, and a flag at x 550.
        Riga = 685
        Documento.ShowTextAt(140, Riga, Dato(101))
        Documento.ShowTextAt(291, Riga, FormattaADestra(Dato(102), 13, 2))
        Documento.ShowTextAt(444, Riga, FormattaADestra(Dato(103), 13, 2))
        If Prova Then Dato(104) = "1"
        If Len(Dato(104)) = 0 Then Dato(104) = "0"
        Documento.ShowTextAt(550, Riga, DaBooleanAX(CBool(Dato(104))))
        Riga = 709
        Documento.ShowTextAt(140, Riga, Dato(105))
        Documento.ShowTextAt(291, Riga, FormattaADestra(Dato(106), 13, 2))
        Documento.ShowTextAt(444, Riga, FormattaADestra(Dato(107), 13, 2))
        If Prova Then Dato(108) = "1"
        If Len(Dato(108)) = 0 Then Dato(108) = "0"
        Documento.ShowTextAt(550, Riga, DaBooleanAX(CBool(Dato(108))))
        Riga = 760
        ' The last two rows use second argument 11 and their own columns at x 157, 257, 396 and
        ' 490.
        Documento.ShowTextAt(157, Riga, FormattaADestra(Dato(131), 11, 2))
        Documento.ShowTextAt(257, Riga, FormattaADestra(Dato(132), 11, 2))
        Documento.ShowTextAt(396, Riga, FormattaADestra(Dato(133), 11, 2))
        Documento.ShowTextAt(490, Riga, FormattaADestra(Dato(134), 11, 2))
        Riga = 796
        Documento.ShowTextAt(157, Riga, FormattaADestra(Dato(135), 11, 2))
        Documento.ShowTextAt(257, Riga, FormattaADestra(Dato(136), 11, 2))
        Documento.ShowTextAt(396, Riga, FormattaADestra(Dato(137), 11, 2))
        Documento.ShowTextAt(490, Riga, FormattaADestra(Dato(138), 11, 2))
        ' SalvaFile receives the document only after all rows are drawn, so any field added to
        ' this page must come before this call.
        SalvaFile(Documento)
    End Sub

End Class
