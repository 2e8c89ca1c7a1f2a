''' <summary>
''' Logs in as seeded users and checks the main window: the header labels, the user's own customers,
''' the warning text, the connection state that follows the ip service, and that exiting closes
''' every form.
''' </summary>
Public Class AnaPencereTestleri
    Inherits Ortak

    <Fact>
    Sub BaslikVeMusteriListesiKullanicininkidir()
        Dim ana = GirisYap("11111111111", "1234")
        Assert.Equal("Ahmet", ana.adi.Text)
        Assert.Equal("11111111111", ana.tc.Text)
        Assert.Equal("01.12.2026 09:00:00", ana.son_giris.Text)
        Dim takipler = ana.DataGridView1.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow).Select(Function(r) r.Cells("takip_id").Value.ToString())
        Assert.Equal({"20261001", "20261002"}, takipler)
        Assert.Equal("Stabil", ana.uyarı.Text)
        ' The label shows the son_giris stored before this login, while the row now holds a newer
        ' one written by the login.
        Assert.NotEqual("01.12.2026 09:00:00", Deger("select son_giris from kullanici where id=1"))
        ana.cikis.PerformClick()
        ' cikis closes every open form, the hidden login form included.
        Assert.Empty(Application.OpenForms)
    End Sub

    <Fact>
    Sub MusterisiOlmayanaUyariGosterilir()
        Dim ana = GirisYap("33333333333", "1234")
        Assert.Equal("Sistemde kayıtlı müşteri bilgileriniz bulunmamaktadır.", ana.uyarı.Text)
    End Sub

    <Fact>
    Sub DurumIpServisineGoreDegisir()
        ' The test runs its own stand-in on the port of the setting ipservis, in place of one that the start left running.
        Process.Start("pkill", "-f ""stubs.exe ip""").WaitForExit()
        Dim servis As Process = Process.Start(New ProcessStartInfo("mono", Kok & "/stubs/bin/Debug/net48/stubs.exe ip 8081") With {.UseShellExecute = False})
        Threading.Thread.Sleep(1500)
        Dim ana = GirisYap("11111111111", "1234")
        Try
            ' A 100 ms interval lets the 1000 ms of Pompala see several ticks of the timer that
            ' asks the service.
            ana.Timer2.Interval = 100
            Pompala(1000)
            Assert.Equal("127.0.0.1", ana.ip.Text)
            Assert.Equal("Bağlantı sağlandı.", ana.durum.Text)
        Finally
            servis.Kill()
            servis.WaitForExit()
        End Try
        ' Once the service is gone, DisIpGetir gives an empty text on the next tick and the state
        ' turns to not connected.
        Pompala(1000)
        Assert.Equal("Bağlantı sağlanamadı.", ana.durum.Text)
    End Sub
End Class
