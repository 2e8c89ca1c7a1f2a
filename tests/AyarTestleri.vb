' The SMTP stand-in that alnetec.sh starts (mail.posta.example:587) keeps each mail it receives as an
' .eml file in /tmp/alnetec/posta; the e-mail test reads the newest one there.
Public Class AyarTestleri
    Inherits Ortak

    <Fact>
    Sub AyarlarDogruSifreyleAcilirYanlislaAcilmaz()
        ' 9999 is Ahmet's password here, not Ayşe's.
        Deger("update kullanici set sifre=to_base64(unhex(sha1(to_base64(unhex(md5('9999')))))) where id=1")
        Dim ana = GirisYap("22222222222", "1234")
        Dim yanlistaAcik As Boolean = True
        ' The first answer fills ayaronay twice: first with Ahmet's password, then with Ayşe's.
        ' The second answer closes the message that the wrong password raises while ayaronay is
        ' still open.
        Yanitla(Sub(f)
                    Dim o As ayaronay = f
                    o.TextBox1.Text = "9999"
                    o.onay.PerformClick()
                    ' This is read between the two attempts, so it shows whether the wrong
                    ' password opened the settings panel.
                    yanlistaAcik = ana.Panel9.Enabled
                    o.TextBox1.Text = "1234"
                    o.onay.PerformClick()
                End Sub, Kapat(DialogResult.OK))
        ' Selecting the settings tab opens ayaronay, so the answers must be queued before this
        ' line.
        ana.TabControl1.SelectedTab = ana.TabPage9
        Assert.False(yanlistaAcik)
        Assert.Equal("Giriş başarısız !!!: Şifrenizi hatalı girdiniz. Lütfen tekrar deneyeniz.", Mesajlar(1))
        Assert.True(ana.Panel9.Enabled)
        ' After the right password, the panel's login grid shows her row's son_giris and ipadresi
        ' as they are stored.
        Assert.Equal(Deger("select son_giris from kullanici where id=2"), ana.DataGridgiris_bilgi.Rows(0).Cells("son_giris").Value)
        Assert.Equal(Deger("select ipadresi from kullanici where id=2"), ana.DataGridgiris_bilgi.Rows(0).Cells("ipadresi").Value)
        ' Column 0 is the Düzenle cell that KisiselAc clicks, so the data columns start at 1.
        Assert.Equal("tc", ana.DataGridkisisel.Columns(1).Name)
        Assert.Equal("22222222222", ana.DataGridkisisel.Rows(0).Cells("tc").Value)
    End Sub

    <Fact>
    Sub DegisenSifreyleGirilir()
        Dim ana = AyarlariAc()
        ana.ayartexts1.Text = "5678"
        ana.ayartexts2.Text = "5678"
        ' Yes confirms the change and OK closes the message that follows.
        Yanitla(Kapat(DialogResult.Yes), Kapat(DialogResult.OK))
        ana.ayarbuttons.PerformClick()
        ' Cleared so that the check below proves the new login set it.
        giris.per_id = Nothing
        Assert.NotNull(GirisYap("22222222222", "5678"))
        Assert.Equal("2", giris.per_id)
    End Sub

    <Fact>
    Sub GuncelleYeniTelefonuKaydeder()
        Dim adi As String = Nothing
        ' The two answers after the action confirm the update with Yes and close its message with
        ' OK.
        KisiselAc(AyarlariAc(), Sub(f)
                                    Dim k As kisisel = f
                                    adi = k.ad.Text
                                    k.tel.Text = "05550000000"
                                    k.güncelle.PerformClick()
                                    k.Close()
                                End Sub, Kapat(DialogResult.Yes), Kapat(DialogResult.OK))
        Assert.Equal("Ayşe", adi)
        Assert.Equal("05550000000", Deger("select telefon from kullanici where id=2"))
        ' The update keeps the stored security question.
        Assert.Equal("Annenizin dogum yeri", Deger("select soru from kullanici where id=2"))
    End Sub

    <Fact>
    Sub SecilenResimGosterilirKayitliIsimReddedilir()
        Dim yeni As String = IO.Path.Combine(IO.Path.GetTempPath(), "ayse.jpg")
        ' The copy sits outside personel/, so its name is not yet stored there.
        IO.File.Copy("personel/personel.jpg", yeni, True)
        Dim resimVar As Boolean
        Dim ana = AyarlariAc()
        KisiselAc(ana, Sub(f)
                           Dim k As kisisel = f
                           For Each dosya In {yeni, IO.Path.GetFullPath("personel/personel.jpg")}
                               k.PictureBox1.Image = Nothing
                               k.OpenFileDialog1.FileName = dosya
                               ' FileDialog.OnFileOk is protected, so it is invoked by reflection
                               ' to raise FileOk as if the dialog had been accepted, without
                               ' showing it.
                               GetType(FileDialog).GetMethod("OnFileOk", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(k.OpenFileDialog1, {New ComponentModel.CancelEventArgs()})
                               ' Only the first file, the new one, is checked for a shown picture;
                               ' the second is the existing personel.jpg.
                               If dosya = yeni Then resimVar = k.PictureBox1.Image IsNot Nothing
                           Next
                           k.güncelle.PerformClick()
                           k.Close()
                       End Sub, Kapat(DialogResult.OK), Kapat(DialogResult.Yes), Kapat(DialogResult.OK))
        Assert.True(resimVar)
        ' Only the file name is stored, not the temp folder.
        Assert.Equal("ayse.jpg", Deger("select resim from kullanici where id=2"))
        Assert.StartsWith("İşlem Başarısız !!!: Sistemde personel.jpg", Mesajlar(2))
        ' ayse.jpg is not in personel/: kisisel opens again without a picture.
        Dim adi As String = Nothing
        KisiselAc(ana, Sub(f)
                           adi = CType(f, kisisel).ad.Text
                           f.Close()
                       End Sub)
        Assert.Equal("Ayşe", adi)
    End Sub

    <Fact>
    Sub PostadakiKodEpostayiKaydederYanlisKodKaydetmez()
        Dim kod As String = Nothing, saklanan As Object = Nothing, yanlistaEposta As Object = Nothing
        KisiselAc(AyarlariAc(), Sub(f)
                                    Dim k As kisisel = f
                                    k.email.Text = "ayse.yeni@alnetec.example"
                                    k.kodgonder.PerformClick()
                                    saklanan = Deger("select onayemail from kullanici where id=2")
                                    Dim posta As String = IO.File.ReadAllText(IO.Directory.GetFiles("/tmp/alnetec/posta").Max())
                                    ' The body starts after the first blank line and is decoded as
                                    ' Base64 UTF-8. FromBase64String skips the leading CRLF pair
                                    ' as whitespace.
                                    Dim govde As String = Text.Encoding.UTF8.GetString(Convert.FromBase64String(posta.Substring(posta.IndexOf(vbCrLf & vbCrLf))))
                                    ' The code is the text between "onay kodunuz " and " olarak"
                                    ' in the body.
                                    kod = Text.RegularExpressions.Regex.Match(govde, "onay kodunuz (\S+) olarak").Groups(1).Value
                                    k.onay.Text = "yanlis"
                                    k.onayla.PerformClick()
                                    yanlistaEposta = Deger("select email from kullanici where id=2")
                                    ' The box now holds another address, and the check below shows
                                    ' that the address saved with the right code is the one the
                                    ' code was sent for.
                                    k.email.Text = "baska@alnetec.example"
                                    k.onay.Text = kod
                                    k.onayla.PerformClick()
                                    k.Close()
                                End Sub, Kapat(DialogResult.OK), Kapat(DialogResult.OK), Kapat(DialogResult.OK))
        ' The code in the mail matches the onayemail value stored when it was sent.
        Assert.Equal(saklanan, kod)
        Assert.Equal("E-Mail onaylama sistemi: Onay kodu hatalı.", Mesajlar(3))
        Assert.Equal("ayse@alnetec.example", yanlistaEposta)
        Assert.Equal("ayse.yeni@alnetec.example", Deger("select email from kullanici where id=2"))
    End Sub

    ''' <summary>Logs in as Ayşe and enters the settings tab with her password.</summary>
    Private Function AyarlariAc() As Global.AlneTec.AlneTec
        ' Selecting TabPage9 opens ayaronay, which the queued answer fills with her password.
        Dim ana = GirisYap("22222222222", "1234")
        Yanitla(Sub(f)
                    CType(f, ayaronay).TextBox1.Text = "1234"
                    CType(f, ayaronay).onay.PerformClick()
                End Sub)
        ana.TabControl1.SelectedTab = ana.TabPage9
        Return ana
    End Function

    ''' <summary>Clicks the first (Düzenle) cell of DataGridkisisel, which opens kisisel; the actions answer it.</summary>
    Private Sub KisiselAc(ana As Global.AlneTec.AlneTec, ParamArray islemler() As Action(Of Form))
        ' Queued before the click, because the click opens kisisel.
        Yanitla(islemler)
        ana.DataGridkisisel.CurrentCell = ana.DataGridkisisel.Rows(0).Cells(0)
        ' OnCellClick is protected, so it is invoked by reflection to raise CellClick for row 0,
        ' column 0, after CurrentCell has moved there.
        GetType(DataGridView).GetMethod("OnCellClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(ana.DataGridkisisel, {New DataGridViewCellEventArgs(0, 0)})
    End Sub
End Class
