''' <summary>
''' A dialog for picking one of two options, which are preselected from the database and returned
''' through the shared ModelloNuovo flag. The caller runs SceltaModello to set the starting choice
''' and then shows the form. OK stores the choice, while Cancel leaves ModelloNuovo as it was.
''' </summary>
Public Class frmSceltaModello
    Sub SceltaModello(ByVal TipoModello As String)
        On Error GoTo err_
        Dim RCC As New ADODB.Recordset

        ' Doubling single quotes keeps a value like O'Neil inside its SQL string literal.
        RCC.Open("SELECT * FROM [AB_FRONTESPIZIO] WHERE CodiceAz='" & Replace(CodAnaAzienda, "'", "''") & "' AND TIPOINVIO='" & Replace(TipoModello, "'", "''") & "'", Base, adOpenDynamic, adLockOptimistic)
        ' With no matching row, option 1 is preselected, which OK turns into ModelloNuovo = True.
        If RCC.EOF = True Then
            optModello1.Checked = True
            optModello2.Checked = False
        Else
            optModello2.Checked = True
            optModello1.Checked = False
        End If
        RCC.Close()
        Exit Sub
err_:
        ' Any failure in the query goes to GestioneERRORE, tagged with the form caption and the
        ' method name.
        If GestioneERRORE(Err.Number, Err.Description, Me.Text & " SceltaModello", False) <> "N" Then
          ' Resume
        End If
    End Sub


    ''' <summary>
    ''' Only this handler writes ModelloNuovo, so the caller should read it only after a
    ''' DialogResult of OK.
    ''' </summary>
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        If optModello1.Checked = True Then
            ModelloNuovo = True
        Else
            ModelloNuovo = False
        End If
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
End Class
