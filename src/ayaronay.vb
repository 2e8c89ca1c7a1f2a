Imports MySql.Data.MySqlClient
Imports System.Security.Cryptography
Imports System.Text

''' <summary>
''' Password re-entry dialog: the current user's existing password must match before AlneTec's
''' Panel9 is enabled.
''' </summary>
Public Class ayaronay
    Dim sorgu As New MySqlCommand
    Dim oku As MySqlDataReader
    Dim adap As New MySqlDataAdapter

    Private Sub onay_Click(sender As System.Object, e As System.EventArgs) Handles onay.Click
        Dim sifre As String = TextBox1.Text
        Dim md5 As MD5CryptoServiceProvider = New MD5CryptoServiceProvider
        ' The compared value is built in two stages: the password's UTF-8 bytes are hashed with
        ' MD5 and Base64-encoded, then that text's UTF-8 bytes are hashed with SHA-1 and
        ' Base64-encoded. The sifre column must hold this same form, or no row matches.
        Dim md5Hash As String = Convert.ToBase64String(md5.ComputeHash(Encoding.UTF8.GetBytes(sifre)))
        Dim sha As SHA1CryptoServiceProvider = New SHA1CryptoServiceProvider
        Dim hash As String = Convert.ToBase64String(sha.ComputeHash(Encoding.UTF8.GetBytes(md5Hash)))

        Try
            ' Both hashes are computed even for empty input, but the query runs only when text is
            ' present.
            If TextBox1.Text = vbNullString Then
                ErrorProvider1.SetError(TextBox1, "Lütfen mevcut şifrenizi giriniz !!!")
            Else
                Dim baglanti As MySqlConnection = veritabani.baglan()
                ' Filtering on both the hash and giris.per_id returns a row only for the logged-in
                ' id's own password.
                sorgu = New MySqlCommand("Select sifre From kullanici Where sifre=@sifre and id=@id", baglanti)
                sorgu.Parameters.AddWithValue("@sifre", hash)
                sorgu.Parameters.AddWithValue("@id", giris.per_id)
                baglanti.Open()

                oku = sorgu.ExecuteReader
                ' Read is called once, so any returned row counts as success.
                If oku.Read Then
                    AlneTec.ayar_giris_bilgileri()
                    AlneTec.ayar_personel_bilgileri()
                    AlneTec.Panel9.Enabled = True
                    Me.Close()
                Else
                    MessageBox.Show("Şifrenizi hatalı girdiniz. Lütfen tekrar deneyeniz.", "Giriş başarısız !!!", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    ' Clearing and refocusing lets the user retry without reopening the dialog.
                    TextBox1.Text = vbNullString
                    TextBox1.Focus()
                End If
                oku.Close()
                baglanti.Close()
            End If
        Catch ex As Exception
            MessageBox.Show("Sistemde " + ex.Message + " hatası oluştu. Ar-Ge Departmanı ile iletişime geçiniz.", "Bilgilendirme", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub vazgec_Click(sender As System.Object, e As System.EventArgs) Handles vazgec.Click
        Me.Close()
    End Sub

    Private Sub ayaronay_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ToolTip1.SetToolTip(TextBox1, "Mevcut Şifrenizi giriniz")
        TextBox1.Focus()
    End Sub
End Class
