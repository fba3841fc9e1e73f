Imports SKeyLicenzaCU2016

' Part 004: the licence key and its XML file, through the public calls.
Public Class LicenzaTests

    <Fact>
    Public Sub ChiaveCheNonSiDecodificaERifiutata()
        ' An undecodable key must fail VerificaNumeroLicenza and leave all three flags False.
        Dim l As New Licenza With {.NLicenza = "ABC"}
        Assert.False(l.VerificaNumeroLicenza())
        Assert.False(l.mLicenza)
        Assert.False(l.m15GG)
        Assert.False(l.mMultiAzienda)
    End Sub

    <Fact>
    Public Sub LicenzaSalvataERecuperataDalFileXml()
        Dim l As New Licenza With {.NLicenza = "1234ABCD"}
        l.SalvaLicenza()
        ' A fresh instance reads the saved key back, both as the result and in NLicenza.
        Dim r As New Licenza
        Assert.Equal("1234ABCD", r.RecuperaLicenza())
        Assert.Equal("1234ABCD", r.NLicenza)
        ' Saving an empty key clears the file for later tests.
        l.NLicenza = ""
        l.SalvaLicenza()
    End Sub

    <Fact>
    Public Sub CodiceMacchinaVirtualeQuandoIlProcessoreNonSiLegge()
        Dim l As New Licenza
        ' The fixed machine code is expected, and the backup XML must mark CodripristinoNullo
        ' "SI".
        Assert.Equal("1F8BFBFF000206C2", l.CodiceMacchinaRilevato())
        Dim f = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData), "ZallaFen", "backupcu2016.xml")
        Dim doc = XDocument.Load(f)
        Assert.Equal("SI", doc.Descendants("CodripristinoNullo").Single().Value)
    End Sub
End Class
