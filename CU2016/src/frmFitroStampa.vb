''' <summary>
''' A modal dialog that stores the chosen print ordering in shared variables (StampaOrdinario,
''' CampoDOrdinamentoStampa, CampoOrdinamentoDaStampare), which are read after it closes. Checking
''' the internal-order option fills the grouping combo with the distinct ORDINEINTERNO values of
''' table D for the ID shown on frmModello. Cancel clears the sort field, so an empty value tells
''' the caller that nothing was chosen.
''' </summary>
Public Class frmFitroStampa

    Private Sub cmdOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdOK.Click

        StampaOrdinario = True
        ' The grouping is reset so that only the ORDINEINTERNO option carries a value. If no
        ' option is checked, CampoDOrdinamentoStampa keeps its previous value.
        CampoOrdinamentoDaStampare = ""

        If optOrdineCF.Checked = True Then
            CampoDOrdinamentoStampa = "CF"
        End If

        If optOrdineCognome.Checked = True Then
            CampoDOrdinamentoStampa = "COGNOME"
        End If

        If optOrdineCI.Checked = True Then
            CampoDOrdinamentoStampa = "ORDINEINTERNO"
            ' Choosing "Tutti" yields "" here, meaning no single group.
            CampoOrdinamentoDaStampare = cmbRaggruppamento.SelectedValue
        End If

        Me.Close()
        Me.Dispose()

    End Sub

    Private Sub cmdCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCancel.Click

        ' Only the sort field is cleared. StampaOrdinario and the grouping keep whatever values
        ' they had before.
        CampoDOrdinamentoStampa = ""
        Me.Close()
        Me.Dispose()
    End Sub


    Private Sub optOrdineCI_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optOrdineCI.CheckedChanged

        Dim T1 As ADODB.Recordset

        If optOrdineCI.Checked = True Then
            cmbRaggruppamento.Enabled = True
            cmbRaggruppamento.Items.Clear()

            ' "Tutti" is added first with an empty value, so an empty grouping stands for all
            ' groups.
            cmbRaggruppamento.Items.Add("Tutti", "")

            T1 = New ADODB.Recordset

            ' Val turns non-numeric label text into 0, so the query then asks for ID=0.
            T1.Open("SELECT ORDINEINTERNO FROM D WHERE ID=" & CLng(Val(frmModello.lblID.Text)) & " GROUP BY ORDINEINTERNO ORDER BY ORDINEINTERNO", Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)

            Do While Not T1.EOF
                If Not IsDBNull(T1.Fields("ORDINEINTERNO").Value) Then
                    ' Null and blank values are skipped, so only "Tutti" carries an empty value.
                    If Trim(CStr(T1.Fields("ORDINEINTERNO").Value)) <> "" Then
                        cmbRaggruppamento.Items.Add(CStr(T1.Fields("ORDINEINTERNO").Value), T1.Fields("ORDINEINTERNO").Value)
                    End If
                End If
                T1.MoveNext()
            Loop

            T1.Close()

            cmbRaggruppamento.SelectedValue = ""
        Else
            ' Unchecking the option disables and empties the combo, so no stale grouping can be
            ' picked.
            cmbRaggruppamento.Enabled = False
            cmbRaggruppamento.Items.Clear()
        End If

    End Sub


End Class
