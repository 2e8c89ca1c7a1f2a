' Declares the designer-maintained part of a Windows Forms window that holds a MySQL connection,
' shared data-access objects, a Win32 connectivity-check import, disposal logic and the control
' fields. As the form is constructed, field initializers create a veritabani object and take a
' MySqlConnection from its baglan method, before the constructor lays out the controls. The
' command, adapter, reader, table and data set fields are single instances shared by every method
' of the class, so whatever one use leaves behind is seen by the next. The controls are declared
' WithEvents so that handlers anywhere in the class can bind to them with Handles clauses.
Imports System.Runtime.InteropServices
Imports MySql.Data.MySqlClient
Imports System.IO.Ports

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class AlneTec
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared before baglanti because field initializers run top to bottom; swapping the two
    ''' lines would call baglan on Nothing and throw a NullReferenceException during construction.
    ''' </summary>
    Dim veritabanı As New veritabani()
    ''' <summary>
    ''' Obtained while the form is being constructed, so an exception from baglan surfaces from New
    ''' before any control exists.
    ''' </summary>
    Private baglanti As MySqlConnection = veritabanı.baglan()
    Private metotlar As New metotlar()
    ''' <summary>
    ''' One command object is reused across the form, and its CommandText, Connection and Parameters
    ''' keep whatever the previous use set, so parameters added earlier accumulate unless cleared.
    ''' </summary>
    Private sorgu As New MySqlCommand
    Dim adap As New MySqlDataAdapter
    ''' <summary>
    ''' MySql.Data allows only one open data reader per connection, so oku has to be closed before
    ''' sorgu or adap run another command on the same connection.
    ''' </summary>
    Private oku As MySqlDataReader
    ''' <summary>
    ''' doldur stays Nothing until assigned, while ds is created once; filling the same table name
    ''' into ds again appends rows unless the table is cleared first.
    ''' </summary>
    Dim doldur As DataTable
    Dim ds As New DataSet
    ''' <summary>
    ''' Holds the most recent dialog answer and is DialogResult.None until set.
    ''' </summary>
    Private sonuc As DialogResult
    ''' <summary>
    ''' Public so that code outside the form can read or set it; it is 0 until assigned.
    ''' </summary>
    Public statünumara As Integer = 0
    ''' <summary>
    ''' Nothing until assigned, so its string members cannot be called before that.
    ''' </summary>
    Dim temsil_bilgi As String = Nothing

    ''' <summary>
    ''' Field initializers above, including the request for baglanti, run before this body, so the
    ''' connection object already exists when InitializeComponent builds the controls.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

#Region "menu açıkmı kapalımı kontrolü"
    ''' <summary>
    ''' SetLastError:=True makes the Win32 error code readable through Marshal.GetLastWin32Error
    ''' right after the call; the Windows function returns True when a connection exists, writes its
    ''' state flags through the ByRef argument and expects ReservedValue to be 0.
    ''' </summary>
    <DllImport("wininet.dll", SetLastError:=True)> _
    Private Shared Function InternetGetConnectedState(ByRef Description As InternetGetConnectedStateFlags, ByVal ReservedValue As Integer) As Boolean
        ' Bu nesne flagleri almak icin kullanilacak.
    End Function
#End Region

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally guarantees that MyBase.Dispose runs even if disposing the container throws,
        ' so the base form's resources are still released.
        Try
            ' disposing is False on the finalizer path, where other managed objects must not be
            ' touched; components stays Nothing when no component needed a container, hence the
            ' check.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets any method in the class attach to these controls' events with a Handles
    ''' clause, and assigning a new instance to a field moves those handlers to it.
    ''' </summary>
    Friend WithEvents sorgula As System.Windows.Forms.Button
    Friend WithEvents mus_ara As System.Windows.Forms.TextBox
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents onay_tc As System.Windows.Forms.TextBox
    Friend WithEvents Button2_onay As System.Windows.Forms.Button
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents onay_son As System.Windows.Forms.TextBox
    Friend WithEvents onay_email As System.Windows.Forms.TextBox
    Friend WithEvents onay_web As System.Windows.Forms.TextBox
    Friend WithEvents onay_telefon As System.Windows.Forms.TextBox
    Friend WithEvents onay_soyadi As System.Windows.Forms.TextBox
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents onay_adi As System.Windows.Forms.TextBox
    Friend WithEvents onay_group As System.Windows.Forms.GroupBox
    Friend WithEvents onay_button As System.Windows.Forms.Button
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage8 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage9 As System.Windows.Forms.TabPage
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents departman As System.Windows.Forms.Label
    Friend WithEvents GroupBox14 As System.Windows.Forms.GroupBox
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents per_yetki As System.Windows.Forms.TextBox
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Combo_per As System.Windows.Forms.ComboBox
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents per_DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents per_button As System.Windows.Forms.Button
    Friend WithEvents GroupBox15 As System.Windows.Forms.GroupBox
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents combo_satis As System.Windows.Forms.ComboBox
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents satıs_text As System.Windows.Forms.TextBox
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents sat_button As System.Windows.Forms.Button
    Friend WithEvents satıs_DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents per_kisisel As System.Windows.Forms.Button
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents statü As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents GroupBox16 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox17 As System.Windows.Forms.GroupBox
    Friend WithEvents uyarı As System.Windows.Forms.Label
    Friend WithEvents GroupBox18 As System.Windows.Forms.GroupBox
    Friend WithEvents ayarbuttons As System.Windows.Forms.Button
    Friend WithEvents ayartexts2 As System.Windows.Forms.TextBox
    Friend WithEvents ayartexts1 As System.Windows.Forms.TextBox
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents GroupBox19 As System.Windows.Forms.GroupBox
    Friend WithEvents ayartextk As System.Windows.Forms.TextBox
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents DataGridkisisel As System.Windows.Forms.DataGridView
    Friend WithEvents GroupBox20 As System.Windows.Forms.GroupBox
    Friend WithEvents DataGridgiris_bilgi As System.Windows.Forms.DataGridView
    Friend WithEvents GroupBox21 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Clicks on a button column's cells are raised through the grid's CellClick and
    ''' CellContentClick events, not through an event of the column.
    ''' </summary>
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents GroupBox22 As System.Windows.Forms.GroupBox
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox5 As System.Windows.Forms.ComboBox
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents ComboBox6 As System.Windows.Forms.ComboBox
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents DataGridYP As System.Windows.Forms.DataGridView
    Friend WithEvents Button3YP As System.Windows.Forms.Button
    Friend WithEvents Button4YP As System.Windows.Forms.Button
    Friend WithEvents GroupBox23 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupUyari As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' uyari here and uyarı above are two separate labels whose names differ only in the dotless ı,
    ''' so a handler or assignment can easily target the wrong one.
    ''' </summary>
    Friend WithEvents uyari As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents mesajbutton As System.Windows.Forms.Button
    ''' <summary>
    ''' A Windows Forms timer raises Tick on the UI thread, so its handlers can update controls
    ''' directly.
    ''' </summary>
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents hızlimesaj As System.Windows.Forms.Button
    ''' <summary>
    ''' DoWork runs on a thread-pool thread, where controls must not be touched, while
    ''' ProgressChanged and RunWorkerCompleted return to the thread that called RunWorkerAsync.
    ''' baglanti and oku are single shared objects, so DoWork and UI code must not use them at the
    ''' same time.
    ''' </summary>
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker

End Class
