' Splash form that fades out and then starts the application, either on the first tick of Timer1
' or on a click. EseguiProgramma finds the database path (registry, then a default path, then a
' file dialog) and builds the Jet connection string for the shared Base connection. It then waits
' for the license check, opens Base and runs the data conversions. Only when the conversions
' succeed does it open frmInputAzienda and close itself.
Option Strict Off
Option Explicit On
Imports ADODB

Public Class frmStart
    ''' <summary>
    ''' Current form opacity, starting at 1 and lowered by Timer2.
    ''' </summary>
    Dim ValoreOP As Double
    Private Sub frmStart_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Forcing it-IT and then setting each separator explicitly keeps number and date
        ' formatting on this thread the same, even if the user has customised the Italian regional
        ' settings.
        Threading.Thread.CurrentThread.CurrentCulture = New System.Globalization.CultureInfo("it-IT")
        Threading.Thread.CurrentThread.CurrentCulture.NumberFormat.CurrencyDecimalSeparator = ","
        Threading.Thread.CurrentThread.CurrentCulture.NumberFormat.CurrencyGroupSeparator = "."
        Threading.Thread.CurrentThread.CurrentCulture.NumberFormat.NumberDecimalSeparator = ","
        Threading.Thread.CurrentThread.CurrentCulture.NumberFormat.NumberGroupSeparator = "."
        Threading.Thread.CurrentThread.CurrentCulture.DateTimeFormat.DateSeparator = "/"
        Threading.Thread.CurrentThread.CurrentCulture.DateTimeFormat.TimeSeparator = ":"
        Version.Text = "Versione: " & My.Application.Info.Version.Major & "." & My.Application.Info.Version.Minor
        Copyright.Text = My.Application.Info.Copyright
        Timer1.Enabled = True
        Timer2.Enabled = True
        ValoreOP = 1
        ' Clears the ChiudiXErrore flag at every start.
        SaveSetting("CU2016", "Run", "ChiudiXErrore", "")
    End Sub

    Private Sub Form_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseClick, PictureBoxLogo.MouseClick, Version.MouseClick, Copyright.MouseClick, ApplicationTitle.MouseClick
        EseguiProgramma()
    End Sub

    Private Sub EseguiProgramma()
        SaveSetting("CU2016", "Costanti", "Rel", My.Application.Info.Version.Major & "." & My.Application.Info.Version.Minor)
        ' A failure while writing the access log is ignored so it cannot stop startup. On Error
        ' GoTo 0 resets error handling before the errori handler is set.
        On Error Resume Next
        Call LanciaLogDiAccesso()
        On Error GoTo 0

        Dim Conversioni As Boolean
        'Recupera le impostato salvate nel registry.
        On Error GoTo errori
        ' Both timers are switched off and the form is disabled first, so the startup runs only
        ' once even though a timer tick and a click can both call it.
        Timer1.Enabled = False
        Timer2.Enabled = False
        Me.Enabled = False
        Cursor.Current = Cursors.WaitCursor
        CartellaDtb = GetSetting("CU2016", "Costanti", "Connessione", "")
        ' A blank setting means no path has been saved yet. The default path under common
        ' application data is saved so later starts find it.
        If Trim(CartellaDtb) = "" Then
            'Se non trova la costante è la prima volta che viene avviato il programma, perciò imposta il percorso predefinito del Database nella cartella dati comune.
            CartellaDtb = System.Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData)
            CartellaDtb = CartellaDtb & "\ZallaFen\CU2016\Dati2016.mdb"
            SaveSetting("CU2016", "Costanti", "Connessione", CartellaDtb)
        End If

        If System.IO.File.Exists(CartellaDtb) Then
            'Costruzione della connessione per la funzione di transazioni.
            ConnessioneVista = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & CartellaDtb & ";Mode=ReadWrite|Share Deny None;Persist Security Info=False;Jet OLEDB:Database Password=DB_PASSWORD_PLACEHOLDER;"
            Base.ConnectionString = ConnessioneVista
        Else
            Me.Enabled = True
            openfiledialogDatabase.InitialDirectory = System.Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData)
            openfiledialogDatabase.ShowDialog()
            ' When FileName is exactly the bare name "Dati2016.mdb", the program ends. Any other
            ' value, including an empty one, is saved as the new path.
            If openfiledialogDatabase.FileName <> "Dati2016.mdb" Then
                SaveSetting("CU2016", "Costanti", "Connessione", openfiledialogDatabase.FileName)
                CartellaDtb = openfiledialogDatabase.FileName
                'Costruzione della connessione per la funzione di transazioni.
                ConnessioneVista = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & CartellaDtb & ";Mode=ReadWrite|Share Deny None;Persist Security Info=False;Jet OLEDB:Database Password=DB_PASSWORD_PLACEHOLDER;"
                Base.ConnectionString = ConnessioneVista
            Else
                End
            End If
        End If

        ' The license check runs before the connection is opened, so a missing license ends the
        ' program without touching the database.
        PrimoControlloLicenza()

        'Apertura della connessione col Database
        Base.CursorLocation = CursorLocationEnum.adUseClient
        ' The client-side cursor location must be set before Open for it to apply to this
        ' connection.
        Base.Open()

        lblConversioni.Visible = True
        ' If the conversions return False, the splash stays open, disabled, with the label still
        ' visible.
        Conversioni = basConversioni.Conversioni()
        If Conversioni = True Then
            lblConversioni.Visible = False
            Cursor.Current = Cursors.Default
            Me.Enabled = True
            frmInputAzienda.Show()
            Me.Close()
            Me.Dispose()
        End If
        Exit Sub

errori:
        ' "N" from GestioneERRORE resumes at the statement after the failing one. Any other answer
        ' ends the program.
        If GestioneERRORE(Err.Number, Err.Description, "EseguiProgramma", False) = "N" Then Resume Next
        End
    End Sub

    ''' <summary>
    ''' Starts activation, then pumps messages until FinitoAttivazione reports completion. The
    ''' program ends if no license is present.
    ''' </summary>
    Private Sub PrimoControlloLicenza()
        Dim SoftKey As New RegistrazioneCU2016.clsRegistrazioneCU2016
        SoftKey.ControlloAttivazione(False)
        Cursor.Current = Cursors.Default
        Do Until SoftKey.FinitoAttivazione() = True
            Application.DoEvents()
        Loop
        If SoftKey.PresenzaLicenza() = False Then End
        SoftKey = Nothing
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        EseguiProgramma()
    End Sub

    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        ' Starting from 1 with steps of 0.05, the opacity reaches 0 after 20 ticks.
        ValoreOP = ValoreOP - 0.05
        Me.Opacity = ValoreOP
    End Sub

End Class
