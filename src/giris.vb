Imports MySql.Data.MySqlClient
Imports System.Security.Cryptography
Imports System.Text

Public Class giris
    ''' <summary>
    ''' Set on a successful login: the user's tc and kullanici.id, read by the main form.
    ''' </summary>
    Public Shared tc As String = Nothing
    ''' <summary>
    ''' A failed login leaves both as they were. per_id is the id as text; hizlimesaj sends it as
    ''' the sender and mesajgoster reads messages for it as the recipient.
    ''' </summary>
    Public Shared per_id As String = Nothing

    Private Sub girisyap_Click(sender As System.Object, e As System.EventArgs) Handles girisyap.Click
        ErrorProvider1.Clear()
        ' VB compares a String with Nothing as with "", so an empty box counts as missing. Or
        ' evaluates both sides, and both missing fields are marked before returning.
        If tcno.Text = Nothing Or sifre.Text = Nothing Then
            If tcno.Text = Nothing Then ErrorProvider1.SetError(tcno, "Lütfen TC kimlik numaranızı giriniz !!!")
            If sifre.Text = Nothing Then ErrorProvider1.SetError(sifre, "Lütfen şifrenizi giriniz !!!")
            Exit Sub
        End If
        ' The same hash as ayaronay.onay_Click: MD5, Base64, SHA1, Base64.
        Dim md5 As New MD5CryptoServiceProvider
        Dim sha As New SHA1CryptoServiceProvider
        ' SHA1 gives 20 bytes, so the stored hash is always 28 Base64 characters. The row is
        ' matched on tc and this hash together, so a wrong tc and a wrong password fail alike.
        Dim hash As String = Convert.ToBase64String(sha.ComputeHash(Encoding.UTF8.GetBytes(Convert.ToBase64String(md5.ComputeHash(Encoding.UTF8.GetBytes(sifre.Text))))))
        Dim baglanti As MySqlConnection = veritabani.baglan()
        Try
            Dim sorgu As New MySqlCommand("Select id From kullanici Where tc=@tc and sifre=@sifre", baglanti)
            sorgu.Parameters.AddWithValue("@tc", tcno.Text)
            sorgu.Parameters.AddWithValue("@sifre", hash)
            baglanti.Open()
            ' ExecuteScalar gives the id of the first matching row, or Nothing when no row
            ' matches.
            Dim bulunan As Object = sorgu.ExecuteScalar()
            ' Closed before either branch, so the connection is released on a failed and on a
            ' successful login; the Catch closes it when the query throws.
            baglanti.Close()
            If bulunan Is Nothing Then
                MessageBox.Show("TC kimlik numaranız veya şifreniz hatalı. Lütfen tekrar deneyiniz.", "Giriş başarısız !!!", MessageBoxButtons.OK, MessageBoxIcon.Information)
                sifre.Text = Nothing
                Exit Sub
            End If
            ' Set before AlneTec.Show, so that the main form already sees this user when it loads.
            tc = tcno.Text
            per_id = bulunan.ToString
            AlneTec.Show()
            Me.Hide()
        Catch ex As Exception
            baglanti.Close()
            MessageBox.Show("Sistemde " & ex.Message & " hatası oluştu. Ar-Ge Departmanı ile iletişime geçiniz.", "Bilgilendirme", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
End Class
