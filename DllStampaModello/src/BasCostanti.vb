' Shared state and helpers of the print classes (the module their files import).
Module BasCostanti

    ''' <summary>Test mode: every sheet drawn once with X in each field (set when CU2016.sln is beside the exe).</summary>
    Public Prova As Boolean
    Public Base As ADODB.Connection

    ''' <summary>Opens Base on the connection string the program passes in.</summary>
    Public Sub ApriDataBase(ByVal Connessione As String)
        Base = New ADODB.Connection
        Base.ConnectionString = Connessione
        Base.Open()
    End Sub

    ''' <summary>
    ''' An amount for a box of the form: Italian style with Decimali decimals and no grouping
    ''' (1234.5 gives "1234,50"), padded on the left to Larghezza characters so the monospaced
    ''' text ends at the box's right edge. Empty or zero gives ""; other text is only padded.
    ''' </summary>
    Public Function FormattaADestra(ByVal Valore As String, ByVal Larghezza As Integer, ByVal Decimali As Integer) As String
        Dim Numero As Double
        If Double.TryParse(Valore, Numero) Then
            If Numero = 0 Then Return ""
            Valore = Numero.ToString("F" & Decimali, Globalization.CultureInfo.GetCultureInfo("it-IT"))
        End If
        Return Trim(Valore).PadLeft(Larghezza)
    End Function

    ''' <summary>The mark for a check box: True gives "X", False "".</summary>
    Public Function DaBooleanAX(ByVal Valore As Boolean) As String
        Return If(Valore, "X", "")
    End Function

End Module
