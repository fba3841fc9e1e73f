' Writes empty CSV templates and imports filled ones for three semicolon-separated layouts: a
' 575-column G layout, an 86-column H layout and a two-column notes layout. The options
' optQuadroG, optQuadroH and optQuadroGNote pick the layout. cmdGeneraFileEsempio writes only the
' header row, and cmdImporta hands off to ImportaG, ImportaH or ImportaGNote, which read the file
' through Chilkat.Csv. The G and H importers copy every cell by position into shared variables,
' set an anomaly flag in Dato(24) and call frmModello.AggiungiRiga once per row. The notes
' importer edits rows already in frmModello.dsG3. Readers and templates must list columns in the
' same order.
Imports System.IO
Imports Chilkat
''' <summary>
''' Declares no fields of its own. Every value read from a file goes into variables declared outside
''' this class, such as Dato, NModuloQG, NModuloQH, ANNOTAZIONI and the coded fields (AU…, DB…, DC…,
''' DF…, DN…). Those variables keep their contents between rows and between calls.
''' </summary>
Public Class frmImportaCSV

    ''' <summary>
    ''' Builds the template for each checked option. A template is a single header line that names
    ''' every column in exactly the order the matching importer reads it. Adding, removing or
    ''' reordering a header here must be matched by the same change in the importer and in its
    ''' NColumns count. Otherwise every later column is read into the wrong variable, or the whole
    ''' file is rejected.
    ''' </summary>
    Private Sub cmdGeneraFileEsempio_Click(sender As Object, e As EventArgs) Handles cmdGeneraFileEsempio.Click
        ' Any runtime error in the handler, including a failed file delete or write, jumps to
        ' errGestione. That label reports the error and then ends the program.
        On Error GoTo errGestione
        ' One variable serves all three branches below. Each branch assigns it again from its own
        ' save dialog, so no name carries over from one layout to the next.
        Dim NomeFile As String = ""

        ' The three option blocks are separate Ifs, not ElseIf. If more than one option were
        ' checked, each checked block would open its own dialog and write its own file, in the
        ' order G, H, notes.
        If optQuadroG.Checked = True Then

            ' Suggested file name shown in the save dialog. The user may change it, and only the
            ' name returned by the dialog is used.
            SaveFileDialogCSV.FileName = "G_dipendenti.csv"
            SaveFileDialogCSV.Title = "Crea file CSV"
            ' SpecialFolder.Personal is the user's Documents folder. Every dialog in this form
            ' starts there.
            SaveFileDialogCSV.InitialDirectory = Environment.GetFolderPath(Environment.SpecialFolder.Personal)
            ' Cancelling leaves the handler before the form is disabled or any file is touched.
            ' Nothing is written, and no completion message appears.
            If SaveFileDialogCSV.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                Exit Sub
            End If
            NomeFile = SaveFileDialogCSV.FileName

            ' Guards against an empty name coming back from the dialog. When it is empty, nothing
            ' is written for this layout, but control still reaches the completion message at the
            ' end.
            If NomeFile <> "" Then

                ' Disables the form and shows the wait cursor while the header is written. Both
                ' are undone just before the normal exit of the handler.
                Me.Enabled = False
                Me.UseWaitCursor = True

                ' Deletes any file already at the chosen path. The writer below is opened with
                ' append set to False in any case, so the new file never holds content from the
                ' old one.
                If File.Exists(NomeFile) Then
                    Kill(NomeFile)
                End If

                ' Encoding.UTF8 makes the StreamWriter write a byte-order mark before the first
                ' header. The reader must cope with that mark in front of the first column name.
                Using Sw As New StreamWriter(NomeFile, False, System.Text.Encoding.UTF8)

                    ' Headers go out with Write rather than WriteLine, so the file is one line
                    ' with no line terminator. Each name except the last is followed by ";", the
                    ' delimiter every importer sets on Chilkat.Csv.
                    Sw.Write("1CF;")
                    Sw.Write("2COGNOME;")
                    Sw.Write("3NOME;")
                    Sw.Write("4SESSO;")
                    Sw.Write("5DATANASCITA;")
                    Sw.Write("6COMUNENASCITA;")
                    Sw.Write("7PRNASCITA;")
                    Sw.Write("8CATECORIEPARTICOLARI;")
                    Sw.Write("9EVENTIECCEZ;")
                    Sw.Write("10CASIDIESCLUSIONE;")
                    ' Columns 10 to 15 are read into Dato(11) to Dato(16). The importers treat
                    ' Dato(11) and Dato(14) as tests: when either is blank, the two cells that
                    ' follow it are cleared.
                    Sw.Write("20COMUNE2015;") 'Campi Facoltativi
                    Sw.Write("21PR2015;")
                    Sw.Write("22CODICECOMUNE2015;")
                    Sw.Write("23COMUNE2016;")
                    Sw.Write("24PR2016;")
                    Sw.Write("25CODICECOMUNE2016;")
                    Sw.Write("30RCF;")
                    Sw.Write("40ECF;")
                    Sw.Write("41ELOCALITA;")
                    Sw.Write("42EINDIRIZZO;")
                    ' Columns 20 and 21 are read out of numeric order. Column 20 goes through
                    ' DaXABoolean into Dato(32), and column 21 goes into Dato(21). These two
                    ' headers complete the 22-column prefix shared by the G and H templates.
                    Sw.Write("43ENORESSHUMAKER;")
                    Sw.Write("44ECODICESTATO;")
                    ' DB001001 sits at column 22, where ImportaG starts its Jump counter. The
                    ' DB001 group runs to DB001572 at column 290, 269 columns in all, counting the
                    ' blank separator lines as nothing.
                    Sw.Write("DB001001;")
                    Sw.Write("DB001002;")
                    Sw.Write("DB001003;")
                    Sw.Write("DB001004;")
                    Sw.Write("DB001005;")
                    Sw.Write("DB001006;")
                    Sw.Write("DB001007;")
                    Sw.Write("DB001008;")
                    Sw.Write("DB001009;")
                    Sw.Write("DB001010;")
                    Sw.Write("DB001011;")
                    Sw.Write("DB001021;")
                    Sw.Write("DB001022;")
                    Sw.Write("DB001023;")
                    Sw.Write("DB001024;")
                    Sw.Write("DB001025;")
                    Sw.Write("DB001026;")
                    Sw.Write("DB001027;")
                    Sw.Write("DB001028;")
                    Sw.Write("DB001029;")
                    Sw.Write("DB001030;")
                    Sw.Write("DB001031;")
                    Sw.Write("DB001032;")
                    Sw.Write("DB001033;")
                    Sw.Write("DB001034;")
                    Sw.Write("DB001035;")
                    Sw.Write("DB001036;")
                    Sw.Write("DB001051;")
                    Sw.Write("DB001052;")
                    Sw.Write("DB001061;")
                    Sw.Write("DB001062;")
                    Sw.Write("DB001063;")
                    Sw.Write("DB001064;")
                    Sw.Write("DB001071;")
                    Sw.Write("DB001072;")
                    Sw.Write("DB001073;")
                    Sw.Write("DB001074;")
                    Sw.Write("DB001075;")
                    Sw.Write("DB001081;")
                    Sw.Write("DB001082;")
                    Sw.Write("DB001083;")
                    Sw.Write("DB001084;")
                    Sw.Write("DB001085;")
                    Sw.Write("DB001091;")
                    Sw.Write("DB001092;")
                    Sw.Write("DB001093;")
                    Sw.Write("DB001094;")
                    Sw.Write("DB001101;")
                    Sw.Write("DB001102;")
                    Sw.Write("DB001106;")
                    Sw.Write("DB001107;")
                    Sw.Write("DB001111;")
                    Sw.Write("DB001112;")
                    Sw.Write("DB001121;")
                    Sw.Write("DB001122;")
                    Sw.Write("DB001123;")
                    Sw.Write("DB001124;")
                    Sw.Write("DB001125;")
                    Sw.Write("DB001126;")
                    Sw.Write("DB001127;")
                    Sw.Write("DB001128;")
                    Sw.Write("DB001131;")
                    Sw.Write("DB001132;")
                    Sw.Write("DB001133;")
                    Sw.Write("DB001141;")
                    Sw.Write("DB001142;")
                    Sw.Write("DB001143;")
                    Sw.Write("DB001151;")
                    Sw.Write("DB001152;")
                    Sw.Write("DB001153;")
                    Sw.Write("DB001161;")
                    Sw.Write("DB001162;")
                    Sw.Write("DB001163;")
                    Sw.Write("DB001164;")
                    Sw.Write("DB001165;")
                    Sw.Write("DB001166;")
                    Sw.Write("DB001167;")
                    Sw.Write("DB001261;")
                    Sw.Write("DB001262;")
                    Sw.Write("DB001263;")
                    Sw.Write("DB001264;")
                    Sw.Write("DB001271;")
                    Sw.Write("DB001272;")
                    Sw.Write("DB001273;")
                    Sw.Write("DB001274;")
                    Sw.Write("DB001275;")
                    Sw.Write("DB001281;")
                    Sw.Write("DB001282;")
                    Sw.Write("DB001283;")
                    Sw.Write("DB001284;")
                    Sw.Write("DB001285;")
                    Sw.Write("DB001291;")
                    Sw.Write("DB001292;")
                    Sw.Write("DB001293;")
                    Sw.Write("DB001294;")
                    Sw.Write("DB001301;")
                    Sw.Write("DB001302;")
                    Sw.Write("DB001306;")
                    Sw.Write("DB001307;")
                    Sw.Write("DB001311;")
                    Sw.Write("DB001312;")
                    Sw.Write("DB001321;")
                    Sw.Write("DB001322;")
                    Sw.Write("DB001323;")
                    Sw.Write("DB001324;")
                    Sw.Write("DB001325;")
                    Sw.Write("DB001326;")
                    Sw.Write("DB001327;")
                    Sw.Write("DB001328;")
                    Sw.Write("DB001331;")
                    Sw.Write("DB001332;")
                    Sw.Write("DB001333;")
                    Sw.Write("DB001341;") 'AL 2015
                    Sw.Write("DB001342;")
                    Sw.Write("DB001343;")
                    Sw.Write("DB001344;")
                    Sw.Write("DB001345;")
                    Sw.Write("DB001346;")
                    Sw.Write("DB001347;")
                    Sw.Write("DB001348;")
                    Sw.Write("DB001349;")
                    Sw.Write("DB001350;")
                    Sw.Write("DB001351;")
                    Sw.Write("DB001352;")
                    Sw.Write("DB001361;")
                    Sw.Write("DB001362;")
                    Sw.Write("DB001363;")
                    Sw.Write("DB001364;")
                    Sw.Write("DB001365;")
                    Sw.Write("DB001366;")
                    Sw.Write("DB001367;")
                    Sw.Write("DB001368;")
                    Sw.Write("DB001369;")
                    Sw.Write("DB001370;")
                    Sw.Write("DB001371;")
                    Sw.Write("DB001372;")
                    Sw.Write("DB001373;")
                    Sw.Write("DB001374;")
                    Sw.Write("DB001375;")
                    Sw.Write("DB001376;")
                    Sw.Write("DB001377;")
                    Sw.Write("DB001378;")

                    Sw.Write("DB001391;") 'DALLA 2015
                    Sw.Write("DB001392;")
                    Sw.Write("DB001393;")
                    Sw.Write("DB001394;")
                    Sw.Write("DB001395;")
                    Sw.Write("DB001396;")
                    Sw.Write("DB001397;") 'Cod Tributo "BR"
                    Sw.Write("DB001399;")
                    Sw.Write("DB001411;")
                    Sw.Write("DB001412;")
                    Sw.Write("DB001413;")
                    Sw.Write("DB001414;")
                    Sw.Write("DB001415;")
                    Sw.Write("DB001416;")
                    Sw.Write("DB001417;")
                    Sw.Write("DB001418;")
                    Sw.Write("DB001419;") 'Contributo solidarieta dalla 2015
                    Sw.Write("DB001420;")
                    Sw.Write("DB001421;")
                    Sw.Write("DB001422;")

                    Sw.Write("DB001423;") 'dalla 2015
                    Sw.Write("DB001424;")
                    Sw.Write("DB001425;")
                    Sw.Write("DB001426;")
                    Sw.Write("DB001427;")
                    Sw.Write("DB001431;") 'fine dalla 2015

                    Sw.Write("DB001432;")
                    Sw.Write("DB001433;")
                    Sw.Write("DB001434;")
                    Sw.Write("DB001435;")
                    Sw.Write("DB001436;")
                    Sw.Write("DB001437;")
                    Sw.Write("DB001438;")
                    Sw.Write("DB001439;")
                    Sw.Write("DB001440;")
                    Sw.Write("DB001441;")
                    Sw.Write("DB001442;")

                    Sw.Write("DB001443;") 'dalla 2015
                    Sw.Write("DB001444;")
                    Sw.Write("DB001451;")
                    Sw.Write("DB001452;")
                    Sw.Write("DB001453;")
                    Sw.Write("DB001454;")
                    Sw.Write("DB001455;")
                    Sw.Write("DB001456;")
                    Sw.Write("DB001457;")
                    Sw.Write("DB001458;")
                    Sw.Write("DB001459;")
                    Sw.Write("DB001460;")
                    Sw.Write("DB001461;")
                    Sw.Write("DB001462;")

                    Sw.Write("DB001465;") 'dalla 2015
                    Sw.Write("DB001466;")
                    Sw.Write("DB001467;")
                    Sw.Write("DB001468;")
                    Sw.Write("DB001469;")
                    Sw.Write("DB001470;")
                    Sw.Write("DB001471;")
                    Sw.Write("DB001472;")
                    Sw.Write("DB001473;")
                    Sw.Write("DB001474;")
                    Sw.Write("DB001475;")
                    Sw.Write("DB001476;")
                    Sw.Write("DB001477;")


                    Sw.Write("DB001481;") 'nuovi righi Dalla sempre
                    Sw.Write("DB001482;")
                    Sw.Write("DB001483;")
                    Sw.Write("DB001484;")
                    Sw.Write("DB001485;")
                    Sw.Write("DB001486;")
                    Sw.Write("DB001487;") 'Cod tributo LK 
                    Sw.Write("DB001488;")
                    ' The A89 and B89 headers are two distinct columns at adjacent positions.
                    ' ImportaG reads DB001A89 and then DB001B89, each through CNumero, in this
                    ' same order.
                    Sw.Write("DB001A89;") 'addiz Reg Occ (Aliquota)
                    Sw.Write("DB001B89;") 'addiz Reg Occ (Reddito complessivo)
                    Sw.Write("DB001490;")
                    Sw.Write("DB001491;")
                    Sw.Write("DB001492;")

                    Sw.Write("DB001496;") 'Dalla sempre
                    Sw.Write("DB001497;")
                    Sw.Write("DB001498;")
                    Sw.Write("DB001499;")
                    Sw.Write("DB001500;")
                    Sw.Write("DB001501;")

                    Sw.Write("DB001511;") 'Dalla 2015
                    Sw.Write("DB001512;")
                    Sw.Write("DB001513;")
                    Sw.Write("DB001514;")
                    Sw.Write("DB001515;")
                    Sw.Write("DB001516;")
                    Sw.Write("DB001517;")
                    Sw.Write("DB001518;")
                    Sw.Write("DB001519;")
                    Sw.Write("DB001520;")
                    Sw.Write("DB001521;")
                    Sw.Write("DB001522;")

                    Sw.Write("DB001531;") 'Dalla mandatoria 2015
                    Sw.Write("DB001532;")
                    Sw.Write("DB001533;")
                    Sw.Write("DB001534;")
                    Sw.Write("DB001535;")
                    Sw.Write("DB001536;")

                    Sw.Write("DB001537;") 'Dalla 2015 AL 2016
                    Sw.Write("DB001538;")
                    Sw.Write("DB001539;")
                    Sw.Write("DB001540;")
                    Sw.Write("DB001541;")
                    Sw.Write("DB001542;")
                    Sw.Write("DB001543;")
                    Sw.Write("DB001544;")
                    Sw.Write("DB001545;")
                    Sw.Write("DB001546;")
                    Sw.Write("DB001547;")
                    Sw.Write("DB001548;")
                    Sw.Write("DB001549;")
                    Sw.Write("DB001550;")
                    Sw.Write("DB001551;")
                    Sw.Write("DB001552;")
                    Sw.Write("DB001553;")
                    Sw.Write("DB001554;")

                    Sw.Write("DB001561;") 'Sempre
                    Sw.Write("DB001562;")
                    Sw.Write("DB001563;")
                    Sw.Write("DB001564;")
                    Sw.Write("DB001565;")
                    Sw.Write("DB001566;")

                    Sw.Write("DB001571;") 'cod tributo Mandatorio dal 2014
                    Sw.Write("DB001572;")

                    ' DB601001, DB601004 and DB601005 take columns 291 to 293. ImportaG reads the
                    ' first as a boolean, the second as 16-character text and the third as a
                    ' number limited to 0–12.
                    Sw.Write("DB601001;")
                    Sw.Write("DB601004;")
                    Sw.Write("DB601005;")
                    'Dal 2015

                    Sw.Write("DB602001;")
                    ' The DB602 group begins one line above, with DB602001 at column 294. Each
                    ' group from DB602 to DB609 has seven columns in the order 001, 004, 005, 006,
                    ' A07, B07, 008, and ImportaG repeats that pattern for every group.
                    Sw.Write("DB602004;")
                    Sw.Write("DB602005;")
                    Sw.Write("DB602006;")
                    Sw.Write("DB602A07;")
                    Sw.Write("DB602B07;")
                    Sw.Write("DB602008;")
                    Sw.Write("DB603001;")
                    Sw.Write("DB603004;")
                    Sw.Write("DB603005;")
                    Sw.Write("DB603006;")
                    Sw.Write("DB603A07;")
                    Sw.Write("DB603B07;")
                    Sw.Write("DB603008;")
                    Sw.Write("DB604001;")
                    Sw.Write("DB604004;")
                    Sw.Write("DB604005;")
                    Sw.Write("DB604006;")
                    Sw.Write("DB604A07;")
                    Sw.Write("DB604B07;")
                    Sw.Write("DB604008;")
                    Sw.Write("DB605001;")
                    Sw.Write("DB605004;")
                    Sw.Write("DB605005;")
                    Sw.Write("DB605006;")
                    Sw.Write("DB605A07;")
                    Sw.Write("DB605B07;")
                    Sw.Write("DB605008;")
                    Sw.Write("DB606001;")
                    Sw.Write("DB606004;")
                    Sw.Write("DB606005;")
                    Sw.Write("DB606006;")
                    Sw.Write("DB606A07;")
                    Sw.Write("DB606B07;")
                    Sw.Write("DB606008;")
                    Sw.Write("DB607001;")
                    Sw.Write("DB607004;")
                    Sw.Write("DB607005;")
                    Sw.Write("DB607006;")
                    Sw.Write("DB607A07;")
                    Sw.Write("DB607B07;")
                    Sw.Write("DB607008;")
                    Sw.Write("DB608001;")
                    Sw.Write("DB608004;")
                    Sw.Write("DB608005;")
                    Sw.Write("DB608006;")
                    Sw.Write("DB608A07;")
                    Sw.Write("DB608B07;")
                    Sw.Write("DB608008;")
                    Sw.Write("DB609001;")
                    Sw.Write("DB609004;")
                    Sw.Write("DB609005;")
                    Sw.Write("DB609006;")
                    Sw.Write("DB609A07;")
                    Sw.Write("DB609B07;")
                    Sw.Write("DB609008;")
                    ' DB610001 is a single column, 350, which closes the DB6xx groups (291 to
                    ' 350).
                    Sw.Write("DB610001;")
                    'Da 2016
                    Sw.Write("DC001001;")
                    Sw.Write("DC001002;")
                    Sw.Write("DC001003;")
                    Sw.Write("DC001004;")
                    Sw.Write("DC001005;")
                    Sw.Write("DC001006;")
                    Sw.Write("DC001007;")
                    Sw.Write("DC001008;")
                    Sw.Write("DC001009;")
                    Sw.Write("DC001010;")
                    Sw.Write("DC001011;")
                    Sw.Write("DC001012;")
                    Sw.Write("DC001013;")
                    Sw.Write("DC001014;")
                    Sw.Write("DC001015;")
                    Sw.Write("DC001016;")
                    Sw.Write("DC001017;")
                    Sw.Write("DC001018;")
                    Sw.Write("DC001A19;")
                    Sw.Write("DC001B19;")
                    Sw.Write("DC001020;")
                    Sw.Write("DC001021;")
                    Sw.Write("DC001022;")
                    Sw.Write("DC001023;")
                    Sw.Write("DC001024;")
                    Sw.Write("DC001025;")
                    Sw.Write("DC001026;")
                    Sw.Write("DC001027;")
                    Sw.Write("DC001028;")
                    Sw.Write("DC001029;")
                    Sw.Write("DC001030;")
                    Sw.Write("DC001031;")
                    Sw.Write("DC001032;")
                    Sw.Write("DC001033;")
                    Sw.Write("DC001034;")
                    Sw.Write("DC001049;")
                    Sw.Write("DC001050;")
                    Sw.Write("DC001051;")
                    Sw.Write("DC001052;")
                    Sw.Write("DC001053;")
                    Sw.Write("DC001054;")
                    Sw.Write("DC001055;")
                    Sw.Write("DC001056;")
                    Sw.Write("DC001057;")
                    Sw.Write("DC001058;")
                    Sw.Write("DC001059;")
                    Sw.Write("DC001071;")
                    Sw.Write("DC001072;")
                    Sw.Write("DC001073;")
                    Sw.Write("DC001074;")
                    Sw.Write("DC001075;")
                    Sw.Write("DC001076;")




                    ' The DF001 group fills columns 403 to 529, 127 headers. Within it, the A and
                    ' B pairs (20, 21, 22, 35, 36, 37, 57, 58, 59, 75, 83, 96, 97) each take two
                    ' columns.
                    Sw.Write("DF001801;")
                    Sw.Write("DF001802;")
                    Sw.Write("DF001803;")
                    Sw.Write("DF001804;")
                    Sw.Write("DF001805;")
                    Sw.Write("DF001806;")
                    Sw.Write("DF001807;")
                    Sw.Write("DF001808;")
                    Sw.Write("DF001809;")
                    Sw.Write("DF001810;")
                    Sw.Write("DF001811;")
                    Sw.Write("DF001812;")
                    Sw.Write("DF001813;")
                    Sw.Write("DF001814;")
                    Sw.Write("DF001815;")
                    Sw.Write("DF001816;")
                    Sw.Write("DF001817;")
                    Sw.Write("DF001818;")
                    Sw.Write("DF001819;")
                    Sw.Write("DF001A20;")
                    Sw.Write("DF001B20;")
                    Sw.Write("DF001A21;")
                    Sw.Write("DF001B21;")
                    Sw.Write("DF001A22;")
                    Sw.Write("DF001B22;")
                    Sw.Write("DF001823;")
                    Sw.Write("DF001824;")
                    Sw.Write("DF001825;")
                    Sw.Write("DF001826;")
                    Sw.Write("DF001827;")
                    Sw.Write("DF001828;")
                    Sw.Write("DF001829;")
                    Sw.Write("DF001830;")
                    Sw.Write("DF001831;")
                    Sw.Write("DF001832;")
                    Sw.Write("DF001833;")
                    Sw.Write("DF001834;")
                    Sw.Write("DF001A35;")
                    Sw.Write("DF001B35;")
                    Sw.Write("DF001A36;")
                    Sw.Write("DF001B36;")
                    Sw.Write("DF001A37;")
                    Sw.Write("DF001B37;")
                    Sw.Write("DF001838;")
                    Sw.Write("DF001839;")
                    Sw.Write("DF001840;")
                    Sw.Write("DF001841;")
                    Sw.Write("DF001842;")
                    Sw.Write("DF001843;")
                    Sw.Write("DF001844;")
                    Sw.Write("DF001845;")
                    Sw.Write("DF001846;")
                    Sw.Write("DF001847;")
                    Sw.Write("DF001848;")
                    Sw.Write("DF001849;")
                    Sw.Write("DF001850;")
                    Sw.Write("DF001851;")
                    Sw.Write("DF001852;")
                    Sw.Write("DF001853;")
                    Sw.Write("DF001854;")
                    Sw.Write("DF001855;")
                    Sw.Write("DF001856;")
                    Sw.Write("DF001A57;")
                    Sw.Write("DF001B57;")
                    Sw.Write("DF001A58;")
                    Sw.Write("DF001B58;")
                    Sw.Write("DF001A59;")
                    Sw.Write("DF001B59;")
                    Sw.Write("DF001860;")
                    Sw.Write("DF001861;")
                    Sw.Write("DF001862;")
                    Sw.Write("DF001863;")
                    Sw.Write("DF001864;")
                    Sw.Write("DF001865;")
                    Sw.Write("DF001866;")
                    Sw.Write("DF001867;")
                    Sw.Write("DF001868;")
                    Sw.Write("DF001869;")
                    Sw.Write("DF001870;")
                    Sw.Write("DF001871;")
                    Sw.Write("DF001872;")
                    Sw.Write("DF001873;")
                    Sw.Write("DF001874;")
                    Sw.Write("DF001A75;")
                    Sw.Write("DF001B75;")
                    Sw.Write("DF001876;")
                    Sw.Write("DF001877;")
                    Sw.Write("DF001878;")
                    Sw.Write("DF001879;")
                    Sw.Write("DF001880;")
                    Sw.Write("DF001881;")
                    Sw.Write("DF001882;")
                    Sw.Write("DF001A83;")
                    Sw.Write("DF001B83;")
                    Sw.Write("DF001884;")
                    Sw.Write("DF001885;")
                    Sw.Write("DF001886;")
                    Sw.Write("DF001887;")
                    Sw.Write("DF001888;")
                    Sw.Write("DF001889;")
                    Sw.Write("DF001890;")
                    Sw.Write("DF001891;")
                    Sw.Write("DF001892;")
                    Sw.Write("DF001893;")
                    Sw.Write("DF001894;")
                    Sw.Write("DF001895;")
                    Sw.Write("DF001A96;")
                    Sw.Write("DF001B96;")
                    Sw.Write("DF001A97;")
                    Sw.Write("DF001B97;")
                    Sw.Write("DF001898;")
                    Sw.Write("DF001899;")
                    Sw.Write("DF001900;")
                    Sw.Write("DF001901;")
                    Sw.Write("DF001902;")
                    Sw.Write("DF001903;")
                    Sw.Write("DF001904;")
                    Sw.Write("DF001905;")
                    Sw.Write("DF001906;")
                    Sw.Write("DF001907;")
                    Sw.Write("DF001908;")
                    Sw.Write("DF001909;")
                    Sw.Write("DF001910;")
                    Sw.Write("DF001911;")
                    Sw.Write("DF001914;")
                    Sw.Write("DF001915;")
                    Sw.Write("DF001916;")

                    ' The DN001 group fills columns 530 to 572, 43 headers. ImportaG keeps each of
                    ' these cells to two characters.
                    Sw.Write("DN001001;")
                    Sw.Write("DN001002;")
                    Sw.Write("DN001003;")
                    Sw.Write("DN001004;")
                    Sw.Write("DN001005;")
                    Sw.Write("DN001006;")
                    Sw.Write("DN001007;")
                    Sw.Write("DN001008;")
                    Sw.Write("DN001009;")
                    Sw.Write("DN001010;")
                    Sw.Write("DN001011;")
                    Sw.Write("DN001012;")
                    Sw.Write("DN001013;")
                    Sw.Write("DN001014;")
                    Sw.Write("DN001015;")
                    Sw.Write("DN001016;")
                    Sw.Write("DN001017;")
                    Sw.Write("DN001018;")
                    ' The column is still written, and ImportaG still reads it into DN001019.
                    ' Dropping the header without changing the reader would shift DN001020 and
                    ' everything after it by one column.
                    Sw.Write("DN001019;") 'ANNULLATO
                    Sw.Write("DN001020;")
                    Sw.Write("DN001021;")
                    Sw.Write("DN001022;")
                    Sw.Write("DN001023;")
                    Sw.Write("DN001024;")
                    Sw.Write("DN001025;")
                    Sw.Write("DN001026;")
                    Sw.Write("DN001027;")
                    Sw.Write("DN001028;")
                    Sw.Write("DN001029;")
                    Sw.Write("DN001030;")
                    Sw.Write("DN001031;")
                    Sw.Write("DN001032;")
                    Sw.Write("DN001033;")
                    Sw.Write("DN001034;")
                    Sw.Write("DN001035;")
                    Sw.Write("DN001036;")
                    Sw.Write("DN001037;")
                    Sw.Write("DN001038;")
                    Sw.Write("DN001039;")
                    Sw.Write("DN001040;")
                    Sw.Write("DN001041;")
                    Sw.Write("DN001042;")
                    Sw.Write("DN001043;")
                    ' Column 573. ImportaG reads it into ANNOTAZIONI up to 1400 characters, after
                    ' TogliSpazi has removed its punctuation.
                    Sw.Write("TESTO ANNOTAZIONE;")
                    ' Column 574, the last, with no trailing semicolon. ImportaG copies this cell
                    ' into Dato(25). The count is 22 + 269 + 3 + 57 + 52 + 127 + 43 + 2 = 575,
                    ' which is the NColumns that ImportaG demands.
                    Sw.Write("ORDINE USO INTERNO")

                    ' Flushes and closes the file inside the block. The Dispose that runs at End
                    ' Using then finds the writer already closed.
                    Sw.Close()

                End Using

            End If

        End If

        ' Builds the H template. It has the same 22-column prefix, then 63 AU headers at columns
        ' 22 to 84, then the trailing column at 85. That makes 86 columns, the NColumns that
        ' ImportaH checks.
        If optQuadroH.Checked = True Then

            SaveFileDialogCSV.FileName = "H_autonomo.csv"
            SaveFileDialogCSV.Title = "Crea file CSV"
            SaveFileDialogCSV.InitialDirectory = Environment.GetFolderPath(Environment.SpecialFolder.Personal)
            If SaveFileDialogCSV.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                Exit Sub
            End If
            NomeFile = SaveFileDialogCSV.FileName

            If NomeFile <> "" Then

                Me.Enabled = False
                Me.UseWaitCursor = True

                If File.Exists(NomeFile) Then
                    Kill(NomeFile)
                End If

                Using Sw As New StreamWriter(NomeFile, False, System.Text.Encoding.UTF8)


                    ' This prefix is identical to the one in the G template. ImportaH and ImportaG
                    ' read it into the same Dato slots with the same widths.
                    Sw.Write("1CF;")
                    Sw.Write("2COGNOME;")
                    Sw.Write("3NOME;")
                    Sw.Write("4SESSO;")
                    Sw.Write("5DATANASCITA;")
                    Sw.Write("6COMUNENASCITA;")
                    Sw.Write("7PRNASCITA;")
                    Sw.Write("8CATECORIEPARTICOLARI;")
                    Sw.Write("9EVENTIECCEZ;")
                    Sw.Write("10CASIDIESCLUSIONE;")
                    Sw.Write("20COMUNE2015;") 'Campi Facoltativi
                    Sw.Write("21PR2015;")
                    Sw.Write("22CODICECOMUNE2015;")
                    Sw.Write("23COMUNE2016;")
                    Sw.Write("24PR2016;")
                    Sw.Write("25CODICECOMUNE2016;")
                    Sw.Write("30RCF;")
                    Sw.Write("40ECF;")
                    Sw.Write("41ELOCALITA;")
                    Sw.Write("42EINDIRIZZO;")
                    Sw.Write("43ENORESSHUMAKER;")
                    Sw.Write("44ECODICESTATO;")
                    ' AU001001 is at column 22. The numbering of the codes skips several ranges
                    ' (021–028, 040, 043–051, 063–070, 074–100, 109–130), so header text and
                    ' column index do not line up arithmetically.
                    Sw.Write("AU001001;")
                    Sw.Write("AU001002;")
                    Sw.Write("AU001003;")
                    Sw.Write("AU001004;")
                    Sw.Write("AU001005;")
                    Sw.Write("AU001006;")
                    Sw.Write("AU001007;")
                    Sw.Write("AU001008;")
                    Sw.Write("AU001009;")
                    Sw.Write("AU001010;")
                    Sw.Write("AU001011;")
                    Sw.Write("AU001012;")
                    Sw.Write("AU001013;")
                    Sw.Write("AU001014;")
                    Sw.Write("AU001015;")
                    Sw.Write("AU001016;")
                    Sw.Write("AU001017;")
                    Sw.Write("AU001018;")
                    Sw.Write("AU001019;")
                    Sw.Write("AU001020;")
                    Sw.Write("AU001029;")
                    Sw.Write("AU001030;")
                    Sw.Write("AU001031;")
                    Sw.Write("AU001032;")
                    Sw.Write("AU001033;")
                    Sw.Write("AU001034;")
                    Sw.Write("AU001035;")
                    Sw.Write("AU001036;")
                    Sw.Write("AU001037;")
                    Sw.Write("AU001038;")
                    Sw.Write("AU001039;")
                    Sw.Write("AU001041;")
                    Sw.Write("AU001042;")
                    Sw.Write("AU001052;")
                    Sw.Write("AU001053;")
                    Sw.Write("AU001054;")
                    Sw.Write("AU001055;")
                    Sw.Write("AU001056;")
                    Sw.Write("AU001057;")
                    Sw.Write("AU001058;")
                    Sw.Write("AU001059;")
                    Sw.Write("AU001060;")
                    Sw.Write("AU001061;")
                    Sw.Write("AU001062;")
                    Sw.Write("AU001071;")
                    Sw.Write("AU001072;")
                    Sw.Write("AU001073;")
                    Sw.Write("AU001101;")
                    Sw.Write("AU001102;")
                    Sw.Write("AU001103;")
                    Sw.Write("AU001104;")
                    Sw.Write("AU001105;")
                    Sw.Write("AU001106;")
                    Sw.Write("AU001107;")
                    Sw.Write("AU001108;")
                    Sw.Write("AU001131;")
                    Sw.Write("AU001132;")
                    Sw.Write("AU001133;")
                    Sw.Write("AU001134;")
                    Sw.Write("AU001135;")
                    Sw.Write("AU001136;")
                    Sw.Write("AU001137;")
                    Sw.Write("AU001138;")
                    ' Column 85, the last H column. ImportaH reads it by a fixed index into
                    ' Dato(25).
                    Sw.Write("ORDINE USO INTERNO")
                    Sw.Close()

                End Using

            End If
        End If

        ' The notes template has only the two columns that ImportaGNote checks for: a code in
        ' column 0 used to look up the row, and the note text in column 1.
        If optQuadroGNote.Checked = True Then

            SaveFileDialogCSV.FileName = "G_note_dipendenti.csv"
            SaveFileDialogCSV.Title = "Crea file CSV"
            SaveFileDialogCSV.InitialDirectory = Environment.GetFolderPath(Environment.SpecialFolder.Personal)
            If SaveFileDialogCSV.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                Exit Sub
            End If
            NomeFile = SaveFileDialogCSV.FileName

            If NomeFile <> "" Then

                Me.Enabled = False
                Me.UseWaitCursor = True

                If File.Exists(NomeFile) Then
                    Kill(NomeFile)
                End If

                Using Sw As New StreamWriter(NomeFile, False, System.Text.Encoding.UTF8)


                    ' Column 0 is matched against the CF column of the G3 table when the notes are
                    ' imported.
                    Sw.Write("CF;")
                    Sw.Write("TESTO ANNOTAZIONE")


                    Sw.Close()

                End Using

            End If

        End If
        ' Reached after whichever branches ran. The message also appears when no option was
        ' checked or the dialog returned an empty name.
        MsgBox("Creazione file ultimata.", MsgBoxStyle.Information, "Crea file")
        ' Restores the form that a branch disabled. On this path it is the only place that
        ' re-enables it.
        Me.Enabled = True
        Me.UseWaitCursor = False
        ' Keeps the normal path out of the error block below.
        Exit Sub
