Imports MySql.Data.MySqlClient
Public Class müs_düzenle
    ''' <summary>
    ''' The form's own connection: the adapter opens and closes it for a fill, kaydet_Click for the update.
    ''' </summary>
    Dim baglanti As MySqlConnection = veritabani.baglan()
    Dim sorgu As New MySqlCommand
    Dim doldur As DataTable

    ''' <summary>
    ''' The controls in the groups, each named after the müsteribilgi column that it shows and saves.
    ''' </summary>
    Function alanlar() As Control()
        Return {firma, sektor, telefon, adres, mail, paket, ilan, promosyon, temsilci, dipnot}
    End Function

    ''' <summary>
    ''' Shows the stored müsteribilgi row whose takip_id is id in DataGridView1 and its fields in the groups.
    ''' </summary>
    Sub müsteri_getir()
        Try
            sorgu = New MySqlCommand("Select * From müsteribilgi Where takip_id=@takip_id", baglanti)
            sorgu.Parameters.AddWithValue("@takip_id", id)
            doldur = New DataTable
            Dim adap As New MySqlDataAdapter(sorgu)
            adap.Fill(doldur)
            DataGridView1.DataSource = doldur
            For Each alan As Control In alanlar()
                alan.Text = doldur.Rows(0)(alan.Name).ToString
            Next
        Catch ex As Exception
            MessageBox.Show("Sistemde " & ex.Message & " hatası oluştu. Ar-Ge Departmanı ile iletişime geçiniz.", "Bilgilendirme", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub müs_düzenle_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        müsteri_getir()
    End Sub

    Private Sub kaydet_Click(sender As Object, e As EventArgs) Handles kaydet.Click
        Try
            sorgu = New MySqlCommand("Update müsteribilgi Set firma=@firma,sektor=@sektor,telefon=@telefon,adres=@adres,mail=@mail,paket=@paket,ilan=@ilan,promosyon=@promosyon,temsilci=@temsilci,dipnot=@dipnot Where takip_id=@takip_id", baglanti)
            For Each alan As Control In alanlar()
                sorgu.Parameters.AddWithValue("@" & alan.Name, alan.Text)
            Next
            sorgu.Parameters.AddWithValue("@takip_id", id)
            baglanti.Open()
            sorgu.ExecuteNonQuery()
            baglanti.Close()
            müsteri_getir()
            uyarı.Text = "Müşteri bilgileri güncellenerek kaydedildi."
        Catch ex As Exception
            baglanti.Close()
            MessageBox.Show("Sistemde " & ex.Message & " hatası oluştu. Ar-Ge Departmanı ile iletişime geçiniz.", "Bilgilendirme", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
End Class
