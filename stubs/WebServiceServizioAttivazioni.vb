' Stand-in for the web-service proxy of the maker's licence activation server (called by 003
' frmAttivazioneLicenza for online activation). That server can't be reached here and there is no
' network call: it always refuses, so the form offers telephone activation.
Namespace WebServiceServizioAttivazioni
    Public Class ServizioAttivazioniCU2016
        ''' <summary>No activation code is ever issued.</summary>
        Public Function CodiceAttivazione(ByVal CodiceMacchina As String, ByVal Licenza As String) As String
            Return ""
        End Function

        ''' <summary>1 = the licence can't be activated; never 0 (activated).</summary>
        Public Function AttivaLicenza(ByVal CodiceMacchina As String, ByVal CodiceAttivazione As String, ByVal Licenza As String, ByVal Data As Date, ByVal Attiva As Boolean) As Integer
            Return 1
        End Function
    End Class
End Namespace
