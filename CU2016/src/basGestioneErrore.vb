''' <summary>
''' Central error handler used by the On Error blocks. It builds a report with the program name, the
''' release stored in the registry settings (default "1.0.0"), the caller's name and the error, and
''' hands it to an external component that answers Y or N.
''' </summary>
Module basGestioneErrore
    ' Gestione struttura e gestione errore 

    Public Function GestioneERRORE(ByVal Numero As Integer, ByVal Descrizione As String, ByVal Dadove As String, Optional ByVal SenzaMessaggio As Boolean = False) As String
        Dim RispostaERRORE As String
        Dim MADPATH As String
        Dim oZallaFenGestioneErrore As ZallaFenGestioneErrore.clsZallaFenGestioneErrore
        Dim S As String

        ' Default answer, so a failure inside the Try also returns "N" and the caller ends the
        ' program.
        GestioneERRORE = "N"
        MADPATH = System.Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData) & "\ZallaFen\CU2016\"

        Try
            ' This error number bypasses the external component and only shows a warning,
            ' returning "N" so the caller stops.
            If Numero = -2147467259 Then
                'Doppio click su programma seguite inserimento quando non è più linea il server
                MsgBox("Attenzione il server dati non è più in linea. Il programma verrà chiuso. (" & Dadove & " " & Descrizione & ").", MsgBoxStyle.Exclamation, "Errore di rete o disco")
                GestioneERRORE = "N"
            Else
                oZallaFenGestioneErrore = New ZallaFenGestioneErrore.clsZallaFenGestioneErrore
                RispostaERRORE = oZallaFenGestioneErrore.GestioneErroreRest_Y_N("Programma: CU2016 " & vbCr & "Rel.: " & GetSetting("CU2016", "Costanti", "Rel", "1.0.0") & vbCr & _
                                "GestioneErrore: " & Dadove & vbCr & _
                                "Errore: " & Numero & ", " & Descrizione & "")
                ' On "N" the application ends here, before the caller ever sees the reply.
                If RispostaERRORE = "N" Then
                    GestioneERRORE = "N"
                    CompilerServices.ProjectData.EndApp() ' what End does; End itself is not allowed in a class library (002)
                Else
                    GestioneERRORE = "Y"
                End If

            End If
        Catch ex As Exception
            MsgBox("Errore imprevisto.", vbCritical, "Controllo:")
        End Try

    End Function


End Module
