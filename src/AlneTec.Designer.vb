Partial Class AlneTec
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.TabControl1 = New TabControl
        Me.TabPage1 = New TabPage
        Me.Panel1 = New Panel
        Me.PictureBox1 = New PictureBox
        Me.GroupBox2 = New GroupBox
        Me.saat = New Label
        Me.GroupBox3 = New GroupBox
        Me.PictureBox2 = New PictureBox
        Me.PictureBox3 = New PictureBox
        Me.durum = New Label
        Me.GroupBox4 = New GroupBox
        Me.Label32 = New Label
        Me.Label33 = New Label
        Me.ip = New Label
        Me.Label34 = New Label
        Me.Label35 = New Label
        Me.localip = New Label
        Me.GroupBox1 = New GroupBox
        Me.Label1 = New Label
        Me.Label6 = New Label
        Me.adi = New Label
        Me.Label2 = New Label
        Me.Label7 = New Label
        Me.soyadi = New Label
        Me.Label3 = New Label
        Me.Label8 = New Label
        Me.tc = New Label
        Me.Label5 = New Label
        Me.Label9 = New Label
        Me.depart = New Label
        Me.Label4 = New Label
        Me.Label10 = New Label
        Me.tel = New Label
        Me.Label31 = New Label
        Me.Label43 = New Label
        Me.son_giris = New Label
        Me.GroupBox5 = New GroupBox
        Me.mesajbutton = New Button
        Me.hızlimesaj = New Button
        Me.Button2 = New Button
        Me.cikis = New Button
        Me.TabPage2 = New TabPage
        Me.Panel2 = New Panel
        Me.Group_mus = New GroupBox
        Me.Label11 = New Label
        Me.Label21 = New Label
        Me.firma = New TextBox
        Me.Label12 = New Label
        Me.Label22 = New Label
        Me.combo_sektor = New ComboBox
        Me.Label13 = New Label
        Me.Label23 = New Label
        Me.telefon = New TextBox
        Me.Label14 = New Label
        Me.Label24 = New Label
        Me.adres = New TextBox
        Me.Label15 = New Label
        Me.Label25 = New Label
        Me.email = New TextBox
        Me.Label16 = New Label
        Me.Label26 = New Label
        Me.combo_paket = New ComboBox
        Me.Label17 = New Label
        Me.Label27 = New Label
        Me.is_ilan = New TextBox
        Me.Label18 = New Label
        Me.Label28 = New Label
        Me.combo_promosyon = New ComboBox
        Me.Label19 = New Label
        Me.Label29 = New Label
        Me.temsilci = New TextBox
        Me.Label20 = New Label
        Me.Label30 = New Label
        Me.acıklama = New TextBox
        Me.GroupBox16 = New GroupBox
        Me.yeni_kayit = New Button
        Me.Button1 = New Button
        Me.GroupBox17 = New GroupBox
        Me.uyarı = New Label
        Me.GroupBox7 = New GroupBox
        Me.mus_ara = New TextBox
        Me.sorgula = New Button
        Me.GroupBox6 = New GroupBox
        Me.DataGridView1 = New DataGridView
        Me.Column1 = New DataGridViewButtonColumn
        Me.TabPage3 = New TabPage
        Me.Panel3 = New Panel
        Me.GroupBox14 = New GroupBox
        Me.Label58 = New Label
        Me.Label59 = New Label
        Me.Combo_per = New ComboBox
        Me.Label56 = New Label
        Me.Label57 = New Label
        Me.per_yetki = New TextBox
        Me.Label64 = New Label
        Me.Label65 = New Label
        Me.departman = New Label
        Me.Label66 = New Label
        Me.Label67 = New Label
        Me.statü = New Label
        Me.GroupBox13 = New GroupBox
        Me.ComboBox3 = New ComboBox
        Me.per_DataGridView2 = New DataGridView
        Me.per_button = New Button
        Me.per_kisisel = New Button
        Me.TabPage4 = New TabPage
        Me.Panel4 = New Panel
        Me.GroupBox15 = New GroupBox
        Me.Label60 = New Label
        Me.Label61 = New Label
        Me.combo_satis = New ComboBox
        Me.Label62 = New Label
        Me.Label63 = New Label
        Me.satıs_text = New TextBox
        Me.satıs_DataGridView2 = New DataGridView
        Me.sat_button = New Button
        Me.GroupBox12 = New GroupBox
        Me.PictureBox4 = New PictureBox
        Me.TabPage5 = New TabPage
        Me.Panel5 = New Panel
        Me.GroupBox22 = New GroupBox
        Me.Label74 = New Label
        Me.Label75 = New Label
        Me.ComboBox4 = New ComboBox
        Me.Label76 = New Label
        Me.Label77 = New Label
        Me.ComboBox5 = New ComboBox
        Me.Label78 = New Label
        Me.Label79 = New Label
        Me.ComboBox6 = New ComboBox
        Me.Button3YP = New Button
        Me.Button4YP = New Button
        Me.GroupUyari = New GroupBox
        Me.uyari = New Label
        Me.GroupBox23 = New GroupBox
        Me.DataGridYP = New DataGridView
        Me.TabPage6 = New TabPage
        Me.Panel6 = New Panel
        Me.GroupBox10 = New GroupBox
        Me.Label42 = New Label
        Me.Label40 = New Label
        Me.Label41 = New Label
        Me.onay_tc = New TextBox
        Me.Button2_onay = New Button
        Me.onay_group = New GroupBox
        Me.Label44 = New Label
        Me.Label50 = New Label
        Me.onay_adi = New TextBox
        Me.Label45 = New Label
        Me.Label51 = New Label
        Me.onay_soyadi = New TextBox
        Me.Label46 = New Label
        Me.Label52 = New Label
        Me.onay_telefon = New TextBox
        Me.Label47 = New Label
        Me.Label53 = New Label
        Me.onay_web = New TextBox
        Me.Label48 = New Label
        Me.Label54 = New Label
        Me.onay_email = New TextBox
        Me.Label49 = New Label
        Me.Label55 = New Label
        Me.onay_son = New TextBox
        Me.GroupBox11 = New GroupBox
        Me.Label36 = New Label
        Me.Label37 = New Label
        Me.ComboBox1 = New ComboBox
        Me.Label38 = New Label
        Me.Label39 = New Label
        Me.ComboBox2 = New ComboBox
        Me.onay_button = New Button
        Me.TabPage7 = New TabPage
        Me.Panel7 = New Panel
        Me.GroupBox8 = New GroupBox
        Me.PictureBox5 = New PictureBox
        Me.TabPage8 = New TabPage
        Me.Panel8 = New Panel
        Me.GroupBox9 = New GroupBox
        Me.PictureBox6 = New PictureBox
        Me.TabPage9 = New TabPage
        Me.Panel9 = New Panel
        Me.GroupBox18 = New GroupBox
        Me.Label68 = New Label
        Me.Label69 = New Label
        Me.ayartexts1 = New TextBox
        Me.Label70 = New Label
        Me.Label71 = New Label
        Me.ayartexts2 = New TextBox
        Me.GroupBox19 = New GroupBox
        Me.Label72 = New Label
        Me.Label73 = New Label
        Me.ayartextk = New TextBox
        Me.ayarbuttons = New Button
        Me.GroupBox21 = New GroupBox
        Me.DataGridgiris_bilgi = New DataGridView
        Me.GroupBox20 = New GroupBox
        Me.DataGridkisisel = New DataGridView
        Me.Column2 = New DataGridViewButtonColumn
        Me.ErrorProvider1 = New ErrorProvider(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.ımageList1 = New ImageList(Me.components)
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Group_mus.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        Me.GroupBox17.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.GroupBox22.SuspendLayout()
        Me.GroupUyari.SuspendLayout()
        Me.GroupBox23.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.onay_group.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.TabPage9.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.GroupBox18.SuspendLayout()
        Me.GroupBox19.SuspendLayout()
        Me.GroupBox21.SuspendLayout()
        Me.GroupBox20.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.per_DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.satıs_DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridYP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridgiris_bilgi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridkisisel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.AddRange(New Control() {Me.TabPage1, Me.TabPage2, Me.TabPage3, Me.TabPage4, Me.TabPage5, Me.TabPage6, Me.TabPage7, Me.TabPage8, Me.TabPage9})
        Me.TabControl1.Dock = DockStyle.Fill
        Me.TabControl1.Name = "TabControl1"
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Panel1)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Text = "Ana Sayfa"
        '
        'Panel1
        '
        Me.Panel1.Controls.AddRange(New Control() {Me.PictureBox1, Me.GroupBox2, Me.GroupBox3, Me.GroupBox4, Me.GroupBox1, Me.GroupBox5})
        Me.Panel1.Dock = DockStyle.Fill
        Me.Panel1.Name = "Panel1"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = Global.AlneTec.My.Resources.Resources.logo
        Me.PictureBox1.Location = New Point(15, 15)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New Size(300, 130)
        Me.PictureBox1.SizeMode = PictureBoxSizeMode.StretchImage
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.saat)
        Me.GroupBox2.Location = New Point(330, 15)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New Size(260, 60)
        Me.GroupBox2.Text = "Saat"
        '
        'saat
        '
        Me.saat.AutoSize = True
        Me.saat.Location = New Point(20, 28)
        Me.saat.Name = "saat"
        Me.saat.Text = "00:00:00"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.AddRange(New Control() {Me.PictureBox2, Me.PictureBox3, Me.durum})
        Me.GroupBox3.Location = New Point(330, 85)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New Size(260, 60)
        Me.GroupBox3.Text = "Bağlantı Durumu"
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = Global.AlneTec.My.Resources.Resources.Adsız
        Me.PictureBox2.Location = New Point(15, 20)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New Size(32, 32)
        Me.PictureBox2.SizeMode = PictureBoxSizeMode.StretchImage
        Me.PictureBox2.Visible = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = Global.AlneTec.My.Resources.Resources.Adsız2
        Me.PictureBox3.Location = New Point(15, 20)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New Size(32, 32)
        Me.PictureBox3.SizeMode = PictureBoxSizeMode.StretchImage
        Me.PictureBox3.Visible = False
        '
        'durum
        '
        Me.durum.AutoSize = True
        Me.durum.Location = New Point(60, 30)
        Me.durum.Name = "durum"
        Me.durum.Text = "Bağlantı kontrol ediliyor..."
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.AddRange(New Control() {Me.Label32, Me.Label33, Me.ip, Me.Label34, Me.Label35, Me.localip})
        Me.GroupBox4.Location = New Point(605, 15)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New Size(270, 130)
        Me.GroupBox4.Text = "Adres Bilgileri"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New Point(15, 38)
        Me.Label32.Name = "Label32"
        Me.Label32.Text = "Dış IP"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New Point(85, 38)
        Me.Label33.Name = "Label33"
        Me.Label33.Text = ":"
        '
        'ip
        '
        Me.ip.AutoSize = True
        Me.ip.Location = New Point(100, 38)
        Me.ip.Name = "ip"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New Point(15, 78)
        Me.Label34.Name = "Label34"
        Me.Label34.Text = "Yerel IP"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New Point(85, 78)
        Me.Label35.Name = "Label35"
        Me.Label35.Text = ":"
        '
        'localip
        '
        Me.localip.AutoSize = True
        Me.localip.Location = New Point(100, 78)
        Me.localip.Name = "localip"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.AddRange(New Control() {Me.Label1, Me.Label6, Me.adi, Me.Label2, Me.Label7, Me.soyadi, Me.Label3, Me.Label8, Me.tc, Me.Label5, Me.Label9, Me.depart, Me.Label4, Me.Label10, Me.tel, Me.Label31, Me.Label43, Me.son_giris})
        Me.GroupBox1.Location = New Point(15, 160)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New Size(575, 250)
        Me.GroupBox1.Text = "Personel Bilgileri"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New Point(20, 33)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "Adı"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New Point(130, 33)
        Me.Label6.Name = "Label6"
        Me.Label6.Text = ":"
        '
        'adi
        '
        Me.adi.AutoSize = True
        Me.adi.Location = New Point(145, 33)
        Me.adi.Name = "adi"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New Point(20, 68)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "Soyadı"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New Point(130, 68)
        Me.Label7.Name = "Label7"
        Me.Label7.Text = ":"
        '
        'soyadi
        '
        Me.soyadi.AutoSize = True
        Me.soyadi.Location = New Point(145, 68)
        Me.soyadi.Name = "soyadi"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New Point(20, 103)
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "TC Kimlik"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New Point(130, 103)
        Me.Label8.Name = "Label8"
        Me.Label8.Text = ":"
        '
        'tc
        '
        Me.tc.AutoSize = True
        Me.tc.Location = New Point(145, 103)
        Me.tc.Name = "tc"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New Point(20, 138)
        Me.Label5.Name = "Label5"
        Me.Label5.Text = "Departman"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New Point(130, 138)
        Me.Label9.Name = "Label9"
        Me.Label9.Text = ":"
        '
        'depart
        '
        Me.depart.AutoSize = True
        Me.depart.Location = New Point(145, 138)
        Me.depart.Name = "depart"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New Point(20, 173)
        Me.Label4.Name = "Label4"
        Me.Label4.Text = "Telefon"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New Point(130, 173)
        Me.Label10.Name = "Label10"
        Me.Label10.Text = ":"
        '
        'tel
        '
        Me.tel.AutoSize = True
        Me.tel.Location = New Point(145, 173)
        Me.tel.Name = "tel"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New Point(20, 208)
        Me.Label31.Name = "Label31"
        Me.Label31.Text = "Son giriş"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New Point(130, 208)
        Me.Label43.Name = "Label43"
        Me.Label43.Text = ":"
        '
        'son_giris
        '
        Me.son_giris.AutoSize = True
        Me.son_giris.Location = New Point(145, 208)
        Me.son_giris.Name = "son_giris"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.AddRange(New Control() {Me.mesajbutton, Me.hızlimesaj, Me.Button2, Me.cikis})
        Me.GroupBox5.Location = New Point(605, 160)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New Size(270, 250)
        Me.GroupBox5.Text = "Hızlı Erişim"
        '
        'mesajbutton
        '
        Me.mesajbutton.Location = New Point(20, 30)
        Me.mesajbutton.Name = "mesajbutton"
        Me.mesajbutton.Size = New Size(230, 35)
        Me.mesajbutton.Text = "Mesajlar"
        '
        'hızlimesaj
        '
        Me.hızlimesaj.Location = New Point(20, 80)
        Me.hızlimesaj.Name = "hızlimesaj"
        Me.hızlimesaj.Size = New Size(230, 35)
        Me.hızlimesaj.Text = "Hızlı Mesaj"
        '
        'Button2
        '
        Me.Button2.Location = New Point(20, 130)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New Size(230, 35)
        Me.Button2.Text = "Ar-Ge İletişim"
        '
        'cikis
        '
        Me.cikis.Location = New Point(20, 195)
        Me.cikis.Name = "cikis"
        Me.cikis.Size = New Size(230, 35)
        Me.cikis.Text = "Çıkış"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Panel2)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Text = "Müşterilerim"
        '
        'Panel2
        '
        Me.Panel2.Controls.AddRange(New Control() {Me.Group_mus, Me.GroupBox16, Me.GroupBox17, Me.GroupBox7, Me.GroupBox6})
        Me.Panel2.Dock = DockStyle.Fill
        Me.Panel2.Name = "Panel2"
        '
        'Group_mus
        '
        Me.Group_mus.Controls.AddRange(New Control() {Me.Label11, Me.Label21, Me.firma, Me.Label12, Me.Label22, Me.combo_sektor, Me.Label13, Me.Label23, Me.telefon, Me.Label14, Me.Label24, Me.adres, Me.Label15, Me.Label25, Me.email, Me.Label16, Me.Label26, Me.combo_paket, Me.Label17, Me.Label27, Me.is_ilan, Me.Label18, Me.Label28, Me.combo_promosyon, Me.Label19, Me.Label29, Me.temsilci, Me.Label20, Me.Label30, Me.acıklama})
        Me.Group_mus.Enabled = False
        Me.Group_mus.Location = New Point(10, 10)
        Me.Group_mus.Name = "Group_mus"
        Me.Group_mus.Size = New Size(390, 375)
        Me.Group_mus.Text = "Müşteri Bilgileri"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New Point(15, 28)
        Me.Label11.Name = "Label11"
        Me.Label11.Text = "Firma Adı"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New Point(110, 28)
        Me.Label21.Name = "Label21"
        Me.Label21.Text = ":"
        '
        'firma
        '
        Me.firma.Location = New Point(125, 25)
        Me.firma.Name = "firma"
        Me.firma.Size = New Size(250, 20)
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New Point(15, 60)
        Me.Label12.Name = "Label12"
        Me.Label12.Text = "Sektör"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New Point(110, 60)
        Me.Label22.Name = "Label22"
        Me.Label22.Text = ":"
        '
        'combo_sektor
        '
        Me.combo_sektor.DropDownStyle = ComboBoxStyle.DropDownList
        Me.combo_sektor.Items.AddRange(New Object() {"Bilişim", "İnşaat", "Gıda", "Tekstil", "Otomotiv"})
        Me.combo_sektor.Location = New Point(125, 57)
        Me.combo_sektor.Name = "combo_sektor"
        Me.combo_sektor.Size = New Size(250, 21)
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New Point(15, 92)
        Me.Label13.Name = "Label13"
        Me.Label13.Text = "Telefon"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New Point(110, 92)
        Me.Label23.Name = "Label23"
        Me.Label23.Text = ":"
        '
        'telefon
        '
        Me.telefon.Location = New Point(125, 89)
        Me.telefon.Name = "telefon"
        Me.telefon.Size = New Size(250, 20)
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New Point(15, 124)
        Me.Label14.Name = "Label14"
        Me.Label14.Text = "Adres"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New Point(110, 124)
        Me.Label24.Name = "Label24"
        Me.Label24.Text = ":"
        '
        'adres
        '
        Me.adres.Location = New Point(125, 121)
        Me.adres.Name = "adres"
        Me.adres.Size = New Size(250, 20)
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New Point(15, 156)
        Me.Label15.Name = "Label15"
        Me.Label15.Text = "E-posta"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New Point(110, 156)
        Me.Label25.Name = "Label25"
        Me.Label25.Text = ":"
        '
        'email
        '
        Me.email.Location = New Point(125, 153)
        Me.email.Name = "email"
        Me.email.Size = New Size(250, 20)
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New Point(15, 188)
        Me.Label16.Name = "Label16"
        Me.Label16.Text = "Paket"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New Point(110, 188)
        Me.Label26.Name = "Label26"
        Me.Label26.Text = ":"
        '
        'combo_paket
        '
        Me.combo_paket.DropDownStyle = ComboBoxStyle.DropDownList
        Me.combo_paket.Items.AddRange(New Object() {"Standart", "Gümüş", "Altın"})
        Me.combo_paket.Location = New Point(125, 185)
        Me.combo_paket.Name = "combo_paket"
        Me.combo_paket.Size = New Size(250, 21)
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New Point(15, 220)
        Me.Label17.Name = "Label17"
        Me.Label17.Text = "İş İlanı"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New Point(110, 220)
        Me.Label27.Name = "Label27"
        Me.Label27.Text = ":"
        '
        'is_ilan
        '
        Me.is_ilan.Location = New Point(125, 217)
        Me.is_ilan.Name = "is_ilan"
        Me.is_ilan.Size = New Size(250, 20)
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New Point(15, 252)
        Me.Label18.Name = "Label18"
        Me.Label18.Text = "Promosyon"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New Point(110, 252)
        Me.Label28.Name = "Label28"
        Me.Label28.Text = ":"
        '
        'combo_promosyon
        '
        Me.combo_promosyon.DropDownStyle = ComboBoxStyle.DropDownList
        Me.combo_promosyon.Items.AddRange(New Object() {"Var", "Yok"})
        Me.combo_promosyon.Location = New Point(125, 249)
        Me.combo_promosyon.Name = "combo_promosyon"
        Me.combo_promosyon.Size = New Size(250, 21)
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New Point(15, 284)
        Me.Label19.Name = "Label19"
        Me.Label19.Text = "Temsilci"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New Point(110, 284)
        Me.Label29.Name = "Label29"
        Me.Label29.Text = ":"
        '
        'temsilci
        '
        Me.temsilci.Location = New Point(125, 281)
        Me.temsilci.Name = "temsilci"
        Me.temsilci.Size = New Size(250, 20)
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New Point(15, 316)
        Me.Label20.Name = "Label20"
        Me.Label20.Text = "Açıklama"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New Point(110, 316)
        Me.Label30.Name = "Label30"
        Me.Label30.Text = ":"
        '
        'acıklama
        '
        Me.acıklama.Location = New Point(125, 313)
        Me.acıklama.Multiline = True
        Me.acıklama.Name = "acıklama"
        Me.acıklama.Size = New Size(250, 50)
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.AddRange(New Control() {Me.yeni_kayit, Me.Button1})
        Me.GroupBox16.Location = New Point(10, 390)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New Size(390, 70)
        Me.GroupBox16.Text = "Kayıt İşlemleri"
        '
        'yeni_kayit
        '
        Me.yeni_kayit.Location = New Point(15, 25)
        Me.yeni_kayit.Name = "yeni_kayit"
        Me.yeni_kayit.Size = New Size(170, 32)
        Me.yeni_kayit.Text = "Yeni Kayıt"
        '
        'Button1
        '
        Me.Button1.Enabled = False
        Me.Button1.Location = New Point(205, 25)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New Size(170, 32)
        Me.Button1.Text = "Kaydet"
        '
        'GroupBox17
        '
        Me.GroupBox17.Controls.Add(Me.uyarı)
        Me.GroupBox17.Location = New Point(10, 465)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New Size(390, 60)
        Me.GroupBox17.Text = "Durum"
        '
        'uyarı
        '
        Me.uyarı.AutoSize = True
        Me.uyarı.Location = New Point(15, 28)
        Me.uyarı.Name = "uyarı"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.AddRange(New Control() {Me.mus_ara, Me.sorgula})
        Me.GroupBox7.Location = New Point(410, 10)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New Size(470, 60)
        Me.GroupBox7.Text = "Müşteri Ara"
        '
        'mus_ara
        '
        Me.mus_ara.Location = New Point(15, 25)
        Me.mus_ara.Name = "mus_ara"
        Me.mus_ara.Size = New Size(330, 20)
        Me.mus_ara.Text = "Takip no veya firma adı"
        '
        'sorgula
        '
        Me.sorgula.Location = New Point(355, 22)
        Me.sorgula.Name = "sorgula"
        Me.sorgula.Size = New Size(100, 26)
        Me.sorgula.Text = "Sorgula"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.DataGridView1)
        Me.GroupBox6.Location = New Point(410, 75)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New Size(470, 450)
        Me.GroupBox6.Text = "Müşteri Listesi"
        '
        'DataGridView1
        '
        Me.DataGridView1.Columns.AddRange(New DataGridViewColumn() {Me.Column1})
        Me.DataGridView1.Dock = DockStyle.Fill
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        '
        'Column1
        '
        Me.Column1.HeaderText = "Düzenle"
        Me.Column1.Name = "Column1"
        Me.Column1.Text = "Düzenle"
        Me.Column1.UseColumnTextForButtonValue = True
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.Panel3)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Text = "Personel Müşterileri"
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.GroupBox14)
        Me.Panel3.Dock = DockStyle.Fill
        Me.Panel3.Name = "Panel3"
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.AddRange(New Control() {Me.Label58, Me.Label59, Me.Combo_per, Me.Label56, Me.Label57, Me.per_yetki, Me.Label64, Me.Label65, Me.departman, Me.Label66, Me.Label67, Me.statü, Me.GroupBox13, Me.per_DataGridView2, Me.per_button, Me.per_kisisel})
        Me.GroupBox14.Location = New Point(10, 10)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New Size(870, 515)
        Me.GroupBox14.Text = "Personel Müşterileri"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Location = New Point(15, 33)
        Me.Label58.Name = "Label58"
        Me.Label58.Text = "Personel"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Location = New Point(95, 33)
        Me.Label59.Name = "Label59"
        Me.Label59.Text = ":"
        '
        'Combo_per
        '
        Me.Combo_per.DropDownStyle = ComboBoxStyle.DropDownList
        Me.Combo_per.Location = New Point(110, 30)
        Me.Combo_per.Name = "Combo_per"
        Me.Combo_per.Size = New Size(220, 21)
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New Point(15, 65)
        Me.Label56.Name = "Label56"
        Me.Label56.Text = "Yetki"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New Point(95, 65)
        Me.Label57.Name = "Label57"
        Me.Label57.Text = ":"
        '
        'per_yetki
        '
        Me.per_yetki.Location = New Point(110, 62)
        Me.per_yetki.Name = "per_yetki"
        Me.per_yetki.ReadOnly = True
        Me.per_yetki.Size = New Size(220, 20)
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Location = New Point(360, 33)
        Me.Label64.Name = "Label64"
        Me.Label64.Text = "Departman"
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Location = New Point(440, 33)
        Me.Label65.Name = "Label65"
        Me.Label65.Text = ":"
        '
        'departman
        '
        Me.departman.AutoSize = True
        Me.departman.Location = New Point(455, 33)
        Me.departman.Name = "departman"
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Location = New Point(360, 65)
        Me.Label66.Name = "Label66"
        Me.Label66.Text = "Statü"
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Location = New Point(440, 65)
        Me.Label67.Name = "Label67"
        Me.Label67.Text = ":"
        '
        'statü
        '
        Me.statü.AutoSize = True
        Me.statü.Location = New Point(455, 65)
        Me.statü.Name = "statü"
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.ComboBox3)
        Me.GroupBox13.Location = New Point(620, 15)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New Size(235, 70)
        Me.GroupBox13.Text = "Statü Seçimi"
        '
        'ComboBox3
        '
        Me.ComboBox3.DropDownStyle = ComboBoxStyle.DropDownList
        Me.ComboBox3.Location = New Point(15, 30)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New Size(205, 21)
        '
        'per_DataGridView2
        '
        Me.per_DataGridView2.Location = New Point(15, 100)
        Me.per_DataGridView2.Name = "per_DataGridView2"
        Me.per_DataGridView2.ReadOnly = True
        Me.per_DataGridView2.Size = New Size(840, 355)
        '
        'per_button
        '
        Me.per_button.Location = New Point(15, 465)
        Me.per_button.Name = "per_button"
        Me.per_button.Size = New Size(200, 35)
        Me.per_button.Text = "Müşteriyi Aç"
        '
        'per_kisisel
        '
        Me.per_kisisel.Enabled = False
        Me.per_kisisel.Location = New Point(230, 465)
        Me.per_kisisel.Name = "per_kisisel"
        Me.per_kisisel.Size = New Size(200, 35)
        Me.per_kisisel.Text = "Kişisel Bilgiler"
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.Panel4)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Text = "Satışlar"
        '
        'Panel4
        '
        Me.Panel4.Controls.AddRange(New Control() {Me.GroupBox15, Me.GroupBox12})
        Me.Panel4.Dock = DockStyle.Fill
        Me.Panel4.Name = "Panel4"
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.AddRange(New Control() {Me.Label60, Me.Label61, Me.combo_satis, Me.Label62, Me.Label63, Me.satıs_text, Me.satıs_DataGridView2, Me.sat_button})
        Me.GroupBox15.Location = New Point(10, 10)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New Size(640, 515)
        Me.GroupBox15.Text = "Satışlar"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Location = New Point(15, 33)
        Me.Label60.Name = "Label60"
        Me.Label60.Text = "Personel"
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Location = New Point(95, 33)
        Me.Label61.Name = "Label61"
        Me.Label61.Text = ":"
        '
        'combo_satis
        '
        Me.combo_satis.DropDownStyle = ComboBoxStyle.DropDownList
        Me.combo_satis.Location = New Point(110, 30)
        Me.combo_satis.Name = "combo_satis"
        Me.combo_satis.Size = New Size(220, 21)
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Location = New Point(15, 65)
        Me.Label62.Name = "Label62"
        Me.Label62.Text = "Not"
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Location = New Point(95, 65)
        Me.Label63.Name = "Label63"
        Me.Label63.Text = ":"
        '
        'satıs_text
        '
        Me.satıs_text.Location = New Point(110, 62)
        Me.satıs_text.Name = "satıs_text"
        Me.satıs_text.Size = New Size(515, 20)
        '
        'satıs_DataGridView2
        '
        Me.satıs_DataGridView2.Location = New Point(15, 100)
        Me.satıs_DataGridView2.Name = "satıs_DataGridView2"
        Me.satıs_DataGridView2.ReadOnly = True
        Me.satıs_DataGridView2.Size = New Size(610, 355)
        '
        'sat_button
        '
        Me.sat_button.Location = New Point(15, 465)
        Me.sat_button.Name = "sat_button"
        Me.sat_button.Size = New Size(200, 35)
        Me.sat_button.Text = "Müşteriyi Görüntüle"
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.PictureBox4)
        Me.GroupBox12.Location = New Point(660, 10)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New Size(220, 200)
        Me.GroupBox12.Text = "Veritabanı"
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = Global.AlneTec.My.Resources.Resources.Database
        Me.PictureBox4.Location = New Point(15, 25)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New Size(190, 160)
        Me.PictureBox4.SizeMode = PictureBoxSizeMode.StretchImage
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.Panel5)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Text = "Yetkili Yönetimi"
        '
        'Panel5
        '
        Me.Panel5.Controls.AddRange(New Control() {Me.GroupBox22, Me.GroupBox23})
        Me.Panel5.Dock = DockStyle.Fill
        Me.Panel5.Name = "Panel5"
        '
        'GroupBox22
        '
        Me.GroupBox22.Controls.AddRange(New Control() {Me.Label74, Me.Label75, Me.ComboBox4, Me.Label76, Me.Label77, Me.ComboBox5, Me.Label78, Me.Label79, Me.ComboBox6, Me.Button3YP, Me.Button4YP, Me.GroupUyari})
        Me.GroupBox22.Location = New Point(10, 10)
        Me.GroupBox22.Name = "GroupBox22"
        Me.GroupBox22.Size = New Size(300, 515)
        Me.GroupBox22.Text = "Personel Seçimi"
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Location = New Point(15, 33)
        Me.Label74.Name = "Label74"
        Me.Label74.Text = "Departman"
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Location = New Point(85, 33)
        Me.Label75.Name = "Label75"
        Me.Label75.Text = ":"
        '
        'ComboBox4
        '
        Me.ComboBox4.DropDownStyle = ComboBoxStyle.DropDownList
        Me.ComboBox4.Items.AddRange(New Object() {"Yönetim", "Satış", "Muhasebe", "Ar-Ge"})
        Me.ComboBox4.Location = New Point(100, 30)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New Size(180, 21)
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Location = New Point(15, 68)
        Me.Label76.Name = "Label76"
        Me.Label76.Text = "Statü"
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Location = New Point(85, 68)
        Me.Label77.Name = "Label77"
        Me.Label77.Text = ":"
        '
        'ComboBox5
        '
        Me.ComboBox5.DropDownStyle = ComboBoxStyle.DropDownList
        Me.ComboBox5.Enabled = False
        Me.ComboBox5.Location = New Point(100, 65)
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.Size = New Size(180, 21)
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Location = New Point(15, 103)
        Me.Label78.Name = "Label78"
        Me.Label78.Text = "Personel"
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Location = New Point(85, 103)
        Me.Label79.Name = "Label79"
        Me.Label79.Text = ":"
        '
        'ComboBox6
        '
        Me.ComboBox6.DropDownStyle = ComboBoxStyle.DropDownList
        Me.ComboBox6.Enabled = False
        Me.ComboBox6.Location = New Point(100, 100)
        Me.ComboBox6.Name = "ComboBox6"
        Me.ComboBox6.Size = New Size(180, 21)
        '
        'Button3YP
        '
        Me.Button3YP.Enabled = False
        Me.Button3YP.Location = New Point(15, 145)
        Me.Button3YP.Name = "Button3YP"
        Me.Button3YP.Size = New Size(265, 35)
        Me.Button3YP.Text = "Kişisel Bilgiler"
        '
        'Button4YP
        '
        Me.Button4YP.Enabled = False
        Me.Button4YP.Location = New Point(15, 190)
        Me.Button4YP.Name = "Button4YP"
        Me.Button4YP.Size = New Size(265, 35)
        Me.Button4YP.Text = "Müşterileri"
        '
        'GroupUyari
        '
        Me.GroupUyari.Controls.Add(Me.uyari)
        Me.GroupUyari.Location = New Point(15, 245)
        Me.GroupUyari.Name = "GroupUyari"
        Me.GroupUyari.Size = New Size(265, 80)
        Me.GroupUyari.Text = "Uyarı"
        Me.GroupUyari.Visible = False
        '
        'uyari
        '
        Me.uyari.Location = New Point(10, 25)
        Me.uyari.Name = "uyari"
        Me.uyari.Size = New Size(245, 45)
        '
        'GroupBox23
        '
        Me.GroupBox23.Controls.Add(Me.DataGridYP)
        Me.GroupBox23.Location = New Point(320, 10)
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.Size = New Size(560, 515)
        Me.GroupBox23.Text = "Personel Bilgileri"
        '
        'DataGridYP
        '
        Me.DataGridYP.Dock = DockStyle.Fill
        Me.DataGridYP.Name = "DataGridYP"
        Me.DataGridYP.ReadOnly = True
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.Panel6)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Text = "Personel Onay"
        '
        'Panel6
        '
        Me.Panel6.Controls.AddRange(New Control() {Me.GroupBox10, Me.onay_group, Me.GroupBox11})
        Me.Panel6.Dock = DockStyle.Fill
        Me.Panel6.Name = "Panel6"
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.AddRange(New Control() {Me.Label42, Me.Label40, Me.Label41, Me.onay_tc, Me.Button2_onay})
        Me.GroupBox10.Location = New Point(10, 10)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New Size(430, 100)
        Me.GroupBox10.Text = "Personel Sorgula"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New Point(15, 25)
        Me.Label42.Name = "Label42"
        Me.Label42.Text = "Onaylanacak personelin TC kimlik numarasını giriniz."
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New Point(15, 58)
        Me.Label40.Name = "Label40"
        Me.Label40.Text = "TC Kimlik"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New Point(85, 58)
        Me.Label41.Name = "Label41"
        Me.Label41.Text = ":"
        '
        'onay_tc
        '
        Me.onay_tc.Location = New Point(100, 55)
        Me.onay_tc.Name = "onay_tc"
        Me.onay_tc.Size = New Size(200, 20)
        '
        'Button2_onay
        '
        Me.Button2_onay.Location = New Point(310, 52)
        Me.Button2_onay.Name = "Button2_onay"
        Me.Button2_onay.Size = New Size(105, 27)
        Me.Button2_onay.Text = "Sorgula"
        '
        'onay_group
        '
        Me.onay_group.Controls.AddRange(New Control() {Me.Label44, Me.Label50, Me.onay_adi, Me.Label45, Me.Label51, Me.onay_soyadi, Me.Label46, Me.Label52, Me.onay_telefon, Me.Label47, Me.Label53, Me.onay_web, Me.Label48, Me.Label54, Me.onay_email, Me.Label49, Me.Label55, Me.onay_son})
        Me.onay_group.Location = New Point(10, 120)
        Me.onay_group.Name = "onay_group"
        Me.onay_group.Size = New Size(430, 250)
        Me.onay_group.Text = "Personel Bilgileri"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New Point(15, 33)
        Me.Label44.Name = "Label44"
        Me.Label44.Text = "Adı"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New Point(85, 33)
        Me.Label50.Name = "Label50"
        Me.Label50.Text = ":"
        '
        'onay_adi
        '
        Me.onay_adi.Location = New Point(100, 30)
        Me.onay_adi.Name = "onay_adi"
        Me.onay_adi.ReadOnly = True
        Me.onay_adi.Size = New Size(310, 20)
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New Point(15, 68)
        Me.Label45.Name = "Label45"
        Me.Label45.Text = "Soyadı"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New Point(85, 68)
        Me.Label51.Name = "Label51"
        Me.Label51.Text = ":"
        '
        'onay_soyadi
        '
        Me.onay_soyadi.Location = New Point(100, 65)
        Me.onay_soyadi.Name = "onay_soyadi"
        Me.onay_soyadi.ReadOnly = True
        Me.onay_soyadi.Size = New Size(310, 20)
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New Point(15, 103)
        Me.Label46.Name = "Label46"
        Me.Label46.Text = "Telefon"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New Point(85, 103)
        Me.Label52.Name = "Label52"
        Me.Label52.Text = ":"
        '
        'onay_telefon
        '
        Me.onay_telefon.Location = New Point(100, 100)
        Me.onay_telefon.Name = "onay_telefon"
        Me.onay_telefon.ReadOnly = True
        Me.onay_telefon.Size = New Size(310, 20)
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New Point(15, 138)
        Me.Label47.Name = "Label47"
        Me.Label47.Text = "Web"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New Point(85, 138)
        Me.Label53.Name = "Label53"
        Me.Label53.Text = ":"
        '
        'onay_web
        '
        Me.onay_web.Location = New Point(100, 135)
        Me.onay_web.Name = "onay_web"
        Me.onay_web.ReadOnly = True
        Me.onay_web.Size = New Size(310, 20)
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New Point(15, 173)
        Me.Label48.Name = "Label48"
        Me.Label48.Text = "E-posta"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New Point(85, 173)
        Me.Label54.Name = "Label54"
        Me.Label54.Text = ":"
        '
        'onay_email
        '
        Me.onay_email.Location = New Point(100, 170)
        Me.onay_email.Name = "onay_email"
        Me.onay_email.ReadOnly = True
        Me.onay_email.Size = New Size(310, 20)
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New Point(15, 208)
        Me.Label49.Name = "Label49"
        Me.Label49.Text = "Son giriş"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New Point(85, 208)
        Me.Label55.Name = "Label55"
        Me.Label55.Text = ":"
        '
        'onay_son
        '
        Me.onay_son.Location = New Point(100, 205)
        Me.onay_son.Name = "onay_son"
        Me.onay_son.ReadOnly = True
        Me.onay_son.Size = New Size(310, 20)
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.AddRange(New Control() {Me.Label36, Me.Label37, Me.ComboBox1, Me.Label38, Me.Label39, Me.ComboBox2, Me.onay_button})
        Me.GroupBox11.Location = New Point(450, 10)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New Size(430, 160)
        Me.GroupBox11.Text = "Yetki Ataması"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New Point(15, 33)
        Me.Label36.Name = "Label36"
        Me.Label36.Text = "Departman"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New Point(85, 33)
        Me.Label37.Name = "Label37"
        Me.Label37.Text = ":"
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = ComboBoxStyle.DropDownList
        Me.ComboBox1.Items.AddRange(New Object() {"Yönetim", "Satış", "Muhasebe", "Ar-Ge"})
        Me.ComboBox1.Location = New Point(100, 30)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New Size(310, 21)
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New Point(15, 68)
        Me.Label38.Name = "Label38"
        Me.Label38.Text = "Statü"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New Point(85, 68)
        Me.Label39.Name = "Label39"
        Me.Label39.Text = ":"
        '
        'ComboBox2
        '
        Me.ComboBox2.DropDownStyle = ComboBoxStyle.DropDownList
        Me.ComboBox2.Location = New Point(100, 65)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New Size(310, 21)
        '
        'onay_button
        '
        Me.onay_button.Location = New Point(100, 105)
        Me.onay_button.Name = "onay_button"
        Me.onay_button.Size = New Size(200, 35)
        Me.onay_button.Text = "Onayla"
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.Panel7)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Text = "Ar-Ge"
        '
        'Panel7
        '
        Me.Panel7.Controls.Add(Me.GroupBox8)
        Me.Panel7.Dock = DockStyle.Fill
        Me.Panel7.Name = "Panel7"
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.PictureBox5)
        Me.GroupBox8.Location = New Point(10, 10)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New Size(870, 515)
        Me.GroupBox8.Text = "Ar-Ge Departmanı"
        '
        'PictureBox5
        '
        Me.PictureBox5.Dock = DockStyle.Fill
        Me.PictureBox5.Image = Global.AlneTec.My.Resources.Resources.arge
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.SizeMode = PictureBoxSizeMode.StretchImage
        '
        'TabPage8
        '
        Me.TabPage8.Controls.Add(Me.Panel8)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Text = "Hakkında"
        '
        'Panel8
        '
        Me.Panel8.Controls.Add(Me.GroupBox9)
        Me.Panel8.Dock = DockStyle.Fill
        Me.Panel8.Name = "Panel8"
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.PictureBox6)
        Me.GroupBox9.Location = New Point(10, 10)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New Size(870, 515)
        Me.GroupBox9.Text = "AlneTec"
        '
        'PictureBox6
        '
        Me.PictureBox6.Dock = DockStyle.Fill
        Me.PictureBox6.Image = Global.AlneTec.My.Resources.Resources.logo1
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.SizeMode = PictureBoxSizeMode.StretchImage
        '
        'TabPage9
        '
        Me.TabPage9.Controls.Add(Me.Panel9)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Text = "Ayarlar"
        '
        'Panel9
        '
        Me.Panel9.Controls.AddRange(New Control() {Me.GroupBox18, Me.GroupBox21, Me.GroupBox20})
        Me.Panel9.Dock = DockStyle.Fill
        Me.Panel9.Enabled = False
        Me.Panel9.Name = "Panel9"
        '
        'GroupBox18
        '
        Me.GroupBox18.Controls.AddRange(New Control() {Me.Label68, Me.Label69, Me.ayartexts1, Me.Label70, Me.Label71, Me.ayartexts2, Me.GroupBox19, Me.ayarbuttons})
        Me.GroupBox18.Location = New Point(10, 10)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Size = New Size(420, 240)
        Me.GroupBox18.Text = "Şifre Değiştir"
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Location = New Point(15, 33)
        Me.Label68.Name = "Label68"
        Me.Label68.Text = "Yeni şifre"
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Location = New Point(120, 33)
        Me.Label69.Name = "Label69"
        Me.Label69.Text = ":"
        '
        'ayartexts1
        '
        Me.ayartexts1.Location = New Point(135, 30)
        Me.ayartexts1.Name = "ayartexts1"
        Me.ayartexts1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.ayartexts1.Size = New Size(265, 20)
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Location = New Point(15, 68)
        Me.Label70.Name = "Label70"
        Me.Label70.Text = "Yeni şifre (tekrar)"
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Location = New Point(120, 68)
        Me.Label71.Name = "Label71"
        Me.Label71.Text = ":"
        '
        'ayartexts2
        '
        Me.ayartexts2.Enabled = False
        Me.ayartexts2.Location = New Point(135, 65)
        Me.ayartexts2.Name = "ayartexts2"
        Me.ayartexts2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.ayartexts2.Size = New Size(265, 20)
        '
        'GroupBox19
        '
        Me.GroupBox19.Controls.AddRange(New Control() {Me.Label72, Me.Label73, Me.ayartextk})
        Me.GroupBox19.Location = New Point(15, 100)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Size = New Size(385, 65)
        Me.GroupBox19.Text = "Kontrol"
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Location = New Point(15, 28)
        Me.Label72.Name = "Label72"
        Me.Label72.Text = "Durum"
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Location = New Point(105, 28)
        Me.Label73.Name = "Label73"
        Me.Label73.Text = ":"
        '
        'ayartextk
        '
        Me.ayartextk.Location = New Point(120, 25)
        Me.ayartextk.Name = "ayartextk"
        Me.ayartextk.ReadOnly = True
        Me.ayartextk.Size = New Size(250, 20)
        '
        'ayarbuttons
        '
        Me.ayarbuttons.Enabled = False
        Me.ayarbuttons.Location = New Point(135, 180)
        Me.ayarbuttons.Name = "ayarbuttons"
        Me.ayarbuttons.Size = New Size(200, 35)
        Me.ayarbuttons.Text = "Şifremi Değiştir"
        '
        'GroupBox21
        '
        Me.GroupBox21.Controls.Add(Me.DataGridgiris_bilgi)
        Me.GroupBox21.Location = New Point(440, 10)
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.Size = New Size(440, 240)
        Me.GroupBox21.Text = "Giriş Bilgileri"
        '
        'DataGridgiris_bilgi
        '
        Me.DataGridgiris_bilgi.Dock = DockStyle.Fill
        Me.DataGridgiris_bilgi.Name = "DataGridgiris_bilgi"
        Me.DataGridgiris_bilgi.ReadOnly = True
        '
        'GroupBox20
        '
        Me.GroupBox20.Controls.Add(Me.DataGridkisisel)
        Me.GroupBox20.Location = New Point(10, 260)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.Size = New Size(870, 265)
        Me.GroupBox20.Text = "Kişisel Bilgiler"
        '
        'DataGridkisisel
        '
        Me.DataGridkisisel.Columns.AddRange(New DataGridViewColumn() {Me.Column2})
        Me.DataGridkisisel.Dock = DockStyle.Fill
        Me.DataGridkisisel.Name = "DataGridkisisel"
        Me.DataGridkisisel.ReadOnly = True
        '
        'Column2
        '
        Me.Column2.HeaderText = "Düzenle"
        Me.Column2.Name = "Column2"
        Me.Column2.Text = "Düzenle"
        Me.Column2.UseColumnTextForButtonValue = True
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'Timer2
        '
        Me.Timer2.Interval = 5000
        '
        'AlneTec
        '
        Me.AutoScaleDimensions = New SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = AutoScaleMode.Font
        Me.ClientSize = New Size(900, 600)
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "AlneTec"
        Me.StartPosition = FormStartPosition.CenterScreen
        Me.Text = "AlneTec"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Group_mus.ResumeLayout(False)
        Me.Group_mus.PerformLayout()
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox17.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.TabPage5.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.GroupBox22.ResumeLayout(False)
        Me.GroupBox22.PerformLayout()
        Me.GroupUyari.ResumeLayout(False)
        Me.GroupUyari.PerformLayout()
        Me.GroupBox23.ResumeLayout(False)
        Me.TabPage6.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.onay_group.ResumeLayout(False)
        Me.onay_group.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.TabPage7.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.TabPage8.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.TabPage9.ResumeLayout(False)
        Me.Panel9.ResumeLayout(False)
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox18.PerformLayout()
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox19.PerformLayout()
        Me.GroupBox21.ResumeLayout(False)
        Me.GroupBox20.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.per_DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.satıs_DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridYP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridgiris_bilgi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridkisisel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents depart As System.Windows.Forms.Label
    Friend WithEvents son_giris As System.Windows.Forms.Label
    Friend WithEvents tc As System.Windows.Forms.Label
    Friend WithEvents soyadi As System.Windows.Forms.Label
    Friend WithEvents adi As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents saat As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents durum As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents GroupBox5 As GroupBox
    Friend WithEvents GroupBox6 As GroupBox
    Friend WithEvents Label4 As Label
    Friend WithEvents tel As Label
    Friend WithEvents DataGridView1 As DataGridView
    Friend WithEvents Column1 As DataGridViewButtonColumn
    Friend WithEvents GroupBox7 As GroupBox
    Friend WithEvents ımageList1 As ImageList
    Friend WithEvents ip As Label
    Friend WithEvents Label33 As Label
    Friend WithEvents Label32 As Label
    Friend WithEvents localip As Label
    Friend WithEvents Label35 As Label
    Friend WithEvents Label34 As Label
    Friend WithEvents cikis As Button
    Friend WithEvents Group_mus As GroupBox
    Friend WithEvents telefon As TextBox
    Friend WithEvents Label30 As Label
    Friend WithEvents Label29 As Label
    Friend WithEvents acıklama As TextBox
    Friend WithEvents combo_promosyon As ComboBox
    Friend WithEvents Label28 As Label
    Friend WithEvents Label27 As Label
    Friend WithEvents temsilci As TextBox
    Friend WithEvents Label26 As Label
    Friend WithEvents Label21 As Label
    Friend WithEvents Label25 As Label
    Friend WithEvents is_ilan As TextBox
    Friend WithEvents Label23 As Label
    Friend WithEvents Label24 As Label
    Friend WithEvents combo_paket As ComboBox
    Friend WithEvents Label22 As Label
    Friend WithEvents email As TextBox
    Friend WithEvents combo_sektor As ComboBox
    Friend WithEvents adres As TextBox
    Friend WithEvents Label20 As Label
    Friend WithEvents Label19 As Label
    Friend WithEvents Label18 As Label
    Friend WithEvents Label17 As Label
    Friend WithEvents Label16 As Label
    Friend WithEvents Label15 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents firma As TextBox
    Friend WithEvents yeni_kayit As Button
    Friend WithEvents TabPage3 As TabPage
    Friend WithEvents Panel2 As Panel
    Friend WithEvents GroupBox8 As GroupBox
    Friend WithEvents GroupBox9 As GroupBox
End Class
