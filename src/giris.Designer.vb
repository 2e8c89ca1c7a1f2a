<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class giris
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.tcno = New System.Windows.Forms.TextBox
        Me.sifre = New System.Windows.Forms.TextBox
        Me.girisyap = New System.Windows.Forms.Button
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "TC Kimlik No"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 41)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "Şifre"
        '
        'tcno
        '
        Me.tcno.Location = New System.Drawing.Point(95, 12)
        Me.tcno.MaxLength = 11
        Me.tcno.Name = "tcno"
        Me.tcno.Size = New System.Drawing.Size(160, 20)
        '
        'sifre
        '
        Me.sifre.Location = New System.Drawing.Point(95, 38)
        Me.sifre.MaxLength = 30
        Me.sifre.Name = "sifre"
        Me.sifre.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.sifre.Size = New System.Drawing.Size(160, 20)
        '
        'girisyap
        '
        Me.girisyap.Location = New System.Drawing.Point(180, 64)
        Me.girisyap.Name = "girisyap"
        Me.girisyap.Text = "Giriş"
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'giris
        '
        Me.AcceptButton = Me.girisyap
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(280, 96)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.tcno)
        Me.Controls.Add(Me.sifre)
        Me.Controls.Add(Me.girisyap)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "giris"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "AlneTec Personel Girişi"
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents tcno As System.Windows.Forms.TextBox
    Friend WithEvents sifre As System.Windows.Forms.TextBox
    Friend WithEvents girisyap As System.Windows.Forms.Button
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
End Class
