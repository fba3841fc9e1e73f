' Declares the fields that this class's members share: a PDFCreatorPilot document, the temporary
' folder path, the template folder path, several identification strings, a list form, a progress
' form and a page count. It also checks that a template folder contains the numbered PDF files 1
' to 12.
Partial Public Class clsStampaModelloOrdinario

    Private PDFPrincipale As PDFCreatorPilotLib.PDFDocument4 = Nothing
    Private IDs As String = ""
    ''' <summary>
    ''' Read once, when the instance is created; this is Nothing if the TEMP environment variable is
    ''' not set.
    ''' </summary>
    Private StrTmp As String = Environment.GetEnvironmentVariable("TEMP")
    Private PathModelli As String = ""
    Private FrmL As New frmLista
    ''' <summary>
    ''' An upper bound of 16 gives each array 17 slots, with indices 0 to 16.
    ''' </summary>
    Private CFAZ(16) As String
    Private CFSPEZZATO(16) As String
    Private CFAZINTERO As String
    Private DENOMINAZIONEAZ As String
    Private NOMEAZ As String
    Private TELAZ As String
    Private EMAILAZ As String
    Private CFINTERMEDIARIO As String
    Private FiltroSingoloprogessivo As String
    Private Pagine As Long
    Private frmProg As New frmProgresso
    Private FIRMA As String
    Private FIRMAINT As String

    ''' <summary>
    ''' Returns True only if all twelve files, 1.pdf through 12.pdf, exist under Pathm; each name is
    ''' joined to Pathm with a backslash.
    ''' </summary>
    Private Function ControllaEsistenzaModelli(ByVal Pathm As String) As Boolean
        ' The checks stop at the first missing file and jump to FALSO, so any later files are not
        ' looked at.
        If (Not System.IO.File.Exists(Pathm & "\1.pdf")) Then GoTo FALSO
        If (Not System.IO.File.Exists(Pathm & "\2.pdf")) Then GoTo FALSO
        If (Not System.IO.File.Exists(Pathm & "\3.pdf")) Then GoTo FALSO
        If (Not System.IO.File.Exists(Pathm & "\4.pdf")) Then GoTo FALSO
        If (Not System.IO.File.Exists(Pathm & "\5.pdf")) Then GoTo FALSO
        If (Not System.IO.File.Exists(Pathm & "\6.pdf")) Then GoTo FALSO
        If (Not System.IO.File.Exists(Pathm & "\7.pdf")) Then GoTo FALSO
        If (Not System.IO.File.Exists(Pathm & "\8.pdf")) Then GoTo FALSO
        If (Not System.IO.File.Exists(Pathm & "\9.pdf")) Then GoTo FALSO
        If (Not System.IO.File.Exists(Pathm & "\10.pdf")) Then GoTo FALSO
        If (Not System.IO.File.Exists(Pathm & "\11.pdf")) Then GoTo FALSO
        If (Not System.IO.File.Exists(Pathm & "\12.pdf")) Then GoTo FALSO


        ControllaEsistenzaModelli = True
        Exit Function
FALSO:
        ControllaEsistenzaModelli = False
    End Function

End Class
