<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class satiskisisel
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New Label
        Me.Label2 = New Label
        Me.Label3 = New Label
        Me.Label4 = New Label
        Me.Label5 = New Label
        Me.Label6 = New Label
        Me.Label7 = New Label
        Me.adisoyadi = New Label
        Me.tc = New Label
        Me.telefon = New Label
        Me.email = New Label
        Me.statu = New Label
        Me.statukonum = New Label
        Me.son_giris = New Label
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New Point(15, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "Adı Soyadı :"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New Point(15, 43)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "TC Kimlik :"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New Point(15, 71)
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "Telefon :"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New Point(15, 99)
        Me.Label4.Name = "Label4"
        Me.Label4.Text = "E-posta :"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New Point(15, 127)
        Me.Label5.Name = "Label5"
        Me.Label5.Text = "Departman :"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New Point(15, 155)
        Me.Label6.Name = "Label6"
        Me.Label6.Text = "Statü :"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New Point(15, 183)
        Me.Label7.Name = "Label7"
        Me.Label7.Text = "Son giriş :"
        '
        'adisoyadi
        '
        Me.adisoyadi.AutoSize = True
        Me.adisoyadi.Location = New Point(110, 15)
        Me.adisoyadi.Name = "adisoyadi"
        '
        'tc
        '
        Me.tc.AutoSize = True
        Me.tc.Location = New Point(110, 43)
        Me.tc.Name = "tc"
        '
        'telefon
        '
        Me.telefon.AutoSize = True
        Me.telefon.Location = New Point(110, 71)
        Me.telefon.Name = "telefon"
        '
        'email
        '
        Me.email.AutoSize = True
        Me.email.Location = New Point(110, 99)
        Me.email.Name = "email"
        '
        'statu
        '
        Me.statu.AutoSize = True
        Me.statu.Location = New Point(110, 127)
        Me.statu.Name = "statu"
        '
        'statukonum
        '
        Me.statukonum.AutoSize = True
        Me.statukonum.Location = New Point(110, 155)
        Me.statukonum.Name = "statukonum"
        '
        'son_giris
        '
        Me.son_giris.AutoSize = True
        Me.son_giris.Location = New Point(110, 183)
        Me.son_giris.Name = "son_giris"
        '
        'satiskisisel
        '
        Me.ClientSize = New Size(360, 210)
        Me.Controls.AddRange(New Control() {Me.Label1, Me.Label2, Me.Label3, Me.Label4, Me.Label5, Me.Label6, Me.Label7, Me.adisoyadi, Me.tc, Me.telefon, Me.email, Me.statu, Me.statukonum, Me.son_giris})
        Me.Name = "satiskisisel"
        Me.Text = "Personel Bilgileri"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents adisoyadi As Label
    Friend WithEvents tc As Label
    Friend WithEvents telefon As Label
    Friend WithEvents email As Label
    Friend WithEvents statu As Label
    Friend WithEvents statukonum As Label
    Friend WithEvents son_giris As Label
End Class
