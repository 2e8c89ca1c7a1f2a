''' <summary>
''' Checks login: the right password opens a visible main window and sets tc and per_id, a wrong one
''' opens nothing and shows exactly one message, and a missing password marks only that box.
''' </summary>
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
        ' A failed login leaves per_id Nothing.
        Assert.Null(giris.per_id)
        Assert.Single(Mesajlar)
    End Sub

    <Fact>
    Sub BosAlanIsaretlenir()
        Dim g As New giris()
        g.Show()
        g.tcno.Text = "22222222222"
        g.girisyap.PerformClick()
        Assert.NotEqual("", g.ErrorProvider1.GetError(g.sifre))
        ' An empty text means no error is set on that control.
        Assert.Equal("", g.ErrorProvider1.GetError(g.tcno))
        Assert.Null(giris.per_id)
    End Sub
End Class
