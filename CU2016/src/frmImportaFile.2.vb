' Imports a fixed-width telematic file chosen by the user into the database, reading it line by
' line and dispatching on the first character of each record. A "B" record starts a new
' declaration: it fills the shared BDato array, looks up the company by fiscal code and remembers
' the ID of any matching frontispiece so that FondiDichiarazioni runs for it before the next "B"
' or at end of file. "C", "D", "G" and "H" records carry 75 fields of 24 characters from column 90
' and are passed, with IDcom and CodAnaAzienda, to ScriviCT, ScriviD, ScriviG and ScriviH. The
' first "D" after each "B" calls SalvaAzienda_Frontespizio before any detail rows are written. The
' form is disabled while importing, closes after a completed import and stays open after a read
' error.
Partial Public Class frmImportaFile
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs the whole import. Nothing happens unless a file is picked and
    ''' ProvaLetturaFileTelematico accepts it.
    ''' </summary>
    Private Sub Importa()
        Dim Percorso As String
        Dim Tipo() As String
        Dim i As Long
        Dim NuovaDichiarazione As Boolean
        Dim TipoInvio As String
        Dim ControlliCT As Boolean
        Dim VecchioRecord() As String
        Dim Vecchio As Boolean
        Dim VecchioCT() As String
        Dim VecchioD() As String
        Dim NomeStrutturaScrittura As String
        Dim DatoModificato As Boolean

        Dim int1 As Integer
        Dim int2 As Integer
        Dim K1 As Integer
        Dim K2 As Integer
        Dim K3 As Integer
        Dim K4 As Integer
        Dim K5 As Integer
        Dim K6 As Integer

        ' Set True on the first non-blank line of any type, so the final message reports success
        ' even if every record type was ignored.
        DatoModificato = False

        ' Starts True so that even a "D" record with no preceding "B" saves a frontispiece first.
        NuovaDichiarazione = True
        Vecchio = False

        i = 0
        ' Arrays are sized 0..75, but every loop below fills and clears only indexes 1..75.
        ReDim Tipo(75)
        ReDim VecchioD(75)
        ReDim VecchioRecord(75)
        ReDim VecchioCT(75)
        NomeStrutturaScrittura = ""

        ' Resetting FileName means a cancelled dialog leaves Percorso empty, which the check below
        ' treats as no file chosen.
        OpenFileDialog.FileName = ""
        OpenFileDialog.Title = "Importa file"
        OpenFileDialog.InitialDirectory = Environment.GetFolderPath(Environment.SpecialFolder.DesktopDirectory)
        OpenFileDialog.ShowDialog()
        Percorso = OpenFileDialog.FileName

        If Percorso <> "" Then
            If ProvaLetturaFileTelematico(Percorso) = True Then

                ' Refresh paints the waiting label before the long loop blocks the UI thread, and
                ' disabling the form stops further clicks during the import.
                lblAttesa.Visible = True
                Me.Refresh()
                Cursor = Cursors.WaitCursor
                Enabled = False

                Dim Dato As String = ""


                Try
                    Using Reader As New System.IO.StreamReader(Percorso)

                        Dim Rs As New ADODB.Recordset
                        Dim rs1 As New ADODB.Recordset
                        Dim Tmp(2) As String
                        Dim Intestazione As Boolean = False
                        Dim IDcomTipo As Long = 0
                        Dim Periodo2015 As Boolean = False


                        ' ReadLine returns Nothing at end of file, which ends the loop; blank or
                        ' whitespace-only lines are skipped without touching any state.
                        Do
                            Dato = Reader.ReadLine()
                            If Not Dato Is Nothing Then
                                If Trim(Dato) <> "" Then

                                    NomeStrutturaScrittura = ""
                                    DatoModificato = True
                                    ' Mid is 1-based, so the record type is the first character of
                                    ' the line.
                                    NomeStrutturaScrittura = Trim(Mid(Dato, 1, 1))
                                    Select Case NomeStrutturaScrittura
                                        Case "A"
                                            ' Supplier type from columns 21-22 and supplier fiscal
                                            ' code from columns 23-38, kept in shared fields.
                                            RATipoFornitore = Trim(Mid(Dato, 21, 2))
                                            RACFFornitore = Trim(Mid(Dato, 23, 16))

                                        Case "B"
                                            ' A non-zero value left by the previous "B" means that
                                            ' declaration matched an existing frontispiece, so
                                            ' FondiDichiarazioni runs for it before the new
                                            ' declaration replaces the data.
                                            If Not IDcomAziendaPresente = 0 Then
                                                FondiDichiarazioni()
                                            End If

                                            ' Clears slots 2..30 so no value from the previous
                                            ' declaration survives; slots not read below (9, 17,
                                            ' 23) stay empty.
                                            For K5 = 2 To 30
                                                BDato(K5) = ""
                                            Next K5

                                            NuovaDichiarazione = True

                                            i = i + 1

                                            ' Each field is Mid(Dato, start, length) trimmed, e.g.
                                            ' Mid(Dato, 2, 16) takes columns 2-17; columns between
                                            ' the listed ranges are not read.
                                            BDato(2) = Trim(Mid(Dato, 2, 16)) 'caricamento codice fiscale sostituto
                                            BDato(3) = Trim(Mid(Dato, 18, 8)) 'protocollo telematico
                                            BDato(8) = Trim(Mid(Dato, 74, 16)) 'caricamento partita iva 
                                            BDato(10) = Trim(Mid(Dato, 91, 1)) 'presenza di eventi eccezionali
                                            BDato(11) = Trim(Mid(Dato, 92, 1)) 'presenza di eventi particolari
                                            BDato(12) = Trim(Mid(Dato, 93, 24)) 'Denominazione
                                            BDato(13) = Trim(Mid(Dato, 117, 20)) 'comune
                                            BDato(14) = Trim(Mid(Dato, 137, 60)) 'indirizzo
                                            BDato(15) = Trim(Mid(Dato, 197, 100)) 'email sostituto
                                            BDato(16) = Trim(Mid(Dato, 297, 12)) 'telefono sostituto
                                            BDato(18) = Trim(Mid(Dato, 321, 16)) 'codice fiscale incaricato inivo telematico
                                            BDato(19) = Trim(Mid(Dato, 337, 2)) 'carica
                                            BDato(20) = Trim(Mid(Dato, 339, 24)) 'cognome del firmatario
                                            BDato(21) = Trim(Mid(Dato, 363, 20)) 'nome firmatario
                                            BDato(22) = Trim(Mid(Dato, 383, 11)) 'codice fiscale firmatario
                                            BDato(24) = Trim(Mid(Dato, 402, 8)) 'Numero progressivo della richiesta
                                            BDato(25) = Trim(Mid(Dato, 410, 1)) 'prevalenza richiesta
                                            BDato(26) = Trim(Mid(Dato, 411, 1)) 'presenza credito trimestri precedenti
                                            BDato(27) = Trim(Mid(Dato, 412, 16))
                                            BDato(28) = Trim(Mid(Dato, 428, 1)) 'esistenza del quadro TU708
                                            BDato(29) = Trim(Mid(Dato, 429, 8)) 'Riferimento alla dichiarazione Iva
                                            BDato(30) = Trim(Mid(Dato, 437, 11)) 'fornitore dellasoftware

                                            ' A blank or non-numeric value in column 428 defaults
                                            ' to "1".
                                            If Trim(BDato(28)) = "" Then
                                                BDato(28) = "1"
                                            End If
                                            If Not IsNumeric(BDato(28)) Then
                                                BDato(28) = "1"
                                            End If

                                            ' A numeric fiscal code that evaluates to zero, e.g.
                                            ' "00000000000", is cleared; non-numeric codes are
                                            ' kept as read.
                                            If IsNumeric(BDato(22)) Then
                                                If CDbl(BDato(22)) = 0 Then
                                                    BDato(22) = ""
                                                End If
                                            End If

                                            CodAnaAzienda = ""
                                            ' Finds the company by the fiscal code just read,
                                            ' doubling single quotes so the value fits inside the
                                            ' SQL literal.
                                            Rs.Open("SELECT * FROM AB_AZIENDE WHERE CF= '" & Replace(BDato(2), "'", "''") & "'", Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)

                                            If Rs.EOF = False Then
                                                If IsDBNull(Rs.Fields("CodiceAz").Value) = False Then
                                                    CodAnaAzienda = Rs.Fields("CodiceAz").Value
                                                End If
                                                rs1 = New ADODB.Recordset
                                                ' Send type is "0" by default, "2" when column 91 is
                                                ' "1" and "1" when column 92 is "1"; the second test
                                                ' runs last, so it wins when both flags are "1".
                                                TipoInvio = "0"
                                                If BDato(10) = "1" Then
                                                    TipoInvio = "2"
                                                End If
                                                If BDato(11) = "1" Then
                                                    TipoInvio = "1"
                                                End If
                                                ' Reset first, so it stays 0 unless a frontispiece
                                                ' exists for this company with the same send type.
                                                IDcomAziendaPresente = 0
                                                rs1.Open("SELECT ID FROM [AB_FRONTESPIZIO] WHERE CodiceAz='" & Replace(CodAnaAzienda, "'", "''") & "' AND TIPOINVIO='" & TipoInvio & "'", Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)
                                                If rs1.EOF = False Then
                                                    If IsDBNull(rs1.Fields("ID").Value) = False Then
                                                        IDcomAziendaPresente = rs1.Fields("ID").Value
                                                    End If
                                                End If
                                                rs1.Close()
                                            Else
                                                ' Company not found: if AB_AZIENDE already holds any
                                                ' row and this is a demo or single-company version,
                                                ' the import stops, closing the reader and
                                                ' recordsets and the form with no message. With an
                                                ' empty table the import goes on with an empty
                                                ' CodAnaAzienda.
                                                Dim RsAzi As ADODB.Recordset
                                                RsAzi = New ADODB.Recordset
                                                RsAzi.Open("SELECT CF FROM AB_AZIENDE", Base, ADODB.CursorTypeEnum.adOpenUnspecified, ADODB.LockTypeEnum.adLockReadOnly, ADODB.CommandTypeEnum.adCmdText)
                                                If RsAzi.EOF = False Then
                                                    If VersioneDemo() = True Then
                                                        Rs.Close()
                                                        Reader.Close()
                                                        RsAzi.Close()
                                                        Cursor = Cursors.Default
                                                        Enabled = True
                                                        Me.Close()
                                                        Exit Sub
                                                    End If
                                                    If VersioneMultiaziendale() = False Then
                                                        Rs.Close()
                                                        Reader.Close()
                                                        RsAzi.Close()
                                                        Cursor = Cursors.Default
                                                        Enabled = True
                                                        Me.Close()
                                                        Exit Sub
                                                    End If
                                                End If
                                                RsAzi.Close()
                                            End If
                                            ' Rs is reused by every "B" record, so it must be
                                            ' closed here before the next Open.
                                            Rs.Close()

                                        Case "C"
                                            ' Once set, Vecchio is not reset in this method, so
                                            ' each later new declaration also calls ScriviCT, with
                                            ' the cleared array unless another "C" record refilled
                                            ' it.
                                            Vecchio = True
                                            ' Field K5 starts at column 90 + 24 × (K5 − 1): field
                                            ' 1 covers columns 90-113 and field 75 covers
                                            ' 1866-1889.
                                            K4 = 90
                                            For K5 = 1 To 75
                                                VecchioD(K5) = Trim(Mid(Dato, K4, 24))
                                                K4 = K4 + 24
                                            Next K5
                                        Case "D"
                                            K4 = 90
                                            For K5 = 1 To 75
                                                ' Each 24-character field holds an 8-character code
                                                ' followed by a 16-character value, as the matching
                                                ' below reads it.
                                                Tipo(K5) = Trim(Mid(Dato, K4, 24))
                                                K4 = K4 + 24
                                            Next K5

                                            ' Clears slots 0..21 so values from the previous "D"
                                            ' record do not carry over.
                                            For K5 = 0 To 21
                                                DDato(K5) = ""
                                            Next K5

                                            DDato(2) = Trim(Mid(Dato, 2, 16)) 'caricamento codice fiscale sostituto
                                            DDato(3) = Trim(Mid(Dato, 18, 8)) 'protocollo telematico
                                            DDato(4) = Trim(Mid(Dato, 26, 16)) 'Riservato all'Agenzia delle Entrate
                                            DDato(5) = Trim(Mid(Dato, 42, 5)) 'progressivo della dichiarazione all'interno del file

                                            DDato(6) = Trim(Mid(Dato, 47, 17))
                                            DDato(7) = Trim(Mid(Dato, 64, 6))
                                            DDato(9) = Trim(Mid(Dato, 84, 1))
                                            DDato(11) = Trim(Mid(Dato, 89, 1))

                                            ' Values of fields with the same code are trimmed,
                                            ' stripped of "+" and appended without separators,
                                            ' e.g. "ABC" then "+DEF" become "ABCDEF". Slots 12,
                                            ' 15, 16 and 17 are cut to 40, 35, 12 and 100
                                            ' characters; 13, 14, 18 and 19 have no limit.
                                            For K5 = 1 To 75
                                                If Trim(Mid(Tipo(K5), 1, 8)) = "DA001004" Then
                                                    DDato(12) = Mid(DDato(12) & Replace(Trim(Mid(Tipo(K5), 9, 16)), "+", ""), 1, 40)
                                                End If
                                                If Trim(Mid(Tipo(K5), 1, 8)) = "DA001005" Then
                                                    DDato(13) = DDato(13) & Replace(Trim(Mid(Tipo(K5), 9, 16)), "+", "")
                                                End If
                                                If Trim(Mid(Tipo(K5), 1, 8)) = "DA001006" Then
                                                    DDato(14) = DDato(14) & Replace(Trim(Mid(Tipo(K5), 9, 16)), "+", "")
                                                End If
                                                If Trim(Mid(Tipo(K5), 1, 8)) = "DA001007" Then
                                                    DDato(15) = Mid(DDato(15) & Replace(Trim(Mid(Tipo(K5), 9, 16)), "+", ""), 1, 35)
                                                End If
                                                If Trim(Mid(Tipo(K5), 1, 8)) = "DA001008" Then
                                                    DDato(16) = Mid(DDato(16) & Replace(Trim(Mid(Tipo(K5), 9, 16)), "+", ""), 1, 12)
                                                End If
                                                If Trim(Mid(Tipo(K5), 1, 8)) = "DA001009" Then
                                                    DDato(17) = Mid(DDato(17) & Replace(Trim(Mid(Tipo(K5), 9, 16)), "+", ""), 1, 100)
                                                End If
                                                If Trim(Mid(Tipo(K5), 1, 8)) = "DA001010" Then
                                                    DDato(18) = DDato(18) & Replace(Trim(Mid(Tipo(K5), 9, 16)), "+", "")
                                                End If
                                                If Trim(Mid(Tipo(K5), 1, 8)) = "DA001011" Then
                                                    DDato(19) = DDato(19) & Replace(Trim(Mid(Tipo(K5), 9, 16)), "+", "")
                                                End If

                                                ' These two codes overwrite instead of appending, so
                                                ' the last matching field wins.
                                                If Trim(Mid(Tipo(K5), 1, 8)) = "DA003001" Then
                                                    DDato(20) = Trim(Mid(Tipo(K5), 9, 16))
                                                End If
                                                If Trim(Mid(Tipo(K5), 1, 8)) = "DA003002" Then
                                                    DDato(21) = Trim(Mid(Tipo(K5), 9, 16))
                                                End If
                                            Next K5

                                            ' Only the first "D" after a "B" (or the first in the
                                            ' file) saves the frontispiece and writes the "C"
                                            ' fields, which are then cleared so they are written
                                            ' once per declaration.
                                            If NuovaDichiarazione = True Then

                                                SalvaAzienda_Frontespizio()

                                                If Vecchio = True Then
                                                    ScriviCT(IDcom, CodAnaAzienda, VecchioD)
                                                    For int1 = 1 To UBound(VecchioD)
                                                        VecchioD(int1) = Nothing
                                                    Next int1
                                                End If
                                                NuovaDichiarazione = False

                                            End If

                                            ' DDato(5) is the declaration progressive from columns
                                            ' 42-46; Tipo is cleared after writing so the next "D"
                                            ' starts from empty fields.
                                            ScriviD(IDcom, DDato(5), CodAnaAzienda, Tipo)
                                            For int1 = 1 To UBound(Tipo)
                                                Tipo(int1) = Nothing
                                            Next int1

                                        ' Same 75-field layout as "C" and "D", from column 90 in
                                        ' steps of 24.
                                        Case "H"
                                            K2 = 90
                                            For K3 = 1 To 75
                                                VecchioCT(K3) = Trim(Mid(Dato, K2, 24))
                                                K2 = K2 + 24
                                            Next K3

                                            ' Protocol, reserved field and progressive are read
                                            ' again from this record, overwriting the values the
                                            ' last "D" left in DDato.
                                            DDato(3) = Trim(Mid(Dato, 18, 8))
                                            DDato(5) = Trim(Mid(Dato, 42, 5))
                                            DDato(4) = Trim(Mid(Dato, 26, 16))

                                            ScriviH(IDcom, DDato(5), DDato(3), CodAnaAzienda, DDato(4), VecchioCT)

                                        ' Parsed exactly like "H" but into VecchioRecord and
                                        ' written by ScriviG.
                                        Case "G"
                                            K6 = 90
                                            For K1 = 1 To 75
                                                VecchioRecord(K1) = Trim(Mid(Dato, K6, 24))
                                                K6 = K6 + 24
                                            Next K1
                                            DDato(3) = Trim(Mid(Dato, 18, 8))
                                            DDato(5) = Trim(Mid(Dato, 42, 5))
                                            DDato(4) = Trim(Mid(Dato, 26, 16))
                                            ScriviG(IDcom, DDato(5), DDato(3), CodAnaAzienda, DDato(4), VecchioRecord)

                                        ' "Z" records, like any type not listed, are matched and
                                        ' ignored.
                                        Case "Z"

                                    End Select

                                End If
                            End If
                        Loop Until Dato Is Nothing
                        Reader.Close()
                        ' Handles the last declaration in the file, which no following "B" record
                        ' triggered.
                        If Not IDcomAziendaPresente = 0 Then
                            FondiDichiarazioni()
                        End If
                        ' DatoModificato only shows whether any non-blank line was read, not
                        ' whether anything was written.
                        If DatoModificato = True Then
                            MsgBox("Importazione file terminata.", MsgBoxStyle.Information, Text)
                        Else
                            MsgBox("Nessun record trovato nel file.", MsgBoxStyle.Exclamation, Text)
                        End If

                        ' Restores the form before closing it after a completed import.
                        Cursor = Cursors.Default
                        Enabled = True
                        Me.Close()

                    End Using
                Catch ex As Exception
                    ' Any exception from reading, the recordsets or the write routines ends the
                    ' import here; the form is re-enabled but stays open, and records already
                    ' written are not rolled back in this method.
                    MsgBox("Errore durante la lettura del file. " & ex.Message, MsgBoxStyle.Exclamation, "Controllo file")
                    Cursor = Cursors.Default
                    Enabled = True
                End Try
            End If
        End If

    End Sub
    ''' <summary>
    ''' Cancel closes the form without importing.
    ''' </summary>
    Private Sub cmdAnnulla_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdAnnulla.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Passes a fixed help address to ApriLink.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ApriLink("http://www.zallafen.it/prodotti/cu/faq.aspx#15")
    End Sub
    ''' <summary>
    ''' Disposes the form as soon as it closes, so a closed instance cannot be shown again and a new
    ''' one must be created.
    ''' </summary>
    Private Sub frmImportaFile_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub
End Class
