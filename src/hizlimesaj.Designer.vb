<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class hizlimesaj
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
        Me.Label1 = New Label
        Me.personel = New ComboBox
        Me.Label2 = New Label
        Me.mesaj = New TextBox
        Me.gonder = New Button
        Me.ErrorProvider1 = New ErrorProvider(Me.components)
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "Personel"
        '
        'personel
        '
        Me.personel.DropDownStyle = ComboBoxStyle.DropDownList
        Me.personel.Location = New Point(70, 12)
        Me.personel.Name = "personel"
        Me.personel.Size = New Size(220, 21)
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New Point(12, 42)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "Mesaj"
        '
        'mesaj
        '
        Me.mesaj.Location = New Point(70, 39)
        Me.mesaj.MaxLength = 500
        Me.mesaj.Multiline = True
        Me.mesaj.Name = "mesaj"
        Me.mesaj.Size = New Size(220, 90)
        '
        'gonder
        '
        Me.gonder.Location = New Point(215, 137)
        Me.gonder.Name = "gonder"
        Me.gonder.Text = "Gönder"
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'hizlimesaj
        '
        Me.AutoScaleDimensions = New SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = AutoScaleMode.Font
        Me.ClientSize = New Size(315, 170)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.personel)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.mesaj)
        Me.Controls.Add(Me.gonder)
        Me.FormBorderStyle = FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "hizlimesaj"
        Me.StartPosition = FormStartPosition.CenterParent
        Me.Text = "Hızlı Mesaj"
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As Label
    Friend WithEvents personel As ComboBox
    Friend WithEvents Label2 As Label
    Friend WithEvents mesaj As TextBox
    Friend WithEvents gonder As Button
    Friend WithEvents ErrorProvider1 As ErrorProvider
End Class
