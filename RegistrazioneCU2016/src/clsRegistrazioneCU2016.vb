' Decides at start-up whether the licence activation form must be shown, then reports whether the
' program should exit and whether the licence is valid. ControlloAttivazione reads the licence
' through SKeyLicenzaCU2016.Licenza and either opens the form on a background thread or sets
' Uscita when RestuisciM15GG is False. FinitoAttivazione must be called after it: only when Uscita
' is set and StoUscendo is not does it recompute LicenzaCorretta, which PresenzaLicenza then
' returns.
Imports SKeyLicenzaCU2016.Licenza
Imports System.Threading
Imports ADODB
Public Class clsRegistrazioneCU2016
    Sub New()
        Uscita = False
    End Sub
    ''' <summary>
    ''' Multi-company insertion, a missing licence number or an empty licence string all lead to the
    ''' form; only an installed licence with RestuisciM15GG False skips it and sets Uscita.
    ''' </summary>
    Public Sub ControlloAttivazione(ByVal InserisciMultiazienda As Boolean)
        Dim CUK As New SKeyLicenzaCU2016.Licenza
        Dim Risposta As Boolean = False
        Dim Licenza As String
        Dim NumeroLicenza As Boolean
        Dim thread1 As System.Threading.Thread


        Licenza = CUK.RecuperaLicenza
        NumeroLicenza = CUK.VerificaNumeroLicenza

        If InserisciMultiazienda = False Then
            If NumeroLicenza = True Then
                'se è installato
                If Trim(Len(Licenza)) > 0 Then
                    If CUK.RestuisciM15GG = True Then
                        Risposta = True
                    Else
                        Uscita = True
                    End If
                Else
                    'se nuova installazione
                    Risposta = True
                End If
            Else
                'se nuova installazione
                Risposta = True
            End If
        Else
            'se attiva multiazienda
            Risposta = True
        End If


        If Risposta = True Then
            thread1 = New System.Threading.Thread(AddressOf ApriFormLicenza)
            ' A background thread does not keep the process alive once the foreground threads end,
            ' so the dialog closes with the program.
            thread1.IsBackground = True
            thread1.Name = "ApriFormLicenza"
            thread1.Start()
        End If

    End Sub
    Private Sub ApriFormLicenza()
        Dim FrmIniziale As New frmAttivazioneLicenza
        FrmIniziale.ShowDialog()
    End Sub


    Public Function FinitoAttivazione() As Boolean

        Dim CUK As New SKeyLicenzaCU2016.Licenza
        Dim NumeroLicenza As Boolean
        Dim DataDiFine As Date
        Dim Licenza As String
        Dim giorniDiffMin15gg As Long

        If Uscita = True Then
            If StoUscendo = False Then
                LicenzaCorretta = False


                Licenza = CUK.RecuperaLicenza
                NumeroLicenza = CUK.VerificaNumeroLicenza
                If NumeroLicenza = True Then
                    'se è installato e' giusto
                    If Trim(Len(Licenza)) > 0 Then
                        LicenzaCorretta = True
                        DataDiFine = CUK.RestituiscimDataAttivazione
                        If CUK.RestuisciM15GG = True Then
                            ' Counts the days left until 30 days after the activation date: a
                            ' licence activated 10 days ago gives 20 and stays valid, while one
                            ' activated 40 days ago gives -10 and is rejected.
                            giorniDiffMin15gg = DateDiff(DateInterval.Day, Now, DateAdd(DateInterval.Day, 30, DataDiFine))

                            If giorniDiffMin15gg < 0 Or giorniDiffMin15gg > 30 Then
                                LicenzaCorretta = False

                            End If

                        End If
                    End If
                End If


            End If
        End If
        FinitoAttivazione = Uscita

    End Function
    Public Function PresenzaLicenza() As Boolean
        PresenzaLicenza = LicenzaCorretta
    End Function

End Class
