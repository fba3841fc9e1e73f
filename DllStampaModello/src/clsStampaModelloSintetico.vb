' Builds one printable PDF out of fixed page templates 1.pdf to 8.pdf, filled from a company's
' database records. IniziaStampa reads the company row, the cover row and every matching row of D,
' together with that row's G1, G2, G3 and H rows. It copies the values into string arrays whose
' slot numbers follow the numeric suffix of the source column, then calls one CreaFoglio method
' per page. Each CreaFoglio method opens its template from PathModelli, writes text at fixed
' coordinates and hands the page to SalvaFile. SalvaFile saves the page in the TEMP folder and
' records its path in FrmL's list. StampaDefinitivamente must run afterwards: it sorts that list,
' joins the files in list order into one PDF and closes the forms. When Prova is True, every field
' is filled with X marks, sample flags and the current date, so the layout can be checked without
' real data.
Imports ADODB
Imports DllStampaModello.basGestioneErrore
Imports PDFCreatorPilotLib
Imports System.IO
Imports System.Windows.Forms

''' <summary>
''' State shared by one print run: the template folder, the company data read once per run, the
''' progress form, the page counter and the list of saved page files. FrmL and frmProg are closed
''' and disposed by StampaDefinitivamente, so each IniziaStampa call is expected to be followed by
''' exactly one StampaDefinitivamente call.
''' </summary>
Public Class clsStampaModelloSintetico

    ''' <summary>
    ''' Merged output document. IniziaStampa sets it to Nothing, and StampaDefinitivamente creates
    ''' it from the first listed page file and appends the rest.
    ''' </summary>
    Dim PDFPrincipale As PDFDocument4 = Nothing
    Dim IDs As String = ""
    ''' <summary>
    ''' Folder where SalvaFile writes every single-page file before the merge, taken from the TEMP
    ''' environment variable when the instance is created.
    ''' </summary>
    Dim StrTmp As String = Environment.GetEnvironmentVariable("TEMP")
    ''' <summary>
    ''' Folder holding the eight templates. It is set from IniziaStampa's Path argument and read by
    ''' every CreaFoglio method as PathModelli &amp; "\n.pdf".
    ''' </summary>
    Dim PathModelli As String = ""
    ''' <summary>
    ''' Its list view lstvLista is the queue of pages to merge: each item's text is the full path of
    ''' a temp file, and its subitem is the zero-padded position at which SalvaFile added it.
    ''' </summary>
    Dim FrmL As New frmLista
    ''' <summary>
    ''' One character of the company's CF per slot, from slot 1 to slot 16; slot 0 is not filled. A
    ''' value longer than 16 characters would index past slot 16, raise an error and end up at
    ''' IniziaStampa's handler.
    ''' </summary>
    Dim CFAZ(16) As String
    ''' <summary>
    ''' Characters of the current D row's CF, one per slot from 1 to 16. The slots are cleared
    ''' before each row, and the array is printed by CreaFoglio8 when that row has no H rows.
    ''' </summary>
    Dim CFSPEZZATO(16) As String
    ''' <summary>
    ''' Whole company CF. It goes into slot 1 of the sheet-1 array and, in test mode, into the
    ''' header of sheets 2 to 6.
    ''' </summary>
    Dim CFAZINTERO As String
    ''' <summary>
    ''' When the company's PERSONA flag is True this holds COGNOME and NOMEAZ holds NOME; otherwise
    ''' it holds RS and NOMEAZ is empty.
    ''' </summary>
    Dim DENOMINAZIONEAZ As String
    Dim NOMEAZ As String
    Dim TELAZ As String
    Dim EMAILAZ As String
    Dim CFINTERMEDIARIO As String
    ''' <summary>
    ''' SQL fragment appended to the D query so that only one PROGRESSIVO is printed. It is empty
    ''' when IniziaStampa receives Progressivo = 0.
    ''' </summary>
    Dim FiltroSingoloprogessivo As String
    ''' <summary>
    ''' Running count shown in the progress caption. SalvaFile adds one per saved page, and
    ''' StampaDefinitivamente resets it to zero before merging and then counts the appended files.
    ''' </summary>
    Dim Pagine As Long
    ''' <summary>
    ''' Progress window whose caption SalvaFile and StampaDefinitivamente update. In normal mode
    ''' IniziaStampa replaces it with a new instance and shows it.
    ''' </summary>
    Dim frmProg As New frmProgresso
    ''' <summary>
    ''' Text read from the cover's FIRMAST column, empty when that column is null. CreaFoglio1
    ''' prints it beside the signature date on every sheet 1.
    ''' </summary>
    Dim FIRMA As String
    Dim FIRMAINT As String


    ''' <summary>
    ''' Returns True only when all eight templates, 1.pdf to 8.pdf, exist in Pathm. It checks them
    ''' in numeric order and stops at the first missing one; for example, with 3.pdf absent it
    ''' returns False without looking at 4.pdf to 8.pdf.
    ''' </summary>
    Private Function ControllaEsistenzaModelli(ByVal Pathm As String) As Boolean

        ControllaEsistenzaModelli = File.Exists(Pathm & "\1.pdf")
        If ControllaEsistenzaModelli = False Then Exit Function
        ControllaEsistenzaModelli = File.Exists(Pathm & "\2.pdf")
        If ControllaEsistenzaModelli = False Then Exit Function
        ControllaEsistenzaModelli = File.Exists(Pathm & "\3.pdf")
        If ControllaEsistenzaModelli = False Then Exit Function
        ControllaEsistenzaModelli = File.Exists(Pathm & "\4.pdf")
        If ControllaEsistenzaModelli = False Then Exit Function
        ControllaEsistenzaModelli = File.Exists(Pathm & "\5.pdf")
        If ControllaEsistenzaModelli = False Then Exit Function
        ControllaEsistenzaModelli = File.Exists(Pathm & "\6.pdf")
        If ControllaEsistenzaModelli = False Then Exit Function
        ControllaEsistenzaModelli = File.Exists(Pathm & "\7.pdf")
        If ControllaEsistenzaModelli = False Then Exit Function
        ControllaEsistenzaModelli = File.Exists(Pathm & "\8.pdf")
        If ControllaEsistenzaModelli = False Then Exit Function

    End Function

    ''' <summary>
    ''' Produces every page file for one declaration and queues it, without merging. Idc is read
    ''' with Val, ConnnessioneVista opens the database, and CodiceAzienda selects the company.
    ''' Progressivo = 0 prints all subjects, while any other value prints only that one.
    ''' CampoDOrdinamento is the column used to order the subjects; it is also used to filter them
    ''' when CampoOrdinamentoDaStampare is not empty. Call StampaDefinitivamente afterwards to build
    ''' the final PDF.
    ''' </summary>
    Public Function IniziaStampa(ByVal Path As String, _
                                 ByVal Idc As String, _
                                 ByVal ConnnessioneVista As String, _
                                 ByVal CodiceAzienda As String, _
                                 ByVal Progressivo As Long, _
                                 ByVal CampoDOrdinamento As String, _
                                 ByVal CampoOrdinamentoDaStampare As String) As Boolean

        ' Stays True unless the template check sets it False, or an error answered "N" at L1
        ' sets it False.
        IniziaStampa = True

        ' Any runtime error here jumps to L1. So does an error inside a called CreaFoglio method
        ' that has no handler of its own. Resume Next there continues after the failing statement
        ' of this method, so a failing CreaFoglio call loses the rest of that page, including its
        ' save.
        On Error GoTo L1

        ' Array sizes match the highest slot used. Slot numbers come from the source columns'
        ' three-digit suffixes, so many slots in F2, F3, F4 and F7 are never filled and stay
        ' cleared. F6 holds the 67 check-box and value slots of sheet 3, and each CF_B array holds
        ' 12 single-character boxes for sheet 4.
        Dim F1(38) As String
        Dim F2(444) As String
        Dim F3(813) As String
        Dim F4(76) As String
        Dim F5(1) As String
        Dim F6(67) As String
        Dim CF_B_1ab(12) As String
        Dim CF_B_1c1(12) As String
        Dim CF_B_1c2(12) As String
        Dim F7(138) As String
        Dim CFAZ_B(16) As String
        Dim CFAZ_A(16) As String
        Dim ID As Integer
        Dim DatoAnnotazioni As Object
        Dim RCF As String = ""
        Dim RCODICECARICA As String = ""
        Dim RCOGNOME As String = ""
        Dim RNOME As String = ""
        Dim COMUNE As String = ""
        Dim PR As String = ""
        Dim CAP As String = ""
        Dim INDIRIZZO As String = ""
        Dim CodiceAttività As String = ""
        Dim CodoiceSede As String = ""
        Dim IndicaFirmaIntermediario As String = ""
        Dim Records_Aziende As New ADODB.Recordset
        Dim Records_Giri As New ADODB.Recordset
        Dim Records_Giri2 As New ADODB.Recordset
        Dim NESSUNRECORD As Boolean = False

        ' Empties the page queue so the later merge sees only the pages made by this call.
        FrmL.lstvLista.Items.Clear()
        PDFPrincipale = Nothing

        PathModelli = Path
        IDs = Idc

        ' Opens Base, which every query below uses; Base is closed on each exit path, including
        ' the error path.
        ApriDataBase(ConnnessioneVista)

        ' In test mode this result does not stop the run. In normal mode a False here skips all
        ' queries through the jump to L0.
        IniziaStampa = ControllaEsistenzaModelli(Path)
        ' A CU2016.sln file in the application folder switches to test mode. Prova becomes True,
        ' all company fields become X strings, and one page of each sheet from 1 to 8 is made with
        ' placeholder data. Company, cover and subject rows are not read.
        If File.Exists(Application.StartupPath & "\CU2016.sln") Then
            Prova = True
            CFAZINTERO = "XXXXXXXXXXXXXXXX"
            For ID = 1 To 16
                CFAZ(ID) = "X"
            Next
            DENOMINAZIONEAZ = "XXXXXXXXXXXXXXX"
            NOMEAZ = "XXXXXXXXXXXXXXX"
            TELAZ = "XXXXXXXXXXXXXXX"
            EMAILAZ = "XXXXXXXXXXXXXXX"
            For ID = 1 To 16
                CFAZ_B(ID) = "X"
            Next
            RCF = "XXXXXXXXXXXXXXXX"
            RCODICECARICA = "XXXXXX"
            RCOGNOME = "XXXXXXXXXXXXXXX"
            RNOME = "XXXXXXXXXXXXXXX"
            CFINTERMEDIARIO = "XXXXXXXXXXXXXXXX"
            COMUNE = "XXXXXXXXXXXXXXXX"
            PR = "XX"
            CAP = "XXXXX"
            INDIRIZZO = "XXXXXXXXXXXXXXXX"
            CodiceAttività = "XXX"
            CodoiceSede = "XXX"

            ' While Prova is True, SvuotaCampi fills these arrays with "X" instead of emptying
            ' them. The upper bound passed, Length, is one past the last index; the index error
            ' this raises after the last slot is absorbed by SvuotaCampi's Catch.
            SvuotaCampi(F1, 0, F1.Length)
            SvuotaCampi(F2, 0, F2.Length)
            SvuotaCampi(F3, 0, F3.Length)
            SvuotaCampi(F4, 0, F4.Length)
            SvuotaCampi(F5, 0, F5.Length)
            SvuotaCampi(F6, 0, F6.Length)
            SvuotaCampi(F7, 0, F7.Length)

            SvuotaCampi(CF_B_1ab, 0, CF_B_1ab.Length)
            SvuotaCampi(CF_B_1c1, 0, CF_B_1c1.Length)
            SvuotaCampi(CF_B_1c2, 0, CF_B_1c2.Length)

            ' Pages are produced in the order 1, 2, 3, 4, 5, 6, 7, 8. The module "XX" prints as
            ' two characters in the header boxes, and "0" is passed as the progressive.
            CreaFoglio1(F1)
            CreaFoglio2(F2, "0", "XX", CFAZINTERO)
            CreaFoglio3(F3, "0", "XX", CFAZINTERO, F6)
            CreaFoglio4(F4, "0", "XX", CFAZINTERO, CF_B_1ab, CF_B_1c1, CF_B_1c2)
            CreaFoglio5(F5, "0", "XX", CFAZINTERO)
            CreaFoglio6(F7, "0", "XX", CFAZINTERO)
            CreaFoglio7(F1)
            CreaFoglio8(CFAZ)

        Else


            ' With a template missing, no page is made: control goes to L0, Base is closed and the
            ' method returns False.
            If IniziaStampa = False Then GoTo L0

            'Ripulisce Array

            For ID = 0 To 16
                CFAZ_A(ID) = ""
            Next ID

            'Carica i Dati Anagrafici dell'Azienda
            If Progressivo <> 0 Then
                ' For example, Progressivo = 5 gives " AND PROGRESSIVO=5 ", which is appended to
                ' the D query's WHERE clause.
                FiltroSingoloprogessivo = " AND PROGRESSIVO=" & Progressivo & " "
            Else
                FiltroSingoloprogessivo = ""
            End If

            Cursor.Current = Cursors.WaitCursor

            ' A fresh progress form is shown for the page-making phase and stays open until
            ' StampaDefinitivamente closes it.
            frmProg = New frmProgresso
            frmProg.Show()

            Records_Aziende = New ADODB.Recordset()
            ' Single quotes in the company code are doubled so the value stays inside its SQL
            ' literal: AB'C becomes 'AB''C'. If no row matches, the company fields keep whatever
            ' values they already held.
            Records_Aziende.Open("SELECT * FROM AB_AZIENDE WHERE CodiceAz='" & Replace(CodiceAzienda, "'", "''") & "'", Base, 1, 1)
            If Not Records_Aziende.EOF Then

                CFAZINTERO = Records_Aziende.Fields("CF").Value


                If Len(Records_Aziende.Fields("CF").Value) > 0 Then
                    ' Splits the CF into one character per slot; a CF of 16 characters fills
                    ' CFAZ(1) through CFAZ(16).
                    For ID = 1 To Len(Records_Aziende.Fields("CF").Value)
                        CFAZ(ID) = Mid(Records_Aziende.Fields("CF").Value, ID, 1)
                    Next ID
                End If
                ' PERSONA decides which name columns are used: surname plus name for True, the
                ' single RS column with an empty name otherwise.
                If Records_Aziende.Fields("PERSONA").Value = True Then
                    DENOMINAZIONEAZ = Records_Aziende.Fields("COGNOME").Value
                    NOMEAZ = Records_Aziende.Fields("NOME").Value
                Else
                    DENOMINAZIONEAZ = Records_Aziende.Fields("RS").Value
                    NOMEAZ = ""
                End If

                TELAZ = Records_Aziende.Fields("TEL_FAX").Value
                EMAILAZ = Records_Aziende.Fields("EMAIL").Value

                If Len(Records_Aziende.Fields("RCFRS").Value) > 0 Then
                    For ID = 1 To Len(Records_Aziende.Fields("RCFRS").Value)
                        CFAZ_B(ID) = Mid(Records_Aziende.Fields("RCFRS").Value, ID, 1)
                    Next ID
                End If

                RCF = Records_Aziende.Fields("RCF").Value
                RCODICECARICA = Records_Aziende.Fields("RCODICECARICA").Value
                RCOGNOME = Records_Aziende.Fields("RCOGNOME").Value
                RNOME = Records_Aziende.Fields("RNOME").Value

                CFINTERMEDIARIO = Records_Aziende.Fields("INTCF").Value
                COMUNE = Records_Aziende.Fields("COMUNE").Value
                PR = Records_Aziende.Fields("PR").Value
                CAP = Records_Aziende.Fields("CAP").Value
                INDIRIZZO = Records_Aziende.Fields("INDIRIZZO").Value
                CodiceAttività = Records_Aziende.Fields("CODICEATTIVITA").Value
                CodoiceSede = Records_Aziende.Fields("CODICESEDE").Value


            End If

            Records_Aziende.Close()
            Records_Aziende = Nothing

            'carica i dati del frontespizio
            Records_Aziende = New ADODB.Recordset()
            ' Reads the cover row for this declaration ID and company. DATAFIRMA becomes the
            ' signature date on sheet 1, and FIRMAST becomes FIRMA.
            Records_Aziende.Open("SELECT * FROM AB_FRONTESPIZIO WHERE ID=" & Val(Idc) & "  AND CodiceAz='" & Replace(CodiceAzienda, "'", "''") & "'", Base, 1, 1)
            If Not Records_Aziende.EOF Then
                IndicaFirmaIntermediario = Records_Aziende.Fields("DATAFIRMA").Value

                If Not IsDBNull(Records_Aziende.Fields("FIRMAST").Value) Then
                    FIRMA = Records_Aziende.Fields("FIRMAST").Value
                Else
                    FIRMA = ""
                End If
            End If

            Records_Aziende.Close()
            Records_Aziende = Nothing


            ' Clears the per-subject CF boxes before the first subject is read.
            For ID = 1 To 16
                CFSPEZZATO(ID) = ""
            Next ID

            Cursor.Current = Cursors.WaitCursor

            Records_Aziende = New ADODB.Recordset()

            Dim CampoOrdinamento As String
            CampoOrdinamento = ""

            ' Optional extra filter on the ordering column. With CampoDOrdinamento = COGNOME and a
            ' value of AB'C, the fragment is " AND COGNOME='AB''C'".
            If CampoOrdinamentoDaStampare <> "" Then
                CampoOrdinamento = " AND " & CampoDOrdinamento & "='" & Replace(CampoOrdinamentoDaStampare, "'", "''") & "'"
            End If

            ' One row per subject. CampoDOrdinamento is inserted unquoted both in the filter and
            ' in ORDER BY, so it must be a valid column name of D; an empty value leaves ORDER BY
            ' with nothing after it. For each row, the loop makes sheet 1, then the module pages,
            ' then either the H pages or sheets 7 and 8.
            Records_Aziende.Open("SELECT * FROM D WHERE ID=" & Val(Idc) & "  AND CodiceAz='" & Replace(CodiceAzienda, "'", "''") & "'" & FiltroSingoloprogessivo & CampoOrdinamento & " ORDER BY " & CampoDOrdinamento & "", Base, 1, 1)
            Do While Not Records_Aziende.EOF
                ' Clears slots 0 to 37 for this subject. Slot 38 is not cleared here but is
                ' assigned below.
                SvuotaCampi(F1, 0, 37)

                ' Fixed year text printed at the top of every sheet 1.
                F1(0) = "2015"
                F1(1) = CFAZINTERO 'Codice fiscale Dichiarante
                F1(2) = DENOMINAZIONEAZ 'COGNOME
                F1(3) = NOMEAZ 'Nome
                F1(4) = COMUNE 'Nel caso di azienda intestata ad azienda Comune Azienda
                F1(5) = PR 'Provincia
                F1(6) = CAP 'CAP NUMERICO
                F1(7) = INDIRIZZO 'Indirizzo Comune Azienda
                F1(8) = TELAZ 'Dichiarante
                F1(9) = EMAILAZ 'MAIL
                '2000
                F1(10) = CodiceAttività 'Codice Attività
                F1(11) = CodoiceSede 'Codice Sede

                '2012

                F1(12) = Records_Aziende.Fields("CF").Value

                ' Reset before each split so that a shorter CF does not keep characters from the
                ' previous subject. An 11-character CF, for example, leaves slots 12 to 16 empty.
                For ID = 1 To 16
                    CFSPEZZATO(ID) = ""
                Next ID
                If Len(Records_Aziende.Fields("CF").Value) > 0 Then
                    For ID = 1 To Len(Records_Aziende.Fields("CF").Value)
                        CFSPEZZATO(ID) = Mid(Records_Aziende.Fields("CF").Value, ID, 1)
                    Next ID
                End If


                F1(13) = Records_Aziende.Fields("COGNOME").Value
                F1(14) = Records_Aziende.Fields("NOME").Value
                F1(15) = Records_Aziende.Fields("SESSO").Value
                F1(16) = ""
                F1(17) = ""
                F1(18) = ""

                ' A birth date is split only when it parses as a date. Day 7 and month 3 become
                ' "07" and "03", and the year keeps four digits; otherwise the three slots stay
                ' empty.
                If Len(Records_Aziende.Fields("DATANASCITA").Value) > 0 Then
                    If IsDate(Records_Aziende.Fields("DATANASCITA").Value) Then
                        F1(16) = Format(DateAndTime.Day(Records_Aziende.Fields("DATANASCITA").Value), "00")
                        F1(17) = Format(Month(Records_Aziende.Fields("DATANASCITA").Value), "00")
                        F1(18) = Year(Records_Aziende.Fields("DATANASCITA").Value)
                    End If
                End If

                F1(19) = Records_Aziende.Fields("COMUNENASCITA").Value
                F1(20) = Records_Aziende.Fields("PRNASCITA").Value
                '2013
                F1(21) = Records_Aziende.Fields("CATECORIEPARTICOLARI").Value
                F1(22) = Records_Aziende.Fields("EVENTIECCEZ").Value
                F1(23) = Records_Aziende.Fields("CASIDIESCLUSIONE").Value
                '2014

                F1(24) = Records_Aziende.Fields("COMUNE2015").Value
                F1(25) = Records_Aziende.Fields("PR2015").Value
                F1(26) = Records_Aziende.Fields("CODICECOMUNE2015").Value
                F1(27) = Records_Aziende.Fields("COMUNE2016").Value
                F1(28) = Records_Aziende.Fields("PR2016").Value
                F1(29) = Records_Aziende.Fields("CODICECOMUNE2016").Value

                '2015
                F1(30) = Records_Aziende.Fields("RCF").Value

                F1(31) = Records_Aziende.Fields("ECF").Value
                F1(32) = Records_Aziende.Fields("ELOCALITA").Value
                F1(33) = Records_Aziende.Fields("EINDIRIZZO").Value
                F1(34) = Records_Aziende.Fields("ENORESSHUMAKER").Value
                F1(35) = Records_Aziende.Fields("ECODICESTATO").Value

                '2016
                F1(36) = ""
                F1(37) = ""
                F1(38) = ""

                '****TEST***
                If Prova = True Then
                    ' In test mode, the current moment replaces the cover's signature date so the
                    ' date boxes always print.
                    IndicaFirmaIntermediario = Now
                End If
                '***************

                If Len(IndicaFirmaIntermediario) > 0 Then
                    ' A signature date that does not parse as a date leaves slots 36 to 38 empty,
                    ' and sheet 1 prints no signature date.
                    If IsDate(IndicaFirmaIntermediario) Then
                        F1(36) = Format(DateAndTime.Day(IndicaFirmaIntermediario), "00")
                        F1(37) = Format(Month(IndicaFirmaIntermediario), "00")
                        F1(38) = Year(IndicaFirmaIntermediario)
                    End If
                End If


                ' Sheet 1 is saved and queued before any module page, so each subject's pages
                ' start with it.
                CreaFoglio1(F1)

                Records_Giri = New ADODB.Recordset()
                ' Module rows for this subject, ordered by MODULO. Each row yields sheet 2, then
                ' sheets 3 and 4 when G2 has the same module, then sheet 5.
                Records_Giri.Open("SELECT * FROM G1 WHERE ID=" & Val(Idc) & " AND CodiceAz='" & Replace(CodiceAzienda, "'", "''") & "' AND PROGRESSIVO=" & Records_Aziende.Fields("PROGRESSIVO").Value & " ORDER BY MODULO", Base, 1, 1)

                Do While Not Records_Giri.EOF
                    ' These arrays are cleared for each module so values from the previous module
                    ' cannot appear. F3 is cleared separately, in slots 451 to 813 only. F6's
                    ' upper bound passes its last index; SvuotaCampi still clears every existing
                    ' slot.
                    SvuotaCampi(F2, 0, 444)
                    SvuotaCampi(F6, 0, 77)
                    SvuotaCampi(F4, 0, 76)
                    SvuotaCampi(CF_B_1ab, 0, 12)
                    SvuotaCampi(CF_B_1c1, 0, 12)
                    SvuotaCampi(CF_B_1c2, 0, 12)
                    SvuotaCampi(F5, 0, 1)

                    For ID = 1 To 11
                        ' The column name is built from the slot number, so the slot equals the
                        ' column's three-digit suffix: ID 7 reads DB001007 into F2(7). Slots that
                        ' no loop or line covers stay empty.
                        F2(ID) = Records_Giri.Fields("DB001" & Format(ID, "000").ToString).Value

                    Next

                    For ID = 21 To 31
                        F2(ID) = Records_Giri.Fields("DB001" & Format(ID, "000").ToString).Value

                    Next

                    F2(33) = Records_Giri.Fields("DB001033").Value
                    F2(34) = Records_Giri.Fields("DB001034").Value

                    F2(64) = Records_Giri.Fields("DB001064").Value
                    F2(74) = Records_Giri.Fields("DB001074").Value
                    F2(84) = Records_Giri.Fields("DB001084").Value
                    F2(94) = Records_Giri.Fields("DB001094").Value
                    F2(121) = Records_Giri.Fields("DB001121").Value
                    F2(122) = Records_Giri.Fields("DB001122").Value

                    F2(124) = Records_Giri.Fields("DB001124").Value
                    F2(126) = Records_Giri.Fields("DB001126").Value
                    F2(127) = Records_Giri.Fields("DB001127").Value
                    F2(131) = Records_Giri.Fields("DB001131").Value
                    F2(132) = Records_Giri.Fields("DB001132").Value
                    F2(133) = Records_Giri.Fields("DB001133").Value
                    F2(264) = Records_Giri.Fields("DB001264").Value
                    F2(274) = Records_Giri.Fields("DB001274").Value
                    F2(284) = Records_Giri.Fields("DB001284").Value
                    F2(294) = Records_Giri.Fields("DB001294").Value
                    F2(321) = Records_Giri.Fields("DB001321").Value
                    F2(322) = Records_Giri.Fields("DB001322").Value
                    F2(324) = Records_Giri.Fields("DB001324").Value
                    F2(326) = Records_Giri.Fields("DB001326").Value
                    F2(327) = Records_Giri.Fields("DB001327").Value
                    F2(331) = Records_Giri.Fields("DB001331").Value
                    F2(332) = Records_Giri.Fields("DB001332").Value
                    F2(333) = Records_Giri.Fields("DB001333").Value
                    For ID = 341 To 352
                        F2(ID) = Records_Giri.Fields("DB001" & Format(ID, "000").ToString).Value

                    Next

                    For ID = 361 To 378
                        F2(ID) = Records_Giri.Fields("DB001" & Format(ID, "000").ToString).Value

                    Next

                    For ID = 391 To 393
                        F2(ID) = Records_Giri.Fields("DB001" & Format(ID, "000").ToString).Value

                    Next

                    For ID = 411 To 423
                        F2(ID) = Records_Giri.Fields("DB001" & Format(ID, "000").ToString).Value

                    Next

                    For ID = 431 To 437
                        F2(ID) = Records_Giri.Fields("DB001" & Format(ID, "000").ToString).Value

                    Next

                    F2(440) = Records_Giri.Fields("DB001440").Value
                    F2(441) = Records_Giri.Fields("DB001441").Value
                    F2(442) = Records_Giri.Fields("DB001442").Value
                    F2(444) = Records_Giri.Fields("DB001444").Value

                    ' Sheet 2 for this module. The header shows the subject's CF and the module
                    ' number taken from the G1 row.
                    CreaFoglio2(F2, Records_Giri.Fields("PROGRESSIVO").Value, Records_Giri.Fields("MODULO").Value, Records_Aziende.Fields("CF").Value)

                    ' Only slots 451 to 813 are ever read by CreaFoglio3, so only that range is
                    ' cleared.
                    SvuotaCampi(F3, 451, 813)

                    For ID = 451 To 459
                        F3(ID) = Records_Giri.Fields("DB001" & Format(ID, "000").ToString).Value


                    Next

                    For ID = 466 To 469

                        F3(ID) = Records_Giri.Fields("DB001" & Format(ID, "000").ToString).Value

                    Next

                    For ID = 472 To 477

                        F3(ID) = Records_Giri.Fields("DB001" & Format(ID, "000").ToString).Value

                    Next

                    For ID = 481 To 483

                        F3(ID) = Records_Giri.Fields("DB001" & Format(ID, "000").ToString).Value

                    Next

                    For ID = 496 To 501

                        F3(ID) = Records_Giri.Fields("DB001" & Format(ID, "000").ToString).Value

                    Next

                    Records_Giri2 = New ADODB.Recordset()
                    ' Second-part row for the same subject and module. When none exists, sheets 3
                    ' and 4 are not made for this module, but sheet 5 still is.
                    Records_Giri2.Open("SELECT * FROM G2 WHERE ID=" & Val(Idc) & " AND CodiceAz='" & Replace(CodiceAzienda, "'", "''") & "' AND PROGRESSIVO=" & Records_Aziende.Fields("PROGRESSIVO").Value & " AND MODULO=" & Records_Giri.Fields("MODULO").Value & "", Base, 1, 1)

                    If Not Records_Giri2.EOF Then

                        For ID = 511 To 514

                            F3(ID) = Records_Giri2.Fields("DB001" & Format(ID, "000").ToString).Value

                        Next

                        For ID = 531 To 536

                            F3(ID) = Records_Giri2.Fields("DB001" & Format(ID, "000").ToString).Value

                        Next

                        For ID = 538 To 546

                            F3(ID) = Records_Giri2.Fields("DB001" & Format(ID, "000").ToString).Value

                        Next

                        For ID = 561 To 564

                            F3(ID) = Records_Giri2.Fields("DB001" & Format(ID, "000").ToString).Value

                        Next

                        ' A True flag is stored as text, and CreaFoglio3 later turns it into an X.
                        ' False leaves the cleared slot empty.
                        If Records_Giri2.Fields("DB601001").Value = True Then
                            F6(1) = Records_Giri2.Fields("DB601001").Value
                        End If
                        F6(2) = Records_Giri2.Fields("DB601004").Value
                        F6(3) = Records_Giri2.Fields("DB601005").Value

                        ' The letter code selects which box gets an X: "F" selects slot 4 and "D"
                        ' selects slot 5. Any other value leaves both empty.
                        Select Case Records_Giri2.Fields("DB602001").Value
                            Case "F"
                                F6(4) = "X"
                            Case "D"
                                F6(5) = "X"
                        End Select


                        F6(6) = Records_Giri2.Fields("DB602004").Value
                        F6(7) = Records_Giri2.Fields("DB602005").Value
                        F6(8) = Records_Giri2.Fields("DB602006").Value
                        ' Prefers the text in B07. When that is empty, A07 is used only if it is
                        ' numeric and above zero: "0" leaves slot 9 empty, while "12.5" is copied.
                        ' A non-numeric A07 makes CDec raise an error that goes to L1.
                        If Len(Records_Giri2.Fields("DB602B07").Value) > 0 Then
                            F6(9) = Records_Giri2.Fields("DB602B07").Value
                        Else
                            If CDec(Records_Giri2.Fields("DB602A07").Value) > 0 Then F6(9) = Records_Giri2.Fields("DB602A07").Value
                        End If
                        If Records_Giri2.Fields("DB602008").Value = True Then
                            F6(10) = Records_Giri2.Fields("DB602008").Value
                        End If
                        ' Blocks 603 to 609 share one eight-slot layout: three boxes for F, A and
                        ' D, three values, the B07/A07 choice and a flag. Block 603 uses slots 11
                        ' to 18, block 604 uses 19 to 26, and so on up to block 609 in slots 59 to
                        ' 66.
                        Select Case Records_Giri2.Fields("DB603001").Value
                            Case "F"
                                F6(11) = "X"
                            Case "A"
                                F6(12) = "X"
                            Case "D"
                                F6(13) = "X"
                        End Select
                        F6(14) = Records_Giri2.Fields("DB603004").Value
                        F6(15) = Records_Giri2.Fields("DB603005").Value
                        F6(16) = Records_Giri2.Fields("DB603006").Value
                        If Len(Records_Giri2.Fields("DB603B07").Value) > 0 Then
                            F6(17) = Records_Giri2.Fields("DB603B07").Value
                        Else
                            If CDec(Records_Giri2.Fields("DB603A07").Value) > 0 Then F6(17) = Records_Giri2.Fields("DB603A07").Value
                        End If
                        If Records_Giri2.Fields("DB603008").Value = True Then
                            F6(18) = Records_Giri2.Fields("DB603008").Value
                        End If

                        Select Case Records_Giri2.Fields("DB604001").Value
                            Case "F"
                                F6(19) = "X"
                            Case "A"
                                F6(20) = "X"
                            Case "D"
                                F6(21) = "X"
                        End Select

                        F6(22) = Records_Giri2.Fields("DB604004").Value
                        F6(23) = Records_Giri2.Fields("DB604005").Value
                        F6(24) = Records_Giri2.Fields("DB604006").Value
                        If Len(Records_Giri2.Fields("DB604B07").Value) > 0 Then
                            F6(25) = Records_Giri2.Fields("DB604B07").Value
                        Else
                            If CDec(Records_Giri2.Fields("DB604A07").Value) > 0 Then F6(25) = Records_Giri2.Fields("DB604A07").Value
                        End If
                        If Records_Giri2.Fields("DB604008").Value = True Then
                            F6(26) = Records_Giri2.Fields("DB604008").Value
                        End If

                        Select Case Records_Giri2.Fields("DB605001").Value
                            Case "F"
                                F6(27) = "X"
                            Case "A"
                                F6(28) = "X"
                            Case "D"
                                F6(29) = "X"
                        End Select

                        F6(30) = Records_Giri2.Fields("DB605004").Value
                        F6(31) = Records_Giri2.Fields("DB605005").Value
                        F6(32) = Records_Giri2.Fields("DB605006").Value
                        If Len(Records_Giri2.Fields("DB605B07").Value) > 0 Then
                            F6(33) = Records_Giri2.Fields("DB605B07").Value
                        Else
                            If CDec(Records_Giri2.Fields("DB605A07").Value) > 0 Then F6(33) = Records_Giri2.Fields("DB605A07").Value
                        End If
                        If Records_Giri2.Fields("DB605008").Value = True Then
                            F6(34) = Records_Giri2.Fields("DB605008").Value
                        End If

                        'F606
                        Select Case Records_Giri2.Fields("DB606001").Value
                            Case "F"
                                F6(35) = "X"
                            Case "A"
                                F6(36) = "X"
                            Case "D"
                                F6(37) = "X"
                        End Select

                        F6(38) = Records_Giri2.Fields("DB606004").Value
                        F6(39) = Records_Giri2.Fields("DB606005").Value
                        F6(40) = Records_Giri2.Fields("DB606006").Value

                        If Len(Records_Giri2.Fields("DB606B07").Value) > 0 Then
                            F6(41) = Records_Giri2.Fields("DB606B07").Value
                        Else
                            If CDec(Records_Giri2.Fields("DB606A07").Value) > 0 Then F6(41) = Records_Giri2.Fields("DB606A07").Value
                        End If

                        If Records_Giri2.Fields("DB606008").Value = True Then
                            F6(42) = Records_Giri2.Fields("DB606008").Value
                        End If


                        'F607

                        Select Case Records_Giri2.Fields("DB607001").Value
                            Case "F"
                                F6(43) = "X"
                            Case "A"
                                F6(44) = "X"
                            Case "D"
                                F6(45) = "X"
                        End Select

                        F6(46) = Records_Giri2.Fields("DB607004").Value
                        F6(47) = Records_Giri2.Fields("DB607005").Value
                        F6(48) = Records_Giri2.Fields("DB607006").Value

                        If Len(Records_Giri2.Fields("DB607B07").Value) > 0 Then
                            F6(49) = Records_Giri2.Fields("DB607B07").Value
                        Else
                            If CDec(Records_Giri2.Fields("DB607A07").Value) > 0 Then F6(49) = Records_Giri2.Fields("DB607A07").Value
                        End If

                        If Records_Giri2.Fields("DB607008").Value = True Then
                            F6(50) = Records_Giri2.Fields("DB607008").Value
                        End If
                        '*****F608

                        Select Case Records_Giri2.Fields("DB608001").Value
                            Case "F"
                                F6(51) = "X"
                            Case "A"
                                F6(52) = "X"
                            Case "D"
                                F6(53) = "X"
                        End Select

                        F6(54) = Records_Giri2.Fields("DB608004").Value
                        F6(55) = Records_Giri2.Fields("DB608005").Value
                        F6(56) = Records_Giri2.Fields("DB608006").Value

                        If Len(Records_Giri2.Fields("DB608B07").Value) > 0 Then
                            F6(57) = Records_Giri2.Fields("DB608B07").Value
                        Else
                            If CDec(Records_Giri2.Fields("DB608A07").Value) > 0 Then F6(57) = Records_Giri2.Fields("DB608A07").Value
                        End If

                        If Records_Giri2.Fields("DB608008").Value = True Then
                            F6(58) = Records_Giri2.Fields("DB608008").Value
                        End If
                        '****F609

                        Select Case Records_Giri2.Fields("DB609001").Value
                            Case "F"
                                F6(59) = "X"
                            Case "A"
                                F6(60) = "X"
                            Case "D"
                                F6(61) = "X"
                        End Select

                        F6(62) = Records_Giri2.Fields("DB609004").Value
                        F6(63) = Records_Giri2.Fields("DB609005").Value
                        F6(64) = Records_Giri2.Fields("DB609006").Value

                        If Len(Records_Giri2.Fields("DB609B07").Value) > 0 Then
                            F6(65) = Records_Giri2.Fields("DB609B07").Value
                        Else
                            If CDec(Records_Giri2.Fields("DB609A07").Value) > 0 Then F6(65) = Records_Giri2.Fields("DB609A07").Value
                        End If

                        If Records_Giri2.Fields("DB609008").Value = True Then
                            F6(66) = Records_Giri2.Fields("DB609008").Value
                        End If
                        '****F610
                        F6(67) = Records_Giri2.Fields("DB610001").Value

                        ' Slots 801 to 813 come from DF001 columns, again matched by their
                        ' three-digit suffix.
                        For ID = 801 To 813

                            F3(ID) = Records_Giri2.Fields("DF001" & Format(ID, "000").ToString).Value

                        Next


                        ' Sheet 3 receives both the F3 amounts and the F6 box block. CreaFoglio3
                        ' normalises F6's zero and flag slots in place before printing.
                        CreaFoglio3(F3, Records_Giri.Fields("PROGRESSIVO").Value, Records_Giri.Fields("MODULO").Value, Records_Aziende.Fields("CF").Value, F6)


                        For ID = 1 To 18

                            F4(ID) = Records_Giri2.Fields("DC001" & Format(ID, "000").ToString).Value

                        Next

                        ' This slot joins two columns without a separator; "AB" followed by "12"
                        ' gives "AB12".
                        F4(19) = Records_Giri2.Fields("DC001A19").Value & Records_Giri2.Fields("DC001B19").Value

                        For ID = 20 To 34

                            F4(ID) = Records_Giri2.Fields("DC001" & Format(ID, "000").ToString).Value

                        Next


                        For ID = 49 To 59

                            F4(ID) = Records_Giri2.Fields("DC001" & Format(ID, "000").ToString).Value

                        Next

                        For ID = 71 To 76

                            F4(ID) = Records_Giri2.Fields("DC001" & Format(ID, "000").ToString).Value

                        Next

                        ' Cells 8, 14 and 34 each become 12 boxes. A "0" at a position, or a
                        ' position past the end, leaves that box empty and anything else marks it,
                        ' so "010000000001" marks boxes 2 and 12.
                        F4(8) = Trim(F4(8))

                        For ID = 1 To 12
                            CF_B_1ab(ID) = Mid(F4(8), ID, 1)

                            If CF_B_1ab(ID) = "0" OrElse CF_B_1ab(ID) = "" Then
                                CF_B_1ab(ID) = ""
                            Else
                                CF_B_1ab(ID) = "X"
                            End If
                        Next

                        F4(14) = Trim(F4(14))

                        For ID = 1 To 12
                            CF_B_1c1(ID) = Mid(F4(14), ID, 1)

                            If CF_B_1c1(ID) = "0" OrElse CF_B_1c1(ID) = "" Then
                                CF_B_1c1(ID) = ""
                            Else
                                CF_B_1c1(ID) = "X"
                            End If
                        Next

                        F4(34) = Trim(F4(34))

                        For ID = 1 To 12
                            CF_B_1c2(ID) = Mid(F4(34), ID, 1)

                            If CF_B_1c2(ID) = "0" OrElse CF_B_1c2(ID) = "" Then
                                CF_B_1c2(ID) = ""
                            Else
                                CF_B_1c2(ID) = "X"
                            End If
                        Next

                        ' Sheet 4 gets the F4 values plus the three 12-box rows built from slots
                        ' 8, 14 and 34.
                        CreaFoglio4(F4, Records_Giri.Fields("PROGRESSIVO").Value, Records_Giri.Fields("MODULO").Value, Records_Aziende.Fields("CF").Value, CF_B_1ab, CF_B_1c1, CF_B_1c2)
                    End If


                    Records_Giri2.Close()
                    Records_Giri2 = Nothing

                    Records_Giri2 = New ADODB.Recordset()
                    ' Annotation row for this module. A missing row or a null value leaves an
                    ' empty text, and sheet 5 is still made as a blank annotations page.
                    Records_Giri2.Open("SELECT * FROM G3 WHERE ID=" & Val(Idc) & " AND CodiceAz='" & Replace(CodiceAzienda, "'", "''") & "' AND PROGRESSIVO=" & Records_Aziende.Fields("PROGRESSIVO").Value & " AND MODULO=" & Records_Giri.Fields("MODULO").Value & "", Base, 1, 1)
                    DatoAnnotazioni = ""

                    If Not Records_Giri2.EOF Then
                        If Not IsDBNull(Records_Giri2.Fields("ANNOTAZIONI").Value) Then
                            DatoAnnotazioni = Records_Giri2.Fields("ANNOTAZIONI").Value
                        Else
                            DatoAnnotazioni = ""
                        End If
                    End If

                    Records_Giri2.Close()
                    Records_Giri2 = Nothing

                    CreaFoglio5(DatoAnnotazioni, Records_Giri.Fields("PROGRESSIVO").Value, Records_Giri.Fields("MODULO").Value, Records_Aziende.Fields("CF").Value)

                    ' Advancing only after sheets 2 to 5 keeps each module's pages together, in
                    ' MODULO order.
                    Records_Giri.MoveNext()

                Loop

                Records_Giri.Close()
                Records_Giri = Nothing
                ' Despite its name, this flag becomes True as soon as one H row is found. It
                ' decides below whether sheets 7 and 8 are made.
                NESSUNRECORD = False

                Records_Giri = New ADODB.Recordset
                ' H rows for this subject, ordered by MODULO; each one yields sheet 6.
                Records_Giri.Open("SELECT * FROM H WHERE ID=" & Val(Idc) & " AND CodiceAz='" & Replace(CodiceAzienda, "'", "''") & "' AND PROGRESSIVO=" & Records_Aziende.Fields("PROGRESSIVO").Value & " ORDER BY MODULO", Base, 1, 1)

                Do While Not Records_Giri.EOF

                    NESSUNRECORD = True
                    ' Clears slots 1 to 138 before each H row so unread slots print nothing.
                    SvuotaCampi(F7, 1, 138)

                    'QUADRO AU COMPILATO
                    ID = 1
                    ' Each F7 slot equals the AU001 column's suffix, for example AU001029 into
                    ' F7(29). Where a reassignment of ID follows an increment, the increment has
                    ' no effect and only the gap in numbering matters.
                    F7(ID) = Records_Giri.Fields("AU001001").Value
                    ID = ID + 1
                    F7(ID) = Records_Giri.Fields("AU001002").Value
                    ID = ID + 1
                    F7(ID) = Records_Giri.Fields("AU001003").Value
                    ID = ID + 1
                    F7(ID) = Records_Giri.Fields("AU001004").Value
                    ID = ID + 1
                    F7(ID) = Records_Giri.Fields("AU001005").Value
                    ID = ID + 1
                    F7(ID) = Records_Giri.Fields("AU001006").Value
                    ID = ID + 1
                    F7(ID) = Records_Giri.Fields("AU001007").Value
                    ID = ID + 1
                    F7(ID) = Records_Giri.Fields("AU001008").Value
                    ID = ID + 1
                    F7(ID) = Records_Giri.Fields("AU001009").Value
                    ID = ID + 1
                    F7(ID) = Records_Giri.Fields("AU001010").Value
                    ID = ID + 1
                    F7(ID) = Records_Giri.Fields("AU001011").Value
                    ID = ID + 1
                    F7(ID) = Records_Giri.Fields("AU001012").Value
                    ID = ID + 1
                    F7(ID) = Records_Giri.Fields("AU001013").Value
                    ID = ID + 1
                    F7(ID) = Records_Giri.Fields("AU001014").Value
                    ID = ID + 1
                    F7(ID) = Records_Giri.Fields("AU001015").Value
                    ID = ID + 1
                    F7(ID) = Records_Giri.Fields("AU001016").Value
                    ID = ID + 1
                    F7(ID) = Records_Giri.Fields("AU001017").Value
                    ID = ID + 1
                    F7(ID) = Records_Giri.Fields("AU001018").Value
                    ID = ID + 1
                    F7(ID) = Records_Giri.Fields("AU001019").Value
                    ID = ID + 1
                    F7(ID) = Records_Giri.Fields("AU001020").Value
                    ID = ID + 1
                    F7(ID) = Records_Giri.Fields("AU001021").Value


                    ID = ID + 1
                    ID = 29
                    F7(ID) = Records_Giri.Fields("AU001029").Value
                    ID = ID + 1
                    F7(ID) = Records_Giri.Fields("AU001030").Value
                    ID = ID + 1
                    F7(ID) = Records_Giri.Fields("AU001031").Value
                    ID = ID + 1
                    F7(ID) = Records_Giri.Fields("AU001032").Value
                    ID = ID + 1
                    F7(ID) = Records_Giri.Fields("AU001033").Value
                    ID = ID + 1
                    F7(ID) = Records_Giri.Fields("AU001034").Value
                    ID = ID + 1
                    F7(ID) = Records_Giri.Fields("AU001035").Value
                    ID = ID + 1
                    F7(ID) = Records_Giri.Fields("AU001036").Value
                    ID = ID + 1
                    F7(ID) = Records_Giri.Fields("AU001037").Value
                    ID = ID + 1
                    F7(ID) = Records_Giri.Fields("AU001038").Value
                    ID = ID + 1
                    F7(ID) = Records_Giri.Fields("AU001039").Value

                    ID = ID + 1
                    ID = 41
                    F7(ID) = Records_Giri.Fields("AU001041").Value
                    ID = ID + 1
                    F7(ID) = Records_Giri.Fields("AU001042").Value

                    ID = ID + 1
                    ID = 52
                    F7(ID) = Records_Giri.Fields("AU001052").Value
                    ID = ID + 1
                    F7(ID) = Records_Giri.Fields("AU001053").Value
                    ID = ID + 1
                    F7(ID) = Records_Giri.Fields("AU001054").Value
                    ID = ID + 1
                    F7(ID) = Records_Giri.Fields("AU001055").Value
                    ID = ID + 1
                    F7(ID) = Records_Giri.Fields("AU001056").Value
                    ID = ID + 1
                    F7(ID) = Records_Giri.Fields("AU001057").Value
                    ID = ID + 1
                    F7(ID) = Records_Giri.Fields("AU001058").Value
                    ID = ID + 1
                    F7(ID) = Records_Giri.Fields("AU001059").Value
                    ID = ID + 1
                    F7(ID) = Records_Giri.Fields("AU001060").Value
                    ID = ID + 1
                    F7(ID) = Records_Giri.Fields("AU001061").Value
                    ID = ID + 1
                    F7(ID) = Records_Giri.Fields("AU001062").Value

                    ID = ID + 1
                    ID = 71
                    F7(ID) = Records_Giri.Fields("AU001071").Value
                    ID = ID + 1
                    F7(ID) = Records_Giri.Fields("AU001072").Value
                    ID = ID + 1
                    F7(ID) = Records_Giri.Fields("AU001073").Value

                    'QuadroAV
                    ID = ID + 1
                    ID = 101
                    F7(ID) = Records_Giri.Fields("AU001101").Value
                    ID = ID + 1
                    F7(ID) = Records_Giri.Fields("AU001102").Value
                    ID = ID + 1
                    F7(ID) = Records_Giri.Fields("AU001103").Value
                    ID = ID + 1
                    F7(ID) = Records_Giri.Fields("AU001104").Value
                    ID = ID + 1
                    F7(ID) = Records_Giri.Fields("AU001105").Value
                    ID = ID + 1
                    F7(ID) = Records_Giri.Fields("AU001106").Value
                    ID = ID + 1
                    F7(ID) = Records_Giri.Fields("AU001107").Value
                    ID = ID + 1
                    F7(ID) = Records_Giri.Fields("AU001108").Value

                    'QUADRO AW
                    ID = ID + 1
                    ID = 131
                    F7(ID) = Records_Giri.Fields("AU001131").Value
                    ID = ID + 1
                    F7(ID) = Records_Giri.Fields("AU001132").Value
                    ID = ID + 1
                    F7(ID) = Records_Giri.Fields("AU001133").Value
                    ID = ID + 1
                    F7(ID) = Records_Giri.Fields("AU001134").Value
                    ID = ID + 1
                    F7(ID) = Records_Giri.Fields("AU001135").Value
                    ID = ID + 1
                    F7(ID) = Records_Giri.Fields("AU001136").Value
                    ID = ID + 1
                    F7(ID) = Records_Giri.Fields("AU001137").Value
                    ID = ID + 1
                    F7(ID) = Records_Giri.Fields("AU001138").Value
                    ID = ID + 1


                    ' Sheet 6 for this H row, with the subject's CF and the H row's module in the
                    ' header.
                    CreaFoglio6(F7, Records_Giri.Fields("PROGRESSIVO").Value, Records_Giri.Fields("MODULO").Value, Records_Aziende.Fields("CF").Value)

                    Records_Giri.MoveNext()

                Loop

                Records_Giri.Close()
                Records_Giri = Nothing

                ' Sheets 7 and 8 are made only when the subject has no H rows. CreaFoglio7 also
                ' skips its page when F1(1), the company CF, is empty.
                If NESSUNRECORD = False Then
                    CreaFoglio7(F1)
                    CreaFoglio8(CFSPEZZATO)
                End If

                ' Moves to the next subject; its pages follow the current subject's pages in the
                ' queue.
                Records_Aziende.MoveNext()
            Loop
            Records_Aziende.Close()
            Records_Aziende = Nothing