errGestione:
        ' Passes the error number, description and a label made of the form caption and handler
        ' name. Whatever GestioneERRORE returns, both outcomes fall through to End, which stops
        ' the whole application.
        If GestioneERRORE(Err.Number, Err.Description, Me.Text & " - cmdGeneraFileEsempio_Click", False) <> "N" Then
            'Resume Next
        End If
        End
    End Sub

    ''' <summary>
    ''' Starts the import for each checked option. The checks are independent Ifs, so several
    ''' checked options would run H, then G, then notes, each with its own file dialog.
    ''' </summary>
    Private Sub cmdImporta_Click(sender As Object, e As EventArgs) Handles cmdImporta.Click

        If optQuadroH.Checked Then
            ImportaH()
        End If
        If optQuadroG.Checked Then
            ImportaG()
        End If

        If optQuadroGNote.Checked Then
            ImportaGNote()
        End If

    End Sub

    ''' <summary>
    ''' Loads the 86-column H file and turns each row into one call to frmModello.AggiungiRiga. Each
    ''' row is first scattered into Dato and the AU fields, then checked by a set of rules, and the
    ''' combined result of the rules is stored in Dato(24).
    ''' </summary>
    Private Sub ImportaH()

        ' Any runtime error in the import, including one raised deep inside the row loop, goes to
        ' errGestione. That label reports it and ends the application, leaving rows already added
        ' in place.
        On Error GoTo errGestione
        Dim qX As Boolean

        Dim mPathFiles As String = My.Application.Info.DirectoryPath & "\" 'Path dove collocata l'applicazione
        Dim Csv As Chilkat.Csv

        Dim TotRows As Long
        Dim TotColumns As Long
        Dim ContaRows As Long

        ' A fresh parser for every import, so no settings or rows remain from an earlier file.
        Csv = New Chilkat.Csv()

        ' Set before LoadFile. When the box is checked, Chilkat takes the first line, such as the
        ' template header, as column names rather than as a data row. When it is unchecked, a
        ' header line is imported like any other row.
        Csv.HasColumnNames = (chkIntestazioneSuPrimaRigaCSV.Checked)
        ' Must match the ";" separator written by the templates. With any other delimiter, the
        ' column count would not equal NColumns and the file would be rejected.
        Csv.Delimiter = ";"

        OpenFileDialogCSV.Title = "Seleziona file CSV Quadro Lavoratori Automi"
        OpenFileDialogCSV.InitialDirectory = Environment.GetFolderPath(Environment.SpecialFolder.Personal)
        ' Cancelling exits before anything is changed. The form is still enabled at this point.
        If OpenFileDialogCSV.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
            Exit Sub
        End If
        Dim nFileName As String = OpenFileDialogCSV.FileName

        ' Reads and parses the whole file in one call. Every later GetCell reads from memory.
        Dim sucesso As Boolean = Csv.LoadFile(nFileName)
        If (sucesso <> True) Then
            ' On failure, Chilkat's LastErrorText is shown and the import stops before the form is
            ' disabled, so nothing needs restoring.
            MsgBox(Csv.LastErrorText, vbCritical, Me.Text)
            Exit Sub
        End If

        Me.Enabled = False
        Me.UseWaitCursor = True
        UiStatusBar1.Panels(0).Text = "Importazioni dati modello... Attendere."
        ' NumRows counts data rows only. When HasColumnNames is set, it leaves out the header
        ' line.
        TotRows = Csv.NumRows
        ContaRows = 0
        TotColumns = Csv.NumColumns

        ' 86 = 22 prefix columns + 63 AU columns + the trailing column read into Dato(25).
        Dim NColumns = 86 'N-Colonne

        ' A wrong column count rejects the whole file before any row is added. This early exit
        ' restores the wait cursor and the form itself, because the cleanup at the end of the
        ' method is never reached.
        If TotColumns <> NColumns Then
            MsgBox("Nel file sono presenti " & TotColumns & " colonne invece che le " & NColumns & " richieste. File non conforme.", MsgBoxStyle.Information, "Controllo")
            Me.UseWaitCursor = False
            Me.Enabled = True
            Exit Sub
        End If

        ' The progress bar advances one step per data row, so its maximum is the row count. With
        ' zero rows the loop body never runs and the import goes straight to the closing steps.
        UiStatusBar1.Panels(1).Visible = True
        UiStatusBar1.Panels(1).ProgressBarMaxValue = TotRows
        UiStatusBar1.Panels(1).ProgressBarMinValue = 0
        UiStatusBar1.Panels(1).ProgressBarValue = 0

        Dim nLavoratore As Long = 0
        Dim T As String = "0"

        ' ContaRows is the zero-based data-row index that Chilkat's GetCell expects. Each
        ' iteration fills the shared fields for one worker and adds exactly one row.
        For ContaRows = 0 To TotRows - 1

            'Prepara Campi
            SvuotaDati(False, True, True)

            ' SvuotaDati runs on the line above, before any field of the row is assigned, with the
            ' flags False, True, True. ImportaG passes True, False, True. Dato(0) is then set to
            ' "1" for every row.
            Dato(0) = "1"

            ' Text cells pass through TogliSpazi and then VBL, which trims them to the field
            ' width. For example, "AB.CD-12:34" becomes "ABCD1234" before the 16-character limit
            ' is applied.
            Dato(1) = VBL(TogliSpazi(Csv.GetCell(ContaRows, 0)), 16)
            Dato(2) = VBL(TogliSpazi(Csv.GetCell(ContaRows, 1)), 24)
            Dato(3) = VBL(TogliSpazi(Csv.GetCell(ContaRows, 2)), 20)
            ' Only the first character of the sex cell is kept. "MALE" would become "M".
            Dato(4) = VBL(TogliSpazi(Csv.GetCell(ContaRows, 3)), 1)
            ' Dashes, dots and colons are removed from the birth date before the 10-character cut,
            ' so "1980-02-01" arrives as "19800201". Only "/" separators survive TogliSpazi, and
            ' the result is tested later with IsDate.
            Dato(5) = VBL(TogliSpazi(Csv.GetCell(ContaRows, 4)), 10)
            Dato(6) = VBL(TogliSpazi(Csv.GetCell(ContaRows, 5)), 35)
            ' Dato(8) keeps three characters of column 7. ImportaH never tests it. ImportaG
            ' requires it to be exactly "Z" when Dato(11) is blank.
            Dato(7) = VBL(TogliSpazi(Csv.GetCell(ContaRows, 6)), 2)
            Dato(8) = VBL(TogliSpazi(Csv.GetCell(ContaRows, 7)), 3)
            Dato(9) = VBL(TogliSpazi(Csv.GetCell(ContaRows, 8)), 1)
            Dato(10) = VBL(TogliSpazi(Csv.GetCell(ContaRows, 9)), 1)
            ' Columns 10 to 12 fill Dato(11) to Dato(13). When Dato(11) turns out blank, the
            ' checks below wipe Dato(12) and Dato(13), whatever the file held.
            Dato(11) = VBL(TogliSpazi(Csv.GetCell(ContaRows, 10)), 35)
            Dato(12) = VBL(TogliSpazi(Csv.GetCell(ContaRows, 11)), 2)
            Dato(13) = VBL(TogliSpazi(Csv.GetCell(ContaRows, 12)), 4)
            ' Columns 13 to 15 fill Dato(14) to Dato(16). They follow the same rule: Dato(15) and
            ' Dato(16) are cleared when Dato(14) is blank.
            Dato(14) = VBL(TogliSpazi(Csv.GetCell(ContaRows, 13)), 35)
            Dato(15) = VBL(TogliSpazi(Csv.GetCell(ContaRows, 14)), 2)
            Dato(16) = VBL(TogliSpazi(Csv.GetCell(ContaRows, 15)), 4)
            Dato(17) = VBL(TogliSpazi(Csv.GetCell(ContaRows, 16)), 16)
            Dato(18) = VBL(TogliSpazi(Csv.GetCell(ContaRows, 17)), 16)
            Dato(19) = VBL(TogliSpazi(Csv.GetCell(ContaRows, 18)), 40)
            Dato(20) = VBL(TogliSpazi(Csv.GetCell(ContaRows, 19)), 40)
            ' Column 20 goes into Dato(32) through DaXABoolean, which receives only the first
            ' character of the cell. Column 21 then goes into Dato(21).
            Dato(32) = DaXABoolean(VBL(TogliSpazi(Csv.GetCell(ContaRows, 20)), 1))
            Dato(21) = VBL(TogliSpazi(Csv.GetCell(ContaRows, 21)), 16)
            ' This importer sets Dato(22) False, Dato(23) True, Dato(26) 0, Dato(27) 1, NModuloQG
            ' 0 and NModuloQH 1. ImportaG sets each of these to the opposite value. They are the
            ' only fixed values that differ between the two kinds of row handed to AggiungiRiga.
            Dato(22) = False
            Dato(23) = True
            ' Reads column 85, the last one, by a fixed index. Jump never reaches it, because the
            ' AU fields end at column 84.
            Dato(25) = VBL(TogliSpazi(Csv.GetCell(ContaRows, 85)), 16)
            Dato(26) = 0
            Dato(27) = 1
            ' Every imported row gets these fixed values. Nothing in the file can set them.
            Dato(28) = "0" 'Percentuale
            Dato(29) = "0" 'Cod-Convenzione
            Dato(30) = "000000"
            ' These are shared variables, not locals, and both are also passed directly to
            ' AggiungiRiga below.
            NModuloQG = 0 'Se 0 --> Cartaceo
            NModuloQH = 1 'Se 0 --> Cartaceo


            ' Jump is declared inside the loop and reassigned to 22 on every row. A VB local
            ' declared in a loop body without an initializer keeps its value from the previous
            ' iteration, so the explicit reset is what restarts each row at its first AU column.
            Dim Jump As Integer

            ' 22 is the width of the shared prefix, columns 0 to 21, which has already been
            ' consumed into Dato.
            Jump = 22 'Salta i primi campi

            ' AU001001 keeps two characters. It equals a one-letter code such as "N", "G" or "X"
            ' only when the cleaned cell holds that letter alone. The checks below compare it
            ' against "", "N", "G", "H", "I", "X" and "Y".
            AU001001 = VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 2)
            Jump += 1
            AU001002 = VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 4)
            Jump += 1
            ' DaXABoolean gets only the first character of the cell. The result is used directly
            ' as a condition in the checks below.
            AU001003 = DaXABoolean(VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 1))
            Jump += 1
            ' Numeric cells skip TogliSpazi, so their dot and comma separators reach CDbl intact.
            ' CNumero turns an empty or non-numeric cell into 0, so a bad number is never an error
            ' here, only a zero.
            AU001004 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            AU001005 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            AU001006 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            AU001007 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            AU001008 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            AU001009 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            AU001010 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            AU001011 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            AU001012 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            AU001013 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            AU001014 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            AU001015 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            AU001016 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            AU001017 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            AU001018 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            AU001019 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            AU001020 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1

            ' AU001029 to AU001033 are text, two of them one character wide. Reading one of them
            ' through CNumero instead would turn any letters into 0.
            AU001029 = VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 16)
            Jump += 1
            AU001030 = VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 16)
            Jump += 1
            AU001031 = VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 1)
            Jump += 1
            AU001032 = VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 16)
            Jump += 1
            AU001033 = VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 1)
            Jump += 1
            AU001034 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            AU001035 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            AU001036 = DaXABoolean(VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 1))
            Jump += 1
            AU001037 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            AU001038 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            AU001039 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            AU001041 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            AU001042 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            AU001052 = VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 16)
            Jump += 1
            AU001053 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            AU001054 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            AU001055 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            AU001056 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            AU001057 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            AU001058 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            AU001059 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            AU001060 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            AU001061 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            ' Uses the literal column 65 rather than Jump. At this point Jump also equals 65,
            ' since 22 + 43 fields have been read, so the two agree. The increment below keeps
            ' Jump in step for the columns that follow.
            AU001062 = CNumero(Csv.GetCell(ContaRows, 65))
            Jump += 1
            ' AU001071 to AU001073 sit at columns 66 to 68, each kept to 16 characters.
            AU001071 = VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 16)
            Jump += 1
            AU001072 = VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 16)
            Jump += 1
            AU001073 = VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 16)
            Jump += 1
            ' AU001101 to AU001108 mix text, numbers and two DaXABoolean flags, at columns 69 to
            ' 76. Each cell must be read with the helper matching its kind.
            AU001101 = VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 16)
            Jump += 1
            AU001102 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            AU001103 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            AU001104 = DaXABoolean(VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 1))
            Jump += 1
            AU001105 = VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 16)
            Jump += 1
            AU001106 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            AU001107 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            AU001108 = DaXABoolean(VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 1))
            Jump += 1
            ' AU001131 to AU001138 are columns 77 to 84. After the last increment, Jump is 85, the
            ' column already read into Dato(25).
            AU001131 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            AU001132 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            AU001133 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            AU001134 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            AU001135 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            AU001136 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            AU001137 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            AU001138 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1

            ' The flag starts False for each row. Every check below can only set it to True, so a
            ' row is anomalous if any single rule fails, and no later rule clears an earlier
            ' failure.
            qX = False 'inizializza ad avcuo come anomalia.

            ' A blank code is flagged here. It is also passed to CheckCodFiscale below, and either
            ' test alone is enough to set the flag.
            If Trim(Dato(1)) = "" Then 'Manca Codice Fiscale
                qX = True 'SIGNIFICA CHE NON è CONFORME

            End If

            If CheckCodFiscale(Dato(1)) = False Then 'CF errato
                qX = True 'SIGNIFICA CHE NON è CONFORME

            End If

            If Trim(Dato(2)) = "" Then 'Manca Cognome
                qX = True 'SIGNIFICA CHE NON È CONFORME

            End If

            ' When the code is not numeric, the personal details Dato(3) to Dato(7) are required.
            ' A purely numeric code skips all of these checks.
            If IsNumeric(Dato(1)) = False Then 'Cod Fiscale non esiste
                If Trim(Dato(3)) = "" Then
                    qX = True 'SIGNIFICA CHE NON E' CONFORME
                End If

                If Trim(Dato(4)) = "" Then
                    qX = True 'SIGNIFICA CHE NON E' CONFORME
                End If

                If Trim(Dato(5)) = "" Then
                    qX = True 'SIGNIFICA CHE NON E' CONFORME
                End If
                ' IsDate returns False for an empty string too, so a blank birth date trips both
                ' this test and the one above. Because TogliSpazi has already run, a date with
                ' dashes or dots reaches IsDate without its separators.
                If IsDate(Dato(5)) = False Then
                    qX = True 'SIGNIFICA CHE NON E' CONFORME
                End If

                If Trim(Dato(6)) = "" Then
                    qX = True 'SIGNIFICA CHE NON E' CONFORME
                End If
                If Trim(Dato(7)) = "" Then
                    qX = True 'SIGNIFICA CHE NON E' CONFORME
                End If

            End If

            ' When Dato(11) is blank, the next two values are cleared, so whatever columns 11 and
            ' 12 held is discarded. A blank Dato(11) is flagged only when AU001001 is "N".
            If Trim(Dato(11)) = "" Then 'Non è straniero
                Dato(12) = ""
                Dato(13) = ""

                If AU001001 = "N" Then ' Per cui è obbligatorio
                    qX = True 'SIGNIFICA CHE NON E' CONFORME
                End If

            End If

            ' The same rule as the block above, applied to Dato(14) and the two values after it.
            If Trim(Dato(14)) = "" Then 'Non è straniero
                Dato(15) = ""
                Dato(16) = ""

                If AU001001 = "N" Then ' Per cui è obbligatorio
                    qX = True 'SIGNIFICA CHE NON E' CONFORME
                End If
            End If

            ' A blank AU001001 is always an anomaly. Since VBL keeps two characters, a cell of
            ' only spaces or stripped punctuation also ends up blank.
            If AU001001 = "" Then
                qX = True 'SIGNIFICA CHE NON E' CONFORME
            End If

            ' AU001002 is required when AU001001 is "G", "H" or "I", or when AU001003 is True.
            ' Each condition has its own block, and any of them sets the flag.
            If Trim(AU001002) = "" Then
                If AU001001 = "G" Then
                    qX = True 'SIGNIFICA CHE NON E' CONFORME
                End If
            End If

            If Trim(AU001002) = "" Then
                If AU001001 = "H" Then
                    qX = True 'SIGNIFICA CHE NON E' CONFORME
                End If
            End If

            If Trim(AU001002) = "" Then
                If AU001001 = "I" Then
                    qX = True 'SIGNIFICA CHE NON E' CONFORME
                End If
            End If

            If Trim(AU001002) = "" Then
                If AU001003 Then
                    qX = True 'SIGNIFICA CHE NON E' CONFORME
                End If
            End If

            ' For example, AU001001 = "A", AU001003 False and AU001004 = 0 sets the flag. The same
            ' values with AU001001 = "X" pass this block.
            If AU001001 <> "X" Then
                If AU001001 <> "Y" Then
                    If AU001003 = False Then
                        If AU001004 = 0 Then
                            qX = True 'SIGNIFICA CHE NON E' CONFORME
                        End If
                    End If
                End If
            End If

            ' Flags any row whose AU001004 is zero, whatever AU001001 and AU001003 hold.
            If CDec(AU001004) = 0 Then
                qX = True
            End If

            ' The balance rule: AU001008 must equal AU001004 minus AU001005 minus AU001007. For
            ' example, 1000 − 200 − 100 = 700, so an AU001008 of 700 passes and 650 is flagged.
            Dim CONTROLLO As Decimal = CDec(AU001004) - CDec(AU001005) - CDec(AU001007)
            If CDec(AU001008) <> CONTROLLO Then
                qX = True 'SIGNIFICA CHE NON E' CONFORME
            End If

            ' The two deductions together may not exceed AU001004. With AU001004 at 1000, the
            ' deductions 700 + 400 = 1100 are flagged.
            If CDec(AU001005) + CDec(AU001007) > CDec(AU001004) Then
                qX = True 'SIGNIFICA CHE NON E' CONFORME
            End If

            ' A non-zero AU001007 requires a non-zero AU001006.
            If AU001007 <> 0 Then
                If AU001006 = 0 Then
                    qX = True
                End If
            End If

            ' AU001009 plus AU001010 may not exceed AU001008. With AU001008 at 700, the values 500
            ' and 300 are flagged because 800 > 700.
            If CDec(AU001009) + CDec(AU001010) > CDec(AU001008) Then
                qX = True 'SIGNIFICA CHE NON E' CONFORME
            End If

            ' AU001012 may be non-zero only when AU001001 is "N". Any other code with a value
            ' there is flagged.
            If AU001001 <> "N" Then
                If AU001012 <> 0 Then
                    qX = True 'SIGNIFICA CHE NON E' CONFORME
                End If
            End If

            ' For example, AU001014 of 500 against AU001012 + AU001013 of 300 + 100 = 400 is
            ' flagged. 400 or less passes.
            If AU001014 > AU001012 + AU001013 Then
                qX = True 'SIGNIFICA CHE NON E' CONFORME
            End If

            ' The same limit rule applied to AU001017 against AU001015 + AU001016.
            If AU001017 > AU001015 + AU001016 Then
                qX = True 'SIGNIFICA CHE NON E' CONFORME
            End If

            ' AU001019 may not exceed AU001018. Equal values pass.
            If AU001019 > AU001018 Then
                qX = True 'SIGNIFICA CHE NON E' CONFORME
            End If

            ' The combined result of all the checks goes into Dato(24). It is assigned only after
            ' every rule has run, and before the row is added.
            Dato(24) = qX 'Se true anomalia.
            ' Called once per CSV row. It takes no row data as arguments, so whatever it records
            ' has to come from the shared fields assigned above. Any new field must therefore be
            ' set before this call.
            frmModello.AggiungiRiga(False, NModuloQH, NModuloQG, True)
            ' Advances the bar one step for each row added.
            UiStatusBar1.Panels(1).ProgressBarValue = UiStatusBar1.Panels(1).ProgressBarValue + 1
            ' DoEvents lets the status bar repaint during a long file. The form is disabled, so
            ' clicks on it are not acted on meanwhile.
            System.Windows.Forms.Application.DoEvents()

        Next

        ' Resets the bar and re-enables the form before the frmModello follow-up calls. ImportaG
        ' does these in the opposite order.
        UiStatusBar1.Panels(1).ProgressBarValue = 0
        Me.Enabled = True
        Me.UseWaitCursor = False

        ' AttivaFiltro and AccendiLBLAnomalie run once, after every row has been added, not once
        ' per row.
        frmModello.AttivaFiltro()
        frmModello.AccendiLBLAnomalie()

        MsgBox("Import terminato.", MsgBoxStyle.Information, Me.Text)

        Exit Sub
errGestione:
        ' The label passed to GestioneERRORE names this method. After it returns, End stops the
        ' application as in the other handlers.
        If GestioneERRORE(Err.Number, Err.Description, Me.Text & " ImportaH", False) <> "N" Then
            'Resume Next
        End If
        End
    End Sub

    ''' <summary>
    ''' Loads the 575-column G file. It copies each row into Dato and the DB, DC, DF and DN fields,
    ''' applies identity and residence checks, limits the month fields, and calls
    ''' frmModello.AggiungiRiga once per row.
    ''' </summary>
    Private Sub ImportaG()
        ' Any runtime error jumps to errGestione, which reports it and ends the program. Rows
        ' added before the error stay in frmModello.
        On Error GoTo errGestione
        Dim qX As Boolean

        Dim mPathFiles As String = My.Application.Info.DirectoryPath & "\" 'Path dove collocata l'applicazione
        Dim Csv As Chilkat.Csv

        Dim TotRows As Long
        Dim TotColumns As Long
        Dim ContaRows As Long

        Csv = New Chilkat.Csv()
        ' Set before LoadFile, so that a checked box makes Chilkat take the template header line
        ' as column names rather than data.
        Csv.HasColumnNames = (chkIntestazioneSuPrimaRigaCSV.Checked)
        ' Must match the ";" written by the G template, or the column count check below fails.
        Csv.Delimiter = ";"

        ' Cancelling exits before the form is disabled and before any row is read.
        OpenFileDialogCSV.Title = "Seleziona file CSV Quadro Lavoratori Dipendenti"
        OpenFileDialogCSV.InitialDirectory = Environment.GetFolderPath(Environment.SpecialFolder.Personal)
        If OpenFileDialogCSV.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
            Exit Sub
        End If
        Dim nFileName As String = OpenFileDialogCSV.FileName

        ' Parses the whole file at once. A parse failure shows Chilkat's LastErrorText and returns
        ' with the form untouched.
        Dim sucesso As Boolean = Csv.LoadFile(nFileName)
        If (sucesso <> True) Then
            MsgBox(Csv.LastErrorText, vbCritical, Me.Text)
            Exit Sub
        End If

        Me.Enabled = False
        Me.UseWaitCursor = True
        UiStatusBar1.Panels(0).Text = "Importazioni dati modello... Attendere."
        TotRows = Csv.NumRows
        ContaRows = 0
        TotColumns = Csv.NumColumns

        ' 575 = 22 prefix + 269 DB001 + 3 DB601 + 57 for DB602 to DB610 + 52 DC + 127 DF + 43 DN +
        ' 2 trailing columns. This is exactly the G template header.
        Dim NColumns = 575 'N-Colonne

        ' A file with any other column count is rejected as a whole. This branch restores the
        ' cursor and the form itself.
        If TotColumns <> NColumns Then
            MsgBox("Nel file sono presenti " & TotColumns & " colonne invece che le " & NColumns & " richieste. File non conforme.", MsgBoxStyle.Information, "Controllo")
            Me.UseWaitCursor = False
            Me.Enabled = True
            Exit Sub
        End If

        UiStatusBar1.Panels(1).Visible = True
        UiStatusBar1.Panels(1).ProgressBarMaxValue = TotRows
        UiStatusBar1.Panels(1).ProgressBarMinValue = 0
        UiStatusBar1.Panels(1).ProgressBarValue = 0

        Dim nLavoratore As Long = 0
        Dim T As String = "0"

        ' One iteration per data row. Each one fills the shared fields and ends with exactly one
        ' AggiungiRiga call.
        For ContaRows = 0 To TotRows - 1

            'Prepara Campi
            SvuotaDati(True, False, True)

            ' SvuotaDati runs on the line above, before any field of the row is assigned, this
            ' time with True, False, True.
            Dato(0) = "1"

            ' The prefix is read exactly as in ImportaH: TogliSpazi and then the same widths, into
            ' the same Dato slots.
            Dato(1) = VBL(TogliSpazi(Csv.GetCell(ContaRows, 0)), 16)
            Dato(2) = VBL(TogliSpazi(Csv.GetCell(ContaRows, 1)), 24)
            Dato(3) = VBL(TogliSpazi(Csv.GetCell(ContaRows, 2)), 20)
            Dato(4) = VBL(TogliSpazi(Csv.GetCell(ContaRows, 3)), 1)
            Dato(5) = VBL(TogliSpazi(Csv.GetCell(ContaRows, 4)), 10)
            Dato(6) = VBL(TogliSpazi(Csv.GetCell(ContaRows, 5)), 35)
            Dato(7) = VBL(TogliSpazi(Csv.GetCell(ContaRows, 6)), 2)
            Dato(8) = VBL(TogliSpazi(Csv.GetCell(ContaRows, 7)), 3)
            Dato(9) = VBL(TogliSpazi(Csv.GetCell(ContaRows, 8)), 1)
            Dato(10) = VBL(TogliSpazi(Csv.GetCell(ContaRows, 9)), 1)
            Dato(11) = VBL(TogliSpazi(Csv.GetCell(ContaRows, 10)), 35)
            Dato(12) = VBL(TogliSpazi(Csv.GetCell(ContaRows, 11)), 2)
            Dato(13) = VBL(TogliSpazi(Csv.GetCell(ContaRows, 12)), 4)
            Dato(14) = VBL(TogliSpazi(Csv.GetCell(ContaRows, 13)), 35)
            Dato(15) = VBL(TogliSpazi(Csv.GetCell(ContaRows, 14)), 2)
            Dato(16) = VBL(TogliSpazi(Csv.GetCell(ContaRows, 15)), 4)
            Dato(17) = VBL(TogliSpazi(Csv.GetCell(ContaRows, 16)), 16)
            Dato(18) = VBL(TogliSpazi(Csv.GetCell(ContaRows, 17)), 16)
            Dato(19) = VBL(TogliSpazi(Csv.GetCell(ContaRows, 18)), 40)
            Dato(20) = VBL(TogliSpazi(Csv.GetCell(ContaRows, 19)), 40)
            ' Column 20 goes through DaXABoolean into Dato(32). Column 21 then fills Dato(21).
            Dato(32) = DaXABoolean(VBL(TogliSpazi(Csv.GetCell(ContaRows, 20)), 1))
            Dato(21) = VBL(TogliSpazi(Csv.GetCell(ContaRows, 21)), 16)
            ' These values are the reverse of ImportaH: Dato(22) True, Dato(23) False, Dato(26) 1,
            ' Dato(27) 0, NModuloQG 1, NModuloQH 0.
            Dato(22) = True
            Dato(23) = False
            ' Column 574 is the last column. It is read by a fixed index, since Jump stops at 573.
            Dato(25) = VBL(TogliSpazi(Csv.GetCell(ContaRows, 574)), 16)
            Dato(26) = 1
            Dato(27) = 0
            Dato(28) = "0" 'Percentuale
            Dato(29) = "0" 'Cod-Convenzione
            Dato(30) = "000000"
            NModuloQG = 1 'Se 0 --> Cartaceo
            NModuloQH = 0 'Se 0 --> Cartaceo


            Dim Jump As Integer

            ' Jump starts just past the 22 prefix columns and is reset on every row. Each field
            ' below reads the cell at Jump and then moves Jump on by one.
            Jump = 22 'Salta i primi campi

            ' DB001001 is read as a number. The residence checks below flag the row when it is
            ' non-zero and Dato(11) or Dato(14) is blank.
            DB001001 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001002 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001003 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001004 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001005 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001006 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001007 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            ' DB001008 and DB001009 are text fields of 10 characters, passed through TogliSpazi,
            ' so any dashes or dots in them are removed.
            DB001008 = VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 10)
            Jump += 1
            DB001009 = VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 10)
            Jump += 1
            ' DaXABoolean receives only the first character of the cell.
            DB001010 = DaXABoolean(VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 1))
            Jump += 1
            DB001011 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001021 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001022 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001023 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001024 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001025 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001026 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001027 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001028 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001029 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001030 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001031 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001032 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001033 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001034 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001035 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001036 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1

            ' DB001051 keeps a single character of text. The next field, DB001052, is a boolean.
            DB001051 = VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 1)
            Jump += 1

            DB001052 = DaXABoolean(VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 1))
            Jump += 1
            DB001061 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001062 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001063 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001064 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001071 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001072 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001073 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001074 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001075 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001081 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001082 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001083 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001084 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1

            ' Four-character text codes such as DB001085, DB001125, DB001285, DB001325 and
            ' DB001376 are interleaved with numeric fields. Reading one of them with CNumero would
            ' turn letters into 0, and reading a number with VBL would cut it to four characters.
            DB001085 = VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 4)
            Jump += 1

            DB001091 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001092 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001093 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001094 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001101 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001102 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001106 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001107 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001111 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001112 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001121 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001122 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001123 = DaXABoolean(VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 1))
            Jump += 1
            DB001124 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1

            DB001125 = VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 4)
            Jump += 1

            DB001126 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001127 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001128 = DaXABoolean(VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 1))
            Jump += 1
            DB001131 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001132 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001133 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001141 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001142 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001143 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001151 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001152 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001153 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001161 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001162 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001163 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001164 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001165 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001166 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001167 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001261 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001262 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001263 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001264 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001271 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001272 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001273 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001274 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001275 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001281 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001282 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001283 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001284 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1

            DB001285 = VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 4)
            Jump += 1

            DB001291 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001292 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001293 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001294 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001301 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001302 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001306 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001307 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001311 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001312 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001321 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001322 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001323 = DaXABoolean(VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 1))
            Jump += 1
            DB001324 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1

            DB001325 = VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 4)
            Jump += 1

            DB001326 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001327 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001328 = DaXABoolean(VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 1))
            Jump += 1
            DB001331 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001332 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001333 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001341 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001342 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001343 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001344 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001345 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001346 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001347 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001348 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001349 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001350 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001351 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001352 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001361 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001362 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001363 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001364 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001365 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001366 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001367 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001368 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001369 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001370 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001371 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001372 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001373 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001374 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001375 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1

            DB001376 = VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 4)
            Jump += 1

            DB001377 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001378 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001391 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001392 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001393 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001394 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001395 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001396 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001397 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            ' DB001399 is a 16-character text field sitting between numeric ones.
            DB001399 = VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 16)
            Jump += 1
            DB001411 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001412 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001413 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001414 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1

            ' DB001415 keeps ten characters after TogliSpazi, so dashes and dots in it are
            ' removed.
            DB001415 = VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 10)
            Jump += 1
            DB001416 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001417 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001418 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001419 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001420 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001421 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001422 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001423 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001424 = VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 16)
            Jump += 1
            DB001425 = VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 16)
            Jump += 1
            DB001426 = VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 16)
            Jump += 1
            DB001427 = VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 16)
            Jump += 1
            DB001431 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001432 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001433 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001434 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001435 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001436 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001437 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001438 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001439 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001440 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001441 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001442 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001443 = VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 16)
            Jump += 1
            DB001444 = DaXABoolean(VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 1))
            Jump += 1
            DB001451 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001452 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001453 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001454 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001455 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001456 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001457 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001458 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001459 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001460 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001461 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001462 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001465 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001466 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001467 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001468 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001469 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001470 = VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 4)
            Jump += 1
            DB001471 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001472 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001473 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001474 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001475 = DaXABoolean(VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 1))
            Jump += 1
            DB001476 = VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 1)
            Jump += 1
            DB001477 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001481 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001482 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001483 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001484 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001485 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1

            DB001486 = VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 1)
            Jump += 1
            DB001487 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001488 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            ' DB001A89 and DB001B89 read two adjacent columns, in the same order as their headers.
            DB001A89 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001B89 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001490 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001491 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1

            DB001492 = VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 16)
            Jump += 1

            DB001496 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001497 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001498 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001499 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001500 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001501 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001511 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001512 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001513 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001514 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001515 = VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 4)
            Jump += 1
            DB001516 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001517 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001518 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001519 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001520 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001521 = VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 4)
            Jump += 1
            DB001522 = VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 16)
            Jump += 1
            DB001531 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001532 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001533 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001534 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001535 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001536 = VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 16)
            Jump += 1
            DB001537 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001538 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001539 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001540 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001541 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001542 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001543 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001544 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001545 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001546 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001547 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001548 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001549 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001550 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001551 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001552 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001553 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001554 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001561 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001562 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001563 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001564 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001565 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001566 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB001571 = VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 16)
            Jump += 1
            DB001572 = DaXABoolean(VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 1))
            Jump += 1
            ' DB601001 is a boolean at column 291, followed by 16-character text and a number at
            ' columns 292 and 293. The number is limited below.
            DB601001 = DaXABoolean(VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 1))
            Jump += 1
            DB601004 = VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 16)
            Jump += 1
            DB601005 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            'Dal 2015

            DB602001 = VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 1)
            ' DB602001, on the unnumbered line above, starts the DB602 group at column 294. The
            ' pattern per group is 1-character text, 16-character text, two numbers limited below,
            ' a number, 1-character text and a boolean. DB603 to DB609 repeat it.
            Jump += 1
            DB602004 = VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 16)
            Jump += 1
            DB602005 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB602006 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB602A07 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB602B07 = VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 1)
            Jump += 1
            DB602008 = DaXABoolean(VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 1))
            Jump += 1
            DB603001 = VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 1)
            Jump += 1
            DB603004 = VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 16)
            Jump += 1
            DB603005 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB603006 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB603A07 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB603B07 = VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 1)
            Jump += 1
            DB603008 = DaXABoolean(VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 1))
            Jump += 1

            DB604001 = VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 1)
            Jump += 1
            DB604004 = VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 16)
            Jump += 1
            DB604005 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB604006 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB604A07 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB604B07 = VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 1)
            Jump += 1
            DB604008 = DaXABoolean(VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 1))
            Jump += 1
            DB605001 = VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 1)
            Jump += 1
            DB605004 = VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 16)
            Jump += 1
            DB605005 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB605006 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB605A07 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB605B07 = VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 1)
            Jump += 1
            DB605008 = DaXABoolean(VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 1))
            Jump += 1
            DB606001 = VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 1)
            Jump += 1
            DB606004 = VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 16)
            Jump += 1
            DB606005 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB606006 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB606A07 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB606B07 = VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 1)
            Jump += 1
            DB606008 = DaXABoolean(VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 1))
            Jump += 1
            DB607001 = VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 1)
            Jump += 1
            DB607004 = VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 16)
            Jump += 1
            DB607005 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB607006 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB607A07 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB607B07 = VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 1)
            Jump += 1
            DB607008 = DaXABoolean(VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 1))
            Jump += 1
            DB608001 = VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 1)
            Jump += 1
            DB608004 = VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 16)
            Jump += 1
            DB608005 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB608006 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB608A07 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB608B07 = VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 1)
            Jump += 1
            DB608008 = DaXABoolean(VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 1))
            Jump += 1
            DB609001 = VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 1)
            Jump += 1
            DB609004 = VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 16)
            Jump += 1
            DB609005 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB609006 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB609A07 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DB609B07 = VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 1)
            Jump += 1
            DB609008 = DaXABoolean(VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 1))
            Jump += 1
            ' DB610001 is column 350, a single number that closes the DB6xx groups.
            DB610001 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            ' DC001001, a 10-character text field, begins the DC group at column 351.
            DC001001 = VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 10)
            Jump += 1
            DC001002 = DaXABoolean(VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 1))
            Jump += 1
            DC001003 = DaXABoolean(VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 1))
            Jump += 1
            DC001004 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DC001005 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DC001006 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DC001007 = DaXABoolean(VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 1))
            Jump += 1
            DC001008 = VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 12)
            Jump += 1
            DC001009 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DC001010 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DC001011 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DC001012 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DC001013 = DaXABoolean(VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 1))
            Jump += 1
            DC001014 = VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 12)
            Jump += 1
            DC001015 = VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 16)
            Jump += 1
            DC001016 = VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 16)
            Jump += 1
            DC001017 = VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 16)
            Jump += 1
            DC001018 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DC001A19 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DC001B19 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DC001020 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DC001021 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DC001022 = VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 4)
            Jump += 1
            DC001023 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DC001024 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DC001025 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DC001026 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DC001027 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DC001028 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DC001029 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DC001030 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DC001031 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DC001032 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DC001033 = DaXABoolean(VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 1))
            Jump += 1
            DC001034 = VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 12)
            Jump += 1
            DC001049 = VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 16)
            Jump += 1
            ' DC001050 is the widest text field in the DC group, at 50 characters. Like the
            ' others, it has already lost dots, dashes, colons, semicolons and commas.
            DC001050 = VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 50)
            Jump += 1
            DC001051 = VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 1)
            Jump += 1
            DC001052 = VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 16)
            Jump += 1
            DC001053 = VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 1)
            Jump += 1
            DC001054 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DC001055 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DC001056 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DC001057 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DC001058 = DaXABoolean(VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 1))
            Jump += 1
            DC001059 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DC001071 = VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 1)
            Jump += 1
            DC001072 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DC001073 = VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 5)
            Jump += 1
            DC001074 = VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 5)
            Jump += 1
            DC001075 = VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 16)
            Jump += 1
            DC001076 = DaXABoolean(VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 1))
            Jump += 1
            ' DF001801 begins the DF group at column 403. The group ends with DF001916 at column
            ' 529.
            DF001801 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DF001802 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DF001803 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DF001804 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DF001805 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DF001806 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DF001807 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DF001808 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DF001809 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DF001810 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DF001811 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DF001812 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DF001813 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            ' DF001814 and DF001815 are ten-character text fields read with TogliSpazi, so dashes
            ' or dots in them are removed before the cut.
            DF001814 = VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 10)
            Jump += 1
            DF001815 = VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 10)
            Jump += 1
            DF001816 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DF001817 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DF001818 = DaXABoolean(VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 1))
            Jump += 1
            DF001819 = VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 16)
            Jump += 1
            DF001A20 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DF001B20 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DF001A21 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DF001B21 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DF001A22 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DF001B22 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DF001823 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DF001824 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DF001825 = VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 1)
            Jump += 1
            DF001826 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DF001827 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DF001828 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DF001829 = VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 4)
            Jump += 1
            DF001830 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DF001831 = VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 1)
            Jump += 1
            DF001832 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DF001833 = VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 4)
            Jump += 1
            DF001834 = VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 16)
            Jump += 1
            DF001A35 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DF001B35 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DF001A36 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DF001B36 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DF001A37 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DF001B37 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DF001838 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DF001839 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DF001840 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DF001841 = VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 1)
            Jump += 1
            DF001842 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DF001843 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DF001844 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DF001845 = VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 4)
            Jump += 1
            DF001846 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DF001847 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DF001848 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DF001849 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DF001850 = VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 1)
            Jump += 1
            DF001851 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DF001852 = VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 4)
            Jump += 1
            DF001853 = VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 16)
            Jump += 1
            DF001854 = DaXABoolean(VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 1))
            Jump += 1
            DF001855 = DaXABoolean(VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 1))
            Jump += 1
            DF001856 = VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 16)
            Jump += 1
            DF001A57 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DF001B57 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DF001A58 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DF001B58 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DF001A59 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DF001B59 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DF001860 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DF001861 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DF001862 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DF001863 = VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 1)
            Jump += 1
            DF001864 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DF001865 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DF001866 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DF001867 = VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 4)
            Jump += 1
            DF001868 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DF001869 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DF001870 = VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 1)
            Jump += 1
            DF001871 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DF001872 = VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 4)
            Jump += 1
            DF001873 = VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 16)
            Jump += 1
            DF001874 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DF001A75 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DF001B75 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DF001876 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DF001877 = VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 1)
            Jump += 1
            DF001878 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DF001879 = VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 4)
            Jump += 1
            DF001880 = VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 16)
            Jump += 1
            DF001881 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DF001882 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DF001A83 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DF001B83 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DF001884 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DF001885 = VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 1)
            Jump += 1
            DF001886 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DF001887 = VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 4)
            Jump += 1
            DF001888 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DF001889 = DaXABoolean(VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 1))
            Jump += 1
            DF001890 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DF001891 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DF001892 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DF001893 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DF001894 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DF001895 = DaXABoolean(VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 1))
            Jump += 1
            DF001A96 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DF001B96 = VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 1)
            Jump += 1
            DF001A97 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DF001B97 = VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 1)
            Jump += 1
            DF001898 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DF001899 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DF001900 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DF001901 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DF001902 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DF001903 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DF001904 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DF001905 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DF001906 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DF001907 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DF001908 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DF001909 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DF001910 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DF001911 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1
            DF001914 = VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 16)
            Jump += 1
            DF001915 = VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 16)
            Jump += 1
            DF001916 = CNumero(Csv.GetCell(ContaRows, Jump))
            Jump += 1

            ' The DN group spans columns 530 to 572. Every field in it keeps only two characters
            ' of the cleaned cell.
            DN001001 = VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 2)
            Jump += 1
            DN001002 = VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 2)
            Jump += 1
            DN001003 = VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 2)
            Jump += 1
            DN001004 = VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 2)
            Jump += 1
            DN001005 = VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 2)
            Jump += 1
            DN001006 = VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 2)
            Jump += 1
            DN001007 = VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 2)
            Jump += 1
            DN001008 = VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 2)
            Jump += 1
            DN001009 = VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 2)
            Jump += 1
            DN001010 = VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 2)
            Jump += 1
            DN001011 = VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 2)
            Jump += 1
            DN001012 = VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 2)
            Jump += 1
            DN001013 = VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 2)
            Jump += 1
            DN001014 = VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 2)
            Jump += 1
            DN001015 = VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 2)
            Jump += 1
            DN001016 = VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 2)
            Jump += 1
            DN001017 = VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 2)
            Jump += 1
            DN001018 = VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 2)
            Jump += 1
            ' DN001019 is still read, so the columns after it stay aligned with the template.
            DN001019 = VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 2)
            Jump += 1
            DN001020 = VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 2)
            Jump += 1
            DN001021 = VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 2)
            Jump += 1
            DN001022 = VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 2)
            Jump += 1
            DN001023 = VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 2)
            Jump += 1
            DN001024 = VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 2)
            Jump += 1
            DN001025 = VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 2)
            Jump += 1
            DN001026 = VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 2)
            Jump += 1
            DN001027 = VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 2)
            Jump += 1
            DN001028 = VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 2)
            Jump += 1
            DN001029 = VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 2)
            Jump += 1
            DN001030 = VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 2)
            Jump += 1
            DN001031 = VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 2)
            Jump += 1
            DN001032 = VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 2)
            Jump += 1
            DN001033 = VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 2)
            Jump += 1
            DN001034 = VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 2)
            Jump += 1
            DN001035 = VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 2)
            Jump += 1
            DN001036 = VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 2)
            Jump += 1
            DN001037 = VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 2)
            Jump += 1
            DN001038 = VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 2)
            Jump += 1
            DN001039 = VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 2)
            Jump += 1
            DN001040 = VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 2)
            Jump += 1
            DN001041 = VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 2)
            Jump += 1
            DN001042 = VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 2)
            Jump += 1
            DN001043 = VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 2)
            Jump += 1
            ' Jump is 573 here. The note is kept to 1400 characters after TogliSpazi has removed
            ' its dots, dashes, colons, semicolons and commas. ImportaGNote does not remove them
            ' from notes.
            ANNOTAZIONI = VBL(TogliSpazi(Csv.GetCell(ContaRows, Jump)), 1400)

            ' The flag starts False for each row and can only be set to True. Any one failed rule
            ' marks the row.
            qX = False 'inizializza ad avcuo come anomalia.

            ' A blank code fails here. It also goes to CheckCodFiscale below, and either failure
            ' sets the flag.
            If Trim(Dato(1)) = "" Then 'Manca Codice Fiscale
                qX = True 'SIGNIFICA CHE NON è CONFORME

            End If
            If CheckCodFiscale(Dato(1)) = False Then 'CF errato
                qX = True 'SIGNIFICA CHE NON è CONFORME

            End If

            If Trim(Dato(2)) = "" Then 'Manca Cognome
                qX = True 'SIGNIFICA CHE NON È CONFORME

            End If

            ' As in ImportaH, a non-numeric code requires Dato(3) to Dato(7), including a birth
            ' date that passes IsDate. A numeric code skips these checks.
            If IsNumeric(Dato(1)) = False Then 'Cod Fiscale non esiste
                If Trim(Dato(3)) = "" Then
                    qX = True 'SIGNIFICA CHE NON E' CONFORME
                End If

                If Trim(Dato(4)) = "" Then
                    qX = True 'SIGNIFICA CHE NON E' CONFORME
                End If

                If Trim(Dato(5)) = "" Then
                    qX = True 'SIGNIFICA CHE NON E' CONFORME
                End If
                If IsDate(Dato(5)) = False Then
                    qX = True 'SIGNIFICA CHE NON E' CONFORME
                End If

                If Trim(Dato(6)) = "" Then
                    qX = True 'SIGNIFICA CHE NON E' CONFORME
                End If
                If Trim(Dato(7)) = "" Then
                    qX = True 'SIGNIFICA CHE NON E' CONFORME
                End If

            End If

            ' When Dato(11) is blank, Dato(12) and Dato(13) are cleared. In that case DB001001
            ' must be 0 and Dato(8) must be "Z", and breaking either rule sets the flag.
            If Trim(Dato(11)) = "" Then 'Non è straniero
                Dato(12) = ""
                Dato(13) = ""


                If DB001001 <> 0 Then ' Per cui è obbligatorio Stato di Residenza
                    qX = True 'SIGNIFICA CHE NON E' CONFORME
                End If

                ' Dato(8) holds up to three characters of column 7. Only a value that trims to
                ' exactly "Z" passes, so "ZZ" or "z" is flagged.
                If Trim(Dato(8)) <> "Z" Then ' Per cui è obbligatorio Provincia Residenza Z
                    qX = True 'SIGNIFICA CHE NON E' CONFORME
                End If

            End If

            ' Second residence block. A blank Dato(14) clears Dato(15) and Dato(16) and again
            ' requires DB001001 to be 0.
            If Trim(Dato(14)) = "" Then 'Non è straniero
                Dato(15) = ""
                Dato(16) = ""

                If DB001001 <> 0 Then ' Per cui è obbligatorio Stato di Resid. Estera
                    qX = True 'SIGNIFICA CHE NON E' CONFORME
                End If

            End If


            ' The flag is stored before the limits below run. An out-of-range month count is
            ' therefore silently replaced with 0 rather than marking the row as anomalous.
            Dato(24) = qX 'Se true anomalia.

            '----->Controlli Numerici
            If DB601005 < 0 Or DB601005 > 12 Then
                ' Each 005 field from DB601 to DB609 must lie in 0 to 12. For example, 13 or -1
                ' becomes 0, while 0 and 12 are kept.
                DB601005 = 0
            End If
            If DB602005 < 0 Or DB602005 > 12 Then
                DB602005 = 0
            End If
            If DB603005 < 0 Or DB603005 > 12 Then
                DB603005 = 0
            End If
            If DB604005 < 0 Or DB604005 > 12 Then
                DB604005 = 0
            End If
            If DB605005 < 0 Or DB605005 > 12 Then
                DB605005 = 0
            End If
            If DB606005 < 0 Or DB606005 > 12 Then
                DB606005 = 0
            End If
            If DB607005 < 0 Or DB607005 > 12 Then
                DB607005 = 0
            End If
            If DB608005 < 0 Or DB608005 > 12 Then
                DB608005 = 0
            End If
            If DB609005 < 0 Or DB609005 > 12 Then
                DB609005 = 0
            End If

            ' The same 0 to 12 limit for the 006 fields of DB602 to DB609. DB601 has no 006 field
            ' in this layout.
            If DB602006 < 0 Or DB602006 > 12 Then
                DB602006 = 0
            End If
            If DB603006 < 0 Or DB603006 > 12 Then
                DB603006 = 0
            End If
            If DB604006 < 0 Or DB604006 > 12 Then
                DB604006 = 0
            End If
            If DB605006 < 0 Or DB605006 > 12 Then
                DB605006 = 0
            End If
            If DB606006 < 0 Or DB606006 > 12 Then
                DB606006 = 0
            End If
            If DB607006 < 0 Or DB607006 > 12 Then
                DB607006 = 0
            End If
            If DB608006 < 0 Or DB608006 > 12 Then
                DB608006 = 0
            End If
            If DB609006 < 0 Or DB609006 > 12 Then
                DB609006 = 0
            End If


            ' Called after the limits, so it sees the values already reset to 0 rather than the
            ' raw cells.
            frmModello.AggiungiRiga(False, NModuloQH, NModuloQG, True)
            UiStatusBar1.Panels(1).ProgressBarValue = UiStatusBar1.Panels(1).ProgressBarValue + 1
            System.Windows.Forms.Application.DoEvents()

        Next

        ' The frmModello follow-ups run once after the last row, while the form is still disabled.
        ' The form is re-enabled only afterwards.
        frmModello.AttivaFiltro()
        frmModello.AccendiLBLAnomalie()

        UiStatusBar1.Panels(1).ProgressBarValue = 0
        Me.Enabled = True
        Me.UseWaitCursor = False

        MsgBox("Import terminato.", MsgBoxStyle.Information, Me.Text)

        Exit Sub
