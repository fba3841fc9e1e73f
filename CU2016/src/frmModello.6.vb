' Handles record maintenance for one data-entry form. It deletes a selected grid row along with
' its dependent H and G1/G2/G3 records, enables or disables list commands when the tab changes,
' and mirrors a CT/CF text box into its companion labels. It also builds a new H-table row from
' form-level values and counts it in a label. The deletion and creation routines share one error
' pattern: failures go to GestioneERRORE, which decides whether execution resumes or the program
' ends.
Imports ADODB
Imports System.Data.SqlClient
Imports System.Security.Cryptography
Imports Microsoft.VisualBasic.FileSystem

Partial Public Class frmModello
    Inherits System.Windows.Forms.Form

#Region "Eliminazioni singoli dati"
    '---------------------------------------------------------------------------
    Private Sub EliminaRiga(ByVal Griglia As Janus.Windows.GridEX.GridEX)
        ' On any error, control jumps to gestioneERR. If GestioneERRORE returns anything other
        ' than "N", Resume Next continues at the statement after the one that failed; otherwise
        ' End terminates the whole application.
        On Error GoTo gestioneERR

        Dim IDQ As Long
        Dim RigheQuadro As Long
        Dim ColonneQuadro As Long
        Dim RgQuad As Long
        Dim CLQuad As Long

        Dim DR As Janus.Windows.GridEX.GridEXRow

        IDQ = 0
        RigheQuadro = 0
        ColonneQuadro = 0

        ' Both guards stop early when the grid is empty or no row is current, before
        ' SelectedItems(0) is read.
        If Griglia.RowCount <= 0 Then Exit Sub

        If Griglia.Row < 0 Then Exit Sub


        ' Cell 0 holds the record key, cell 26 the row count and cell 27 the column count. A null
        ' key becomes 0, and a null count becomes 1, so each loop below still runs once.
        DR = Griglia.SelectedItems(0).GetRow
        If Not IsDBNull(DR.Cells.Item(0).Value) Then
            IDQ = DR.Cells.Item(0).Value
        Else
            IDQ = 0
        End If
        If Not IsDBNull(DR.Cells.Item(26).Value) Then
            RigheQuadro = DR.Cells.Item(26).Value
        Else
            RigheQuadro = 1
        End If
        If Not IsDBNull(DR.Cells.Item(27).Value) Then
            ColonneQuadro = DR.Cells.Item(27).Value
        Else
            ColonneQuadro = 1
        End If

        ' The grid row is deleted first, then the dependent records, using the key and counts
        ' already copied out of the row.
        DR.Delete()

        ' The H loop runs over the column count, while the G loop below runs over the row count.
        ' For example, 3 columns and 2 rows give three EliminaRecordH calls and two calls each to
        ' G1, G2 and G3.
        For RgQuad = 1 To ColonneQuadro
            EliminaRecordH(IDQ, RgQuad)
        Next

        For CLQuad = 1 To RigheQuadro
            EliminaRecordG1(IDQ, CLQuad)
            EliminaRecordG2(IDQ, CLQuad)
            EliminaRecordG3(IDQ, CLQuad)
        Next

        ' Refetch reloads the grid after the deletions, and only then are the filter and the
        ' anomaly label re-evaluated.
        Griglia.Refetch()

        AttivaFiltro()

        AccendiLBLAnomalie()

        Exit Sub

gestioneERR:
        If GestioneERRORE(Err.Number, Err.Description, Me.Text & " - " & "EliminaRiga", False) <> "N" Then Resume Next
        End
    End Sub
    '---------------------------------------------------------------------------
#End Region

#Region "Abilitazione Comandi"
    Private Sub tabModello_SelectedTabChanged(ByVal sender As Object, ByVal e As Janus.Windows.UI.Tab.TabEventArgs) Handles tabModello.SelectedTabChanged
        ' The tab at index 2 calls AbilitaControlli(2, 1), and every other tab calls it with (1,
        ' 2).
        If Me.tabModello.SelectedIndex = 2 Then
            AbilitaControlli(2, 1)
        Else
            AbilitaControlli(1, 2)
        End If
    End Sub

    Private Sub AbilitaControlli(ByVal Frontespizio_1V_2F As Integer, ByVal Righe_1V_2F As Integer)
        ' Each command's Enabled flag receives Righe_1V_2F converted from Integer to Boolean.
        Me.uiCommandManagerStandard.Commands("cmdInserisci").Enabled = Righe_1V_2F
        Me.uiCommandManagerStandard.Commands("cmdModifica").Enabled = Righe_1V_2F
        Me.uiCommandManagerStandard.Commands("cmdElimina").Enabled = Righe_1V_2F
        Me.uiCommandManagerStandard.Commands("cmdStampaLista").Enabled = Righe_1V_2F
        Me.uiCommandManagerStandard.Commands("cmdEliminaQuadro").Enabled = Righe_1V_2F
    End Sub
#End Region

#Region "Gestione CT/CF"
    Private Sub txtCTCF_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtCTCF.KeyUp
        ' When the first typed character matches the first character of lblCF, the whole lblCF
        ' value replaces the text. For example, typing "R" when lblCF starts with "R" fills in the
        ' full code.
        If Mid(txtCTCF.Text, 1, 1) = Mid(lblCF.Text, 1, 1) Then
            txtCTCF.Text = lblCF.Text
        End If
    End Sub

    Private Sub txtCTCF_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCTCF.TextChanged
        ' lblCT shows "X" whenever the box holds anything other than spaces.
        If Trim(txtCTCF.Text) <> "" Then
            lblCT.Text = "X"
        Else
            lblCT.Text = ""
        End If
    End Sub
