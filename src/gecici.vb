' TEMPORARY placeholders so the build compiles while the real forms are written; each helper removes its own part.
Partial Public Class AlneTec
    Public Sub mesajkontrol()
    End Sub
    Public Sub ayar_giris_bilgileri()
    End Sub
    Public Sub ayar_personel_bilgileri()
    End Sub
End Class
Public Class müs_düzenle
    Inherits Form
    Friend GroupBox1, GroupBox5, GroupBox6, GroupBox7, GroupBox9, GroupBox10 As New GroupBox
    Friend DataGridView1 As New DataGridView
End Class
Public Class mesajgoster
    Inherits Form
End Class
Public Class hizlimesaj
    Inherits Form
End Class
Public Class arge
    Inherits Form
End Class
