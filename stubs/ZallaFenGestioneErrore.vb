' Stand-in for the maker's error reporter (ZallaFenGestioneErrore): sends nothing anywhere; shows
' the report and asks whether to go on, answering "Y" (Yes) or "N" (No).
Namespace ZallaFenGestioneErrore

    Public Class clsZallaFenGestioneErrore

        Public Function GestioneErroreRest_Y_N(ByVal Rapporto As String) As String
            If MsgBox(Rapporto & vbCr & vbCr & "Continuare?", MsgBoxStyle.Critical Or MsgBoxStyle.YesNo, "Errore") = MsgBoxResult.Yes Then Return "Y"
            Return "N"
        End Function

    End Class

End Namespace
