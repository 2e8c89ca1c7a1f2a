Public Class GirisTestleri
    Inherits Ortak

    <Fact>
    Sub DogruSifreAnaPencereyiAcar()
        Dim ana = GirisYap("22222222222", "1234")
        Assert.NotNull(ana)
        Assert.True(ana.Visible)
        Assert.Equal("22222222222", giris.tc)
        Assert.Equal("2", giris.per_id)
    End Sub

    <Fact>
    Sub YanlisSifreGirmez()
        Yanitla(Kapat(DialogResult.OK))
        Assert.Null(GirisYap("22222222222", "9999"))
        Assert.Null(giris.per_id)
        Assert.Single(Mesajlar)
    End Sub
End Class
