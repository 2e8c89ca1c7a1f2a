Imports MySql.Data.MySqlClient
Public Class hizlimesaj
    Private Sub hizlimesaj_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The staff list that the main form's Load read for Combo_per.
        personel.ValueMember = "id"
        ' ValueMember is id, so SelectedValue gives the kullanici id that gonder_Click stores as
        ' alici_id.
        personel.DisplayMember = "adisoyadi"
        ' The main form must already have filled Combo_per, or CType gives Nothing and Copy
        ' throws; Load has no Try. The copy is a separate table, so nothing done here reaches
        ' Combo_per's data.
        personel.DataSource = CType(AlneTec.Combo_per.DataSource, DataTable).Copy()
        ' Binding selects the first row, and -1 clears it. The user has to pick a person, and
        ' gonder_Click refuses an index of -1.
        personel.SelectedIndex = -1
    End Sub

    Private Sub gonder_Click(sender As Object, e As EventArgs) Handles gonder.Click
        ErrorProvider1.Clear()
        ' Both checks run, so an empty person and an empty message are marked together.
        If personel.SelectedIndex = -1 Or mesaj.Text = Nothing Then
            If personel.SelectedIndex = -1 Then ErrorProvider1.SetError(personel, "Lütfen personel seçiniz !!!")
            If mesaj.Text = Nothing Then ErrorProvider1.SetError(mesaj, "Lütfen mesajınızı yazınız !!!")
            Exit Sub
        End If
        Dim baglanti As MySqlConnection = veritabani.baglan()
        Try
            Dim sorgu As New MySqlCommand("Insert Into mesaj (gonderen_id,alici_id,mesaj,tarih) Values (@gonderen,@alici,@mesaj,@tarih)", baglanti)
            sorgu.Parameters.AddWithValue("@gonderen", giris.per_id)
            ' SelectedValue is the id column of the chosen row, here the recipient's kullanici id.
            sorgu.Parameters.AddWithValue("@alici", personel.SelectedValue)
            sorgu.Parameters.AddWithValue("@mesaj", mesaj.Text)
            ' The date is stored as text, for example 10.12.2026 11:20:00. mesajgoster sorts by
            ' id, not by this value.
            sorgu.Parameters.AddWithValue("@tarih", Date.Now.ToString("dd.MM.yyyy HH:mm:ss"))
            baglanti.Open()
            sorgu.ExecuteNonQuery()
            baglanti.Close()
            ' personel.Text is the shown adisoyadi of the chosen person.
            MessageBox.Show(personel.Text & " isimli personele mesajınız gönderilmiştir.", "Bilgilendirme", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Me.Close()
        Catch ex As Exception
            baglanti.Close()
            MessageBox.Show("Sistemde " & ex.Message & " hatası oluştu. Ar-Ge Departmanı ile iletişime geçiniz.", "Bilgilendirme", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
End Class
