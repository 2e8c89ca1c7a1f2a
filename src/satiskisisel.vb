Imports MySql.Data.MySqlClient
Public Class satiskisisel
    Dim baglanti As MySqlConnection = veritabani.baglan()
    Dim sorgu As New MySqlCommand
    Dim oku As MySqlDataReader

    Private Sub satiskisisel_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Yukle()
    End Sub

    ''' <summary>
    ''' kisiselyp inherits this form and overrides this Sub to show the person of id instead.
    ''' </summary>
    Protected Overridable Sub Yukle()
        Text = personel_adsoyad
        BilgileriGetir(personel_id)
    End Sub

    ''' <summary>
    ''' Fills each value label from the column of the same name of the kullanici row whose id is kimlik.
    ''' </summary>
    Protected Sub BilgileriGetir(kimlik As String)
        Try
            sorgu = New MySqlCommand("Select adisoyadi,tc,telefon,email,statu,statukonum,son_giris From kullanici Where id=@id", baglanti)
            sorgu.Parameters.AddWithValue("@id", kimlik)
            baglanti.Open()
            oku = sorgu.ExecuteReader
            If oku.Read Then
                For Each deger As Label In {adisoyadi, tc, telefon, email, statu, statukonum, son_giris}
                    deger.Text = oku(deger.Name).ToString
                Next
            End If
            oku.Close()
        Catch ex As Exception
            MessageBox.Show("Sistemde " & ex.Message & " hatası oluştu. Ar-Ge Departmanı ile iletişime geçiniz.", "Bilgilendirme", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            baglanti.Close()
        End Try
    End Sub
End Class
