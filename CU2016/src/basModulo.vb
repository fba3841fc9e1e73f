''' <summary>
''' Keeps the program's shared state and small services in one module. The state is the main
''' connection Base, the optional Abaco connection, session strings, and one public field per
''' section field that the editors fill and read. SvuotaDati clears those fields by reflection,
''' choosing them by the shape of their names, and the module's constructor runs it once so strings
''' start as "" rather than Nothing. Comando binds parameterised SQL to Base, and DatoComune and
''' SalvaAB_AZIENDE read and write through it, so Base has to be open before any of them is called.
''' The licence checks build a fresh licence object on each call and can open a modal dialog as a
''' side effect.
''' </summary>
Module basModulo

    ''' <summary>
    ''' Every command built by Comando, and the AB_AZIENDE recordset in SalvaAB_AZIENDE, goes
    ''' through this connection. It is created here unopened, so it must be opened before those
    ''' methods run.
    ''' </summary>
    Public Base As New ADODB.Connection
    ''' <summary>
    ''' Stays Nothing until ApriDBAbaco is called. If the Open inside ApriDBAbaco fails, this field
    ''' still holds the new connection, which never opened.
    ''' </summary>
    Public BaseAbaco As ADODB.Connection
    Public CartellaDtb As String = ""
    Public ConnessioneVista As String = ""
    ''' <summary>
    ''' SalvaAB_AZIENDE uses this code when it is called without CodiceAz, and afterwards leaves it
    ''' on the code it wrote.
    ''' </summary>
    Public CodAnaAzienda As String = ""
    Public RisultatoRicerca As String = ""
    Public RisultatoRicerca1 As String = ""
    Public CampoDOrdinamentoStampa As String = ""
    Public CampoOrdinamentoDaStampare As String = ""
    ''' <summary>
    ''' These have no initialisers, so all three start False. SvuotaDati never touches them because
    ''' none of their names is 8 characters long.
    ''' </summary>
    Public StampaOrdinario, ModelloNuovo, AziendaAbaco As Boolean
    ''' <summary>
    ''' Both start at 0. SvuotaDati leaves them alone because their names are 9 characters long.
    ''' </summary>
    Public NModuloQG, NModuloQH As Long

    ' Row buffer of the D grid: Dato(i) is grid column i (0..32 used, room for more columns).
    Public Dato(40) As String
    ' Section fields, one per column of H (AU) and G1/G2/G3 (DB, DC, DF, DN, ANNOTAZIONI), typed
    ' as the editor's controls hold them.
    Public ANNOTAZIONI As String
    ''' <summary>
    ''' SvuotaDati picks these out by shape: exactly 8 characters with a digit in third place. It
    ''' clears them only when asked for H, because they start with AU.
    ''' </summary>
    Public AU001001, AU001002, AU001029, AU001030, AU001031, AU001032, AU001033, AU001052, AU001071, AU001072 As String
    Public AU001073, AU001101, AU001105 As String
    ''' <summary>
    ''' The declared type decides the empty value SvuotaDati gives: Boolean becomes False, Double 0,
    ''' Integer 0 and String "".
    ''' </summary>
    Public AU001003, AU001036, AU001104, AU001108 As Boolean
    Public AU001004, AU001005, AU001007, AU001008, AU001009, AU001010, AU001011, AU001012, AU001013, AU001014 As Double
    Public AU001015, AU001016, AU001017, AU001018, AU001019, AU001020, AU001021, AU001034, AU001035, AU001037 As Double
    Public AU001038, AU001039, AU001041, AU001042, AU001053, AU001054, AU001055, AU001056, AU001057, AU001058 As Double
    Public AU001059, AU001060, AU001061, AU001062, AU001102, AU001103, AU001106, AU001107, AU001131, AU001132 As Double
    Public AU001133, AU001134, AU001135, AU001136, AU001137, AU001138 As Double
    Public AU001006 As Integer
    ''' <summary>
    ''' Every DB, DC, DF and DN name has the same 8-character shape and does not start with AU, so
    ''' SvuotaDati clears all of them under G.
    ''' </summary>
    Public DB001008, DB001009, DB001051, DB001085, DB001125, DB001285, DB001325, DB001376, DB001399, DB001415 As String
    Public DB001424, DB001425, DB001426, DB001427, DB001443, DB001470, DB001476, DB001486, DB001492, DB001515 As String
    Public DB001521, DB001522, DB001536, DB001571, DB601004, DB602001, DB602004, DB602B07, DB603001, DB603004 As String
    Public DB603B07, DB604001, DB604004, DB604B07, DB605001, DB605004, DB605B07, DB606001, DB606004, DB606B07 As String
    Public DB607001, DB607004, DB607B07, DB608001, DB608004, DB608B07, DB609001, DB609004, DB609B07 As String
    Public DB001010, DB001052, DB001123, DB001128, DB001323, DB001328, DB001444, DB001475, DB001572, DB601001 As Boolean
    Public DB602008, DB603008, DB604008, DB605008, DB606008, DB607008, DB608008, DB609008 As Boolean
    Public DB001023, DB001024, DB001028, DB001029, DB001032, DB001033, DB001034, DB001035, DB001036, DB001063 As Double
    Public DB001064, DB001071, DB001072, DB001073, DB001074, DB001081, DB001082, DB001083, DB001084, DB001091 As Double
    Public DB001092, DB001093, DB001094, DB001101, DB001102, DB001106, DB001107, DB001112, DB001121, DB001122 As Double
    Public DB001124, DB001126, DB001127, DB001131, DB001132, DB001133, DB001141, DB001161, DB001162, DB001163 As Double
    Public DB001164, DB001165, DB001166, DB001167, DB001261, DB001262, DB001263, DB001264, DB001271, DB001272 As Double
    Public DB001273, DB001274, DB001412, DB001413, DB001414, DB001416, DB001417, DB001418, DB001419, DB001421 As Double
    Public DB001422, DB001423, DB001431, DB001440, DB001441, DB001442, DB001469, DB001471, DB001473, DB001477 As Double
    Public DB602A07, DB603A07, DB604A07, DB605A07, DB606A07, DB607A07, DB608A07, DB609A07, DB610001 As Double
    ''' <summary>
    ''' Decimal fields reset to 0 through Activator.CreateInstance, the same way as the Double ones.
    ''' </summary>
    Public DB001001, DB001002, DB001003, DB001004, DB001005, DB001021, DB001022, DB001025, DB001026, DB001027 As Decimal
    Public DB001030, DB001031, DB001061, DB001062, DB001111, DB001142, DB001143, DB001151, DB001152, DB001153 As Decimal
    Public DB001281, DB001282, DB001283, DB001284, DB001291, DB001292, DB001293, DB001294, DB001301, DB001302 As Decimal
    Public DB001306, DB001307, DB001311, DB001312, DB001321, DB001322, DB001324, DB001326, DB001327, DB001331 As Decimal
    Public DB001332, DB001333, DB001361, DB001362, DB001363, DB001364, DB001365, DB001366, DB001367, DB001368 As Decimal
    Public DB001369, DB001370, DB001371, DB001372, DB001373, DB001374, DB001377, DB001378, DB001392, DB001393 As Decimal
    Public DB001394, DB001396, DB001397, DB001433, DB001435, DB001437, DB001438, DB001439, DB001451, DB001452 As Decimal
    Public DB001453, DB001454, DB001455, DB001456, DB001457, DB001458, DB001459, DB001461, DB001462, DB001467 As Decimal
    Public DB001472, DB001474, DB001481, DB001482, DB001483, DB001485, DB001487, DB001488, DB001490, DB001491 As Decimal
    Public DB001496, DB001497, DB001498, DB001499, DB001500, DB001501, DB001511, DB001512, DB001513, DB001514 As Decimal
    Public DB001516, DB001517, DB001518, DB001519, DB001520, DB001531, DB001532, DB001533, DB001534, DB001535 As Decimal
    Public DB001538, DB001539, DB001540, DB001541, DB001542, DB001543, DB001544, DB001545, DB001546, DB001547 As Decimal
    Public DB001548, DB001549, DB001550, DB001552, DB001554, DB001561, DB001562, DB001563, DB001564, DB001565 As Decimal
    Public DB001566 As Decimal
    Public DB001006, DB001007, DB001011, DB001075, DB001275, DB001341, DB001342, DB001343, DB001344, DB001345 As Integer
    Public DB001346, DB001347, DB001348, DB001349, DB001350, DB001351, DB001352, DB001375, DB001391, DB001395 As Integer
    Public DB001411, DB001420, DB001432, DB001434, DB001436, DB001460, DB001465, DB001466, DB001468, DB001484 As Integer
    ''' <summary>
    ''' Names such as DB001A89 and DB602B07 have a letter later in the name, but their third
    ''' character is still a digit, so they are cleared with the rest.
    ''' </summary>
    Public DB001537, DB001551, DB001553, DB001A89, DB001B89, DB601005, DB602005, DB602006, DB603005, DB603006 As Integer
    Public DB604005, DB604006, DB605005, DB605006, DB606005, DB606006, DB607005, DB607006, DB608005, DB608006 As Integer
    Public DB609005, DB609006 As Integer
    Public DC001001, DC001008, DC001014, DC001015, DC001016, DC001017, DC001022, DC001034, DC001049, DC001050 As String
    Public DC001051, DC001052, DC001053, DC001071, DC001072, DC001073, DC001074, DC001075 As String
    Public DC001002, DC001003, DC001007, DC001013, DC001033, DC001058, DC001076 As Boolean
    Public DC001004, DC001005, DC001006, DC001009, DC001010, DC001011, DC001012, DC001023, DC001024, DC001025 As Double
    Public DC001026, DC001027, DC001028, DC001029, DC001030, DC001031, DC001032, DC001054, DC001055, DC001056 As Double
    Public DC001057, DC001059 As Double
    Public DC001018, DC001020, DC001021, DC001A19, DC001B19 As Integer
    Public DF001814, DF001815, DF001819, DF001825, DF001829, DF001831, DF001833, DF001834, DF001841, DF001845 As String
    Public DF001850, DF001852, DF001853, DF001856, DF001863, DF001867, DF001870, DF001872, DF001873, DF001877 As String
    Public DF001879, DF001880, DF001885, DF001887, DF001914, DF001915, DF001B96, DF001B97 As String
    Public DF001818, DF001854, DF001855, DF001889, DF001895 As Boolean
    Public DF001801, DF001802, DF001803, DF001804, DF001805, DF001806, DF001807, DF001808, DF001809, DF001810 As Double
    Public DF001811, DF001812, DF001813, DF001816, DF001823, DF001824, DF001828, DF001830, DF001832, DF001838 As Double
    Public DF001839, DF001840, DF001844, DF001846, DF001847, DF001848, DF001849, DF001851, DF001860, DF001861 As Double
    Public DF001862, DF001866, DF001868, DF001869, DF001871, DF001892, DF001893, DF001894, DF001898, DF001899 As Double
    Public DF001900, DF001901, DF001902, DF001903, DF001904, DF001905, DF001906, DF001907, DF001908, DF001909 As Double
    Public DF001910, DF001911, DF001916, DF001A96, DF001A97 As Double
    Public DF001876, DF001878, DF001882, DF001884, DF001886, DF001888, DF001890, DF001891 As Decimal
    Public DF001817, DF001826, DF001827, DF001842, DF001843, DF001864, DF001865, DF001A20, DF001A21, DF001A22 As Integer
    Public DF001A35, DF001A36, DF001A37, DF001A57, DF001A58, DF001A59, DF001B20, DF001B21, DF001B22, DF001B35 As Integer
    Public DF001B36, DF001B37, DF001B57, DF001B58, DF001B59 As Integer
    ''' <summary>
    ''' Short fields reset to 0 as well. Any value type named with this shape is cleared the same
    ''' way.
    ''' </summary>
    Public DF001874, DF001881, DF001A75, DF001A83, DF001B75, DF001B83 As Short
    ''' <summary>
    ''' Every DN field is a String, so each one becomes "" under G.
    ''' </summary>
    Public DN001001, DN001002, DN001003, DN001004, DN001005, DN001006, DN001007, DN001008, DN001009, DN001010 As String
    Public DN001011, DN001012, DN001013, DN001014, DN001015, DN001016, DN001017, DN001018, DN001019, DN001020 As String
    Public DN001021, DN001022, DN001023, DN001024, DN001025, DN001026, DN001027, DN001028, DN001029, DN001030 As String
    Public DN001031, DN001032, DN001033, DN001034, DN001035, DN001036, DN001037, DN001038, DN001039, DN001040 As String
    Public DN001041, DN001042, DN001043 As String

    ''' <summary>
    ''' In a module, Sub New runs once before any member is first used. Every section field and Dato
    ''' therefore starts empty rather than Nothing.
    ''' </summary>
    Sub New()
        SvuotaDati(True, True, True)
    End Sub

    ''' <summary>
    ''' Empties the buffers before a new row or import: G the G1/G2/G3 fields, H the H fields,
    ''' D the row buffer Dato(). Text becomes "", numbers 0, flags False.
    ''' </summary>
    Public Sub SvuotaDati(ByVal G As Boolean, ByVal H As Boolean, ByVal D As Boolean)
        ' GetFields with no flags returns only public fields, so a Private field added to the
        ' module is never cleared here. Module fields are Shared, which is why SetValue below gets
        ' Nothing as its target.
        For Each Campo As Reflection.FieldInfo In GetType(basModulo).GetFields()
            ' AndAlso stops Name(2) from being read on names shorter than three characters. For
            ' example, AU001001 is 8 characters with 0 in third place, so it counts. ANNOTAZIONI
            ' has 11 characters, so it does not count and is matched by name below instead.
            Dim Quadro As Boolean = Campo.Name.Length = 8 AndAlso Char.IsDigit(Campo.Name(2))
            ' AU fields go with H. Every other field of that shape, plus ANNOTAZIONI, goes with G.
            ' A call with only H set leaves the DB, DC, DF and DN fields as they were.
            If (H AndAlso Quadro AndAlso Campo.Name.StartsWith("AU")) OrElse
               (G AndAlso ((Quadro AndAlso Not Campo.Name.StartsWith("AU")) OrElse Campo.Name = "ANNOTAZIONI")) Then
                ' String is handled separately because it has no parameterless constructor for
                ' Activator.CreateInstance. Every other matched type is a value type whose default
                ' is 0 or False.
                Campo.SetValue(Nothing, If(Campo.FieldType Is GetType(String), "", Activator.CreateInstance(Campo.FieldType)))
            End If
        Next
        If D Then
            ' Dato is not one of the 8-character fields, so only D clears it. The loop runs to
            ' UBound, here 41 slots, so resizing the array needs no change here.
            For i As Integer = 0 To UBound(Dato)
                Dato(i) = ""
            Next
        End If
    End Sub

    ''' <summary>"X" (or the text of True) gives True; anything else False.</summary>
    Public Function DaXABoolean(ByVal Valore As Object) As Boolean
        ' DBNull comes from database fields and Nothing from unset values. Both are treated as an
        ' unticked box.
        If IsDBNull(Valore) OrElse Valore Is Nothing Then Return False
        ' Trimming and upper-casing make " x " and "x" count as X. CStr(True) gives "True", which
        ' becomes TRUE and counts as well.
        Select Case UCase(Trim(CStr(Valore)))
            Case "X", "TRUE"
                Return True
        End Select
        Return False
    End Function

    ''' <summary>
    ''' This is the inverse of DaXABoolean. False becomes "", which DaXABoolean reads back as False,
    ''' so a round trip through both functions keeps the flag.
    ''' </summary>
    Public Function DaBooleanAX(ByVal Valore As Boolean) As String
        Return If(Valore, "X", "")
    End Function

    ''' <summary>
    ''' Returns "" when the name is not found in _Comuni.
    ''' </summary>
    Public Function ProvinciaDaComune(ByVal Comune As String) As String
        Return DatoComune(Comune, "Provincia")
    End Function

    ''' <summary>The municipality's cadastral code (_Comuni.CodiceFiscale).</summary>
    Public Function CodiceComuneDaComune(ByVal Comune As String) As String
        Return DatoComune(Comune, "CodiceFiscale")
    End Function

    ''' <summary>
    ''' Campo has to be one of the three columns in the SELECT. With several matching rows only the
    ''' first is read, and with none the result stays "".
    ''' </summary>
    Private Function DatoComune(ByVal Comune As String, ByVal Campo As String) As String
        Dim Rs As New ADODB.Recordset
        DatoComune = ""
        ' The name is trimmed before the lookup. A forward-only, read-only cursor is enough
        ' because at most one row is read.
        Rs.Open(Comando("SELECT Comune, CodiceFiscale, Provincia FROM _Comuni WHERE Comune=?", Trim(Comune)), , ADODB.CursorTypeEnum.adOpenForwardOnly, ADODB.LockTypeEnum.adLockReadOnly)
        ' Appending "" turns a Null column into "" instead of raising an error.
        If Not Rs.EOF Then DatoComune = Rs.Fields(Campo).Value & ""
        Rs.Close()
    End Function

    ' A Command on Base for SQL whose ? placeholders take Valori in order.
    Public Function Comando(ByVal Sql As String, ByVal ParamArray Valori() As Object) As ADODB.Command
        ' The ? placeholders are matched to parameters by position, so the order of Valori must
        ' follow the order of the placeholders in Sql.
        Dim Cmd As New ADODB.Command With {.ActiveConnection = Base, .CommandText = Sql}
        For Each Valore As Object In Valori
            ' Nothing is not a String, so a Nothing value takes the adInteger branch below.
            Dim Testo As Boolean = TypeOf Valore Is String
            ' Strings go as adVarWChar sized to their length, with a minimum of 1 so an empty
            ' string still has a nonzero size. Any other value goes as adInteger with size 0. For
            ' example, Comando(sql, "ABCD") appends one adVarWChar parameter of size 4.
            Cmd.Parameters.Append(Cmd.CreateParameter("", If(Testo, ADODB.DataTypeEnum.adVarWChar, ADODB.DataTypeEnum.adInteger), ADODB.ParameterDirectionEnum.adParamInput, If(Testo, Math.Max(Len(Valore), 1), 0), Valore))
        Next
        Return Cmd
    End Function

    ''' <summary>
    ''' Writes the company to AB_AZIENDE: the row whose CodiceAz is CodiceAz (when given) or
    ''' CodAnaAzienda is updated; with no such row a new one is added, under CodiceAz or else the
    ''' next free number. CodAnaAzienda is left on the company's code. An update never clears the
    ''' Abaco flag.
    ''' </summary>
    Public Sub SalvaAB_AZIENDE(ByVal CF As String, ByVal Persona As Boolean, ByVal COGNOME As String, ByVal NOME As String,
                               ByVal RS As String, ByVal COMUNE As String, ByVal PR As String, ByVal CAP As String,
                               ByVal INDIRIZZO As String, ByVal TEL_FAX As String, ByVal EMAIL As String,
                               ByVal CODICEATTIVITA As String, ByVal CODICESEDE As String, ByVal RCF As String,
                               ByVal RCODICECARICA As String, ByVal RCOGNOME As String, ByVal RNOME As String,
                               ByVal RCFRS As String, ByVal INTCF As String, ByVal Abaco As Boolean, ByVal CodiceAz As String)
        Dim Rec As New ADODB.Recordset
        ' An explicit CodiceAz wins, otherwise the current CodAnaAzienda is used. If both are
        ' empty, a new row with a generated code is added.
        Dim Codice As String = If(CodiceAz <> "", CodiceAz, CodAnaAzienda)
        Dim Ultimo As Double = 0

        ' A keyset cursor with optimistic locking lets the same recordset scan the rows and then
        ' take either AddNew or an edit followed by Update.
        Rec.Open("SELECT * FROM AB_AZIENDE", Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockOptimistic)
        Do While Not Rec.EOF
            ' The loop stops on the first row whose code matches, leaving the recordset positioned
            ' on that row for the edit below.
            If Codice <> "" AndAlso Rec.Fields("CodiceAz").Value & "" = Codice Then Exit Do
            ' Ultimo holds the largest numeric code seen before the match, or over all rows when
            ' nothing matches. Val gives 0 for a code that does not start with a number.
            Ultimo = Math.Max(Ultimo, Val(Rec.Fields("CodiceAz").Value & ""))
            Rec.MoveNext()
        Loop
        ' EOF after the loop means no row matched. For example, existing codes 1, 3 and 7 with no
        ' code given produce the new code 8.
        If Rec.EOF Then
            ' CStr of the Double sum gives plain digits, so the new code is "8" rather than a
            ' decimal form.
            If Codice = "" Then Codice = CStr(Ultimo + 1)
            Rec.AddNew()
            Rec.Fields("CodiceAz").Value = Codice
            ' Only a new row takes the flag exactly as given. The ElseIf below can set the flag on
            ' an existing row but never resets it.
            Rec.Fields("ABACO").Value = Abaco
        ElseIf Abaco Then
            Rec.Fields("ABACO").Value = True
        End If
        ' From here the same assignments apply to the new row and to the matched one, so every
        ' column below is overwritten on an update.
        Rec.Fields("CF").Value = CF
        Rec.Fields("Persona").Value = Persona
        Rec.Fields("COGNOME").Value = COGNOME
        Rec.Fields("NOME").Value = NOME
        Rec.Fields("RS").Value = RS
        Rec.Fields("COMUNE").Value = COMUNE
        Rec.Fields("PR").Value = PR
        Rec.Fields("CAP").Value = CAP
        Rec.Fields("INDIRIZZO").Value = INDIRIZZO
        Rec.Fields("TEL_FAX").Value = TEL_FAX
        Rec.Fields("EMAIL").Value = EMAIL
        Rec.Fields("CODICEATTIVITA").Value = CODICEATTIVITA
        Rec.Fields("CODICESEDE").Value = CODICESEDE
        Rec.Fields("RCF").Value = RCF
        Rec.Fields("RCODICECARICA").Value = RCODICECARICA
        Rec.Fields("RCOGNOME").Value = RCOGNOME
        Rec.Fields("RNOME").Value = RNOME
        Rec.Fields("RCFRS").Value = RCFRS
        Rec.Fields("INTCF").Value = INTCF
        ' Update commits either the AddNew or the edit in one step.
        Rec.Update()
        Rec.Close()
        ' Left on the written code so that later calls without CodiceAz update this same row.
        CodAnaAzienda = Codice
    End Sub

    ''' <summary>True for the trial or an unlicensed copy, which then shows frmLicenza.</summary>
    Public Function VersioneDemo() As Boolean
        Dim Lic As SKeyLicenzaCU2016.Licenza = LicenzaInUso()
        ' Either condition shows the licence form. The function still returns True to its caller
        ' after the dialog closes.
        VersioneDemo = Lic.RestuisciM15GG OrElse Not Lic.RestuiscimLicenza
        If VersioneDemo Then MostraLicenza(True, False)
    End Function

    ''' <summary>True when the licence allows more than one company; otherwise shows frmLicenza.</summary>
    Public Function VersioneMultiaziendale() As Boolean
        ' Only the multi-company flag decides here; the demo state is not consulted. When the flag
        ' is off, the dialog is shown and the result is False.
        VersioneMultiaziendale = LicenzaInUso().RestuisciMultiAzienda
        If Not VersioneMultiaziendale Then MostraLicenza(False, True)
    End Function

    Private Function LicenzaInUso() As SKeyLicenzaCU2016.Licenza
        ' A new licence object is made on each call, with RecuperaLicenza run before
        ' ControlloLicenza. Nothing is kept between checks.
        LicenzaInUso = New SKeyLicenzaCU2016.Licenza
        LicenzaInUso.RecuperaLicenza()
        LicenzaInUso.ControlloLicenza()
    End Function

    Private Sub MostraLicenza(ByVal Demo As Boolean, ByVal MultiAziendale As Boolean)
        Dim Frm As New frmLicenza
        ' TipoMessaggio is called before ShowDialog so the form has its message settings when it
        ' appears. ShowDialog blocks until the user closes it.
        Frm.TipoMessaggio(Demo, MultiAziendale)
        Frm.ShowDialog()
    End Sub

    ''' <summary>Opens a link, mail address or file with the shell; if that fails, with the system's
    ''' "Open with" (rundll32), as frmAttivazioneLicenza.ApriLink does.</summary>
    Public Sub ApriLink(ByVal ILink As String)
        Dim myp As New Process

        ' URLs and mailto links keep their text. Anything else is taken as a path, and its
        ' backslashes become the platform separator, which on Windows leaves the path unchanged.
        If Not ILink.Contains(":/") AndAlso Not ILink.StartsWith("mailto:") Then
            ILink = ILink.Replace("\"c, IO.Path.DirectorySeparatorChar)
        End If
        Try
            myp.StartInfo.FileName = ILink
            myp.StartInfo.UseShellExecute = True
            myp.Start()
        Catch ex As Exception
            ' The same Process object is reused with a new FileName and arguments. An exception
            ' from this second Start is not caught here and reaches the caller.
            myp.StartInfo.FileName = "rundll32.exe"
            myp.StartInfo.Arguments = "shell32.dll,OpenAs_RunDLL " & ILink
            myp.Start()
        End Try
    End Sub

    ''' <summary>
    ''' Opens BaseAbaco on Abaco.mdb in Abaco's folder, AbaAziendale\Costanti\CartellaProgramma (the
    ''' value that shows the import); False when that is not set, not there or does not open.
    ''' </summary>
    Public Function ApriDBAbaco() As Boolean
        ' GetSetting reads the per-user Visual Basic settings store and returns the default ""
        ' when the key is missing. That ends the function with False.
        Dim Cartella As String = GetSetting("AbaAziendale", "Costanti", "CartellaProgramma", "")
        If Cartella = "" Then Return False
        Dim Percorso As String = IO.Path.Combine(Cartella, "Abaco.mdb")
        ' A missing file returns False before BaseAbaco is touched, so any earlier connection
        ' stays in place.
        If Not IO.File.Exists(Percorso) Then Return False
        Try
            ' The new connection is assigned before Open. If Open throws, BaseAbaco holds an
            ' unopened connection while the function returns False.
            BaseAbaco = New ADODB.Connection
            ' The Jet 4.0 OLE DB provider opens the .mdb file named by the full path.
            BaseAbaco.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Percorso & ";"
            BaseAbaco.Open()
            Return True
        Catch
            Return False
        End Try
    End Function

    ''' <summary>A date literal for the SQL of the server type: #Formato# for ACCESS, 'yyyyMMdd' otherwise.</summary>
    Public Function DQ(ByVal Data As Date, ByVal Formato As String, ByVal TipoServer As String) As String
        ' UCase makes the server type case-insensitive, so "Access" and "access" also get the #
        ' form.
        If UCase(TipoServer) = "ACCESS" Then
            ' The invariant culture keeps / as the separator in Formato and uses Western digits,
            ' whatever the machine's regional settings are.
            Return "#" & Data.ToString(Formato, Globalization.CultureInfo.InvariantCulture) & "#"
        End If
        ' Every other server type gets eight digits, year first, in single quotes, and Formato is
        ' ignored.
        Return "'" & Data.ToString("yyyyMMdd", Globalization.CultureInfo.InvariantCulture) & "'"
    End Function

    Public Sub ControlloAggiornamentoSito(ByVal Avvio As Boolean)
        ' Stand-in: the update check asks the maker's server, which can't be had here; nothing is checked.
    End Sub

    Public Sub LanciaLogDiAccesso()
        ' Stand-in: the access log goes to the maker's server, which can't be had here; nothing is sent.
    End Sub

End Module
