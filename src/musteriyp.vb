Imports MySql.Data.MySqlClient
Public Class musteriyp
    Private Sub musteriyp_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' The connection stays closed; Fill opens it and closes it again. Only customers whose
            ' per_id equals id are listed.
            Dim sorgu As New MySqlCommand("Select takip_id,firma,sektor,telefon,paket,kayit_tarih From müsteribilgi Where per_id=@per_id", veritabani.baglan())
            sorgu.Parameters.AddWithValue("@per_id", id)
            Dim adap As New MySqlDataAdapter(sorgu)
            Dim doldur As New DataTable
            adap.Fill(doldur)
            DataGridView1.DataSource = doldur
        Catch ex As Exception
            ' A failed query leaves the grid empty and shows the error text.
            MessageBox.Show("Sistemde " & ex.Message & " hatası oluştu. Ar-Ge Departmanı ile iletişime geçiniz.", "Bilgilendirme", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
End Class
