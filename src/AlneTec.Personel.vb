Imports MySql.Data.MySqlClient
Imports System.Security.Cryptography
Imports System.Text
Imports System.Net.Mail
Imports System.ServiceModel
Imports System.ServiceModel.Channels
Imports System.Net
Imports System.ComponentModel
Partial Public Class AlneTec
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Setting Text to Nothing leaves an empty string, so a search run right after entering the box
    ''' calls müsteri_bilgi with "" rather than Nothing. The filter then becomes "%%" and the user's
    ''' customers stay listed.
    ''' </summary>
    Private Sub mus_ara_Enter(sender As Object, e As EventArgs) Handles mus_ara.Enter
        mus_ara.Text = Nothing
    End Sub
    Private Sub Combo_per_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Combo_per.SelectedIndexChanged
        ' Setting Combo_per's DataSource during load raises this handler. ValueMember was set to
        ' "id" beforehand, so SelectedValue here is the kullanici id, which is kept with the
        ' display name in the Shared personel fields.
        personel_id = Combo_per.SelectedValue.ToString
        personel_adsoyad = Combo_per.Text
        Try
            sorgu = New MySqlCommand("Select per_id,takip_id,sektor,firma,paket,kayit_tarih From müsteribilgi Where per_id=@per_id", baglanti)
            sorgu.Parameters.AddWithValue("@per_id", Combo_per.SelectedValue.ToString)
            ' A new adapter and table replace the shared adap and doldur, so a grid bound earlier
            ' to the old doldur keeps its own table.
            adap = New MySqlDataAdapter
            doldur = New DataTable
            adap.SelectCommand = sorgu
            adap.Fill(doldur)
            per_DataGridView2.DataSource = doldur
            ' Columns exist only after DataSource is bound, and each name must be in the SELECT
            ' list. If a lookup fails, the error goes to the catch and per_kisisel is not enabled
            ' by this call.
            per_DataGridView2.Columns("per_id").Width = 50
            per_DataGridView2.Columns("kayit_tarih").Width = 80
            per_DataGridView2.Columns("paket").Width = 70
            per_DataGridView2.Columns("sektor").Width = 104
            baglanti.Close()
            per_kisisel.Enabled = True
        Catch ex As Exception
            MessageBox.Show("Sistemde " + ex.Message + " hatası oluştu. Ar-Ge Departmanı ile iletişime geçiniz.1", "Bilgilendirme", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub per_button_Click(sender As Object, e As EventArgs) Handles per_button.Click
        ' The first row decides. If its per_id compares equal to False, a message names the
        ' selected person and nothing opens. Otherwise the current row's takip_id is put in the
        ' Shared id before the dialog opens.
        If per_DataGridView2.Rows(0).Cells("per_id").Value = False Then
            MessageBox.Show(Combo_per.Text + " isimli kullanıcının sistemde kayıtlı müşteri bilgileri bulunmamaktadır.", "Bilgilendirme", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If
        id = per_DataGridView2.CurrentRow.Cells("takip_id").Value.ToString()
        ' These groups are disabled on the default müs_düzenle instance before ShowDialog. The
        ' Dispose afterwards means the next use of müs_düzenle creates a new instance, so the
        ' disabled groups do not carry over to a dialog opened from the customer grid.
        müs_düzenle.GroupBox9.Enabled = False
        müs_düzenle.GroupBox10.Enabled = False
        müs_düzenle.ShowDialog()
        müs_düzenle.Dispose()
    End Sub
    ''' <summary>
    ''' This runs the same query as Combo_per's handler but binds the result to the sales grid. It
    ''' leaves the Shared personel fields alone and lets the adapter open and close the connection.
    ''' </summary>
    Private Sub combo_satis_SelectedIndexChanged(sender As Object, e As EventArgs) Handles combo_satis.SelectedIndexChanged
        Try
            sorgu = New MySqlCommand("Select per_id,takip_id,sektor,firma,paket,kayit_tarih From müsteribilgi Where per_id=@per_id", baglanti)
            ' SelectedValue is passed as the bound object, the id from the copied kullanici table,
            ' without ToString.
            sorgu.Parameters.AddWithValue("@per_id", combo_satis.SelectedValue)
            adap = New MySqlDataAdapter
            doldur = New DataTable
            adap.SelectCommand = sorgu
            adap.Fill(doldur)
            satıs_DataGridView2.DataSource = doldur
            satıs_DataGridView2.Columns("per_id").Width = 50
            satıs_DataGridView2.Columns("kayit_tarih").Width = 80
            satıs_DataGridView2.Columns("paket").Width = 70
            satıs_DataGridView2.Columns("sektor").Width = 104
        Catch ex As Exception
            MessageBox.Show("Sistemde " + ex.Message + " hatası oluştu. Ar-Ge Departmanı ile iletişime geçiniz.", "Bilgilendirme", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub sat_button_Click(sender As Object, e As EventArgs) Handles sat_button.Click
        If satıs_DataGridView2.Rows(0).Cells("per_id").Value = False Then
            MessageBox.Show(combo_satis.Text + " isimli kullanıcının sistemde kayıtlı müşteri bilgileri bulunmamaktadır.", "Bilgilendirme", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If
        id = satıs_DataGridView2.CurrentRow.Cells("takip_id").Value.ToString()
        ' This follows the per_button pattern but disables more of the dialog: six groups plus its
        ' grid, where per_button disables only GroupBox9 and GroupBox10.
        müs_düzenle.GroupBox1.Enabled = False
        müs_düzenle.GroupBox5.Enabled = False
        müs_düzenle.DataGridView1.Enabled = False
        müs_düzenle.GroupBox6.Enabled = False
        müs_düzenle.GroupBox7.Enabled = False
        müs_düzenle.GroupBox9.Enabled = False
        müs_düzenle.GroupBox10.Enabled = False
        müs_düzenle.ShowDialog()
        müs_düzenle.Dispose()
    End Sub
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' The default instance is disposed after the modal dialog closes, so the next click shows
        ' a newly created form.
        arge.ShowDialog()
        arge.Dispose()

    End Sub
    Private Sub per_kisisel_Click(sender As Object, e As EventArgs) Handles per_kisisel.Click
        satiskisisel.ShowDialog()
        satiskisisel.Dispose()
    End Sub
    'şifre değiştirme
    Private Sub ayartexts1_TextChanged(sender As Object, e As EventArgs) Handles ayartexts1.TextChanged
        ' Clearing the first box disables both the second box and the save button. Typing in it
        ' only enables the second box and leaves the button to the match check in ayartexts2's
        ' handler.
        If ayartexts1.Text = "" Or ayartexts1.Text = Nothing Then
            ayartexts2.Enabled = False
            ayarbuttons.Enabled = False
        Else
            ayartexts2.Enabled = True
        End If
    End Sub
    Private Sub ayartexts2_TextChanged(sender As Object, e As EventArgs) Handles ayartexts2.TextChanged
        ' The button is enabled only while both boxes hold the same text. The label reports match
        ' or mismatch on every change to the second box.
        If ayartexts1.Text = ayartexts2.Text Then
            ayarbuttons.Enabled = True
            ayartextk.Text = "Şifreler uyumlu !!! "
        Else
            ayarbuttons.Enabled = False
            ayartextk.Text = "Şifreler uyumsuz !!!"

        End If
    End Sub

    Private Sub ayarbuttons_Click(sender As Object, e As EventArgs) Handles ayarbuttons.Click
        ' The stored value is two chained hashes. MD5 of the UTF-8 text gives 16 bytes, written as
        ' a 24-character Base64 string. SHA-1 of that string's UTF-8 bytes gives 20 bytes, stored
        ' as 28 Base64 characters.
        Dim md5 As MD5 = New MD5CryptoServiceProvider
        Dim md5Hash As String = Convert.ToBase64String(md5.ComputeHash(Encoding.UTF8.GetBytes(ayartexts2.Text)))

        Dim sha As SHA1 = New SHA1CryptoServiceProvider
        Dim hash As String = Convert.ToBase64String(sha.ComputeHash(Encoding.UTF8.GetBytes(md5Hash)))

        ' The hashes are computed first, but nothing is written unless both boxes are non-empty.
        If ayartexts1.Text = Nothing Or ayartexts2.Text = Nothing Then
            ErrorProvider1.SetError(ayartexts1, "Gerekli alanlar boş geçilemez !!!")
            ErrorProvider1.SetError(ayartexts2, "Gerekli alanlar boş geçilemez !!!")
            Exit Sub
        End If
        ' With Button2 as the default, pressing Enter answers No, and only Yes writes the new
        ' value.
        sonuc = MessageBox.Show("Mevcut sifreniz degiştirilecektir, işlemi onaylıyor musunuz ?", "İşlem onaylama !!!", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2)
        If sonuc = DialogResult.Yes Then
            Try
                sorgu = New MySqlCommand("update kullanici set sifre=@sifre where id=@id", baglanti)
                sorgu.Parameters.AddWithValue("@sifre", hash)
                ' Only the logged-in user's own row, matched by giris.per_id, is updated.
                sorgu.Parameters.AddWithValue("@id", giris.per_id)
                baglanti.Open()
                sorgu.ExecuteNonQuery()
                baglanti.Close()
                MessageBox.Show("Sayın " + adi.Text + " " + soyadi.Text + " sifre değişikliği işleminiz başarıyla sonuçlandırılmıştır. AlneTec.com iyi günler diler...", "İşlem başarılı !!!", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button2)
                ' Clearing the boxes raises their TextChanged handlers above, so the enabled state
                ' of the second box and button and the match label are recomputed.
                ayartexts1.Text = Nothing
                ayartexts2.Text = Nothing
            Catch ex As Exception
                baglanti.Close()
                MessageBox.Show("Sistemde " + ex.Message + " hatası oluştu. Ar-Ge Departmanı ile iletişime geçiniz.", "Bilgilendirme", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End If
    End Sub
    'kişisel bilgiler
    Private Sub DataGridkisisel_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridkisisel.CellClick
        ' Only clicks in column 0 react. The first row's tc is tested before the current row's tc
        ' is stored in id.
        If e.ColumnIndex = 0 Then
            If DataGridkisisel.Rows(0).Cells("tc").Value = True Then
                id = DataGridkisisel.CurrentRow.Cells("tc").Value.ToString()
                ' A new kisisel is created for each click instead of using a default instance.
                Dim kisisel As New kisisel()
                kisisel.ShowDialog()
            Else
                MessageBox.Show("Kişisel bilgileriniz bulunamadı.", "Bilgilerinizi Kontrol Ediniz !!!", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
            End If
        End If
    End Sub
    Public Sub ayar_giris_bilgileri()
        ' Both loaders go through ayar_tablo, which binds only the @id parameter, so each query
        ' must filter on @id and use no other parameter.
        ayar_tablo(DataGridgiris_bilgi, "Select son_giris,ipadresi From kullanici Where id=@id")
    End Sub
    Public Sub ayar_personel_bilgileri()
        ayar_tablo(DataGridkisisel, "Select tc,adi,soyadi,dogumyili,telefon,web,email,statu,statukonum From kullanici Where id=@id")
    End Sub
    ''' <summary>
    ''' The table is filled for giris.per_id and bound to the grid passed in. The adapter opens and
    ''' closes the connection itself when it starts closed, and a new doldur replaces the shared
    ''' one.
    ''' </summary>
    Sub ayar_tablo(tablo As DataGridView, sql As String)
        Try
            sorgu = New MySqlCommand(sql, baglanti)
            sorgu.Parameters.AddWithValue("@id", giris.per_id)
            adap = New MySqlDataAdapter
            doldur = New DataTable
            adap.SelectCommand = sorgu
            adap.Fill(doldur)
            tablo.DataSource = doldur
        Catch ex As Exception
            MessageBox.Show("Sistemde " + ex.Message + " hatası oluştu. Ar-Ge Departmanı ile iletişime geçiniz.", "Bilgilendirme", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub TabControl1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TabControl1.SelectedIndexChanged
        ' And evaluates both sides. ayaronay opens only when TabPage9 becomes selected while
        ' Panel9 is still disabled.
        If TabControl1.SelectedTab Is TabPage9 And Panel9.Enabled = False Then
            ayaronay.ShowDialog()
            ayaronay.Dispose()
        End If
    End Sub
    'yetkili yönetimi
    Sub statükonumgetir(Optional statükombo As ComboBox = Nothing)
        ' Callers that pass no combo fill ComboBox5. ComboBox1's handler passes ComboBox2 instead.
        If statükombo Is Nothing Then statükombo = ComboBox5
        Try
        ' The connection is opened here, and a fill on an open connection leaves it open, so the
        ' Close after binding is needed. Open throws if baglanti is already open, and the catch
        ' reports that.
        baglanti.Open()
        adap = New MySqlDataAdapter
        ds = New DataSet
        sorgu = New MySqlCommand("select * from statu where departkodu=@departkodu", baglanti)
        ' The caller must set statünumara first; it selects the statu rows whose departkodu
        ' matches.
        sorgu.Parameters.AddWithValue("@departkodu", statünumara)
        adap.SelectCommand = sorgu
        adap.Fill(ds)
        ' The members are set before DataSource so that, once binding selects a row, SelectedValue
        ' already gives statukodu and Text gives name.
        statükombo.ValueMember = "statukodu"
        statükombo.DisplayMember = "name"
        statükombo.DataSource = ds.Tables(0)
        baglanti.Close()
        Catch ex As Exception
            baglanti.Close()
            MessageBox.Show("Sistemde " + ex.Message + " hatası oluştu. Ar-Ge Departmanı ile iletişime geçiniz.", "Bilgilendirme", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub ComboBox4_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox4.SelectedIndexChanged
        ' The department index maps to a code: 0 to 400, 1 to 100, 2 to 200, 3 to 300. For
        ' example, the third entry loads statu rows with departkodu 200. With no selection (-1),
        ' nothing happens.
        If ComboBox4.SelectedIndex = 0 Then
            statünumara = 400
            statükonumgetir()
            ComboBox5.Enabled = True
        ElseIf ComboBox4.SelectedIndex = 1 Then
            statünumara = 100
            statükonumgetir()
            ComboBox5.Enabled = True
        ElseIf ComboBox4.SelectedIndex = 2 Then
            statünumara = 200
            statükonumgetir()
            ComboBox5.Enabled = True
        ElseIf ComboBox4.SelectedIndex = 3 Then
            statünumara = 300
            statükonumgetir()
            ComboBox5.Enabled = True
        End If
    End Sub
    Private Sub ComboBox5_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox5.SelectedIndexChanged
        Try
            sorgu = New MySqlCommand("Select id,adisoyadi,statukodu  From kullanici Where statukodu=@statu", baglanti)
            ' SelectedValue is the statukodu from statükonumgetir's binding, so the users listed
            ' all share that code.
            sorgu.Parameters.AddWithValue("@statu", ComboBox5.SelectedValue)
            adap = New MySqlDataAdapter
            doldur = New DataTable
            adap.SelectCommand = sorgu
            adap.Fill(doldur)
            ' The text is cleared before rebinding. ComboBox6's handler treats empty text as
            ' nothing chosen and hides DataGridYP.
            ComboBox6.Text = Nothing
            ' With at least one user, the combo is bound, the buttons are enabled, the warning is
            ' hidden and the method returns. With none, the controls are disabled and the warning
            ' names the selected position.
            If doldur.Rows.Count > 0 Then
                ComboBox6.ValueMember = "id"
                ComboBox6.DisplayMember = "adisoyadi"
                ComboBox6.DataSource = doldur
                ComboBox6.Enabled = True
                Button3YP.Enabled = True
                Button4YP.Enabled = True
                GroupUyari.Visible = False
                DataGridYP.Visible = True
                Return
            End If
            ComboBox6.Enabled = False
            Button3YP.Enabled = False
            Button4YP.Enabled = False
            GroupUyari.Visible = True
            uyari.Text = "Sistemde kayıtlı " + ComboBox5.Text + " personeli bulunamamıştır."
        Catch ex As Exception
            MessageBox.Show("Sistemde " + ex.Message + " hatası oluştu. Ar-Ge Departmanı ile iletişime geçiniz.", "Bilgilendirme", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub ComboBox6_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox6.SelectedIndexChanged
        If ComboBox6.Text = Nothing Then
            DataGridYP.Visible = False
            Exit Sub
        End If
        Try
            sorgu = New MySqlCommand("Select id,adi,soyadi,tc,statu,statukonum From kullanici Where id=@id", baglanti)
            ' The id from ComboBox6 selects one user row. The id column is narrowed only after
            ' binding because the columns exist only then.
            sorgu.Parameters.AddWithValue("@id", ComboBox6.SelectedValue)
            adap = New MySqlDataAdapter
            doldur = New DataTable
            adap.SelectCommand = sorgu
            adap.Fill(doldur)
            DataGridYP.DataSource = doldur
            DataGridYP.Columns("id").Width = 25
        Catch ex As Exception
            MessageBox.Show("Sistemde " + ex.Message + " hatası oluştu. Ar-Ge Departmanı ile iletişime geçiniz.", "Bilgilendirme", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub Button3YP_Click(sender As Object, e As EventArgs) Handles Button3YP.Click
        ' The first row's tc is tested. The current row's id, not a takip_id, then goes into the
        ' Shared id before kisiselyp opens.
        If DataGridYP.Rows(0).Cells("tc").Value = True Then
            id = DataGridYP.CurrentRow.Cells("id").Value.ToString()
            kisiselyp.ShowDialog()
            kisiselyp.Dispose()
            Exit Sub
        End If
        MessageBox.Show("Sistemde hata oluştu. Ar-Ge Departmanı ile iletişime geçiniz.", "Bilgilendirme", MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Sub
    Private Sub Button4YP_Click(sender As Object, e As EventArgs) Handles Button4YP.Click
        If DataGridYP.Rows(0).Cells("tc").Value = True Then
            id = DataGridYP.CurrentRow.Cells("id").Value.ToString()
            ' The reader is used only to learn whether this user owns at least one müsteribilgi
            ' row. The dialog opens while the reader and connection are still open, and both are
            ' closed afterwards.
            baglanti.Open()
            sorgu = New MySqlCommand("select id from müsteribilgi where per_id=@id", baglanti)
            sorgu.Parameters.AddWithValue("@id", id)
            oku = sorgu.ExecuteReader
            If oku.Read() Then
                musteriyp.GroupBox1.Text = ComboBox6.Text + " isimli personelin müsteri kayıtları"
                musteriyp.ShowDialog()
                musteriyp.Dispose()
            Else
                MessageBox.Show(ComboBox6.Text + " isimli personelin sistemde kayıtlı müşteri bilgileri bulunamadı.", "Bilgilendirme", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
            End If
            oku.Close()
            baglanti.Close()
        Else
            MessageBox.Show("Sistemde hata oluştu. Ar-Ge Departmanı ile iletişime geçiniz.", "Bilgilendirme", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub
    'personel onay
    Private Sub Button2_onay_Click(sender As Object, e As EventArgs) Handles Button2_onay.Click
        Try
            ' The person is looked up by the typed TC number, and the onay fields are filled from
            ' the row found.
            sorgu = New MySqlCommand("Select adi,soyadi,telefon,web,email,son_giris From kullanici Where tc=@tc", baglanti)
            sorgu.Parameters.AddWithValue("@tc", onay_tc.Text)
            baglanti.Open()
            oku = sorgu.ExecuteReader
            ' The Read result is kept so the reader and connection can be closed before the
            ' not-found message is shown. On no match, the onay fields keep their previous text.
            Dim bulundu As Boolean = oku.Read
            If bulundu Then
                onay_adi.Text = oku("adi").ToString
                onay_soyadi.Text = oku("soyadi").ToString
                onay_telefon.Text = oku("telefon").ToString
                onay_web.Text = oku("web").ToString
                onay_email.Text = oku("email").ToString
                onay_son.Text = oku("son_giris").ToString
            End If
            oku.Close()
            baglanti.Close()
            If Not bulundu Then
                MessageBox.Show(onay_tc.Text + " TC kimlik numaralı personel sistemde kayıtlı değildir.", "Bilgilendirme", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End If
        Catch ex As Exception
            baglanti.Close()
            MessageBox.Show("Sistemde " + ex.Message + " hatası oluştu. Ar-Ge Departmanı ile iletişime geçiniz.", "Bilgilendirme", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' This uses the same index-to-code table as ComboBox4: index 0 gives 400 and index 3 gives
        ' 300. The positions are then loaded into ComboBox2 instead of ComboBox5.
        statünumara = {400, 100, 200, 300}(ComboBox1.SelectedIndex)
        statükonumgetir(ComboBox2)
    End Sub
    Private Sub onay_button_Click(sender As Object, e As EventArgs) Handles onay_button.Click
        sonuc = MessageBox.Show(onay_tc.Text + " TC kimlik numaralı personelin yetkisi " + ComboBox1.Text + " / " + ComboBox2.Text + " olarak kaydedilecektir, işlemi onaylıyor musunuz ?", "İşlem onaylama !!!", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2)
        If sonuc = DialogResult.Yes Then
            Try
                ' statu gets the department text, statukodu gets the bound code from ComboBox2 and
                ' statukonum gets its display name, all for the row with the typed TC.
                sorgu = New MySqlCommand("update kullanici set statu=@statu,statukodu=@statukodu,statukonum=@statukonum where tc=@tc", baglanti)
                sorgu.Parameters.AddWithValue("@statu", ComboBox1.Text)
                sorgu.Parameters.AddWithValue("@statukodu", ComboBox2.SelectedValue)
                sorgu.Parameters.AddWithValue("@statukonum", ComboBox2.Text)
                sorgu.Parameters.AddWithValue("@tc", onay_tc.Text)
                baglanti.Open()
                ' The count returned by ExecuteNonQuery is kept. A count of 0 is taken to mean no
                ' kullanici row has that TC, and the success message is skipped.
                Dim degisen As Integer = sorgu.ExecuteNonQuery()
                baglanti.Close()
                If degisen = 0 Then
                    MessageBox.Show(onay_tc.Text + " TC kimlik numaralı personel sistemde kayıtlı değildir.", "Bilgilendirme", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Exit Sub
                End If
                MessageBox.Show(onay_tc.Text + " TC kimlik numaralı personelin yetkisi başarıyla kaydedilmiştir.", "İşlem başarılı !!!", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Catch ex As Exception
                baglanti.Close()
                MessageBox.Show("Sistemde " + ex.Message + " hatası oluştu. Ar-Ge Departmanı ile iletişime geçiniz.", "Bilgilendirme", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End If
    End Sub
    'mesaj
    Public Sub mesajkontrol()
        ' The local baglanti and sorgu hide the shared fields of the same names. This poll
        ' therefore uses the connection returned by veritabani.baglan() and leaves the shared
        ' sorgu as it was.
        Dim baglanti As MySqlConnection = veritabani.baglan()
        Try
            ' count(*) returns one number, the user's messages with okundu=0, and ExecuteScalar
            ' reads it. For example, 3 unread messages set the button to "Mesajlar (3)".
            Dim sorgu As New MySqlCommand("Select count(*) From mesaj Where alici_id=@alici and okundu=0", baglanti)
            sorgu.Parameters.AddWithValue("@alici", giris.per_id)
            baglanti.Open()
            mesajbutton.Text = "Mesajlar (" & sorgu.ExecuteScalar().ToString & ")"
        Catch ex As Exception
            MessageBox.Show("Sistemde " & ex.Message & " hatası oluştu. Ar-Ge Departmanı ile iletişime geçiniz.", "Bilgilendirme", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' Finally closes the local connection both on success and after an error.
            baglanti.Close()
        End Try
    End Sub
    Private Sub mesajbutton_Click(sender As Object, e As EventArgs) Handles mesajbutton.Click
        mesajgoster.ShowDialog()
        mesajgoster.Dispose()
    End Sub
    'timer
    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick
        ' Each tick refreshes the unread count. It then takes a non-empty result from DisIpGetir
        ' as a working connection and switches which of the two pictures is visible.
        mesajkontrol()
        If metotlar.DisIpGetir() <> "" Then
            durum.Text = "Bağlantı sağlandı."
            PictureBox3.Visible = True
            PictureBox2.Visible = False
        Else
            durum.ForeColor = Color.DarkRed
            durum.Text = "Bağlantı sağlanamadı."
            PictureBox2.Visible = True
            PictureBox3.Visible = False
        End If
    End Sub
    'hızlı mesaj
    Private Sub hızlimesaj_Click(sender As Object, e As EventArgs) Handles hızlimesaj.Click
        hizlimesaj.ShowDialog()
        hizlimesaj.Dispose()
    End Sub
    Private Sub BackgroundWorker1_DoWork(sender As Object, e As ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        ' DoWork runs off the UI thread, so the labels are set through Invoke.
        Dim dis As String = metotlar.DisIpGetir()
        Invoke(New MethodInvoker(Sub() ip.Text = dis))
        Dim adres() As System.Net.IPAddress = System.Net.Dns.GetHostAddresses(System.Net.Dns.GetHostName())
        ' Invoke waits for each assignment, and each address overwrites the label, so localip ends
        ' up showing the last address GetHostAddresses returns.
        For Each yerel As System.Net.IPAddress In adres
            Invoke(New MethodInvoker(Sub() localip.Text = yerel.ToString))
        Next
    End Sub
    ''' <summary>
    ''' Flags lets the values be combined bitwise. Each value is a distinct power of two, so LAN
    ''' with PROXY is 2 Or 4 = 6, and a test such as (value And 2) &lt;&gt; 0 picks out the LAN bit.
    ''' </summary>
    <Flags>
    Private Enum InternetGetConnectedStateFlags As Integer
        INTERNET_CONNECTION_MODEM = 1
        INTERNET_CONNECTION_LAN = 2
        INTERNET_CONNECTION_PROXY = 4
        INTERNET_CONNECTION_RAS_INSTALLED = 16
        INTERNET_CONNECTION_OFFLINE = 32
        INTERNET_CONNECTION_CONFIGURED = 64
    End Enum
End Class
