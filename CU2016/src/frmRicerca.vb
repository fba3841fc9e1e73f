''' <summary>
''' A lookup dialog that loads rows from one of three sources, chosen by a key, into an unbound
''' Janus GridEX. It lets the user narrow the rows by typing and returns the picked row's first cell
''' through basModulo.RisultatoRicerca. CortruisciRicerca takes the key, builds the columns, fills
''' the rows and adds a hidden "fulltext" column to each row. The filter textbox matches that column
''' with Contains. Load clears the shared result fields, double-click or OK store column 0 and
''' close, and Cancel stores an empty string.
''' </summary>
Public Class frmRicerca
    ''' <summary>
    ''' Holds the key passed to CortruisciRicerca; only that method assigns it.
    ''' </summary>
    Private TabellaRicerca As String

    Private Sub txtFiltroContatti_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txtFiltro.TextChanged
        ' Every keystroke replaces the grid's filter with a Contains test on the hidden fulltext
        ' column, so typing "12" keeps rows whose code, description or date text contains "12".
        rptcListaCerca.RootTable.FilterCondition = New Janus.Windows.GridEX.GridEXFilterCondition(rptcListaCerca.RootTable.Columns("fulltext"), Janus.Windows.GridEX.ConditionOperator.Contains, txtFiltro.Text)
    End Sub

    ''' <summary>
    ''' Clears and rebuilds the columns on every call, then loads rows for the given key. cParametro
    ''' is read only for "Modelli": "0" selects ordinary communications, and any other value,
    ''' including the default empty string, selects the other kind. An unknown key leaves the grid
    ''' and title untouched.
    ''' </summary>
    Public Sub CortruisciRicerca(ByVal cTabellaRicerca As String, Optional ByVal cParametro As String = "")
        'Funzione di visualizzazione della tabella in ricerca

        On Error GoTo Si_Errore

        Dim adoRs As New ADODB.Recordset
        Dim lRecord As Integer
        Dim cFilterTipoCU As String
        Dim rptcRow As Janus.Windows.GridEX.GridEXRow

        lRecord = 0

        TabellaRicerca = cTabellaRicerca

        Select Case TabellaRicerca
            Case "_TCANNOTAZIONI"
                Me.Text = "Tabella C - Codicifa annotazioni"

                ' Unbound mode is needed because rows are added one by one with AddItem rather
                ' than taken from a data source.
                rptcListaCerca.BoundMode = Janus.Windows.GridEX.BoundMode.Unbound
                rptcListaCerca.RootTable.Columns.Clear()
                rptcListaCerca.RootTable.HeaderLines = 1
                rptcListaCerca.RootTable.Columns.Add("Codice")
                rptcListaCerca.RootTable.Columns(0).Width = 20
                rptcListaCerca.RootTable.Columns.Add("Descrizione")
                rptcListaCerca.RootTable.Columns(1).Width = 300
                ' Hidden column that joins the code and the description; txtFiltro filters on it.
                rptcListaCerca.RootTable.Columns.Add("fulltext")
                rptcListaCerca.RootTable.Columns("fulltext").Visible = False

                rptcListaCerca.ClearItems()
                ' A read-only keyset cursor on the shared connection, ordered by CODICE so the
                ' list appears sorted by code.
                adoRs.Open("SELECT * FROM [_TCANNOTAZIONI] ORDER BY CODICE", basModulo.Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)
                While adoRs.EOF = False
                    rptcRow = rptcListaCerca.AddItem
                    rptcRow.BeginEdit()

                    'CODICE
                    If IsDBNull(adoRs.Fields("CODICE").Value) = False Then
                        rptcRow.Cells(0).Value = CStr(adoRs.Fields("CODICE").Value)
                    Else
                        ' A null code is shown as "0", and "0" is what the caller receives if this
                        ' row is picked.
                        rptcRow.Cells(0).Value = "0"
                    End If

                    'DESCRIZIONE
                    If IsDBNull(adoRs.Fields("DESCRIZIONE").Value) = False Then
                        rptcRow.Cells(1).Value = (adoRs.Fields("DESCRIZIONE").Value)
                    Else
                        rptcRow.Cells(1).Value = ""
                    End If


                    ' For example, code "A" and description "Note" give the fulltext "A Note".
                    rptcRow.Cells(2).Value = rptcRow.Cells(0).Value & " " & rptcRow.Cells(1).Value

                    adoRs.MoveNext()
                    rptcRow.EndEdit()
                End While
                adoRs.Close()

            Case "_CODICEATTIVITA"
                Me.Text = "Codici Attività"

                rptcListaCerca.BoundMode = Janus.Windows.GridEX.BoundMode.Unbound
                rptcListaCerca.RootTable.Columns.Clear()
                rptcListaCerca.RootTable.HeaderLines = 1
                rptcListaCerca.RootTable.Columns.Add("Codice")
                rptcListaCerca.RootTable.Columns(0).Width = 30
                rptcListaCerca.RootTable.Columns.Add("Descrizione")
                rptcListaCerca.RootTable.Columns(1).Width = 100
                rptcListaCerca.RootTable.Columns.Add("fulltext")
                rptcListaCerca.RootTable.Columns("fulltext").Visible = False

                rptcListaCerca.ClearItems()
                adoRs.Open("SELECT * FROM [_CODICEATTIVITA] ORDER BY CODICE", basModulo.Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)
                While adoRs.EOF = False
                    rptcRow = rptcListaCerca.AddItem
                    rptcRow.BeginEdit()

                    'CODICE
                    If IsDBNull(adoRs.Fields("CODICE").Value) = False Then
                        rptcRow.Cells(0).Value = CStr(adoRs.Fields("CODICE").Value)
                    Else
                        rptcRow.Cells(0).Value = "0"
                    End If

                    'DESCRIZIONE
                    If IsDBNull(adoRs.Fields("DESCRIZIONE").Value) = False Then
                        rptcRow.Cells(1).Value = (adoRs.Fields("DESCRIZIONE").Value)
                    Else
                        rptcRow.Cells(1).Value = ""
                    End If


                    rptcRow.Cells(2).Value = rptcRow.Cells(0).Value & " " & rptcRow.Cells(1).Value

                    adoRs.MoveNext()
                    rptcRow.EndEdit()
                End While
                adoRs.Close()
            ' Lists the frontespizio records of the current company (CodAnaAzienda), newest
            ' creation date first.
            Case "Modelli"

                ' The default keeps only TIPOINVIO '0'; the filter is replaced just below when
                ' cParametro is not "0".
                cFilterTipoCU = " AND TIPOINVIO='0'"

                If cParametro = "0" Then
                    Me.Text = "Comunicazioni CU 2016 di tipo ordinarie esistenti per l'azienda"
                Else
                    Me.Text = "Comunicazioni CU 2016 di tipo annullamento/sostituzioni esistenti per l'azienda"
                    cFilterTipoCU = " AND TIPOINVIO<>'0'"
                End If

                rptcListaCerca.BoundMode = Janus.Windows.GridEX.BoundMode.Unbound
                rptcListaCerca.RootTable.Columns.Clear()
                rptcListaCerca.RootTable.HeaderLines = 1
                rptcListaCerca.RootTable.Columns.Add("ID")
                ' ID is hidden but stays in column 0, so it is the value handed back on selection.
                rptcListaCerca.RootTable.Columns("ID").Visible = False
                rptcListaCerca.RootTable.Columns.Add("Tipo Modello")
                rptcListaCerca.RootTable.Columns.Add("Data Creazione Modello")
                rptcListaCerca.RootTable.Columns.Add("fulltext")
                rptcListaCerca.RootTable.Columns("fulltext").Visible = False

                rptcListaCerca.ClearItems()
                Cursor.Current = Cursors.WaitCursor

                ' Single quotes in the company code are doubled before concatenation so the SQL
                ' string literal stays well-formed.
                adoRs.Open("SELECT * FROM [AB_FRONTESPIZIO]" & _
                            " WHERE CodiceAz='" & Replace(CodAnaAzienda, "'", "''") & "'" & _
                            cFilterTipoCU & _
                            " ORDER BY DATACREAZIONEMOD DESC;", basModulo.Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)

                While adoRs.EOF = False
                    rptcRow = rptcListaCerca.AddItem
                    rptcRow.BeginEdit()

                    'ID Univoco in tabella AB_FRONTESPIZIO
                    If IsDBNull(adoRs.Fields("ID").Value) = False Then
                        rptcRow.Cells(0).Value = CStr(adoRs.Fields("ID").Value)
                    Else
                        rptcRow.Cells(0).Value = "0"
                    End If

                    ' Any TIPOINVIO other than "0" gets the substitution/cancellation label,
                    ' matching the split made by cFilterTipoCU.
                    If adoRs.Fields("TIPOINVIO").Value = "0" Then
                        rptcRow.Cells(1).Value = "Certificazioni Ordinarie"
                    Else
                        rptcRow.Cells(1).Value = "Certificazioni di Sostituzione o Annullamento"
                    End If

                    'Data di Creazione Modello
                    If IsDBNull(adoRs.Fields("DATACREAZIONEMOD").Value) = False Then
                        ' A null date gives an empty cell; a non-null value that is not a date
                        ' leaves the cell unset.
                        If IsDate(adoRs.Fields("DATACREAZIONEMOD").Value) Then
                            rptcRow.Cells(2).Value = FormatDateTime(adoRs.Fields("DATACREAZIONEMOD").Value, DateFormat.ShortDate)
                        End If
                    Else
                        rptcRow.Cells(2).Value = ""
                    End If

                    ' Here fulltext joins the type label and the date text, so the filter can
                    ' match a date such as "15/03".
                    rptcRow.Cells(3).Value = rptcRow.Cells(1).Value & " " & rptcRow.Cells(2).Value

                    rptcRow.EndEdit()
                    adoRs.MoveNext()
                End While
                adoRs.Close()
                If rptcListaCerca.RowCount > 0 Then
                    ' Makes the first loaded row current, but only when the query returned
                    ' something.
                    rptcListaCerca.Row = 0
                End If

                Cursor.Current = Cursors.Default
                Me.Enabled = True
        End Select

        Exit Sub

' Restores the cursor and the form before reporting. If GestioneERRORE answers "N", execution
' resumes after the failing statement. Any other answer falls through, closes the recordset if it
' is still open, and leaves the method.
Si_Errore:
        Cursor.Current = Cursors.Default
        Me.Enabled = True
        Select Case GestioneERRORE(Err.Number, Err.Description, Me.Text & " - CortruisciRicerca", False)
            Case "N" : Resume Next
        End Select
        If adoRs.State = ADODB.ObjectStateEnum.adStateOpen Then adoRs.Close()

    End Sub

    ''' <summary>
    ''' Returns column 0 of the clicked row (a code, or the ID for "Modelli") and closes the dialog.
    ''' </summary>
    Private Sub rptcLista_RowDoubleClick(ByVal sender As Object, ByVal e As Janus.Windows.GridEX.RowActionEventArgs) Handles rptcListaCerca.RowDoubleClick

        If rptcListaCerca.RowCount <> 0 Then

            basModulo.RisultatoRicerca = e.Row.Cells(0).Value

            Me.Close()
            Me.Dispose()
        End If

    End Sub

    Private Sub frmRicerca_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Both shared result fields start empty, so a value left from an earlier search is not
        ' read back when the dialog closes without a choice.
        basModulo.RisultatoRicerca = ""

        basModulo.RisultatoRicerca1 = ""

    End Sub

    Private Sub cmdOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOk.Click
        If rptcListaCerca.RowCount <> 0 Then
            ' Errors are ignored only while the first selected item is read; with nothing
            ' selected, rwGrid stays Nothing and the handler exits without setting a result or
            ' closing.
            On Error Resume Next
            Dim rwGrid As Janus.Windows.GridEX.GridEXRow
            rwGrid = rptcListaCerca.SelectedItems(0).GetRow
            If rwGrid Is Nothing Then Exit Sub

            On Error GoTo 0

            ' Same value the double-click path returns: column 0 of the selected row.
            basModulo.RisultatoRicerca = rwGrid.Cells(0).Value


            Me.Close()
            Me.Dispose()
        End If
    End Sub


    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        ' An empty result tells the caller that nothing was chosen.
        basModulo.RisultatoRicerca = ""
        Me.Close()
        Me.Dispose()

    End Sub

    Private Sub cmdNuovo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' Leaves the result empty and closes, with the same outcome as Cancel.
        basModulo.RisultatoRicerca = ""

        Me.Close()
        Me.Dispose()
    End Sub
End Class
