Imports MySql.Data.MySqlClient
''' <summary>
''' Lists the name, phone and e-mail of the users whose statu is Ar-Ge in a grid, or shows the error
''' text if the query fails.
''' </summary>
Public Class arge
    Private Sub arge_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' The connection from veritabani.baglan is never opened here: Fill opens it for the
            ' query and closes it again, so no Close is needed.
            Dim sorgu As New MySqlCommand("Select adisoyadi,telefon,email From kullanici Where statu=@statu", veritabani.baglan())
            ' Only an exact statu of Ar-Ge matches, and without Order By the rows come in the
            ' server's order.
            sorgu.Parameters.AddWithValue("@statu", "Ar-Ge")
            Dim doldur As New DataTable
            Dim adap As New MySqlDataAdapter(sorgu)
            adap.Fill(doldur)
            DataGridView1.DataSource = doldur
        Catch ex As Exception
            MessageBox.Show("Sistemde " & ex.Message & " hatası oluştu. Ar-Ge Departmanı ile iletişime geçiniz.", "Bilgilendirme", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
End Class
