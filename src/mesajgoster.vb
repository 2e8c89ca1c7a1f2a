Imports MySql.Data.MySqlClient
Public Class mesajgoster
    Private Sub mesajgoster_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim baglanti As MySqlConnection = veritabani.baglan()
        Try
            ' Newest first by id. The inner join drops any message whose gonderen_id has no
            ' kullanici row.
            Dim sorgu As New MySqlCommand("Select k.adisoyadi As gonderen,m.mesaj,m.tarih From mesaj m Inner Join kullanici k On k.id=m.gonderen_id Where m.alici_id=@alici Order By m.id Desc", baglanti)
            sorgu.Parameters.AddWithValue("@alici", giris.per_id)
            Dim doldur As New DataTable
            Dim adap As New MySqlDataAdapter(sorgu)
            adap.Fill(doldur)
            DataGridView1.DataSource = doldur
            ' Every message to this user is marked read once the list has been read, which brings
            ' the main form's unread count to zero.
            sorgu = New MySqlCommand("Update mesaj Set okundu=1 Where alici_id=@alici", baglanti)
            sorgu.Parameters.AddWithValue("@alici", giris.per_id)
            ' Fill opened and closed the connection itself, so it is opened here only for the
            ' update; Finally closes it whether or not anything failed.
            baglanti.Open()
            sorgu.ExecuteNonQuery()
        Catch ex As Exception
            MessageBox.Show("Sistemde " & ex.Message & " hatası oluştu. Ar-Ge Departmanı ile iletişime geçiniz.", "Bilgilendirme", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            baglanti.Close()
        End Try
    End Sub
End Class