errGestione:
        ' The form caption and method name are passed to GestioneERRORE. After it returns, End
        ' stops the application.
        If GestioneERRORE(Err.Number, Err.Description, Me.Text & " ImportaG", False) <> "N" Then
            'Resume Next
        End If
        End
    End Sub

    ''' <summary>
    ''' Reads a two-column file of codes and notes. For each row it writes the note into the
    ''' ANNOTAZIONI column of the first G3 row whose CF equals the code. No rows are added, and
    ''' codes with no match are skipped without any message.
    ''' </summary>
    Private Sub ImportaGNote()
        ' A runtime error, for example a missing ANNOTAZIONI column or a bad filter, jumps to
        ' errGestione and ends the application.
        On Error GoTo errGestione

        Dim mPathFiles As String = My.Application.Info.DirectoryPath & "\" 'Path dove collocata l'applicazione
        Dim Csv As Chilkat.Csv

        Dim TotRows As Long
        Dim TotColumns As Long
        Dim ContaRows As Long

        Csv = New Chilkat.Csv()
        ' Set before LoadFile, so that with the box checked the "CF;TESTO ANNOTAZIONE" template
        ' line is taken as column names. With it unchecked, that line is looked up like any other
        ' code.
        Csv.HasColumnNames = (chkIntestazioneSuPrimaRigaCSV.Checked)
        Csv.Delimiter = ";"

        OpenFileDialogCSV.Title = "Seleziona file CSV Annotazioni Quadro Lavoratori Dipendenti"
        OpenFileDialogCSV.InitialDirectory = Environment.GetFolderPath(Environment.SpecialFolder.Personal)
        If OpenFileDialogCSV.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
            Exit Sub
        End If
        Dim nFileName As String = OpenFileDialogCSV.FileName

        Dim sucesso As Boolean = Csv.LoadFile(nFileName)
        If (sucesso <> True) Then
            MsgBox(Csv.LastErrorText, vbCritical, Me.Text)
            Exit Sub
        End If

        Me.Enabled = False
        Me.UseWaitCursor = True
        UiStatusBar1.Panels(0).Text = "Importazioni dati modello... Attendere."
        TotRows = Csv.NumRows
        ContaRows = 0
        TotColumns = Csv.NumColumns

        ' Exactly two columns, as written by the notes template. A full G file with 575 columns is
        ' rejected here.
        Dim NColumns = 2 'N-Colonne

        If TotColumns <> NColumns Then
            MsgBox("Nel file sono presenti " & TotColumns & " colonne invece che le " & NColumns & " richieste. File non conforme.", MsgBoxStyle.Information, "Controllo")
            Me.UseWaitCursor = False
            Me.Enabled = True
            Exit Sub
        End If

        UiStatusBar1.Panels(1).Visible = True
        UiStatusBar1.Panels(1).ProgressBarMaxValue = TotRows
        UiStatusBar1.Panels(1).ProgressBarMinValue = 0
        UiStatusBar1.Panels(1).ProgressBarValue = 0

        ' Declared once and reassigned on every row. Each row builds its own filtered view, so no
        ' filter carries over to the next row.
        Dim bs As BindingSource
        Dim drv As DataRowView

        ' SvuotaDati is not called in this loop. Only Dato(0), Dato(1) and ANNOTAZIONI are
        ' reassigned, and other shared fields keep whatever values an earlier import left in them.
        For ContaRows = 0 To TotRows - 1
            Dato(0) = "1"
            ' The code goes through TogliSpazi and is cut to 16 characters, as ImportaG does for
            ' Dato(1), so a code written with dots or dashes is compared after those are removed.
            Dato(1) = VBL(TogliSpazi(Csv.GetCell(ContaRows, 0)), 16)
            ' The note skips TogliSpazi, so its punctuation is kept. Only its length is cut to
            ' 1400 characters.
            ANNOTAZIONI = VBL(Csv.GetCell(ContaRows, 1), 1400)

            On Error GoTo errGestione
            ' A BindingSource over table G3 of frmModello.dsG3. Its Filter narrows the view to
            ' rows whose CF equals the code.
            bs = New BindingSource
            bs.DataSource = frmModello.dsG3
            bs.DataMember = "G3"
            ' Single quotes are doubled so that the filter expression stays valid. A code D'A
            ' becomes the filter CF ='D''A'.
            bs.Filter = "CF ='" & Replace(CStr(Dato(1)), "'", "''") & "'"
            ' With no match nothing changes and the loop moves on. With several matches, only the
            ' first row in the view is updated.
            If bs.Count <> 0 Then
                drv = DirectCast(bs(0), DataRowView)
                ' BeginEdit and EndEdit wrap the change, so EndEdit commits the new value to the
                ' underlying DataRow in dsG3.
                drv.BeginEdit()
                drv.Item("ANNOTAZIONI") = ANNOTAZIONI
                drv.EndEdit()

            End If

            ' One progress step per file row, whether or not a matching CF was found.
            UiStatusBar1.Panels(1).ProgressBarValue = UiStatusBar1.Panels(1).ProgressBarValue + 1
            System.Windows.Forms.Application.DoEvents()
        Next

        ' The same follow-up calls on frmModello as the other importers, run once after the last
        ' row.
        frmModello.AttivaFiltro()
        frmModello.AccendiLBLAnomalie()

        UiStatusBar1.Panels(1).ProgressBarValue = 0
        Me.Enabled = True
        Me.UseWaitCursor = False

        MsgBox("Import terminato.", MsgBoxStyle.Information, Me.Text)

        Exit Sub
errGestione:
        ' Reports the error through GestioneERRORE and then reaches End, like every handler in
        ' this form.
        If GestioneERRORE(Err.Number, Err.Description, Me.Text & " ImportaG", False) <> "N" Then
            'Resume Next
        End If
        End
    End Sub

    'Toglie gli spazi e i separatori dal campo di lettura
    Private Function TogliSpazi(ByVal tsCampo) As String
        ' The parameter has no declared type, so it arrives as Object. Trim turns it into a
        ' string. For example, " AB.CD-12:34 " becomes "ABCD1234" after the removals below.
        Dim nCampo As String = Trim(tsCampo)
        'Sostituisce il carattere "." del file con il niente
        'per i CF
        nCampo = Trim(Replace(nCampo, ".", ""))
        ' Each Replace removes one character kind everywhere in the value, and the Trim after it
        ' drops spaces left at either end. The order does not matter, since each step targets a
        ' different character.
        nCampo = Trim(Replace(nCampo, "-", ""))
        nCampo = Trim(Replace(nCampo, ":", ""))
        nCampo = Trim(Replace(nCampo, ";", ""))
        ' Removing commas and dots is why numeric cells never pass through here. "1.234,56" would
        ' become "123456" and read as a number a hundred times too large.
        nCampo = Trim(Replace(nCampo, ",", ""))
        ' The result may still contain "/", apostrophes and spaces between words, which are not
        ' removed.
        TogliSpazi = nCampo
    End Function

    'Come CDbl ma controlla anche che il Campo sia tutto numerico
    Private Function CNumero(ByVal tscampo) As Double
        ' Starts at 0, so any cell that fails the test below comes back as 0 rather than raising
        ' an error.
        Dim nCampo As Double = 0
        ' IsNumeric and CDbl both follow the current culture's decimal and group separators. Blank
        ' text and letters fail the test. For example, "abc" and "" give 0, while "42" gives 42.
        If IsNumeric(tscampo) Then
            ' Runs only after IsNumeric has passed, so the conversion does not throw.
            nCampo = CDbl(tscampo)
        End If
        CNumero = nCampo
    End Function

    'Prende il valore del Campo e lo ritaglia della larghezza vblLen
    Private Function VBL(ByVal vblCampo As String, ByVal vblLen As Integer) As String
        ' Keeps at most the first vblLen characters. A shorter value is returned whole. For
        ' example, "ABCDEFGHIJ" with 4 gives "ABCD", and "AB" with 4 gives "AB".
        VBL = Strings.Left(vblCampo, vblLen)
    End Function

    ''' <summary>
    ''' Opens the specification document stored under the Modelli\Pagine folder.
    ''' </summary>
    Private Sub cmdSpecifiche_Click(sender As Object, e As EventArgs) Handles cmdSpecifiche.Click
        ' GetDirectoryName drops the last segment of CartellaDtb. "C:\A\B" yields "C:\A", so the
        ' file is looked for in C:\A\Modelli\Pagine\. A path ending in "\" keeps its last folder.
        Dim NomeFile As String = Path.GetDirectoryName(CartellaDtb) & "\Modelli\Pagine\"

        ' ApriLink receives the full path of the PDF to open.
        ApriLink(NomeFile & "Specifiche_CU_2016.pdf")
    End Sub
End Class
