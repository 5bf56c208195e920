Imports ClassLibrary1
Imports VELLELOR.Data
Imports Xunit

Public Class PVXTests

    <Fact>
    Public Sub StartsLeftAndCompanyNameAreReadBackDecoded()
        Dim p As New PVX()
        p.ZapisiPomocPokretanja("7")
        p.ZapisiPomocNaziv("005", oEncrypt.EncryptSHA("Firma01234"))
        ' A second instance reads the values back, so the assertions pass only if the writes made
        ' through the first instance persist outside it.
        Dim q As New PVX()
        Assert.Equal(7, q.Brojpokretanja())
        Assert.Equal("Firma", q.NazivDekod())
    End Sub

    <Fact>
    Public Sub WrongCodeIsRejectedAndNotStored()
        Dim p As New PVX()
        p.ZapisiClassNazivHash(oEncrypt.EncryptMD5("Firma"))
        p.ZapisiDatumHash(oEncrypt.EncryptMD5("0000000637000000000000000"))
        ' RegKey is read before and after the rejected call, and equal values show that the failed
        ' attempt wrote nothing.
        Dim prije As String = p.RegKey()
        Assert.False(p.UpisivanjeProvjerakoda("A0123", "C456", "D789", "EABC", "FDEF"))
        Assert.Equal(prije, p.RegKey())
    End Sub

End Class
