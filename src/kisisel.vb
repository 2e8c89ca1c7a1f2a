' Lets a user view and edit their own row in the kullanici table, the row whose tc equals id, over
' one shared MySQL connection that each handler opens and closes itself. Loading the form reads
' that row into the controls and shows the stored picture. Choosing a picture checks that its file
' name is unused and saves it at once. A new e-mail address is confirmed in two steps: kodgonder
' mails a code and stores it in onayemail, then onayla compares the typed code and only then
' writes the address. The update button saves the other editable fields but never the e-mail.
Imports MySql.Data.MySqlClient
Imports System.IO
Public Class kisisel
    ''' <summary>
    ''' Every handler shares this connection, opening it before its queries and closing it
    ''' afterwards, so one left open would make the next Open throw.
    ''' </summary>
    Dim baglanti As MySqlConnection = veritabani.baglan()
    Dim sorgu As New MySqlCommand
    ''' <summary>
    ''' MySQL allows one open reader per connection, so this reader must be closed before another
    ''' command runs on baglanti.
    ''' </summary>
    Dim oku As MySqlDataReader
    ''' <summary>
    ''' Holds the file name only, without a folder; it is set from the stored row on load and by a
    ''' successful picture choice, and güncelle writes it back.
    ''' </summary>
    Dim resim As String = ""
    ''' <summary>The address that the stored confirmation code was sent to, at first the stored one; onayla saves this one.</summary>
    Dim onayadres As String

    Private Sub openfile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles openfile.Click
        Try
            ' Cancel only shows a notice; an accepted choice is handled in FileOk, which the
            ' dialog raises before ShowDialog returns.
            If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
                Label23.Visible = True
                Label23.Text = "Resim seçimi iptal edildi."
            End If
        Catch ex As Exception
            MessageBox.Show("Sistemde " & ex.Message & " hatası oluştu. Ar-Ge Departmanı ile iletişime geçiniz.", "Bilgilendirme", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub OpenFileDialog1_FileOk(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog1.FileOk
        Try
            If My.Computer.Network.IsAvailable = False Then
                MessageBox.Show("Sistem sunucu ile bağlantı kuramadı, Lütfen internet bağlantınızı kontrol ediniz.", "Bilgilendirme !!!", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else
                baglanti.Open()
                ' Rejects a file name already stored on any row, the current user's own picture
                ' included, since pictures are found by name alone.
                sorgu = New MySqlCommand("select * from kullanici Where resim=@resim", baglanti)
                sorgu.Parameters.AddWithValue("@resim", OpenFileDialog1.SafeFileName)
                oku = sorgu.ExecuteReader

                If oku.Read Then
                    Dim kayitli As String = oku("resim").ToString
                    MessageBox.Show("Sistemde " & kayitli & " isimde resim kayıtlı, farklı bir isimde resim seciniz...", "İşlem Başarısız !!!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Else
                    ' The reader is closed first, as the connection can't run the update while it
                    ' is open.
                    oku.Close()
                    TextBox3.Text = OpenFileDialog1.FileName
                    ' The preview loads from the full chosen path, while the database gets only
                    ' SafeFileName.
                    PictureBox1.Image = New Bitmap(OpenFileDialog1.FileName, True)
                    Label23.Visible = False
                    sorgu = New MySqlCommand("update kullanici set resim=@resim where tc=@tc", baglanti)
                    sorgu.Parameters.AddWithValue("@resim", OpenFileDialog1.SafeFileName)
                    sorgu.Parameters.AddWithValue("@tc", id)
                    ' The new name is saved immediately, not when güncelle is pressed; güncelle
                    ' later writes the same value again from resim.
                    sorgu.ExecuteNonQuery()
                    resim = OpenFileDialog1.SafeFileName
                End If

            End If
        Catch ex As Exception
            MessageBox.Show("Sistemde " & ex.Message & " hatası oluştu. Ar-Ge Departmanı ile iletişime geçiniz.", "Bilgilendirme", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' This runs on every path, including the no-network branch where the connection was
            ' never opened; closing a closed connection does nothing.
            baglanti.Close()
        End Try
    End Sub

    Sub BilgilerimiGetir()
        Try
            ' If no row matches id, the controls keep their designer values and resim stays empty.
            sorgu = New MySqlCommand("Select * From kullanici Where tc=@tc", baglanti)
            sorgu.Parameters.AddWithValue("@tc", id)
            baglanti.Open()
            oku = sorgu.ExecuteReader
            If oku.Read Then
                tc.Text = oku("tc").ToString
                ad.Text = oku("adi").ToString
                soyad.Text = oku("soyadi").ToString
                dogumyili.Text = oku("dogumyili").ToString
                tel.Text = oku("telefon").ToString
                web.Text = oku("web").ToString
                email.Text = oku("email").ToString
                onayadres = email.Text
                Combodepart.SelectedText = oku("statu").ToString
                Combostatü.SelectedText = oku("statukonum").ToString
                ComboBox_guv.SelectedText = oku("soru").ToString
                yanit.Text = oku("yanit").ToString
                resim = oku("resim").ToString
            End If
        Catch ex As Exception
            MessageBox.Show("Sistemde " & ex.Message & " hatası oluştu.Tekrar deneyebilir yada Ar-Ge Departmanı ile iletişime geçebilirsiniz.", "Bilgilendirme", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            If oku IsNot Nothing Then oku.Close()
            baglanti.Close()
        End Try
    End Sub

    Private Sub kisisel_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        BilgilerimiGetir()
        OpenFileDialog1.Title = "Lütfen kişisel resim dosyanızı seçiniz. Uygun formatlar; (*.bmp, *.jpg,*.png); "
        OpenFileDialog1.Filter = "Image Files (*.bmp, *.jpg,*.png)|*.bmp;*.jpg;*.png;*.jpeg;*.jpe"
        OpenFileDialog1.FileName = "Dosya Seçiniz"
        ' This relies on BilgilerimiGetir having set resim. The picture path is the working
        ' directory, then the folder personel, then the stored file name; a missing picture is not shown.
        Dim resimyolu As String = Path.Combine(System.IO.Directory.GetCurrentDirectory, "personel", resim)
        If File.Exists(resimyolu) Then PictureBox1.Load(resimyolu)
        ' The text set here is what güncelle stores as ipadresi.
        ip.Text = metotlar.DisIpGetir()
    End Sub

    Private Sub kodgonder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles kodgonder.Click
        Dim rastgele As New System.Security.Cryptography.RNGCryptoServiceProvider
        Dim kodBaytlari(3) As Byte
        Dim onaykods As String
        Dim yil As String = Date.Now.Year.ToString
        Dim saat As String = Date.Now.ToString("HH:mm:ss")
        rastgele.GetBytes(kodBaytlari)
        ' The remainder falls in 0 to 998998, so the code runs from 1000 to 999998; for example,
        ' 2000000 Mod 998999 is 2002, giving 3002.
        Dim onaykod As Integer = CInt(BitConverter.ToUInt32(kodBaytlari, 0) Mod 998999UI) + 1000
        ' The stored and mailed code is the current year, then the time as HH:mm:ss, then the
        ' number, so it is longer than the number alone.
        onaykods = yil & saat & onaykod.ToString
        Try
            'Mail kısmı
            Dim posta As New System.Net.Mail.MailMessage()
            Dim smtp As New System.Net.Mail.SmtpClient()
            smtp.Credentials = New System.Net.NetworkCredential(My.Settings.smtpkullanici, My.Settings.smtpsifre)
            smtp.Port = 587
            smtp.Host = "mail.posta.example"
            smtp.EnableSsl = True
            ' The code goes to whatever address is in the box now, which may differ from the
            ' stored one.
            posta.To.Add(Me.email.Text)


            posta.From = New System.Net.Mail.MailAddress("bilgi@posta.example", "www.alnetec.example")
            posta.IsBodyHtml = True
            posta.Body = "Bilgilerimi güncelle paneli E-Mail onay kodunuz " & onaykods & " olarak belirlenmiştir. Lütfen ilgili alana onay kodunuzu yazarak E-Mail adresi onaylama işlemini gerçekleştirebilirsiniz."
            posta.Subject = "E-Mail onaylama"
            ' If sending throws, no code is stored and onayadres is unchanged, so any earlier code
            ' still stands.
            smtp.Send(posta)
            MessageBox.Show("E-Mail adresinize, onaylama kodunuz gönderilmiştir. Lütfen onaylama kodunuzu alarak E-Mail adresinizi onaylayınız.", "Bilgilendirme", MessageBoxButtons.OK, MessageBoxIcon.Information)
            sorgu = New MySqlCommand("update kullanici set onayemail=@email where tc=@tc ", baglanti)
            sorgu.Parameters.AddWithValue("@email", onaykods)
            sorgu.Parameters.AddWithValue("@tc", id)
            baglanti.Open()
            sorgu.ExecuteNonQuery()
            baglanti.Close()
            ' onayadres changes only after the code is stored, tying the saved code to the address
            ' it was mailed to.
            onayadres = Me.email.Text
        Catch ex As Exception
            baglanti.Close()
            MessageBox.Show("Sistemde " & ex.Message & " hatası oluştu. Ar-Ge Departmanı ile iletişime geçiniz.", "Bilgilendirme", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
        ' These controls are enabled whether or not the send succeeded.
        onay.Enabled = True
        onayla.Enabled = True
        onay.Focus()
    End Sub

    Private Sub onayla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles onayla.Click
        Try
            baglanti.Open()
            ' The typed text must equal the whole stored string, year and time included, not just
            ' the number.
            sorgu = New MySqlCommand("select tc from kullanici where tc=@tc and onayemail=@onay", baglanti)
            sorgu.Parameters.AddWithValue("@tc", id)
            sorgu.Parameters.AddWithValue("@onay", onay.Text)
            oku = sorgu.ExecuteReader
            If oku.Read Then
                oku.Close()
                Try
                    sorgu = New MySqlCommand("update kullanici set email=@email,onayemail=@onayemail where tc=@tc", baglanti)
                    sorgu.Parameters.AddWithValue("@email", onayadres)
                    ' Replacing the code with -1 means the same code no longer matches on a later
                    ' attempt.
                    sorgu.Parameters.AddWithValue("@onayemail", "-1")
                    sorgu.Parameters.AddWithValue("@tc", id)
                    sorgu.ExecuteNonQuery()
                    ' Once the address is confirmed, the address and code controls stay disabled
                    ' for the life of the form.
                    email.Enabled = False
                    kodgonder.Enabled = False
                    onay.Enabled = False
                    onayla.Enabled = False
                    MessageBox.Show("E-Mail onaylanarak, sisteme başarıyla kaydedilmiştir.", "E-Mail onaylama sistemi", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Catch ex As Exception
                    MessageBox.Show("Sistemde " & ex.Message & " hatası oluştu. Ar-Ge Departmanı ile iletişime geçiniz.", "Bilgilendirme", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End Try
            Else
                MessageBox.Show("Onay kodu hatalı.", "E-Mail onaylama sistemi", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End If
        Catch ex As Exception
            MessageBox.Show("Sistemde " & ex.Message & " hatası oluştu. Ar-Ge Departmanı ile iletişime geçiniz.", "Bilgilendirme", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            baglanti.Close()
        End Try
    End Sub

    Private Sub güncelle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles güncelle.Click
        Dim cevap As DialogResult
        ' No is the default button, so pressing Enter without choosing saves nothing.
        cevap = MessageBox.Show("Sayın " & ad.Text & " " & soyad.Text & " bilgileriniz güncelleniyor, işlemi onaylıyor musunuz?", "Personel onaylama kontrol", MessageBoxButtons.YesNo, MessageBoxIcon.Information, MessageBoxDefaultButton.Button2)
        If cevap = Windows.Forms.DialogResult.Yes Then
            Try
                ' email and onayemail are left out, so an address typed but not confirmed is never
                ' saved here.
                sorgu = New MySqlCommand("Update kullanici Set telefon=@telefon,web=@web,soru=@soru,yanit=@yanit,resim=@resim,ipadresi=@ip Where tc=@tc", baglanti)
                sorgu.Parameters.AddWithValue("@telefon", tel.Text)
                sorgu.Parameters.AddWithValue("@web", web.Text)
                sorgu.Parameters.AddWithValue("@soru", ComboBox_guv.Text)
                sorgu.Parameters.AddWithValue("@yanit", yanit.Text)
                sorgu.Parameters.AddWithValue("@resim", resim)
                sorgu.Parameters.AddWithValue("@ip", ip.Text)
                sorgu.Parameters.AddWithValue("@tc", id)
                baglanti.Open()
                sorgu.ExecuteNonQuery()
                baglanti.Close()
                MessageBox.Show("Bilgileriniz güncellenerek, sisteme başarıyla kaydedilmiştir.", "Bilgi güncelleme", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Catch ex As Exception
                baglanti.Close()
                MessageBox.Show("Sistemde " & ex.Message & " hatası oluştu. Ar-Ge Departmanı ile iletişime geçiniz.", "Bilgilendirme", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End If
    End Sub

End Class