' Target of the missing-template jump, placed so that Base is still closed.
L0:
        End If

        Base.Close()
        Base = Nothing


        Cursor.Current = Cursors.Default
        Exit Function
L1:
        ' Any answer other than "N" from GestioneERRORE resumes at the statement after the failing
        ' one. "N" closes the recordsets and the database, resets the cursor and returns False.
        If GestioneERRORE(Err.Number, Err.Description, "DLLStampaModello - InizioStampa", False) <> "N" Then Resume Next
        ' GoTo -1 clears the active error so that Resume Next can guard the cleanup. Closing a
        ' recordset that was never opened or is Nothing would otherwise raise again inside the
        ' handler.
        On Error GoTo -1
        On Error Resume Next
        IniziaStampa = False
        Records_Giri2.Close()
        Records_Giri.Close()
        Records_Aziende.Close()
        Base.Close()
        Base = Nothing
        Cursor.Current = Cursors.Default
        Exit Function
    End Function

    ''' <summary>
    ''' Merges the queued page files into one PDF. NomeFile is a bare name without ".pdf" and is
    ''' used only together with CartellaDestinazioneSingoliFile; without that folder, the file goes
    ''' to the desktop as Modello_CU_2016.pdf. StampaSingola = True suppresses the final message. It
    ''' must follow IniziaStampa, because it closes and disposes FrmL and frmProg.
    ''' </summary>
    Public Sub StampaDefinitivamente(Optional ByVal NomeFile As String = "", Optional ByVal CartellaDestinazioneSingoliFile As String = "", Optional ByVal StampaSingola As Boolean = False)

        On Error GoTo L0

        Dim I As Integer
        Dim PK As New Process
        Dim AppoN As String
        Dim AppoOR As String
        Dim Appo As String
        Dim DesktopFolder As String = System.Environment.GetFolderPath(Environment.SpecialFolder.DesktopDirectory)
        I = 1
        AppoN = ""

        ' This increment only affects the caption; Pagine is reset to zero before the merge.
        Pagine = Pagine + 1


        frmProg.Text = "Creazione file PDF in corso, attendere  (2/2).... "
        AppoOR = NomeFile

        ' An empty NomeFile, or a name without a folder, gives Desktop\Modello_CU_2016.pdf.
        ' NomeFile "ABC" with folder C:\Out gives C:\Out\ABC.pdf.
        If Len(NomeFile) = 0 Then
            NomeFile = DesktopFolder & "\" & "Modello_CU_2016.pdf"
        Else
            If CartellaDestinazioneSingoliFile = "" Then
                NomeFile = DesktopFolder & "\" & "Modello_CU_2016.pdf"
            Else
                NomeFile = CartellaDestinazioneSingoliFile & "\" & NomeFile & ".pdf"
            End If
        End If

        AppoOR = NomeFile
        ' Finds a free name by adding a counter to the original name. An existing ABC.pdf leads to
        ' "ABC- Copia(1).pdf", then "ABC- Copia(2).pdf", and so on. AppoOR stays the original
        ' path, so the counters never stack.
        Do While File.Exists(NomeFile) = True

            AppoN = System.IO.Path.GetFileName(AppoOR)
            AppoN = Replace(AppoN, ".pdf", "")
            Appo = System.IO.Path.GetDirectoryName(AppoOR) & "\"
            NomeFile = Appo & AppoN & "- Copia(" & I & ").pdf"
            I = I + 1
        Loop

        ' Sorting happens before the empty check. With no pages the method closes the forms and
        ' returns.
        FrmL.OrdinaLista()


        ' This check uses the count after OrdinaLista has run.
        If FrmL.lstvLista.Items.Count = 0 Then
            FrmL.Close()
            FrmL.Dispose()
            frmProg.Close()
            frmProg.Dispose()
            MsgBox("Nessuna stampa creata", vbInformation, "Controllo:")
            Exit Sub
        End If

        Pagine = 0


        PDFPrincipale = New PDFDocument4Class()
        PDFPrincipale.SetLicenseData("YOUR_LICENSE_NAME", "YOUR_LICENSE_KEY")

        ' The first listed file becomes the base document, and every later item is appended in
        ' list order; list order is therefore page order.
        PDFPrincipale.Open(FrmL.lstvLista.Items(0).Text)


        For I = 1 To FrmL.lstvLista.Items.Count - 1
            PDFPrincipale.Append(FrmL.lstvLista.Items(I).Text)
            ' Each append waits one second, so merging 50 pages takes at least 49 seconds. The
            ' caption shows how many files have been appended.
            System.Threading.Thread.Sleep(1000)
            Pagine = Pagine + 1
            frmProg.Text = "Creazione file PDF in corso, attendere (2/2).... " & Pagine.ToString
            frmProg.Refresh()
        Next I

        ' The merged file goes to the name chosen above. The single-page files in TEMP are left
        ' where SalvaFile put them.
        PDFPrincipale.SaveToFile(NomeFile)
        FrmL.Close()
        FrmL.Dispose()
        frmProg.Close()
        frmProg.Dispose()
        If StampaSingola = False Then
            MsgBox("Il file PDF è stato salvato nella cartella " & NomeFile & ".", vbInformation, "Creazione file ultimata")
        End If

        Exit Sub