#End Region

#Region "InserimentoRecordUnivoco"
    '-------------------------------------------------------------------------

    Public Sub CreaRecordH(ByVal crhProgressivo As Long, ByVal crhModulo As Long)

        ' Errors are handled the same way as in EliminaRiga, with this routine's name passed for
        ' the message.
        On Error GoTo gestioneERR

        ' The new row is added to table H before BeginEdit, so the column assignments below edit a
        ' row that is already in the table.
        Dim nRec As DataRow
        ' creo l'istanza del record che dovrò poi inserire
        nRec = dsH.Tables("H").NewRow
        ' Aggiungo il record alla tabella H
        dsH.Tables("H").Rows.Add(nRec)
        ' Inizio le modifiche sul record corrente
        nRec.BeginEdit()

        ' CLng raises an error if lblID does not hold a number, and the handler then decides
        ' whether to continue.
        nRec.Item("ID") = CLng(lblID.Text)
        nRec.Item("PROGRESSIVO") = crhProgressivo
        nRec.Item("CodiceAz") = CodAnaAzienda

        nRec.Item("CF") = Dato(1)
        nRec.Item("MODULO") = crhModulo

        ' Each AU column is copied from the form field of the same name. Only the listed numbers
        ' are assigned, so any other AU columns in the row keep their defaults.
        nRec.Item("AU001001") = AU001001
        nRec.Item("AU001002") = AU001002
        nRec.Item("AU001003") = AU001003
        nRec.Item("AU001004") = AU001004
        nRec.Item("AU001005") = AU001005
        nRec.Item("AU001006") = AU001006
        nRec.Item("AU001007") = AU001007
        nRec.Item("AU001008") = AU001008
        nRec.Item("AU001009") = AU001009
        nRec.Item("AU001010") = AU001010
        nRec.Item("AU001011") = AU001011
        nRec.Item("AU001012") = AU001012
        nRec.Item("AU001013") = AU001013
        nRec.Item("AU001014") = AU001014
        nRec.Item("AU001015") = AU001015
        nRec.Item("AU001016") = AU001016
        nRec.Item("AU001017") = AU001017
        nRec.Item("AU001018") = AU001018
        nRec.Item("AU001019") = AU001019
        nRec.Item("AU001020") = AU001020
        nRec.Item("AU001021") = AU001021

        nRec.Item("AU001029") = AU001029
        nRec.Item("AU001030") = AU001030
        nRec.Item("AU001031") = AU001031
        nRec.Item("AU001032") = AU001032
        nRec.Item("AU001033") = AU001033
        nRec.Item("AU001034") = AU001034
        nRec.Item("AU001035") = AU001035
        nRec.Item("AU001036") = AU001036
        nRec.Item("AU001037") = AU001037
        nRec.Item("AU001038") = AU001038
        nRec.Item("AU001039") = AU001039
        nRec.Item("AU001041") = AU001041
        nRec.Item("AU001042") = AU001042

        nRec.Item("AU001052") = AU001052
        nRec.Item("AU001053") = AU001053
        nRec.Item("AU001054") = AU001054
        nRec.Item("AU001055") = AU001055
        nRec.Item("AU001056") = AU001056
        nRec.Item("AU001057") = AU001057
        nRec.Item("AU001058") = AU001058
        nRec.Item("AU001059") = AU001059
        nRec.Item("AU001060") = AU001060
        nRec.Item("AU001061") = AU001061
        nRec.Item("AU001062") = AU001062

        nRec.Item("AU001071") = AU001071
        nRec.Item("AU001072") = AU001072
        nRec.Item("AU001073") = AU001073

        nRec.Item("AU001101") = AU001101
        nRec.Item("AU001102") = AU001102
        nRec.Item("AU001103") = AU001103
        nRec.Item("AU001104") = AU001104
        nRec.Item("AU001105") = AU001105
        nRec.Item("AU001106") = AU001106
        nRec.Item("AU001107") = AU001107
        nRec.Item("AU001108") = AU001108


        nRec.Item("AU001131") = AU001131
        nRec.Item("AU001132") = AU001132
        nRec.Item("AU001133") = AU001133
        nRec.Item("AU001134") = AU001134
        nRec.Item("AU001135") = AU001135
        nRec.Item("AU001136") = AU001136
        nRec.Item("AU001137") = AU001137
        nRec.Item("AU001138") = AU001138

        ' Termino le modifiche sul record
        nRec.EndEdit()

        ' lblNH counts the H records created, going up by one for each successful pass through
        ' this routine.
        lblNH.Text = CInt(lblNH.Text) + 1

        Exit Sub

gestioneERR:
        ' Because of Resume Next, a failed column assignment skips just that field, and the row
        ' stays in the table.
        If GestioneERRORE(Err.Number, Err.Description, Me.Text & " - " & "CreaRecordH", False) <> "N" Then Resume Next
        End

    End Sub

    '-------------------------------------------------------------------------
#End Region

End Class
