<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class müs_düzenle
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
        Me.GroupBox1 = New GroupBox
        Me.Label1 = New Label
        Me.firma = New TextBox
        Me.Label2 = New Label
        Me.sektor = New ComboBox
        Me.Label3 = New Label
        Me.telefon = New TextBox
        Me.GroupBox5 = New GroupBox
        Me.Label4 = New Label
        Me.adres = New TextBox
        Me.Label5 = New Label
        Me.mail = New TextBox
        Me.GroupBox6 = New GroupBox
        Me.Label6 = New Label
        Me.paket = New ComboBox
        Me.Label7 = New Label
        Me.ilan = New TextBox
        Me.Label8 = New Label
        Me.promosyon = New ComboBox
        Me.GroupBox7 = New GroupBox
        Me.Label9 = New Label
        Me.temsilci = New TextBox
        Me.Label10 = New Label
        Me.dipnot = New TextBox
        Me.GroupBox9 = New GroupBox
        Me.kaydet = New Button
        Me.GroupBox10 = New GroupBox
        Me.uyarı = New Label
        Me.DataGridView1 = New DataGridView
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.AddRange(New Control() {Me.Label1, Me.firma, Me.Label2, Me.sektor, Me.Label3, Me.telefon})
        Me.GroupBox1.Location = New Point(10, 10)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New Size(330, 115)
        Me.GroupBox1.Text = "Firma Bilgileri"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New Point(15, 25)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "Firma Adı"
        '
        'firma
        '
        Me.firma.Location = New Point(100, 22)
        Me.firma.Name = "firma"
        Me.firma.Size = New Size(215, 20)
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New Point(15, 55)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "Sektör"
        '
        'sektor
        '
        Me.sektor.DropDownStyle = ComboBoxStyle.DropDownList
        Me.sektor.Items.AddRange(New Object() {"Bilişim", "İnşaat", "Gıda", "Tekstil", "Otomotiv"})
        Me.sektor.Location = New Point(100, 52)
        Me.sektor.Name = "sektor"
        Me.sektor.Size = New Size(215, 21)
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New Point(15, 85)
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "Telefon"
        '
        'telefon
        '
        Me.telefon.Location = New Point(100, 82)
        Me.telefon.Name = "telefon"
        Me.telefon.Size = New Size(215, 20)
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.AddRange(New Control() {Me.Label4, Me.adres, Me.Label5, Me.mail})
        Me.GroupBox5.Location = New Point(350, 10)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New Size(330, 115)
        Me.GroupBox5.Text = "İletişim Bilgileri"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New Point(15, 25)
        Me.Label4.Name = "Label4"
        Me.Label4.Text = "Adres"
        '
        'adres
        '
        Me.adres.Location = New Point(100, 22)
        Me.adres.Multiline = True
        Me.adres.Name = "adres"
        Me.adres.Size = New Size(215, 50)
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New Point(15, 85)
        Me.Label5.Name = "Label5"
        Me.Label5.Text = "E-posta"
        '
        'mail
        '
        Me.mail.Location = New Point(100, 82)
        Me.mail.Name = "mail"
        Me.mail.Size = New Size(215, 20)
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.AddRange(New Control() {Me.Label6, Me.paket, Me.Label7, Me.ilan, Me.Label8, Me.promosyon})
        Me.GroupBox6.Location = New Point(10, 130)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New Size(330, 115)
        Me.GroupBox6.Text = "Paket Bilgileri"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New Point(15, 25)
        Me.Label6.Name = "Label6"
        Me.Label6.Text = "Paket"
        '
        'paket
        '
        Me.paket.DropDownStyle = ComboBoxStyle.DropDownList
        Me.paket.Items.AddRange(New Object() {"Standart", "Gümüş", "Altın"})
        Me.paket.Location = New Point(100, 22)
        Me.paket.Name = "paket"
        Me.paket.Size = New Size(215, 21)
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New Point(15, 55)
        Me.Label7.Name = "Label7"
        Me.Label7.Text = "İş İlanı"
        '
        'ilan
        '
        Me.ilan.Location = New Point(100, 52)
        Me.ilan.Name = "ilan"
        Me.ilan.Size = New Size(215, 20)
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New Point(15, 85)
        Me.Label8.Name = "Label8"
        Me.Label8.Text = "Promosyon"
        '
        'promosyon
        '
        Me.promosyon.DropDownStyle = ComboBoxStyle.DropDownList
        Me.promosyon.Items.AddRange(New Object() {"Var", "Yok"})
        Me.promosyon.Location = New Point(100, 82)
        Me.promosyon.Name = "promosyon"
        Me.promosyon.Size = New Size(215, 21)
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.AddRange(New Control() {Me.Label9, Me.temsilci, Me.Label10, Me.dipnot})
        Me.GroupBox7.Location = New Point(350, 130)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New Size(330, 115)
        Me.GroupBox7.Text = "Temsilci Bilgileri"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New Point(15, 25)
        Me.Label9.Name = "Label9"
        Me.Label9.Text = "Temsilci"
        '
        'temsilci
        '
        Me.temsilci.Location = New Point(100, 22)
        Me.temsilci.Name = "temsilci"
        Me.temsilci.Size = New Size(215, 20)
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New Point(15, 55)
        Me.Label10.Name = "Label10"
        Me.Label10.Text = "Açıklama"
        '
        'dipnot
        '
        Me.dipnot.Location = New Point(100, 52)
        Me.dipnot.Multiline = True
        Me.dipnot.Name = "dipnot"
        Me.dipnot.Size = New Size(215, 50)
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.kaydet)
        Me.GroupBox9.Location = New Point(10, 250)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New Size(330, 60)
        Me.GroupBox9.Text = "Kayıt İşlemleri"
        '
        'kaydet
        '
        Me.kaydet.Location = New Point(15, 20)
        Me.kaydet.Name = "kaydet"
        Me.kaydet.Size = New Size(300, 30)
        Me.kaydet.Text = "Müşteri Bilgilerini Güncelle"
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.uyarı)
        Me.GroupBox10.Location = New Point(350, 250)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New Size(330, 60)
        Me.GroupBox10.Text = "Durum"
        '
        'uyarı
        '
        Me.uyarı.AutoSize = True
        Me.uyarı.Location = New Point(15, 28)
        Me.uyarı.Name = "uyarı"
        '
        'DataGridView1
        '
        Me.DataGridView1.Location = New Point(10, 320)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.Size = New Size(670, 80)
        '
        'müs_düzenle
        '
        Me.AutoScaleDimensions = New SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = AutoScaleMode.Font
        Me.ClientSize = New Size(690, 410)
        Me.Controls.AddRange(New Control() {Me.GroupBox1, Me.GroupBox5, Me.GroupBox6, Me.GroupBox7, Me.GroupBox9, Me.GroupBox10, Me.DataGridView1})
        Me.FormBorderStyle = FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "müs_düzenle"
        Me.StartPosition = FormStartPosition.CenterScreen
        Me.Text = "Müşteri Bilgileri"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents Label1 As Label
    Friend WithEvents firma As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents sektor As ComboBox
    Friend WithEvents Label3 As Label
    Friend WithEvents telefon As TextBox
    Friend WithEvents GroupBox5 As GroupBox
    Friend WithEvents Label4 As Label
    Friend WithEvents adres As TextBox
    Friend WithEvents Label5 As Label
    Friend WithEvents mail As TextBox
    Friend WithEvents GroupBox6 As GroupBox
    Friend WithEvents Label6 As Label
    Friend WithEvents paket As ComboBox
    Friend WithEvents Label7 As Label
    Friend WithEvents ilan As TextBox
    Friend WithEvents Label8 As Label
    Friend WithEvents promosyon As ComboBox
    Friend WithEvents GroupBox7 As GroupBox
    Friend WithEvents Label9 As Label
    Friend WithEvents temsilci As TextBox
    Friend WithEvents Label10 As Label
    Friend WithEvents dipnot As TextBox
    Friend WithEvents GroupBox9 As GroupBox
    Friend WithEvents kaydet As Button
    Friend WithEvents GroupBox10 As GroupBox
    Friend WithEvents uyarı As Label
    Friend WithEvents DataGridView1 As DataGridView
End Class
