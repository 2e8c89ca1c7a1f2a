''' <summary>
''' Shows satiskisisel's labels for the kullanici row whose id is id, leaving the form's title
''' unset.
''' </summary>
Public Class kisiselyp
    Inherits satiskisisel

    Protected Overrides Sub Yukle()
        BilgileriGetir(id)
    End Sub
End Class
