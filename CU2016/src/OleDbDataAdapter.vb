' Stand-in for System.Data.OleDb.OleDbDataAdapter, whose Fill(DataSet, ADODB recordset, table)
' throws NotImplementedException on Mono. In the root namespace CU2016 it is found before the
' Imports, so frmModello and frmRicercaCU use it unchanged; it fills from the ADODB stand-in.
Public Class OleDbDataAdapter

    ' Like .NET's Fill: reads the recordset's rows from the current one on into the named table
    ' (made with the recordset's typed columns, or appended to), accepts them and closes the
    ' recordset. Returns the number of rows added.
    Public Function Fill(ByVal dataSet As DataSet, ByVal ADODBRecordSet As Object, ByVal srcTable As String) As Integer
        Dim rs As ADODB.Recordset = ADODBRecordSet
        Dim source As DataTable = rs.Data
        Dim table As DataTable = dataSet.Tables(srcTable)
        If table Is Nothing Then table = dataSet.Tables.Add(srcTable)
        For Each column As DataColumn In source.Columns
            If Not table.Columns.Contains(column.ColumnName) Then table.Columns.Add(column.ColumnName, column.DataType)
        Next
        Dim count As Integer = 0
        Do While Not rs.EOF
            Dim values(table.Columns.Count - 1) As Object
            For Each field As ADODB.Field In rs.Fields
                values(table.Columns.IndexOf(field.Name)) = field.Value
            Next
            table.LoadDataRow(values, True)
            count += 1
            rs.MoveNext()
        Loop
        rs.Close()
        Return count
    End Function

End Class
