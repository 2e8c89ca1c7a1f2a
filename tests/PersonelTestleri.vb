''' <summary>
''' Drives the main window's personnel tabs against the seeded database, with one fact per scenario
''' and each one logging in through GirisYap first. Expected answers are queued with Yanitla before
''' any click that opens a modal dialog, because PerformClick does not return until that dialog
''' closes. The queued actions copy dialog controls into locals that are asserted afterwards.
''' Mesajlar then holds each answered dialog's caption and text in order, and Deger reads back what
''' a save wrote to kullanici.
''' </summary>
Public Class PersonelTestleri
    Inherits Ortak

    ''' <summary>
    ''' Skips the grid's new-row placeholder, whose takip_id cell would otherwise be read as an
    ''' extra row.
    ''' </summary>
    Private Shared Function Takipler(grid As DataGridView) As String()
        Return grid.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow).Select(Function(r) r.Cells("takip_id").Value.ToString()).ToArray()
    End Function

    <Fact>
    Sub SecilenPersonelinMusterileriVeBilgileriGosterilir()
        Dim ana = GirisYap("11111111111", "1234")
        ana.TabControl1.SelectedTab = ana.TabPage3
        ana.Combo_per.SelectedValue = 2
        Assert.Equal({"20261003"}, Takipler(ana.per_DataGridView2))
        Dim baslik As String = Nothing, tc As String = Nothing
        ' The action runs on the timer while the per_kisisel click is still inside its modal loop,
        ' so baslik and tc are set by the time that click returns.
        Yanitla(Sub(f)
                    baslik = f.Text
                    tc = DirectCast(f, satiskisisel).tc.Text
                    f.DialogResult = DialogResult.OK
                End Sub)
        ana.per_kisisel.PerformClick()
        Assert.Equal("Ayşe Demir", baslik)
        Assert.Equal("22222222222", tc)
        ana.Combo_per.SelectedValue = 3
        Yanitla(Kapat(DialogResult.OK))
        ana.per_button.PerformClick()
        Assert.Equal("Bilgilendirme: Mehmet Kaya isimli kullanıcının sistemde kayıtlı müşteri bilgileri bulunmamaktadır.", Mesajlar.Last())
    End Sub

    <Fact>
    Sub StatudekiPersonelVeMusterileriGosterilir()
        Dim ana = GirisYap("22222222222", "1234")
        ana.TabControl1.SelectedTab = ana.TabPage5
        ana.ComboBox4.SelectedIndex = 0
        Assert.Equal("Ahmet Yılmaz", ana.ComboBox6.Text)
        Dim tc As String = Nothing, baslik As String = Nothing, takip As String() = Nothing
        ' Each action answers exactly one dialog, taken in the order the dialogs appear. The first
        ' action answers the dialog from Button3YP and the second answers the dialog from
        ' Button4YP.
        Yanitla(Sub(f)
                    tc = DirectCast(f, kisiselyp).tc.Text
                    f.DialogResult = DialogResult.OK
                End Sub,
                Sub(f)
                    baslik = DirectCast(f, musteriyp).GroupBox1.Text
                    takip = Takipler(DirectCast(f, musteriyp).DataGridView1)
                    f.DialogResult = DialogResult.OK
                End Sub)
        ana.Button3YP.PerformClick()
        ana.Button4YP.PerformClick()
        Assert.Equal("11111111111", tc)
        Assert.Equal("Ahmet Yılmaz isimli personelin müsteri kayıtları", baslik)
        Assert.Equal({"20261001", "20261002"}, takip)
        ana.ComboBox5.SelectedValue = 402
        Assert.True(ana.GroupUyari.Visible)
    End Sub

    <Fact>
    Sub OnayTcyeDepartmanVeStatuYazar()
        Dim ana = GirisYap("11111111111", "1234")
        ana.TabControl1.SelectedTab = ana.TabPage6
        ana.onay_tc.Text = "44444444444"
        ana.Button2_onay.PerformClick()
        Assert.Equal("Zeynep", ana.onay_adi.Text)
        ana.ComboBox1.SelectedIndex = 2
        ana.ComboBox2.SelectedValue = 202
        Yanitla(Kapat(DialogResult.Yes), Kapat(DialogResult.OK))
        ana.onay_button.PerformClick()
        ' Checks that the onay_button click showed exactly the two dialogs answered above.
        Assert.Equal(2, Mesajlar.Count)
        Assert.Equal("Muhasebe/202/Muhasebeci", Deger("select concat(statu,'/',statukodu,'/',statukonum) from kullanici where tc='44444444444'"))
    End Sub

    <Fact>
    Sub BilinmeyenTcBildirilir()
        Dim ana = GirisYap("11111111111", "1234")
        ana.TabControl1.SelectedTab = ana.TabPage6
        ana.onay_tc.Text = "55555555555"
        ' Three dialogs across two clicks. The first OK answers the unknown-TC notice from
        ' Button2_onay, and onay_button repeats that notice as the third dialog, as the assertion
        ' on Mesajlar(2) shows.
        Yanitla(Kapat(DialogResult.OK), Kapat(DialogResult.Yes), Kapat(DialogResult.OK))
        ana.Button2_onay.PerformClick()
        Assert.Equal("", ana.onay_adi.Text)
        ana.ComboBox1.SelectedIndex = 2
        ana.onay_button.PerformClick()
        Assert.Equal("Bilgilendirme: 55555555555 TC kimlik numaralı personel sistemde kayıtlı değildir.", Mesajlar(0))
        Assert.Equal(Mesajlar(0), Mesajlar(2))
    End Sub
End Class
