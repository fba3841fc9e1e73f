Imports System.Reflection

' Answers the modal dialogs (MsgBox, MessageBox, forms shown with ShowDialog, InputBox) that the
' program opens while a test runs an action on the test's own thread.
Public Module TestDialogs

    ''' <summary>Runs azione; each modal dialog it opens is passed once each time it shows to risposta with its message
    ''' text ("" for a form that is not a message box). A result other than None closes the dialog
    ''' with that result; None leaves it to risposta (which may have clicked a button itself).
    ''' Returns the dialogs seen as "title|text".</summary>
    Public Function ConDialoghi(azione As Action, risposta As Func(Of Form, String, DialogResult)) As List(Of String)
        Dim visti As New List(Of String)
        Dim gestiti As New HashSet(Of Form)
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                gestiti.RemoveWhere(Function(f) Not f.Visible)
                For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                    If f.Modal AndAlso f.Visible AndAlso gestiti.Add(f) Then
                        Dim testo = TestoMessaggio(f)
                        visti.Add(f.Text & "|" & testo)
                        Dim r = risposta(f, testo)
                        If r <> DialogResult.None Then f.DialogResult = r
                    End If
                Next
            End Sub
        timer.Start()
        Try
            azione()
        Finally
            timer.Stop()
            timer.Dispose()
        End Try
        Return visti
    End Function

    ''' <summary>Answers every dialog with the same result.</summary>
    Public Function ConDialoghi(azione As Action, Optional sempre As DialogResult = DialogResult.OK) As List(Of String)
        Return ConDialoghi(azione, Function(f, t) sempre)
    End Function

    ''' <summary>The text of a message box (Mono's MessageBoxForm), else "".</summary>
    Public Function TestoMessaggio(f As Form) As String
        Dim campo = f.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic)
        If campo Is Nothing Then Return ""
        Return CStr(campo.GetValue(f))
    End Function

    ''' <summary>One Application.DoEvents on the test's thread while the activation form runs on a thread
    ''' of its own, as frmStart waits for it. Mono's X11 driver may then list a window's areas to repaint
    ''' while the other thread adds one ("Collection was modified"): that pass is dropped, the next goes on.</summary>
    Public Sub DoEventsTraDueThread()
        Try
            Application.DoEvents()
        Catch ex As InvalidOperationException
        End Try
        Threading.Thread.Sleep(10)
    End Sub
End Module
