''' <summary>Holds the page files of a print (path, and position as "000") until they are merged.</summary>
Public Class frmLista
    Inherits System.Windows.Forms.Form

    Public lstvLista As New System.Windows.Forms.ListView

    ''' <summary>Puts the page files back in the order they were made.</summary>
    Public Sub OrdinaLista()
        Dim Voci = lstvLista.Items.Cast(Of System.Windows.Forms.ListViewItem)().OrderBy(Function(v) v.SubItems(1).Text).ToArray()
        lstvLista.Items.Clear()
        lstvLista.Items.AddRange(Voci)
    End Sub

End Class
