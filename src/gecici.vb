' TEMPORARY placeholders so the build compiles while the real forms are written; each helper removes its own part.
Partial Public Class AlneTec
    Public Sub mesajkontrol()
    End Sub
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
