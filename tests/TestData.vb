' For the tests: a fresh data file made from the shipped CU2016/Dati/Dati2016.sql, as
' ./run.sh makes it (sqlite3 .read), with the templates (Dati/Modelli) beside it when present.
Public Module TestData

    ' Makes Dati2016.mdb in a new temp folder, points the registry value the program reads
    ' (CU2016/Costanti/Connessione) at it and returns its path and the Jet connection string
    ' frmStart builds from it.
    Public Function NuovoFileDati() As (Percorso As String, Connessione As String)
        Dim dati As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Dati")
        Dim cartella As String = IO.Path.Combine(IO.Path.GetTempPath(), "CU2016-" & Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(cartella)
        Dim percorso As String = IO.Path.Combine(cartella, "Dati2016.mdb")
        Dim info As New ProcessStartInfo("sqlite3", "-bail """ & percorso & """ "".read '" & IO.Path.Combine(dati, "Dati2016.sql") & "'""") With {.UseShellExecute = False}
        Using p As Process = Process.Start(info)
            p.WaitForExit()
            If p.ExitCode <> 0 Then Throw New InvalidOperationException("sqlite3 could not make " & percorso)
        End Using
        If IO.Directory.Exists(IO.Path.Combine(dati, "Modelli")) Then
            For Each f As String In IO.Directory.GetFiles(IO.Path.Combine(dati, "Modelli"), "*", IO.SearchOption.AllDirectories)
                Dim copia As String = IO.Path.Combine(cartella, f.Substring(dati.Length + 1))
                IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(copia))
                IO.File.Copy(f, copia)
            Next
        End If
        SaveSetting("CU2016", "Costanti", "Connessione", percorso)
        Return (percorso, "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & percorso & ";Mode=ReadWrite|Share Deny None;Persist Security Info=False;Jet OLEDB:Database Password=DB_PASSWORD_PLACEHOLDER;")
    End Function

End Module
