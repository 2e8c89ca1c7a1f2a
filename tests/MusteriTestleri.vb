Imports System.Reflection

Public Class MusteriTestleri
    Inherits Ortak

    ''' <summary>
    ''' Fills every field of the new customer form on the main window with valid values, so that a
    ''' test can blank one of them.
    ''' </summary>
    Private Shared Sub Doldur(ana As Global.AlneTec.AlneTec)
        ana.firma.Text = "Trakya Tekstil"
        ana.combo_sektor.SelectedIndex = 3
        ana.telefon.Text = "02842223344"
        ana.adres.Text = "Çorlu, Tekirdağ"
        ana.email.Text = "bilgi@trakya.example"
        ana.combo_paket.SelectedIndex = 0
        ana.is_ilan.Text = "Dokuma ustası"
        ana.combo_promosyon.SelectedIndex = 1
        ana.temsilci.Text = "Deniz Aydın"
        ana.acıklama.Text = "Deneme"
    End Sub

    ''' <summary>Clicks the middle of a cell as the mouse does: down, up, click.</summary>
    Private Shared Sub Tikla(grid As DataGridView, sutun As Integer, satir As Integer)
        ' The rectangle is in grid coordinates, and its middle uses integer division: X 100 and
        ' width 81 give x 140.
        Dim r = grid.GetCellDisplayRectangle(sutun, satir, False)
        Dim a As New MouseEventArgs(MouseButtons.Left, 1, r.X + r.Width \ 2, r.Y + r.Height \ 2, 0)
        ' The three events are raised in the same order as a real click.
        For Each ad In {"OnMouseDown", "OnMouseUp", "OnMouseClick"}
            GetType(DataGridView).GetMethod(ad, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(grid, {a})
        Next
    End Sub

    <Fact>
    Sub YeniMusteriOnaylanincaListeyeEklenir()
        Dim ana = GirisYap("22222222222", "1234")
        ana.TabControl1.SelectedTab = ana.TabPage2
        ana.yeni_kayit.PerformClick()
        Doldur(ana)
        ' Yes confirms the save and OK closes the message that follows.
        Yanitla(Kapat(DialogResult.Yes), Kapat(DialogResult.OK))
        ana.Button1.PerformClick()
        ' Single fails if the new firm is missing or appears twice.
        Dim satir = ana.DataGridView1.Rows.Cast(Of DataGridViewRow).Single(Function(r) "Trakya Tekstil".Equals(r.Cells("firma").Value))
        Assert.Equal(2, satir.Cells("per_id").Value)
        ' count(*) comes back as a Long, and a boxed Integer 2 would not equal it.
        Assert.Equal(2L, Deger("select count(*) from müsteribilgi where per_id=2"))
    End Sub

    <Fact>
    Sub BosAlanYazilmazVeIsaretlenir()
        Dim ana = GirisYap("22222222222", "1234")
        ana.TabControl1.SelectedTab = ana.TabPage2
        ana.yeni_kayit.PerformClick()
        Doldur(ana)
        ana.adres.Text = ""
        ' An empty adres blocks the save.
        ana.Button1.PerformClick()
        Assert.NotEqual("", ana.ErrorProvider1.GetError(ana.adres))
        Assert.NotEqual("", ana.ErrorProvider1.GetError(ana.firma))
        ' Nothing was written, so per_id 2 still has its one customer.
        Assert.Equal(1L, Deger("select count(*) from müsteribilgi where per_id=2"))
    End Sub

    <Fact>
    Sub AramaFirmayaGoreSuzer()
        Dim ana = GirisYap("11111111111", "1234")
        ana.TabControl1.SelectedTab = ana.TabPage2
        ' The search text ege matches only one of Ahmet's two customers, 20261002.
        ana.mus_ara.Text = "ege"
        ana.sorgula.PerformClick()
        Dim takipler = ana.DataGridView1.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow).Select(Function(r) r.Cells("takip_id").Value.ToString())
        Assert.Equal({"20261002"}, takipler)
    End Sub

    <Fact>
    Sub ListedenAcilanFormFirmayiKaydeder()
        Dim ana = GirisYap("11111111111", "1234")
        ana.TabControl1.SelectedTab = ana.TabPage2
        Yanitla(Sub(f)
                    Dim d As müs_düzenle = f
                    d.firma.Text = "Ege Gıda A.Ş."
                    d.kaydet.PerformClick()
                    f.Close()
                End Sub)
        ' Clicks column 0 of the second row, customer 20261002.
        Tikla(ana.DataGridView1, 0, 1)
        ' Only firma was edited; kaydet writes the other fields back as the form loaded them.
        Assert.Equal("Ege Gıda A.Ş.|Gıda|Standart|Yok", Deger("select concat_ws('|',firma,sektor,paket,promosyon) from müsteribilgi where takip_id=20261002"))
        ' The main list shows the new name once the form has closed.
        Assert.Equal("Ege Gıda A.Ş.", ana.DataGridView1.Rows(1).Cells("firma").Value)
    End Sub

    <Fact>
    Sub SatislardanAcilanFormDegistirilemez()
        Dim ana = GirisYap("11111111111", "1234")
        ana.TabControl1.SelectedTab = ana.TabPage4
        ' Picks staff member 2 on the sales tab; sat_button then opens müs_düzenle for that
        ' member's customer.
        ana.combo_satis.SelectedValue = 2
        Dim firma As String = Nothing
        Dim kapali As Boolean
        Yanitla(Sub(f)
                    Dim d As müs_düzenle = f
                    firma = d.firma.Text
                    ' alanlar gives every field, so together with kaydet and the grid this checks
                    ' that all of them are disabled.
                    kapali = d.alanlar().Concat({d.kaydet, d.DataGridView1}).All(Function(c) Not c.Enabled)
                    f.Close()
                End Sub)
        ana.sat_button.PerformClick()
        Assert.Equal("Marmara İnşaat", firma)
        Assert.True(kapali)
    End Sub
End Class
