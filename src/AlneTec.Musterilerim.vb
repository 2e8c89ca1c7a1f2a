' Main window for a logged-in staff member. On load it reads the member's profile from kullanici
' using giris.per_id, records their last login time and external IP, lists the customers they own
' from müsteribilgi, and fills two staff combo boxes. Every query uses the same sorgu command,
' baglanti connection, adap adapter and doldur table, so each method overwrites what the previous
' one left in them. A customer is added by clicking yeni_kayit to unlock the entry group and then
' Button1 to validate and insert. sorgula filters the list, the grid's edit button opens
' müs_düzenle, and closing the window ends the application.
Imports System.Data.OleDb
Imports MySql.Data.MySqlClient
Imports System.Data
Imports AlneTec.metotlar



Partial Public Class AlneTec
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds the takip_id of the customer row whose edit button was last clicked; it is set just
    ''' before müs_düzenle is shown.
    ''' </summary>
    Public Shared id As String = Nothing
    Public Shared yonetici_adi As String = Nothing
    Public Shared yonetici_soyadi As String = Nothing
    Public Shared statu_durum As String = Nothing
    Public Shared personel_id As String = Nothing
    Public Shared personel_adsoyad As String = Nothing

    Private Sub AlneTec_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            sorgu = New MySqlCommand("Select adi,soyadi,tc,statu,telefon,son_giris From kullanici Where id=@id", baglanti)
            sorgu.Parameters.AddWithValue("@id", giris.per_id)
            ' The connection is opened by hand and stays open through son_giriş, which runs its
            ' update without opening it. The reader is closed first because a MySQL connection
            ' can't run another command while a reader is open on it.
            baglanti.Open()
            oku = sorgu.ExecuteReader
            If oku.Read Then
                adi.Text = oku("adi").ToString
                soyadi.Text = oku("soyadi").ToString
                tc.Text = oku("tc").ToString
                depart.Text = oku("statu").ToString
                tel.Text = oku("telefon").ToString
                son_giris.Text = oku("son_giris").ToString
            End If
            oku.Close()
            ' Any failure inside son_giriş is shown in its own message box and swallowed, so
            ' loading carries on.
            son_giriş()
            baglanti.Close()
            ' This runs after the close because adap.Fill opens a closed connection and closes it
            ' again by itself.
            müsteri_bilgi()
            If DataGridView1.Rows(0).Cells("per_id").Value = False Then
                uyarı.ForeColor = Color.DarkRed
                uyarı.Text = "Sistemde kayıtlı müşteri bilgileriniz bulunmamaktadır."
            Else
                uyarı.Text = "Stabil"
                uyarı.ForeColor = Color.LimeGreen
            End If
            adap.SelectCommand = New MySqlCommand("Select id,adisoyadi From kullanici", baglanti)
            doldur = New DataTable
            adap.Fill(doldur)
            ' Combo_per's handler puts its own table in doldur when its DataSource is set.
            Dim personel As DataTable = doldur
            For Each combo As ComboBox In {Combo_per, combo_satis}
                combo.ValueMember = "id"
                combo.DisplayMember = "adisoyadi"
                ' Each combo gets its own Copy so the two don't share one currency manager. If
                ' both were bound to the same table, choosing a person in one would also move the
                ' other.
                combo.DataSource = personel.Copy()
            Next
        Catch ex As Exception
            ' The connection is closed here so a later explicit Open does not fail on an already
            ' open connection. Closing an already closed connection is harmless.
            baglanti.Close()
            MessageBox.Show("Sistemde " & ex.Message & " hatası oluştu. Ar-Ge Departmanı ile iletişime geçiniz.", "Bilgilendirme", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        ' These start after the Try block, so the clock and background work run even when loading
        ' failed.
        Timer1.Start()
        Timer2.Start()
        BackgroundWorker1.RunWorkerAsync()
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        saat.Text = Date.Now.ToLongTimeString
    End Sub

    Private Sub cikis_Click(sender As Object, e As EventArgs) Handles cikis.Click
        Me.Close()
    End Sub

    Private Sub AlneTec_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ' Closing this form, by cikis or by the window's close box, shuts down the whole
        ' application and every other open form with it.
        Application.Exit()
    End Sub

    ''' <summary>
    ''' Writes the current time and the external IP from DisIpGetir to the user row matched by
    ''' giris.tc. It never opens baglanti, so the caller must open it first, as AlneTec_Load does.
    ''' Date.Now.ToString follows the machine's culture, so the stored text format depends on the
    ''' PC.
    ''' </summary>
    Public Sub son_giriş()
        Try
            sorgu = New MySqlCommand("update kullanici set son_giris=@son,ipadresi=@ipadresi where tc=@tc ", baglanti)
            sorgu.Parameters.AddWithValue("@son", Date.Now.ToString)
            sorgu.Parameters.AddWithValue("@ipadresi", DisIpGetir())
            sorgu.Parameters.AddWithValue("@tc", giris.tc)
            sorgu.ExecuteNonQuery()
        Catch ex As Exception
            MessageBox.Show("Sistemde " & ex.Message & " hatası oluştu. Yönetici ile iletişime geçiniz.", "Bilgilendirme", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Reloads DataGridView1 with customers whose per_id is giris.per_id. The query must return
    ''' takip_id and per_id, since their column widths are then set by name.
    ''' </summary>
    Public Sub müsteri_bilgi(Optional ara As String = Nothing)
        Try
            sorgu = New MySqlCommand("Select per_id,takip_id,firma,sektor,telefon,paket,promosyon From müsteribilgi where per_id=@perid", baglanti)
            sorgu.Parameters.AddWithValue("@perid", giris.per_id)
            ' From sorgula: only those whose takip_id or firma contains ara; an empty ara keeps them all.
            If ara IsNot Nothing Then
                ' The same @ara value serves both placeholders. For example, ara "12" becomes
                ' "%12%", which matches takip_id 20241234 and also firma "Ata 12 Ltd".
                sorgu.CommandText &= " and (takip_id like @ara or firma like @ara)"
                sorgu.Parameters.AddWithValue("@ara", "%" & ara & "%")
            End If
            adap.SelectCommand = sorgu
            doldur = New DataTable
            adap.Fill(doldur)
            DataGridView1.DataSource = doldur
            DataGridView1.Columns("takip_id").Width = 75
            DataGridView1.Columns("per_id").Width = 50
        Catch ex As Exception
            MessageBox.Show("Sistemde " & ex.Message & " hatası oluştu. Ar-Ge Departmanı ile iletişime geçiniz.", "Bilgilendirme", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub


    ''' <summary>
    ''' Validates the entry fields, asks for confirmation and inserts one customer owned by the
    ''' logged-in user. It then reloads the list and locks the entry group again.
    ''' </summary>
    Public Sub müsteri_kayıt()
        Dim rnd As New Random
        ' takip_id is the year followed by a random number from 1000 to 9998, because Next
        ' excludes its upper bound. For example, 2024 and 5731 give 20245731, and eight digits fit
        ' easily in Int32.
        Dim rndID As Integer = Convert.ToInt32(DateTime.Now.Year.ToString & rnd.Next(1000, 9999))

        ' In VB a string compared to Nothing equals an empty string, so an empty text box counts
        ' as missing. Or evaluates every operand.
        If firma.Text = Nothing Or combo_sektor.SelectedIndex = -1 Or adres.Text = Nothing Or email.Text = Nothing Or combo_paket.SelectedIndex = -1 _
            Or is_ilan.Text = Nothing Or combo_promosyon.SelectedIndex = -1 Or temsilci.Text = Nothing Or acıklama.Text = Nothing Or telefon.Text = Nothing Then
            ' If any single field is missing, all ten controls get an error mark, including the
            ' ones that are filled.
            ErrorProvider1.SetError(firma, "Gerekli alanlar boş geçilemez !!!")
            ErrorProvider1.SetError(combo_sektor, "Lütfen sektör seçimini yapınız !!!")
            ErrorProvider1.SetError(adres, "Gerekli alanlar boş geçilemez !!!")
            ErrorProvider1.SetError(email, "Gerekli alanlar boş geçilemez !!!")
            ErrorProvider1.SetError(combo_paket, "Lütfen paket seçimini yapınız !!!")
            ErrorProvider1.SetError(is_ilan, "Gerekli alanlar boş geçilemez !!!")
            ErrorProvider1.SetError(combo_promosyon, "Lütfen promosyon tercihini seçiniz !!!")
            ErrorProvider1.SetError(temsilci, "Gerekli alanlar boş geçilemez !!!")
            ErrorProvider1.SetError(acıklama, "Gerekli alanlar boş geçilemez !!!")
            ErrorProvider1.SetError(telefon, "Gerekli alanlar boş geçilemez !!!")
        Else
            sonuc = MessageBox.Show("Müşteri bilgilerinin sisteme girişi tamamlanıyor !!!", "Bilgileri Onaylama", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation)
            Try
                If sonuc = DialogResult.Yes Then
                    sorgu = New MySqlCommand("insert into müsteribilgi (per_id,takip_id,firma,sektor,telefon,adres,mail,paket,ilan,promosyon,temsilci,dipnot,temsil_tc,kayit_tarih,kayit_saat) values (@per_id,@takip_id,@firma,@sektor,@telefon,@adres,@mail,@paket,@ilan,@promosyon,@temsilci,@dipnot,@temsil_tc,@kayit_tarih,@kayit_saat)", baglanti)
                    sorgu.Parameters.AddWithValue("@per_id", giris.per_id)
                    sorgu.Parameters.AddWithValue("@takip_id", rndID)
                    sorgu.Parameters.AddWithValue("@firma", firma.Text)
                    sorgu.Parameters.AddWithValue("@sektor", combo_sektor.SelectedItem)
                    sorgu.Parameters.AddWithValue("@telefon", telefon.Text)
                    sorgu.Parameters.AddWithValue("@adres", adres.Text)
                    sorgu.Parameters.AddWithValue("@mail", email.Text)
                    sorgu.Parameters.AddWithValue("@paket", combo_paket.SelectedItem)
                    sorgu.Parameters.AddWithValue("@ilan", is_ilan.Text)
                    sorgu.Parameters.AddWithValue("@promosyon", combo_promosyon.SelectedItem)
                    sorgu.Parameters.AddWithValue("@temsilci", temsilci.Text)
                    sorgu.Parameters.AddWithValue("@dipnot", acıklama.Text)
                    sorgu.Parameters.AddWithValue("@temsil_tc", giris.tc)
                    ' Date and time are stored as separate strings in the fixed formats dd.MM.yyyy
                    ' and 24-hour HH:mm:ss, independent of culture.
                    sorgu.Parameters.AddWithValue("@kayit_tarih", Date.Now.ToString("dd.MM.yyyy"))
                    sorgu.Parameters.AddWithValue("@kayit_saat", Date.Now.ToString("HH:mm:ss"))
                    ' Unlike Fill, ExecuteNonQuery needs an open connection, so the insert is
                    ' wrapped in Open and Close. If the insert throws, the Catch closes the
                    ' connection.
                    baglanti.Open()
                    sorgu.ExecuteNonQuery()
                    baglanti.Close()
                    müsteri_bilgi()
                    ' This returns the form to its locked state. yeni_kayit_Click reverses these
                    ' three settings, so each new customer needs another click on yeni_kayit.
                    Group_mus.Enabled = False
                    yeni_kayit.Enabled = True
                    Button1.Enabled = False
                    MessageBox.Show("Müsteri kayıt işlemi başarıyla gerçekleştirildi.", "İşlem Başarılı !!!", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    If DataGridView1.Rows(0).Cells("per_id").Value = False Then
                        DataGridView1.Enabled = False
                        uyarı.ForeColor = Color.DarkRed
                        uyarı.Text = "Sistemde kayıtlı müşteri bilgileriniz bulunmamaktadır."
                    Else
                        uyarı.Text = "Stabil"
                        uyarı.ForeColor = Color.LimeGreen
                    End If
                Else
                    MessageBox.Show("işlem iptal edildi.", "Bilgilendirme !!!", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If
            Catch ex As Exception
                baglanti.Close()
                MessageBox.Show("Sistemde " & ex.Message & " hatası oluştu. Ar-Ge Departmanı ile iletişime geçiniz.", "Bilgilendirme", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Unlocks the entry group and the save button for one new customer; müsteri_kayıt locks them
    ''' again after a successful insert.
    ''' </summary>
    Private Sub yeni_kayit_Click(sender As Object, e As EventArgs) Handles yeni_kayit.Click
        Group_mus.Enabled = True
        yeni_kayit.Enabled = False
        Button1.Enabled = True
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        müsteri_kayıt()
    End Sub

    Private Sub sorgula_Click(sender As Object, e As EventArgs) Handles sorgula.Click
        ' A text box's Text is never Nothing, so this call always applies the LIKE filter.
        müsteri_bilgi(mus_ara.Text)
    End Sub

    ''' <summary>
    ''' The Düzenle button (Column1, index 0) of a customer row opens müs_düzenle on that customer; the
    ''' empty new row has no takip_id. The list is reloaded afterwards to show what was saved.
    ''' </summary>
    Private Sub DataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
        If e.ColumnIndex = 0 AndAlso e.RowIndex >= 0 AndAlso Not DataGridView1.Rows(e.RowIndex).IsNewRow Then
            id = DataGridView1.Rows(e.RowIndex).Cells("takip_id").Value.ToString()
            müs_düzenle.ShowDialog()
            ' A form shown with ShowDialog is not disposed when it closes, so it is disposed here.
            ' The next click then gets a fresh default instance of müs_düzenle rather than one
            ' still holding the last customer.
            müs_düzenle.Dispose()
            müsteri_bilgi()
        End If
    End Sub


End Class
