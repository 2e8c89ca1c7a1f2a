''' <summary>
''' Sends a message from Ahmet to Ayşe and checks the unread counter, the list that mesajgoster
''' shows and the counter after reading. Also checks that an empty message is refused and that the
''' Ar-Ge list shows only its one user.
''' </summary>
Public Class MesajTestleri
    Inherits Ortak

    Private Shared Function Satirlar(g As DataGridView) As String()
        ' Each row becomes its cell values joined with |, so a row reads like name|text|date.
        Return g.Rows.Cast(Of DataGridViewRow).Select(Function(r) String.Join("|", r.Cells.Cast(Of DataGridViewCell).Select(Function(c) c.Value))).ToArray()
    End Function

    <Fact>
    Sub GonderilenMesajSayilirListelenirOkunur()
        Dim ana = GirisYap("11111111111", "1234")
        Yanitla(Sub(f)
                    Dim h = CType(f, hizlimesaj)
                    ' Value 2 selects the kullanici row with id 2, Ayşe Demir, as the success
                    ' message shows.
                    h.personel.SelectedValue = 2
                    h.mesaj.Text = "Toplantı saat 14:00'te."
                    h.gonder.PerformClick()
                End Sub, Kapat(DialogResult.OK))
        ana.hızlimesaj.PerformClick()
        Assert.Equal("Bilgilendirme: Ayşe Demir isimli personele mesajınız gönderilmiştir.", Mesajlar(1))
        ' Ahmet's window is disposed before Ayşe logs in.
        ana.Dispose()

        ana = GirisYap("22222222222", "1234")
        ana.Timer2.Interval = 100
        Pompala(500)
        ' Two unread messages: the seeded one and the one just sent.
        Assert.Equal("Mesajlar (2)", ana.mesajbutton.Text)
        Dim liste As String() = Nothing
        Yanitla(Sub(f)
                    liste = Satirlar(CType(f, mesajgoster).DataGridView1)
                    ' Setting DialogResult closes the modal form once its grid has been read.
                    f.DialogResult = DialogResult.Cancel
                End Sub)
        ana.mesajbutton.PerformClick()
        Assert.Equal(2, liste.Length)
        ' The new message comes first because the list is sorted by id, newest first, and its date
        ' is today's.
        Assert.StartsWith("Ahmet Yılmaz|Toplantı saat 14:00'te.|" & Date.Now.ToString("dd.MM.yyyy"), liste(0))
        Assert.Equal("Ahmet Yılmaz|Aylık satış raporunu cuma gününe kadar gönderir misiniz?|10.12.2026 11:20:00", liste(1))
        Pompala(500)
        ' Opening the list marked both messages read, so the next ticks show zero.
        Assert.Equal("Mesajlar (0)", ana.mesajbutton.Text)
    End Sub

    <Fact>
    Sub BosMesajKaydedilmez()
        Dim ana = GirisYap("11111111111", "1234")
        Dim hata As String = Nothing
        Yanitla(Sub(f)
                    Dim h = CType(f, hizlimesaj)
                    h.personel.SelectedValue = 2
                    h.gonder.PerformClick()
                    hata = h.ErrorProvider1.GetError(h.mesaj)
                    f.DialogResult = DialogResult.Cancel
                End Sub)
        ana.hızlimesaj.PerformClick()
        Assert.Equal("Lütfen mesajınızı yazınız !!!", hata)
        ' Only the seeded message is in the table, so nothing was inserted.
        Assert.Equal(1, CInt(Deger("select count(*) from mesaj")))
    End Sub

    <Fact>
    Sub ArgePersoneliListelenir()
        Dim ana = GirisYap("22222222222", "1234")
        Dim liste As String() = Nothing
        Yanitla(Sub(f)
                    liste = Satirlar(CType(f, arge).DataGridView1)
                    f.DialogResult = DialogResult.Cancel
                End Sub)
        ana.Button2.PerformClick()
        ' A single row with three columns: adisoyadi, telefon and email.
        Assert.Equal({"Mehmet Kaya|05357778899|arge@alnetec.example"}, liste)
    End Sub
End Class
