Partial Public Class AlneTec
    Inherits System.Windows.Forms.Form

End Class
