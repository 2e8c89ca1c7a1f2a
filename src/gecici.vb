' TEMPORARY placeholders so the build compiles while the real forms are written; each helper removes its own part.
Partial Public Class AlneTec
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
Public Class satiskisisel
    Inherits Form
End Class
Public Class kisiselyp
    Inherits Form
End Class
Public Class musteriyp
    Inherits Form
    Friend GroupBox1 As New GroupBox
End Class