L0:
        ' Any answer other than "N" resumes after the failing statement, which can continue the
        ' merge with a file missing. "N" only resets the cursor and leaves, without closing the
        ' forms.
        If GestioneERRORE(Err.Number, Err.Description, "DLLStampaModello - StampaDefinitivamente Sintetico", False) <> "N" Then Resume Next
        Cursor.Current = Cursors.Default
        Exit Sub


    End Sub

    ''' <summary>
    ''' Saves one filled page under a name derived from the current time and queues its path in
    ''' FrmL. Every CreaFoglio method ends by calling it, so queue order is creation order.
    ''' </summary>
    Private Sub SalvaFile(ByVal FileP As PDFDocument4)

        Dim AppoNome As String = ""
        Dim Errore As Boolean = False
        Dim LsI As ListViewItem = New ListViewItem
        Dim LsS As ListViewItem.ListViewSubItem = New ListViewItem.ListViewSubItem

        On Error GoTo L0

        ' The file name is the current date and time as text, with every '/', '\', ':', '.' and
        ' space removed, followed by "PDF00.pdf" and placed in StrTmp. Its precision is therefore
        ' one second.
        AppoNome = Now
        AppoNome = Replace(AppoNome, "/", "")
        AppoNome = Replace(AppoNome, "\", "")
        AppoNome = Replace(AppoNome, ":", "")
        AppoNome = Replace(AppoNome, ".", "")
        AppoNome = Replace(AppoNome, ".", "")
        AppoNome = Replace(AppoNome, " ", "")

        AppoNome = Trim(AppoNome) & "PDF00.pdf"
        AppoNome = StrTmp & "\" & AppoNome

        ' An older file with the same name is deleted first, so the save cannot fail because the
        ' file already exists.
        If File.Exists(AppoNome) Then
            Kill(AppoNome)
        End If


        FileP.SaveToFile(AppoNome)

        LsI.Text = AppoNome

        ' The subitem is the queue count before this item is added: the first page gets "000" and
        ' the seventh gets "006". The padding keeps text order equal to numeric order.
        LsS.Text = Format(FrmL.lstvLista.Items.Count, "000")

        LsI.SubItems.Add(LsS)

        FrmL.lstvLista.Items.Add(LsI)

        ' Spins until the saved file is visible on disk, unless an error was handled above. The list
        ' entry is already added, so the merge expects this path to exist.
        Do While File.Exists(AppoNome) = False AndAlso Errore = False
        Loop

        ' Besides pacing the caption, the one-second pause makes the next page's time-based name
        ' differ from this one. Without it, two pages saved in the same second would share a file
        ' and the first would be deleted.
        System.Threading.Thread.Sleep(1000)
        Pagine = Pagine + 1
        frmProg.Text = "Stampa in corso, attendere (1/2).... " & Pagine.ToString
        frmProg.Refresh()

        Exit Sub
L0:
        ' Set before GestioneERRORE so that, if the error is resumed, the wait loop below ends
        ' instead of waiting for a file that was never written.
        Errore = True
        If GestioneERRORE(Err.Number, Err.Description, "DLLStampaModello - SalvaFile Sintetico", False) <> "N" Then Resume Next
        Cursor.Current = Cursors.Default
        Exit Sub

    End Sub

    ''' <summary>
    ''' Sets slots Da to L inclusive to "X" while Prova is True, so test pages show every field;
    ''' otherwise it sets them to "". An index past the array's end raises an exception that the
    ''' Catch swallows, so clearing stops at the last existing slot without any error. Because
    ''' arrays are references, the caller's array is changed even though it is passed ByVal.
    ''' </summary>
    Private Sub SvuotaCampi(ByVal DatoS() As String, ByVal Da As Int16, ByVal L As Int16)
        Dim i As Int16
        Dim K As Int16
        Dim E As Exception

        Try
            If Prova = True Then
                For i = Da To L

                    DatoS(i) = "X"

                Next i
            Else
                For K = Da To L
                    DatoS(K) = ""
                Next K
            End If
        Catch E

        End Try
    End Sub


    '_____________________________________________________________________________________________________________________________________________
    '-----------------------------------------------------------------------------------------------------------------------------------------------
    'Foglio 1
    Public Sub CreaFoglio1(ByVal Dato() As String)

        ' Fills sheet 1 from a 39-slot array: the declarant block from slots 0 to 11, the subject
        ' from 12 to 23, the two residence blocks from 24 to 29, the other party's data from 30 to
        ' 35, and the signature date from 36 to 38. Only slot 34 goes through DaBooleanAX; the
        ' other slots are printed as given.
        Dim PDFFoglio As PDFDocument4 = New PDFDocument4Class()
        Dim fontId As Int32

        PDFFoglio.SetLicenseData("YOUR_LICENSE_NAME", "YOUR_LICENSE_KEY")
        PDFFoglio.Open(PathModelli & "\1.pdf")

        ' Every page uses the same font at size 8.
        fontId = PDFFoglio.AddFont("Lucida Console", False, False, False, False, 1) 'Use unicode ttf-font
        PDFFoglio.UseFont(fontId, 8) 'Enable the new font

        ' Coordinates are fixed positions on 1.pdf. Moving a field means changing its x and y pair
        ' here, since no layout is read from the template.
        PDFFoglio.ShowTextAt(475, 73, Dato(0)) 'anno
        PDFFoglio.ShowTextAt(127, 146, Dato(1)) 'Codice fiscale dichiarante
        PDFFoglio.ShowTextAt(270, 146, Dato(2))  'Cognome
        PDFFoglio.ShowTextAt(443, 146, Dato(3)) 'Nome
        PDFFoglio.ShowTextAt(127, 168, Dato(4)) 'Comune
        PDFFoglio.ShowTextAt(321, 168, Dato(5)) 'PR
        PDFFoglio.ShowTextAt(351, 168, Dato(6)) 'CAP
        PDFFoglio.ShowTextAt(401, 168, Dato(7)) 'Indirizzo

        PDFFoglio.ShowTextAt(127, 195, Dato(8)) 'Telefono
        PDFFoglio.ShowTextAt(270, 195, Dato(9)) 'Email
        PDFFoglio.ShowTextAt(478, 195, Dato(10)) 'Codice Attività
        PDFFoglio.ShowTextAt(526, 195, Dato(11)) 'Sede

        PDFFoglio.ShowTextAt(127, 218, Dato(12)) 'Codice fiscale Soggetto cui si riferisce la dichiarazione
        PDFFoglio.ShowTextAt(270, 218, Dato(13))  ' Soggetto cui si riferisce la dichiarazione
        PDFFoglio.ShowTextAt(443, 218, Dato(14)) ' Soggetto cui si riferisce la dichiarazione

        PDFFoglio.ShowTextAt(127, 255, Dato(15)) 'sesso
        PDFFoglio.ShowTextAt(152, 255, Dato(16)) 'giorno
        PDFFoglio.ShowTextAt(172, 255, Dato(17)) 'mese
        PDFFoglio.ShowTextAt(192, 255, Dato(18)) 'anno
        PDFFoglio.ShowTextAt(235, 255, Dato(19)) 'COMUNE
        PDFFoglio.ShowTextAt(365, 255, Dato(20))  'PR
        PDFFoglio.ShowTextAt(445, 255, Dato(21)) 'categorie particolari
        PDFFoglio.ShowTextAt(488, 255, Dato(22)) 'per_cessazione
        PDFFoglio.ShowTextAt(532, 255, Dato(23)) 'casi di esclusione

        PDFFoglio.ShowTextAt(127, 291, Dato(24)) 'Comune 
        PDFFoglio.ShowTextAt(479, 291, Dato(25)) 'pr 
        PDFFoglio.ShowTextAt(530, 291, Dato(26)) 'codice


        PDFFoglio.ShowTextAt(127, 325, Dato(27)) 'Comune 2016
        PDFFoglio.ShowTextAt(479, 325, Dato(28)) 'pr 2016
        PDFFoglio.ShowTextAt(530, 325, Dato(29)) 'codice 2016

        PDFFoglio.ShowTextAt(127, 362, Dato(30)) 'codice fiscale Intermediario

        PDFFoglio.ShowTextAt(127, 400, Dato(31)) '1 Intermediario 
        PDFFoglio.ShowTextAt(268, 400, Dato(32)) '2 Comune intermediario
        PDFFoglio.ShowTextAt(127, 434, Dato(33)) '3 Indirizzo Intermediario
        PDFFoglio.ShowTextAt(482, 434, DaBooleanAX(Dato(34))) '4 numero civico pressochè
        PDFFoglio.ShowTextAt(530, 434, Dato(35)) '5 Codice stato interme

        PDFFoglio.ShowTextAt(132, 471, Dato(36)) 'Data giorno
        PDFFoglio.ShowTextAt(157, 471, Dato(37)) 'Data mese
        PDFFoglio.ShowTextAt(175, 471, Dato(38)) 'Data anno
        ' FIRMA comes from the class field, not from the array, so every sheet 1 printed in one
        ' run shows the same signature text.
        PDFFoglio.ShowTextAt(228, 471, FIRMA) 'firmacomm



        ' Queues the page; the document object is not used after this point.
        SalvaFile(PDFFoglio)

    End Sub
    '_____________________________________________________________________________________________________________________________________________
    '-----------------------------------------------------------------------------------------------------------------------------------------------
    'Foglio 2
    Public Sub CreaFoglio2(ByVal Dato() As String, ByVal PROGRESSIVO As String, ByVal MODULO As String, ByVal CF As String)

        ' Fills sheet 2 from F2, using the slot numbers set in IniziaStampa. PROGRESSIVO is
        ' received but not printed.
        Dim PDFFoglio As PDFDocument4 = New PDFDocument4Class()
        Dim fontId As Int32

        Dim Appo As String = ""
        Dim Appo1 As String = ""

        PDFFoglio.SetLicenseData("YOUR_LICENSE_NAME", "YOUR_LICENSE_KEY")
        PDFFoglio.Open(PathModelli & "\2.pdf")

        fontId = PDFFoglio.AddFont("Lucida Console", False, False, False, False, 1) 'Use unicode ttf-font
        PDFFoglio.UseFont(fontId, 8) 'Enable the new font

        PDFFoglio.ShowTextAt(128, 27, CF)
        ' The module number fills two right-aligned boxes. "7" prints only in the right box at x
        ' 560, "12" prints "1" at 544 and "2" at 560, and longer values print nothing.
        If Len(MODULO) = 2 Then
            Appo = Mid(MODULO, 1, 1)
            Appo1 = Mid(MODULO, 2, 1)
            PDFFoglio.ShowTextAt(544, 27, Appo)
            PDFFoglio.ShowTextAt(560, 27, Appo1)
        ElseIf Len(MODULO) = 1 Then
            Appo = Mid(MODULO, 1, 1)
            PDFFoglio.ShowTextAt(560, 27, Appo)
        End If

        ' Amounts go through FormattaADestra with a width and a second argument. Codes and flags
        ' are printed as stored or through DaBooleanAX.
        PDFFoglio.ShowTextAt(142, 102, FormattaADestra(Dato(1), 13, 2))
        PDFFoglio.ShowTextAt(242, 102, FormattaADestra(Dato(2), 13, 2))
        PDFFoglio.ShowTextAt(352, 102, FormattaADestra(Dato(3), 13, 2))
        PDFFoglio.ShowTextAt(462, 102, FormattaADestra(Dato(4), 13, 2))

        PDFFoglio.ShowTextAt(142, 148, FormattaADestra(Dato(5), 13, 2))
        PDFFoglio.ShowTextAt(242, 148, Dato(6))
        PDFFoglio.ShowTextAt(290, 148, Dato(7))


        ' In test mode the current moment replaces slots 8, 9 and 415 so their date boxes print.
        If Prova = True Then Dato(8) = Now
        If Len(Dato(8)) > 0 Then
            ' A value that does not parse as a date prints nothing. A valid one prints two-digit
            ' day and month and a four-digit year.
            If IsDate(Dato(8)) Then
                PDFFoglio.ShowTextAt(342, 148, Format(DateAndTime.Day(Dato(8)), "00")) 'Giorno
                PDFFoglio.ShowTextAt(366, 148, Format(Month(Dato(8)), "00")) 'Mese
                PDFFoglio.ShowTextAt(380, 148, Year(Dato(8))) 'Anno
            End If
        End If

        If Prova = True Then Dato(9) = Now
        If Len(Dato(9)) > 0 Then
            If IsDate(Dato(9)) Then
                PDFFoglio.ShowTextAt(428, 148, Format(DateAndTime.Day(Dato(9)), "00"))
                PDFFoglio.ShowTextAt(450, 148, Format(Month(Dato(9)), "00"))
                PDFFoglio.ShowTextAt(478, 148, Year(Dato(9)))
            End If
        End If

        ' Test mode forces slots 10 and 11 to "1" so the flag box and the code field show a value.
        If Prova = True Then Dato(10) = "1"
        If Prova = True Then Dato(11) = "1"


        PDFFoglio.ShowTextAt(514, 148, DaBooleanAX(Dato(10)))
        PDFFoglio.ShowTextAt(542, 148, Dato(11))

        PDFFoglio.ShowTextAt(142, 185, FormattaADestra(Dato(21), 13, 2))
        PDFFoglio.ShowTextAt(220, 185, FormattaADestra(Dato(22), 13, 2))

        PDFFoglio.ShowTextAt(313, 185, FormattaADestra(Dato(26), 13, 2))
        PDFFoglio.ShowTextAt(400, 185, FormattaADestra(Dato(27), 13, 2))
        PDFFoglio.ShowTextAt(484, 185, FormattaADestra(Dato(29), 13, 2))


        PDFFoglio.ShowTextAt(142, 221, FormattaADestra(Dato(30), 13, 2))
        PDFFoglio.ShowTextAt(220, 221, FormattaADestra(Dato(31), 13, 2))
        PDFFoglio.ShowTextAt(400, 221, FormattaADestra(Dato(33), 13, 2))
        PDFFoglio.ShowTextAt(484, 221, FormattaADestra(Dato(34), 13, 2))


        PDFFoglio.ShowTextAt(142, 255, FormattaADestra(Dato(64), 13, 2))
        PDFFoglio.ShowTextAt(220, 255, FormattaADestra(Dato(74), 13, 2))
        PDFFoglio.ShowTextAt(313, 255, FormattaADestra(Dato(84), 13, 2))
        PDFFoglio.ShowTextAt(400, 255, FormattaADestra(Dato(94), 13, 2))

        PDFFoglio.ShowTextAt(142, 281, FormattaADestra(Dato(121), 13, 2))
        PDFFoglio.ShowTextAt(220, 281, FormattaADestra(Dato(122), 13, 2))
        PDFFoglio.ShowTextAt(313, 281, FormattaADestra(Dato(124), 13, 2))
        PDFFoglio.ShowTextAt(400, 281, FormattaADestra(Dato(126), 13, 2))
        PDFFoglio.ShowTextAt(484, 281, FormattaADestra(Dato(127), 13, 2))


        PDFFoglio.ShowTextAt(142, 304, FormattaADestra(Dato(131), 13, 2))
        PDFFoglio.ShowTextAt(220, 304, FormattaADestra(Dato(132), 13, 2))
        PDFFoglio.ShowTextAt(313, 304, FormattaADestra(Dato(133), 13, 2))

        PDFFoglio.ShowTextAt(142, 340, FormattaADestra(Dato(264), 13, 2))
        PDFFoglio.ShowTextAt(220, 340, FormattaADestra(Dato(274), 13, 2))
        PDFFoglio.ShowTextAt(313, 340, FormattaADestra(Dato(284), 13, 2))
        PDFFoglio.ShowTextAt(400, 340, FormattaADestra(Dato(294), 13, 2))

        PDFFoglio.ShowTextAt(142, 365, FormattaADestra(Dato(321), 13, 2))
        PDFFoglio.ShowTextAt(220, 365, FormattaADestra(Dato(322), 13, 2))
        PDFFoglio.ShowTextAt(313, 365, FormattaADestra(Dato(324), 13, 2))
        PDFFoglio.ShowTextAt(400, 365, FormattaADestra(Dato(326), 13, 2))
        PDFFoglio.ShowTextAt(484, 365, FormattaADestra(Dato(327), 13, 2))

        PDFFoglio.ShowTextAt(142, 388, FormattaADestra(Dato(331), 13, 2))
        PDFFoglio.ShowTextAt(220, 388, FormattaADestra(Dato(332), 13, 2))
        PDFFoglio.ShowTextAt(313, 388, FormattaADestra(Dato(333), 13, 2))

        PDFFoglio.ShowTextAt(142, 413, Dato(341))
        PDFFoglio.ShowTextAt(176, 413, FormattaADestra(Dato(342), 13, 2))
        PDFFoglio.ShowTextAt(261, 413, Dato(343))
        PDFFoglio.ShowTextAt(294, 413, FormattaADestra(Dato(344), 13, 2))
        PDFFoglio.ShowTextAt(379, 413, Dato(345))
        PDFFoglio.ShowTextAt(413, 413, FormattaADestra(Dato(346), 13, 2))

        PDFFoglio.ShowTextAt(142, 436, Dato(347))
        PDFFoglio.ShowTextAt(176, 436, FormattaADestra(Dato(348), 13, 2))
        PDFFoglio.ShowTextAt(261, 436, Dato(349))
        PDFFoglio.ShowTextAt(294, 436, FormattaADestra(Dato(350), 13, 2))
        PDFFoglio.ShowTextAt(379, 436, Dato(351))
        PDFFoglio.ShowTextAt(413, 436, FormattaADestra(Dato(352), 13, 2))

        PDFFoglio.ShowTextAt(142, 461, FormattaADestra(Dato(361), 15, 2))
        PDFFoglio.ShowTextAt(252, 461, FormattaADestra(Dato(362), 15, 2))
        PDFFoglio.ShowTextAt(359, 461, FormattaADestra(Dato(363), 15, 2))

        PDFFoglio.ShowTextAt(142, 486, FormattaADestra(Dato(364), 15, 2))
        PDFFoglio.ShowTextAt(252, 486, FormattaADestra(Dato(365), 15, 2))
        PDFFoglio.ShowTextAt(359, 486, FormattaADestra(Dato(366), 15, 2))
        PDFFoglio.ShowTextAt(469, 486, FormattaADestra(Dato(367), 15, 2))

        PDFFoglio.ShowTextAt(142, 508, FormattaADestra(Dato(368), 15, 2))
        PDFFoglio.ShowTextAt(252, 508, FormattaADestra(Dato(369), 15, 2))
        PDFFoglio.ShowTextAt(359, 508, FormattaADestra(Dato(370), 15, 2))

        PDFFoglio.ShowTextAt(142, 531, FormattaADestra(Dato(371), 15, 2))
        PDFFoglio.ShowTextAt(252, 531, FormattaADestra(Dato(372), 15, 2))
        PDFFoglio.ShowTextAt(359, 531, FormattaADestra(Dato(373), 15, 2))
        PDFFoglio.ShowTextAt(469, 531, FormattaADestra(Dato(374), 15, 2))

        PDFFoglio.ShowTextAt(142, 558, Dato(375))
        PDFFoglio.ShowTextAt(252, 558, FormattaADestra(Dato(376), 15, 2))
        PDFFoglio.ShowTextAt(359, 558, FormattaADestra(Dato(377), 15, 2))
        PDFFoglio.ShowTextAt(469, 558, FormattaADestra(Dato(378), 15, 2))

        PDFFoglio.ShowTextAt(151, 592, Dato(391))
        PDFFoglio.ShowTextAt(218, 592, FormattaADestra(Dato(392), 13, 2))
        PDFFoglio.ShowTextAt(393, 592, FormattaADestra(Dato(393), 8, 2))

        PDFFoglio.ShowTextAt(151, 630, Dato(411))
        PDFFoglio.ShowTextAt(188, 630, FormattaADestra(Dato(412), 10, 2))
        PDFFoglio.ShowTextAt(288, 630, FormattaADestra(Dato(413), 10, 2))
        PDFFoglio.ShowTextAt(389, 630, FormattaADestra(Dato(414), 10, 2))

        If Prova = True Then Dato(415) = Now
        If Len(Dato(415)) > 0 Then
            If IsDate(Dato(415)) Then
                PDFFoglio.ShowTextAt(487, 630, Format(DateAndTime.Day(Dato(415)), "00"))
                PDFFoglio.ShowTextAt(509, 630, Format(Month(Dato(415)), "00"))
                PDFFoglio.ShowTextAt(529, 630, Year(Dato(415)))
            End If
        End If


        PDFFoglio.ShowTextAt(142, 678, FormattaADestra(Dato(416), 13, 2))
        PDFFoglio.ShowTextAt(244, 678, FormattaADestra(Dato(417), 13, 2))
        PDFFoglio.ShowTextAt(344, 678, FormattaADestra(Dato(418), 13, 2))
        PDFFoglio.ShowTextAt(448, 678, FormattaADestra(Dato(419), 13, 2))
        PDFFoglio.ShowTextAt(544, 678, Dato(420))

        PDFFoglio.ShowTextAt(142, 712, FormattaADestra(Dato(421), 13, 2))
        PDFFoglio.ShowTextAt(244, 712, FormattaADestra(Dato(422), 13, 2))
        PDFFoglio.ShowTextAt(344, 712, FormattaADestra(Dato(423), 13, 2))

        PDFFoglio.ShowTextAt(142, 750, FormattaADestra(Dato(431), 13, 2))
        PDFFoglio.ShowTextAt(231, 750, Dato(432))
        PDFFoglio.ShowTextAt(268, 750, FormattaADestra(Dato(433), 10, 2))
        PDFFoglio.ShowTextAt(347, 750, Dato(434))
        PDFFoglio.ShowTextAt(386, 750, FormattaADestra(Dato(435), 10, 2))
        PDFFoglio.ShowTextAt(463, 750, Dato(436))
        PDFFoglio.ShowTextAt(500, 750, FormattaADestra(Dato(437), 10, 2))

        PDFFoglio.ShowTextAt(142, 771, FormattaADestra(Dato(440), 13, 2))
        PDFFoglio.ShowTextAt(235, 771, FormattaADestra(Dato(441), 13, 2))
        PDFFoglio.ShowTextAt(332, 771, FormattaADestra(Dato(442), 13, 2))
        ' Slot 444 is the only flag on this sheet's last row and is printed through DaBooleanAX.
        PDFFoglio.ShowTextAt(433, 771, DaBooleanAX(Dato(444)))

        SalvaFile(PDFFoglio)


    End Sub

    '_____________________________________________________________________________________________________________________________________________
    '-----------------------------------------------------------------------------------------------------------------------------------------------
    'Foglio 5
    Public Sub CreaFoglio5(ByVal datoANNOTAZIONI As Object, ByVal PROGRESSIVO As String, ByVal MODULO As String, ByVal CF As String)

        ' Prints the annotation text of one module on sheet 5. It wraps the text into fixed
        ' 89-character lines instead of breaking at words.
        Dim PDFFoglio As PDFDocument4 = New PDFDocument4Class()
        Dim fontId As Int32
        Dim C1 As Integer
        Dim C2 As Integer
        Dim K, I As Integer
        Dim Appo As String = ""
        Dim Appo1 As String = ""


        ' Errors resume at the next statement unless GestioneERRORE answers "N". In that case the
        ' page is dropped without being saved or queued.
        On Error GoTo L0

        PDFFoglio.SetLicenseData("YOUR_LICENSE_NAME", "YOUR_LICENSE_KEY")

        PDFFoglio.Open(PathModelli & "\5.pdf")

        fontId = PDFFoglio.AddFont("Lucida Console", False, False, False, False, 1) 'Use unicode ttf-font

        PDFFoglio.UseFont(fontId, 8) 'Enable the new font

        PDFFoglio.ShowTextAt(128, 27, CF)
        If Len(MODULO) = 2 Then
            Appo = Mid(MODULO, 1, 1)
            Appo1 = Mid(MODULO, 2, 1)
            PDFFoglio.ShowTextAt(544, 27, Appo)
            PDFFoglio.ShowTextAt(560, 27, Appo1)
        ElseIf Len(MODULO) = 1 Then
            Appo = Mid(MODULO, 1, 1)
            PDFFoglio.ShowTextAt(560, 27, Appo)
        End If

        ' In test mode 1024 X characters are appended, which fill 12 lines: 11 full lines and one
        ' of 45 characters.
        If Prova = True Then
            For K = 1 To 1024
                datoANNOTAZIONI = datoANNOTAZIONI & "X"
            Next K
        End If

        C1 = 1
        C2 = 89
        I = 66

        ' Line breaks are replaced with spaces so that a break cannot start a new printed line in
        ' the middle of a slice.
        datoANNOTAZIONI = Replace(datoANNOTAZIONI, System.Environment.NewLine, " ")

        ' There are 72 fixed slices in all, printed from y 66 down to y 776, so at most 72 × 89 =
        ' 6408 characters appear and the rest is dropped. A 200-character text prints lines of 89,
        ' 89 and 22 characters, and the remaining slices are empty strings.
        PDFFoglio.ShowTextAt(130, I, Mid(datoANNOTAZIONI, C1, C2))
        C1 = C1 + C2
        I = I + 10
        PDFFoglio.ShowTextAt(130, I, Mid(datoANNOTAZIONI, C1, C2))
        C1 = C1 + C2
        I = I + 10
        PDFFoglio.ShowTextAt(130, I, Mid(datoANNOTAZIONI, C1, C2))
        C1 = C1 + C2
        I = I + 10
        PDFFoglio.ShowTextAt(130, I, Mid(datoANNOTAZIONI, C1, C2))
        C1 = C1 + C2
        I = I + 10
        PDFFoglio.ShowTextAt(130, I, Mid(datoANNOTAZIONI, C1, C2))
        C1 = C1 + C2
        I = I + 10
        PDFFoglio.ShowTextAt(130, I, Mid(datoANNOTAZIONI, C1, C2))
        C1 = C1 + C2
        I = I + 10
        PDFFoglio.ShowTextAt(130, I, Mid(datoANNOTAZIONI, C1, C2))
        C1 = C1 + C2
        I = I + 10
        PDFFoglio.ShowTextAt(130, I, Mid(datoANNOTAZIONI, C1, C2))
        C1 = C1 + C2
        I = I + 10
        PDFFoglio.ShowTextAt(130, I, Mid(datoANNOTAZIONI, C1, C2))
        C1 = C1 + C2
        I = I + 10
        PDFFoglio.ShowTextAt(130, I, Mid(datoANNOTAZIONI, C1, C2))
        C1 = C1 + C2
        I = I + 10
        PDFFoglio.ShowTextAt(130, I, Mid(datoANNOTAZIONI, C1, C2))
        C1 = C1 + C2
        I = I + 10
        PDFFoglio.ShowTextAt(130, I, Mid(datoANNOTAZIONI, C1, C2))
        C1 = C1 + C2
        I = I + 10


        PDFFoglio.ShowTextAt(130, I, Mid(datoANNOTAZIONI, C1, C2))
        C1 = C1 + C2
        I = I + 10
        PDFFoglio.ShowTextAt(130, I, Mid(datoANNOTAZIONI, C1, C2))
        C1 = C1 + C2
        I = I + 10
        PDFFoglio.ShowTextAt(130, I, Mid(datoANNOTAZIONI, C1, C2))
        C1 = C1 + C2
        I = I + 10
        PDFFoglio.ShowTextAt(130, I, Mid(datoANNOTAZIONI, C1, C2))
        C1 = C1 + C2
        I = I + 10
        PDFFoglio.ShowTextAt(130, I, Mid(datoANNOTAZIONI, C1, C2))
        C1 = C1 + C2
        I = I + 10
        PDFFoglio.ShowTextAt(130, I, Mid(datoANNOTAZIONI, C1, C2))
        C1 = C1 + C2
        I = I + 10
        PDFFoglio.ShowTextAt(130, I, Mid(datoANNOTAZIONI, C1, C2))
        C1 = C1 + C2
        I = I + 10
        PDFFoglio.ShowTextAt(130, I, Mid(datoANNOTAZIONI, C1, C2))
        C1 = C1 + C2
        I = I + 10

        PDFFoglio.ShowTextAt(130, I, Mid(datoANNOTAZIONI, C1, C2))
        C1 = C1 + C2
        I = I + 10
        PDFFoglio.ShowTextAt(130, I, Mid(datoANNOTAZIONI, C1, C2))
        C1 = C1 + C2
        I = I + 10
        PDFFoglio.ShowTextAt(130, I, Mid(datoANNOTAZIONI, C1, C2))
        C1 = C1 + C2
        I = I + 10
        PDFFoglio.ShowTextAt(130, I, Mid(datoANNOTAZIONI, C1, C2))
        C1 = C1 + C2
        I = I + 10
        PDFFoglio.ShowTextAt(130, I, Mid(datoANNOTAZIONI, C1, C2))
        C1 = C1 + C2
        I = I + 10
        PDFFoglio.ShowTextAt(130, I, Mid(datoANNOTAZIONI, C1, C2))
        C1 = C1 + C2
        I = I + 10
        PDFFoglio.ShowTextAt(130, I, Mid(datoANNOTAZIONI, C1, C2))
        C1 = C1 + C2
        I = I + 10
        PDFFoglio.ShowTextAt(130, I, Mid(datoANNOTAZIONI, C1, C2))
        C1 = C1 + C2
        I = I + 10
        PDFFoglio.ShowTextAt(130, I, Mid(datoANNOTAZIONI, C1, C2))
        C1 = C1 + C2
        I = I + 10
        PDFFoglio.ShowTextAt(130, I, Mid(datoANNOTAZIONI, C1, C2))
        C1 = C1 + C2
        I = I + 10
        PDFFoglio.ShowTextAt(130, I, Mid(datoANNOTAZIONI, C1, C2))
        C1 = C1 + C2
        I = I + 10
        PDFFoglio.ShowTextAt(130, I, Mid(datoANNOTAZIONI, C1, C2))
        C1 = C1 + C2
        I = I + 10
        PDFFoglio.ShowTextAt(130, I, Mid(datoANNOTAZIONI, C1, C2))
        C1 = C1 + C2
        I = I + 10
        PDFFoglio.ShowTextAt(130, I, Mid(datoANNOTAZIONI, C1, C2))
        C1 = C1 + C2
        I = I + 10
        PDFFoglio.ShowTextAt(130, I, Mid(datoANNOTAZIONI, C1, C2))
        C1 = C1 + C2
        I = I + 10

        PDFFoglio.ShowTextAt(130, I, Mid(datoANNOTAZIONI, C1, C2))
        C1 = C1 + C2
        I = I + 10
        PDFFoglio.ShowTextAt(130, I, Mid(datoANNOTAZIONI, C1, C2))
        C1 = C1 + C2
        I = I + 10
        PDFFoglio.ShowTextAt(130, I, Mid(datoANNOTAZIONI, C1, C2))
        C1 = C1 + C2
        I = I + 10
        PDFFoglio.ShowTextAt(130, I, Mid(datoANNOTAZIONI, C1, C2))
        C1 = C1 + C2
        I = I + 10
        PDFFoglio.ShowTextAt(130, I, Mid(datoANNOTAZIONI, C1, C2))
        C1 = C1 + C2
        I = I + 10

        PDFFoglio.ShowTextAt(130, I, Mid(datoANNOTAZIONI, C1, C2))
        C1 = C1 + C2
        I = I + 10
        PDFFoglio.ShowTextAt(130, I, Mid(datoANNOTAZIONI, C1, C2))
        C1 = C1 + C2
        I = I + 10
        PDFFoglio.ShowTextAt(130, I, Mid(datoANNOTAZIONI, C1, C2))
        C1 = C1 + C2
        I = I + 10
        PDFFoglio.ShowTextAt(130, I, Mid(datoANNOTAZIONI, C1, C2))
        C1 = C1 + C2
        I = I + 10
        PDFFoglio.ShowTextAt(130, I, Mid(datoANNOTAZIONI, C1, C2))
        C1 = C1 + C2
        I = I + 10

        PDFFoglio.ShowTextAt(130, I, Mid(datoANNOTAZIONI, C1, C2))
        C1 = C1 + C2
        I = I + 10

        PDFFoglio.ShowTextAt(130, I, Mid(datoANNOTAZIONI, C1, C2))
        C1 = C1 + C2
        I = I + 10
        PDFFoglio.ShowTextAt(130, I, Mid(datoANNOTAZIONI, C1, C2))
        C1 = C1 + C2
        I = I + 10
        PDFFoglio.ShowTextAt(130, I, Mid(datoANNOTAZIONI, C1, C2))
        C1 = C1 + C2
        I = I + 10
        PDFFoglio.ShowTextAt(130, I, Mid(datoANNOTAZIONI, C1, C2))
        C1 = C1 + C2
        I = I + 10
        PDFFoglio.ShowTextAt(130, I, Mid(datoANNOTAZIONI, C1, C2))
        C1 = C1 + C2
        I = I + 10
        PDFFoglio.ShowTextAt(130, I, Mid(datoANNOTAZIONI, C1, C2))
        C1 = C1 + C2
        I = I + 10
        PDFFoglio.ShowTextAt(130, I, Mid(datoANNOTAZIONI, C1, C2))
        C1 = C1 + C2
        I = I + 10
        PDFFoglio.ShowTextAt(130, I, Mid(datoANNOTAZIONI, C1, C2))
        C1 = C1 + C2
        I = I + 10
        PDFFoglio.ShowTextAt(130, I, Mid(datoANNOTAZIONI, C1, C2))
        C1 = C1 + C2
        I = I + 10
        PDFFoglio.ShowTextAt(130, I, Mid(datoANNOTAZIONI, C1, C2))
        C1 = C1 + C2
        I = I + 10
        PDFFoglio.ShowTextAt(130, I, Mid(datoANNOTAZIONI, C1, C2))
        C1 = C1 + C2
        I = I + 10
        PDFFoglio.ShowTextAt(130, I, Mid(datoANNOTAZIONI, C1, C2))
        C1 = C1 + C2
        I = I + 10
        PDFFoglio.ShowTextAt(130, I, Mid(datoANNOTAZIONI, C1, C2))
        C1 = C1 + C2
        I = I + 10
        PDFFoglio.ShowTextAt(130, I, Mid(datoANNOTAZIONI, C1, C2))
        C1 = C1 + C2
        I = I + 10
        PDFFoglio.ShowTextAt(130, I, Mid(datoANNOTAZIONI, C1, C2))
        C1 = C1 + C2
        I = I + 10
        PDFFoglio.ShowTextAt(130, I, Mid(datoANNOTAZIONI, C1, C2))
        C1 = C1 + C2
        I = I + 10
        PDFFoglio.ShowTextAt(130, I, Mid(datoANNOTAZIONI, C1, C2))
        C1 = C1 + C2
        I = I + 10
        PDFFoglio.ShowTextAt(130, I, Mid(datoANNOTAZIONI, C1, C2))
        C1 = C1 + C2
        I = I + 10
        PDFFoglio.ShowTextAt(130, I, Mid(datoANNOTAZIONI, C1, C2))
        C1 = C1 + C2
        I = I + 10
        PDFFoglio.ShowTextAt(130, I, Mid(datoANNOTAZIONI, C1, C2))
        C1 = C1 + C2
        I = I + 10
        PDFFoglio.ShowTextAt(130, I, Mid(datoANNOTAZIONI, C1, C2))
        C1 = C1 + C2
        I = I + 10
        PDFFoglio.ShowTextAt(130, I, Mid(datoANNOTAZIONI, C1, C2))
        C1 = C1 + C2
        I = I + 10
        PDFFoglio.ShowTextAt(130, I, Mid(datoANNOTAZIONI, C1, C2))
        C1 = C1 + C2
        I = I + 10
        PDFFoglio.ShowTextAt(130, I, Mid(datoANNOTAZIONI, C1, C2))
        C1 = C1 + C2
        I = I + 10
        PDFFoglio.ShowTextAt(130, I, Mid(datoANNOTAZIONI, C1, C2))
        C1 = C1 + C2
        I = I + 10

        PDFFoglio.ShowTextAt(130, I, Mid(datoANNOTAZIONI, C1, C2))
        C1 = C1 + C2
        I = I + 10

        ' The page is queued even when the annotation text is empty.
        SalvaFile(PDFFoglio)

        Exit Sub
L0:
        If GestioneERRORE(Err.Number, Err.Description, "DLLStampaModello - CreaFoglio5 Sintetico", False) <> "N" Then Resume Next
        Cursor.Current = Cursors.Default
        Exit Sub

    End Sub
    '_____________________________________________________________________________________________________________________________________________
    '-----------------------------------------------------------------------------------------------------------------------------------------------
    'Foglio 3
    Public Sub CreaFoglio3(ByVal Dato() As String, ByVal PROGRESSIVO As String, ByVal MODULO As String, ByVal CF As String, ByVal DatoG() As String)

        ' Fills sheet 3 from F3 (slots 451 to 564 and 801 to 813) and from the F6 box block passed
        ' as DatoG. There is no handler here, so an error is handled in IniziaStampa and the page
        ' is not saved.
        Dim PDFFoglio As PDFDocument4 = New PDFDocument4Class()
        Dim fontId As Int32
        Dim I As Short
        Dim Appo As String = ""
        Dim Appo1 As String = ""

        PDFFoglio.SetLicenseData("YOUR_LICENSE_NAME", "YOUR_LICENSE_KEY")

        PDFFoglio.Open(PathModelli & "\3.pdf")

        fontId = PDFFoglio.AddFont("Lucida Console", False, False, False, False, 1) 'Use unicode ttf-font

        PDFFoglio.UseFont(fontId, 8) 'Enable the new font

        PDFFoglio.ShowTextAt(128, 27, CF)
        If Len(MODULO) = 2 Then
            Appo = Mid(MODULO, 1, 1)
            Appo1 = Mid(MODULO, 2, 1)
            PDFFoglio.ShowTextAt(544, 27, Appo)
            PDFFoglio.ShowTextAt(560, 27, Appo1)
        ElseIf Len(MODULO) = 1 Then
            Appo = Mid(MODULO, 1, 1)
            PDFFoglio.ShowTextAt(560, 27, Appo)
        End If

        ' Numeric fields are right-aligned through FormattaADestra with a width chosen per column.
        ' Slots 466, 468 and 476 are printed as stored.
        PDFFoglio.ShowTextAt(135, 78, FormattaADestra(Dato(451), 8, 2))
        PDFFoglio.ShowTextAt(210, 78, FormattaADestra(Dato(452), 8, 2))
        PDFFoglio.ShowTextAt(290, 78, FormattaADestra(Dato(453), 8, 2))
        PDFFoglio.ShowTextAt(360, 78, FormattaADestra(Dato(454), 8, 2))
        PDFFoglio.ShowTextAt(441, 78, FormattaADestra(Dato(455), 8, 2))
        PDFFoglio.ShowTextAt(512, 78, FormattaADestra(Dato(456), 8, 2))

        PDFFoglio.ShowTextAt(135, 114, FormattaADestra(Dato(457), 8, 2))
        PDFFoglio.ShowTextAt(210, 114, FormattaADestra(Dato(458), 8, 2))
        PDFFoglio.ShowTextAt(281, 114, FormattaADestra(Dato(459), 8, 2))
        PDFFoglio.ShowTextAt(373, 114, Dato(466))
        PDFFoglio.ShowTextAt(406, 114, FormattaADestra(Dato(467), 4, 2))
        PDFFoglio.ShowTextAt(459, 114, Dato(468))
        PDFFoglio.ShowTextAt(490, 114, FormattaADestra(Dato(469), 4, 2))

        PDFFoglio.ShowTextAt(135, 148, FormattaADestra(Dato(472), 11, 2))
        PDFFoglio.ShowTextAt(237, 148, FormattaADestra(Dato(474), 11, 2))

        ' In test mode slots 475 and 476 are forced to "1" so the flag and the code field show a
        ' value.
        If Prova = True Then Dato(475) = "1"
        If Prova = True Then Dato(476) = "1"

        PDFFoglio.ShowTextAt(373, 148, DaBooleanAX(Dato(475)))  'X
        PDFFoglio.ShowTextAt(431, 148, Dato(476))
        PDFFoglio.ShowTextAt(490, 148, FormattaADestra(Dato(477), 11, 2))

        PDFFoglio.ShowTextAt(135, 186, FormattaADestra(Dato(481), 16, 2))
        PDFFoglio.ShowTextAt(254, 186, FormattaADestra(Dato(482), 16, 2))
        PDFFoglio.ShowTextAt(376, 186, FormattaADestra(Dato(483), 16, 2))

        PDFFoglio.ShowTextAt(135, 219, FormattaADestra(Dato(496), 16, 2))
        PDFFoglio.ShowTextAt(254, 219, FormattaADestra(Dato(497), 16, 2))
        PDFFoglio.ShowTextAt(353, 219, FormattaADestra(Dato(498), 16, 2))
        PDFFoglio.ShowTextAt(460, 219, FormattaADestra(Dato(499), 16, 2))

        PDFFoglio.ShowTextAt(135, 243, FormattaADestra(Dato(500), 16, 2))
        PDFFoglio.ShowTextAt(245, 243, FormattaADestra(Dato(501), 16, 2))

        PDFFoglio.ShowTextAt(143, 303, FormattaADestra(Dato(511), 11, 2))
        PDFFoglio.ShowTextAt(256, 303, FormattaADestra(Dato(512), 11, 2))
        PDFFoglio.ShowTextAt(374, 303, FormattaADestra(Dato(513), 11, 2))
        PDFFoglio.ShowTextAt(488, 303, FormattaADestra(Dato(514), 11, 2))

        PDFFoglio.ShowTextAt(135, 352, FormattaADestra(Dato(531), 11, 2))
        PDFFoglio.ShowTextAt(224, 352, FormattaADestra(Dato(532), 11, 2))
        PDFFoglio.ShowTextAt(311, 352, FormattaADestra(Dato(533), 11, 2))
        PDFFoglio.ShowTextAt(402, 352, FormattaADestra(Dato(534), 11, 2))
        PDFFoglio.ShowTextAt(488, 352, FormattaADestra(Dato(535), 11, 2))

        PDFFoglio.ShowTextAt(136, 376, Dato(536))

        PDFFoglio.ShowTextAt(135, 411, FormattaADestra(Dato(538), 11, 2))
        PDFFoglio.ShowTextAt(224, 411, FormattaADestra(Dato(539), 11, 2))
        PDFFoglio.ShowTextAt(311, 411, FormattaADestra(Dato(540), 11, 2))
        PDFFoglio.ShowTextAt(402, 411, FormattaADestra(Dato(541), 11, 2))
        PDFFoglio.ShowTextAt(488, 411, FormattaADestra(Dato(542), 11, 2))

        PDFFoglio.ShowTextAt(135, 437, FormattaADestra(Dato(543), 18, 2))
        PDFFoglio.ShowTextAt(249, 437, FormattaADestra(Dato(544), 18, 2))
        PDFFoglio.ShowTextAt(361, 437, FormattaADestra(Dato(545), 18, 2))
        PDFFoglio.ShowTextAt(472, 437, FormattaADestra(Dato(546), 18, 2))

        PDFFoglio.ShowTextAt(135, 470, FormattaADestra(Dato(561), 18, 2))
        PDFFoglio.ShowTextAt(249, 470, FormattaADestra(Dato(562), 18, 2))
        PDFFoglio.ShowTextAt(361, 470, FormattaADestra(Dato(563), 18, 2))
        PDFFoglio.ShowTextAt(472, 470, FormattaADestra(Dato(564), 18, 2))

        ' Normalises DatoG in place before printing. The zero-valued slots 3, 7 to 9, 15 to 17,
        ' and so on up to 63 to 65 print empty instead of "0". The flag slots 1, 10, 18, …, 66
        ' become "X" or empty.
        For I = 1 To 67

            Select Case I
                Case 3, 7, 8, 9, 15, 16, 17, 23, 24, 25, 31, 32, 33, 39, 40, 41, 47, 48, 49, 55, 56, 57, 63, 64, 65
                    If DatoG(I) = "0" Then DatoG(I) = ""
                Case 1, 10, 18, 26, 34, 42, 50, 58, 66
                    If Len(DatoG(I)) > "0" Then
                        If DatoG(I) <> "X" Then
                            ' A non-empty flag slot that is not already "X" is compared with True.
                            ' "True" becomes "X", and text that does not compare equal becomes
                            ' empty.
                            If DatoG(I) = True Then
                                DatoG(I) = "X"
                            Else
                                DatoG(I) = ""
                            End If
                        End If
                    End If

            End Select

        Next I

        ' Each eight-slot block prints on its own line, from y 508 to y 603, with the same column
        ' positions. Slot 67 prints alone at y 617.
        PDFFoglio.ShowTextAt(139, 508, DatoG(1))
        PDFFoglio.ShowTextAt(242, 508, DatoG(2))
        PDFFoglio.ShowTextAt(435, 508, DatoG(3))

        PDFFoglio.ShowTextAt(139, 521, DatoG(4))
        PDFFoglio.ShowTextAt(213, 521, DatoG(5))
        PDFFoglio.ShowTextAt(242, 521, DatoG(6))
        PDFFoglio.ShowTextAt(435, 521, DatoG(7))
        PDFFoglio.ShowTextAt(473, 521, DatoG(8))
        PDFFoglio.ShowTextAt(500, 521, FormattaADestra(DatoG(9), 1, 3))
        PDFFoglio.ShowTextAt(545, 521, DatoG(10))

        PDFFoglio.ShowTextAt(139, 531, DatoG(11))
        PDFFoglio.ShowTextAt(175, 531, DatoG(12))
        PDFFoglio.ShowTextAt(213, 531, DatoG(13))
        PDFFoglio.ShowTextAt(242, 531, DatoG(14))
        PDFFoglio.ShowTextAt(435, 531, DatoG(15))
        PDFFoglio.ShowTextAt(473, 531, DatoG(16))
        PDFFoglio.ShowTextAt(500, 531, FormattaADestra(DatoG(17), 1, 3))
        PDFFoglio.ShowTextAt(545, 531, DatoG(18))

        PDFFoglio.ShowTextAt(139, 544, DatoG(19))
        PDFFoglio.ShowTextAt(175, 544, DatoG(20))
        PDFFoglio.ShowTextAt(213, 544, DatoG(21))
        PDFFoglio.ShowTextAt(242, 544, DatoG(22))
        PDFFoglio.ShowTextAt(435, 544, DatoG(23))
        PDFFoglio.ShowTextAt(473, 544, DatoG(24))
        PDFFoglio.ShowTextAt(500, 544, FormattaADestra(DatoG(25), 1, 3))
        PDFFoglio.ShowTextAt(545, 544, DatoG(26))

        PDFFoglio.ShowTextAt(139, 557, DatoG(27))
        PDFFoglio.ShowTextAt(175, 557, DatoG(28))
        PDFFoglio.ShowTextAt(213, 557, DatoG(29))
        PDFFoglio.ShowTextAt(242, 557, DatoG(30))
        PDFFoglio.ShowTextAt(435, 557, DatoG(31))
        PDFFoglio.ShowTextAt(473, 557, DatoG(32))
        PDFFoglio.ShowTextAt(500, 557, FormattaADestra(DatoG(33), 1, 3))
        PDFFoglio.ShowTextAt(545, 557, DatoG(34))

        PDFFoglio.ShowTextAt(139, 568, DatoG(35))
        PDFFoglio.ShowTextAt(175, 568, DatoG(36))
        PDFFoglio.ShowTextAt(213, 568, DatoG(37))
        PDFFoglio.ShowTextAt(242, 568, DatoG(38))
        PDFFoglio.ShowTextAt(435, 568, DatoG(39))
        PDFFoglio.ShowTextAt(473, 568, DatoG(40))
        PDFFoglio.ShowTextAt(500, 568, FormattaADestra(DatoG(41), 1, 3))
        PDFFoglio.ShowTextAt(545, 568, DatoG(42))

        PDFFoglio.ShowTextAt(139, 580, DatoG(43))
        PDFFoglio.ShowTextAt(175, 580, DatoG(44))
        PDFFoglio.ShowTextAt(213, 580, DatoG(45))
        PDFFoglio.ShowTextAt(242, 580, DatoG(46))
        PDFFoglio.ShowTextAt(435, 580, DatoG(47))
        PDFFoglio.ShowTextAt(473, 580, DatoG(48))
        PDFFoglio.ShowTextAt(500, 580, FormattaADestra(DatoG(49), 1, 3))
        PDFFoglio.ShowTextAt(545, 580, DatoG(50))

        PDFFoglio.ShowTextAt(139, 592, DatoG(51))
        PDFFoglio.ShowTextAt(175, 592, DatoG(52))
        PDFFoglio.ShowTextAt(213, 592, DatoG(53))
        PDFFoglio.ShowTextAt(242, 592, DatoG(54))
        PDFFoglio.ShowTextAt(435, 592, DatoG(55))
        PDFFoglio.ShowTextAt(473, 592, DatoG(56))
        PDFFoglio.ShowTextAt(500, 592, FormattaADestra(DatoG(57), 1, 3))
        PDFFoglio.ShowTextAt(545, 592, DatoG(58))

        PDFFoglio.ShowTextAt(139, 603, DatoG(59))
        PDFFoglio.ShowTextAt(175, 603, DatoG(60))
        PDFFoglio.ShowTextAt(213, 603, DatoG(61))
        PDFFoglio.ShowTextAt(242, 603, DatoG(62))
        PDFFoglio.ShowTextAt(435, 603, DatoG(63))
        PDFFoglio.ShowTextAt(473, 603, DatoG(64))
        PDFFoglio.ShowTextAt(500, 603, FormattaADestra(DatoG(65), 1, 3))
        PDFFoglio.ShowTextAt(545, 603, DatoG(66))

        PDFFoglio.ShowTextAt(388, 617, DatoG(67))

        ' Slots 801 to 813 fill three rows of up to five amounts each at the foot of the page.
        PDFFoglio.ShowTextAt(145, 663, FormattaADestra(Dato(801), 11, 2))
        PDFFoglio.ShowTextAt(230, 663, FormattaADestra(Dato(802), 11, 2))
        PDFFoglio.ShowTextAt(316, 663, FormattaADestra(Dato(803), 11, 2))
        PDFFoglio.ShowTextAt(404, 663, FormattaADestra(Dato(804), 11, 2))
        PDFFoglio.ShowTextAt(490, 663, FormattaADestra(Dato(805), 11, 2))

        PDFFoglio.ShowTextAt(145, 688, FormattaADestra(Dato(806), 11, 2))
        PDFFoglio.ShowTextAt(230, 688, FormattaADestra(Dato(807), 11, 2))
        PDFFoglio.ShowTextAt(316, 688, FormattaADestra(Dato(808), 11, 2))
        PDFFoglio.ShowTextAt(404, 688, FormattaADestra(Dato(809), 11, 2))
        PDFFoglio.ShowTextAt(490, 688, FormattaADestra(Dato(810), 11, 2))

        PDFFoglio.ShowTextAt(145, 711, FormattaADestra(Dato(811), 11, 2))
        PDFFoglio.ShowTextAt(230, 711, FormattaADestra(Dato(812), 11, 2))
        PDFFoglio.ShowTextAt(316, 711, FormattaADestra(Dato(813), 11, 2))

        ' Queued after sheet 2 of the same module, so sheets 2, 3 and 4 appear in order for each
        ' module.
        SalvaFile(PDFFoglio)

    End Sub

    '_____________________________________________________________________________________________________________________________________________
    '-----------------------------------------------------------------------------------------------------------------------------------------------
    'Foglio 4
    Public Sub CreaFoglio4(ByVal Dato() As String, ByVal PROGRESSIVO As String, ByVal MODULO As String, ByVal CF As String, ByVal DatoG1() As String, ByVal DatoG2() As String, ByVal DatoG3() As String)

        ' Fills sheet 4 from F4 and from three 12-box arrays. DatoG1, DatoG2 and DatoG3 come from
        ' slots 8, 14 and 34, where each non-zero character became an X.
        Dim PDFFoglio As PDFDocument4 = New PDFDocument4Class()
        Dim fontId As Int32
        Dim X As Short
        Dim I As Short
        Dim Appo As String = ""
        Dim Appo1 As String = ""

        PDFFoglio.SetLicenseData("YOUR_LICENSE_NAME", "YOUR_LICENSE_KEY")
        PDFFoglio.Open(PathModelli & "\4.pdf")

        fontId = PDFFoglio.AddFont("Lucida Console", False, False, False, False, 1) 'Use unicode ttf-font
        PDFFoglio.UseFont(fontId, 8) 'Enable the new font

        PDFFoglio.ShowTextAt(128, 27, CF)
        If Len(MODULO) = 2 Then
            Appo = Mid(MODULO, 1, 1)
            Appo1 = Mid(MODULO, 2, 1)
            PDFFoglio.ShowTextAt(544, 27, Appo)
            PDFFoglio.ShowTextAt(560, 27, Appo1)
        ElseIf Len(MODULO) = 1 Then
            Appo = Mid(MODULO, 1, 1)
            PDFFoglio.ShowTextAt(560, 27, Appo)
        End If

        PDFFoglio.ShowTextAt(126, 76, Dato(1))
        PDFFoglio.ShowTextAt(228, 76, DaBooleanAX(Dato(2)))
        PDFFoglio.ShowTextAt(270, 76, DaBooleanAX(Dato(3)))
        PDFFoglio.ShowTextAt(303, 76, FormattaADestra(Dato(4), 13, 2))
        PDFFoglio.ShowTextAt(404, 76, FormattaADestra(Dato(5), 13, 2))
        PDFFoglio.ShowTextAt(490, 76, FormattaADestra(Dato(6), 13, 2))

        ' In test mode the flags in slots 7, 13 and 33 are forced to "1" so their boxes show a
        ' mark.
        If Prova = True Then Dato(7) = "1"

        PDFFoglio.ShowTextAt(373, 111, DaBooleanAX(Dato(7)))

        ' The 12 boxes start at x 394 and step 14 each, so box 12 lands at 394 + 11 × 14 = 548.
        ' Rows 111, 171 and 291 use the same spacing.
        X = 394
        For I = 1 To 12
            PDFFoglio.ShowTextAt(X, 111, DatoG1(I))
            X = X + 14
        Next

        PDFFoglio.ShowTextAt(126, 136, FormattaADestra(Dato(9), 13, 2))
        PDFFoglio.ShowTextAt(248, 136, FormattaADestra(Dato(10), 13, 2))
        PDFFoglio.ShowTextAt(363, 136, FormattaADestra(Dato(11), 13, 2))
        PDFFoglio.ShowTextAt(480, 136, FormattaADestra(Dato(12), 13, 2))


        If Prova = True Then Dato(13) = "1"
        PDFFoglio.ShowTextAt(373, 171, DaBooleanAX(Dato(13)))

        X = 394
        For I = 1 To 12
            PDFFoglio.ShowTextAt(X, 171, DatoG2(I))
            X = X + 14
        Next


        PDFFoglio.ShowTextAt(126, 209, Dato(15))  'CODICE FISCALE
        PDFFoglio.ShowTextAt(248, 209, Dato(16))
        PDFFoglio.ShowTextAt(342, 209, Dato(17))
        PDFFoglio.ShowTextAt(411, 209, Dato(18))
        PDFFoglio.ShowTextAt(430, 209, Dato(19))
        PDFFoglio.ShowTextAt(469, 209, Dato(20))
        PDFFoglio.ShowTextAt(483, 209, Dato(21))
        PDFFoglio.ShowTextAt(521, 209, Dato(22))
        PDFFoglio.ShowTextAt(126, 232, FormattaADestra(Dato(23), 11, 2))
        PDFFoglio.ShowTextAt(223, 232, FormattaADestra(Dato(24), 11, 2))
        PDFFoglio.ShowTextAt(313, 232, FormattaADestra(Dato(25), 11, 2))
        PDFFoglio.ShowTextAt(402, 232, FormattaADestra(Dato(26), 11, 2))
        PDFFoglio.ShowTextAt(493, 232, FormattaADestra(Dato(27), 11, 2))
        PDFFoglio.ShowTextAt(126, 256, FormattaADestra(Dato(28), 11, 2))
        PDFFoglio.ShowTextAt(223, 256, FormattaADestra(Dato(29), 11, 2))
        PDFFoglio.ShowTextAt(313, 256, FormattaADestra(Dato(30), 11, 2))
        PDFFoglio.ShowTextAt(402, 256, FormattaADestra(Dato(31), 11, 2))
        PDFFoglio.ShowTextAt(493, 256, FormattaADestra(Dato(32), 11, 2))


        If Prova = True Then Dato(33) = "1"
        PDFFoglio.ShowTextAt(373, 291, DaBooleanAX(Dato(33)))

        X = 394
        For I = 1 To 12
            PDFFoglio.ShowTextAt(X, 291, DatoG3(I))
            X = X + 14
        Next
        PDFFoglio.ShowTextAt(126, 317, Dato(49))
        PDFFoglio.ShowTextAt(291, 317, Dato(50))

        PDFFoglio.ShowTextAt(126, 339, Dato(51))
        PDFFoglio.ShowTextAt(184, 339, Dato(52))
        PDFFoglio.ShowTextAt(284, 339, Dato(53))
        PDFFoglio.ShowTextAt(342, 339, FormattaADestra(Dato(54), 11, 2))
        PDFFoglio.ShowTextAt(443, 339, FormattaADestra(Dato(55), 11, 2))
        PDFFoglio.ShowTextAt(126, 362, FormattaADestra(Dato(56), 11, 2))
        PDFFoglio.ShowTextAt(235, 362, FormattaADestra(Dato(57), 11, 2))
        PDFFoglio.ShowTextAt(345, 362, DaBooleanAX(Dato(58)))
        PDFFoglio.ShowTextAt(394, 362, FormattaADestra(Dato(59), 11, 2))


        PDFFoglio.ShowTextAt(126, 400, Dato(71))

        ' A lone "X", which is what test mode stores, is widened to eleven X characters so that
        ' each box below gets one. Each of the first 11 characters then prints at its own x
        ' position; shorter text leaves the later boxes empty.
        If Dato(72) = "X" Then Dato(72) = "XXXXXXXXXXX"
        If Len(Dato(72)) > 0 Then
            PDFFoglio.ShowTextAt(164, 400, Mid(Dato(72), 1, 1))
            PDFFoglio.ShowTextAt(175, 400, Mid(Dato(72), 2, 1))
            PDFFoglio.ShowTextAt(193, 400, Mid(Dato(72), 3, 1))
            PDFFoglio.ShowTextAt(209, 400, Mid(Dato(72), 4, 1))
            PDFFoglio.ShowTextAt(222, 400, Mid(Dato(72), 5, 1))
            PDFFoglio.ShowTextAt(237, 400, Mid(Dato(72), 6, 1))
            PDFFoglio.ShowTextAt(251, 400, Mid(Dato(72), 7, 1))
            PDFFoglio.ShowTextAt(265, 400, Mid(Dato(72), 8, 1))
            PDFFoglio.ShowTextAt(278, 400, Mid(Dato(72), 9, 1))
            PDFFoglio.ShowTextAt(294, 400, Mid(Dato(72), 10, 1))
            PDFFoglio.ShowTextAt(307, 400, Mid(Dato(72), 11, 1))
        End If

        ' Slashes are removed, and only a value of exactly four characters is split into two
        ' pairs: "12/34" becomes "1234", which prints as "12" and "34". Any other length prints
        ' nothing. A test-mode "X" prints "XX" in both places.
        Dato(73) = Replace(Dato(73), "/", "")
        Dato(74) = Replace(Dato(74), "/", "")
        If Dato(73) = "X" Then
            PDFFoglio.ShowTextAt(341, 400, "XX")
            PDFFoglio.ShowTextAt(361, 400, "XX")
        ElseIf Len(Dato(73)) = 4 Then
            PDFFoglio.ShowTextAt(341, 400, Mid(Dato(73), 1, 2))
            PDFFoglio.ShowTextAt(361, 400, Mid(Dato(73), 3, 2))
        End If
        If Dato(74) = "X" Then
            PDFFoglio.ShowTextAt(412, 400, "XX")
            PDFFoglio.ShowTextAt(432, 400, "XX")
        ElseIf Len(Dato(74)) = 4 Then
            PDFFoglio.ShowTextAt(412, 400, Mid(Dato(74), 1, 2))
            PDFFoglio.ShowTextAt(432, 400, Mid(Dato(74), 3, 2))
        End If
        PDFFoglio.ShowTextAt(480, 400, Dato(75))
        PDFFoglio.ShowTextAt(548, 400, DaBooleanAX(Dato(76)))

        ' Saved and queued as the last page of this module's G2 part.
        SalvaFile(PDFFoglio)

    End Sub

    ''' <summary>
    ''' Prints sheet 7 from the sheet-1 array. It uses slot 1, the company CF, and slots 12 to 20,
    ''' the subject's CF, names, sex and birth data.
    ''' </summary>
    Public Sub CreaFoglio7(ByVal Dato() As String)

        Dim PDFFoglio As PDFDocument4 = New PDFDocument4Class()
        Dim fontId As Int32 = 0
        Dim Appo As String = ""
        Dim Appo1 As String = ""

        ' With no company CF the page is skipped entirely; no template is opened and nothing is
        ' queued.
        If Len(Dato(1)) = 0 Then Exit Sub

        PDFFoglio.SetLicenseData("YOUR_LICENSE_NAME", "YOUR_LICENSE_KEY")
        PDFFoglio.Open(PathModelli & "\7.pdf")

        fontId = PDFFoglio.AddFont("Lucida Console", False, False, False, False, 1) 'Use unicode ttf-font
        PDFFoglio.UseFont(fontId, 8) 'Enable the new font

        PDFFoglio.ShowTextAt(108, 158, Dato(1))
        PDFFoglio.ShowTextAt(108, 230, Dato(12))
        PDFFoglio.ShowTextAt(108, 280, Dato(13))
        PDFFoglio.ShowTextAt(320, 280, Dato(14))
        PDFFoglio.ShowTextAt(542, 280, Dato(15))
        PDFFoglio.ShowTextAt(108, 330, Dato(16))
        PDFFoglio.ShowTextAt(151, 330, Dato(17))
        PDFFoglio.ShowTextAt(180, 330, Dato(18))
        PDFFoglio.ShowTextAt(223, 330, Dato(19))
        PDFFoglio.ShowTextAt(519, 330, Dato(20))


        SalvaFile(PDFFoglio)

    End Sub

    ''' <summary>
    ''' Prints the 16 CF characters in boxes on sheet 8. The parameter's name matches the field, but
    ''' the method prints whichever array it receives: CFSPEZZATO in normal mode and CFAZ in test
    ''' mode.
    ''' </summary>
    Public Sub CreaFoglio8(ByVal CFSPEZZATO() As String)

        Dim PDFFoglio As PDFDocument4 = New PDFDocument4Class()
        Dim fontId As Int32 = 0
        Dim Appo As String = ""
        Dim Appo1 As String = ""

        PDFFoglio.SetLicenseData("YOUR_LICENSE_NAME", "YOUR_LICENSE_KEY")
        PDFFoglio.Open(PathModelli & "\8.pdf")

        fontId = PDFFoglio.AddFont("Lucida Console", False, False, False, False, 1) 'Use unicode ttf-font
        PDFFoglio.UseFont(fontId, 8) 'Enable the new font

        ' The boxes start at x 92 and step 14, so character 16 sits at 92 + 15 × 14 = 302. Slots
        ' left empty print nothing.
        Dim POSX As Int16 = 92
        Dim I As Int32

        For I = 1 To 16
            PDFFoglio.ShowTextAt(POSX, 31, CFSPEZZATO(I))
            POSX = POSX + 14
        Next I


        SalvaFile(PDFFoglio)

    End Sub

    'Foglio 6
    Public Sub CreaFoglio6(ByVal Dato() As String, ByVal PROGRESSIVO As String, ByVal MODULO As String, ByVal CF As String)

        ' Fills sheet 6 from one H row's F7 array. Slots 1 to 39 fill the upper rows, 101 to 108
        ' fill two lines at y 518 and 542, and 131 to 138 fill two lines at y 592 and 627. The
        ' other filled slots are not printed here.
        Dim PDFFoglio As PDFDocument4 = New PDFDocument4Class()
        Dim fontId As Int32
        Dim I As Short = 0
        Dim Appo As String = ""
        Dim Appo1 As String = ""
        Dim RIGO As Integer = 0
        PDFFoglio.SetLicenseData("YOUR_LICENSE_NAME", "YOUR_LICENSE_KEY")

        PDFFoglio.Open(PathModelli & "\6.pdf")

        fontId = PDFFoglio.AddFont("Lucida Console", False, False, False, False, 1) 'Use unicode ttf-font
        PDFFoglio.UseFont(fontId, 8) 'Enable the new font

        PDFFoglio.ShowTextAt(128, 27, CF)
        If Len(MODULO) = 2 Then
            Appo = Mid(MODULO, 1, 1)
            Appo1 = Mid(MODULO, 2, 1)
            PDFFoglio.ShowTextAt(544, 27, Appo)
            PDFFoglio.ShowTextAt(560, 27, Appo1)
        ElseIf Len(MODULO) = 1 Then
            Appo = Mid(MODULO, 1, 1)
            PDFFoglio.ShowTextAt(560, 27, Appo)
        End If
        ' RIGO holds the y position of the row being printed and is set before each row.
        RIGO = 110

        PDFFoglio.ShowTextAt(131, RIGO, Dato(1))  'Codice Fiscale
        RIGO = 147
        PDFFoglio.ShowTextAt(168, RIGO, Dato(2))
        ' Test mode forces the flags in slots 3, 36, 104 and 108 to "1" so DaBooleanAX has a value
        ' to show.
        If Prova = True Then Dato(3) = "1"
        PDFFoglio.ShowTextAt(225, RIGO, DaBooleanAX(Dato(3)))
        PDFFoglio.ShowTextAt(312, RIGO, FormattaADestra(Dato(4), 11, 2))
        PDFFoglio.ShowTextAt(466, RIGO, FormattaADestra(Dato(5), 11, 2))

        RIGO = 185
        PDFFoglio.ShowTextAt(131, RIGO, Dato(6))
        PDFFoglio.ShowTextAt(168, RIGO, FormattaADestra(Dato(7), 15, 2))
        PDFFoglio.ShowTextAt(312, RIGO, FormattaADestra(Dato(8), 15, 2))
        PDFFoglio.ShowTextAt(466, RIGO, FormattaADestra(Dato(9), 15, 2))

        RIGO = 218
        PDFFoglio.ShowTextAt(168, RIGO, FormattaADestra(Dato(10), 15, 2))
        PDFFoglio.ShowTextAt(312, RIGO, FormattaADestra(Dato(11), 15, 2))
        PDFFoglio.ShowTextAt(466, RIGO, FormattaADestra(Dato(12), 15, 2))

        RIGO = 255
        PDFFoglio.ShowTextAt(168, RIGO, FormattaADestra(Dato(13), 15, 2))
        PDFFoglio.ShowTextAt(312, RIGO, FormattaADestra(Dato(14), 15, 2))
        PDFFoglio.ShowTextAt(466, RIGO, FormattaADestra(Dato(15), 15, 2))

        RIGO = 289
        PDFFoglio.ShowTextAt(168, RIGO, FormattaADestra(Dato(16), 15, 2))
        PDFFoglio.ShowTextAt(312, RIGO, FormattaADestra(Dato(17), 15, 2))
        PDFFoglio.ShowTextAt(466, RIGO, FormattaADestra(Dato(18), 15, 2))

        RIGO = 325
        PDFFoglio.ShowTextAt(168, RIGO, FormattaADestra(Dato(19), 15, 2))
        PDFFoglio.ShowTextAt(312, RIGO, FormattaADestra(Dato(20), 15, 2))
        PDFFoglio.ShowTextAt(466, RIGO, FormattaADestra(Dato(21), 15, 2))

        RIGO = 361
        ' Slots 29, 30 and 31 to 33 are printed as stored, without right alignment.
        PDFFoglio.ShowTextAt(131, RIGO, Dato(29))
        PDFFoglio.ShowTextAt(312, RIGO, Dato(30))

        RIGO = 396
        PDFFoglio.ShowTextAt(168, RIGO, Dato(31))
        PDFFoglio.ShowTextAt(312, RIGO, Dato(32))
        PDFFoglio.ShowTextAt(466, RIGO, Dato(33))

        RIGO = 433
        PDFFoglio.ShowTextAt(168, RIGO, FormattaADestra(Dato(34), 15, 2))
        PDFFoglio.ShowTextAt(312, RIGO, FormattaADestra(Dato(35), 15, 2))
        If Prova = True Then Dato(36) = "1"
        PDFFoglio.ShowTextAt(466, RIGO, DaBooleanAX(Dato(36)))

        RIGO = 469
        PDFFoglio.ShowTextAt(168, RIGO, FormattaADestra(Dato(37), 15, 2))
        PDFFoglio.ShowTextAt(312, RIGO, FormattaADestra(Dato(38), 15, 2))
        PDFFoglio.ShowTextAt(466, RIGO, FormattaADestra(Dato(39), 15, 2))


        ' Two lines with the same layout: a code, two amounts and a flag in slots 101 to 104 and
        ' 105 to 108.
        RIGO = 518
        PDFFoglio.ShowTextAt(140, RIGO, Dato(101))  'C1
        PDFFoglio.ShowTextAt(291, RIGO, FormattaADestra(Dato(102), 11, 2))  'C2
        PDFFoglio.ShowTextAt(444, RIGO, FormattaADestra(Dato(103), 11, 2))  'C3
        If Prova = True Then Dato(104) = "1"
        PDFFoglio.ShowTextAt(549, RIGO, DaBooleanAX(Dato(104)))

        RIGO = 542
        PDFFoglio.ShowTextAt(140, RIGO, Dato(105))  'C1
        PDFFoglio.ShowTextAt(291, RIGO, FormattaADestra(Dato(106), 11, 2))  'C2
        PDFFoglio.ShowTextAt(444, RIGO, FormattaADestra(Dato(107), 11, 2))  'C3
        If Prova = True Then Dato(108) = "1"
        PDFFoglio.ShowTextAt(549, RIGO, DaBooleanAX(Dato(108)))

        ' Two lines of four right-aligned amounts, from slots 131 to 134 and 135 to 138.
        RIGO = 592
        PDFFoglio.ShowTextAt(157, RIGO, FormattaADestra(Dato(131), 11, 2))  'C1
        PDFFoglio.ShowTextAt(257, RIGO, FormattaADestra(Dato(132), 11, 2))  'C2
        PDFFoglio.ShowTextAt(396, RIGO, FormattaADestra(Dato(133), 11, 2))  'C3
        PDFFoglio.ShowTextAt(490, RIGO, FormattaADestra(Dato(134), 11, 2))

        RIGO = 627
        PDFFoglio.ShowTextAt(157, RIGO, FormattaADestra(Dato(135), 11, 2))  'C1
        PDFFoglio.ShowTextAt(257, RIGO, FormattaADestra(Dato(136), 11, 2))  'C2
        PDFFoglio.ShowTextAt(396, RIGO, FormattaADestra(Dato(137), 11, 2))  'C3
        PDFFoglio.ShowTextAt(490, RIGO, FormattaADestra(Dato(138), 11, 2))


        ' Queued in H-row order, after the subject's module pages and in place of sheets 7 and 8.
        SalvaFile(PDFFoglio)

    End Sub
    '__________________________________________________________________________________________


End Class
