Imports MySql.Data.MySqlClient

''' <summary>
''' Base of every test class: reloads the seeded database before each test, logs in through giris,
''' answers modal dialogs, and reads the database.
''' </summary>
Public MustInherit Class Ortak
    Implements IDisposable

    Public Shared ReadOnly Kok As String = IO.Path.GetFullPath("../../../..")
    ''' <summary>Captions and texts of the dialogs that Yanitla answered, in order.</summary>
    Protected Mesajlar As New List(Of String)
    Private ReadOnly islenen As New HashSet(Of Form)

    Sub New()
        Dim mysql As Process = Process.Start(New ProcessStartInfo("mysql") With {.UseShellExecute = False, .RedirectStandardInput = True})
        mysql.StandardInput.Write(IO.File.ReadAllText(Kok & "/src/veritabani.sql"))
        mysql.StandardInput.Close()
        mysql.WaitForExit()
        Global.AlneTec.giris.tc = Nothing
        Global.AlneTec.giris.per_id = Nothing
    End Sub

    ''' <summary>Logs in through a new giris form and returns the main window that it opened, or Nothing.</summary>
    Protected Function GirisYap(tc As String, sifre As String) As Global.AlneTec.AlneTec
        Dim g As New giris()
        g.Show()
        g.tcno.Text = tc
        g.sifre.Text = sifre
        g.girisyap.PerformClick()
        Application.DoEvents()
        If g.Visible Then g.Close() : Return Nothing
        Return Global.AlneTec.My.MyProject.Forms.AlneTec
    End Function

    ''' <summary>
    ''' Answers the next modal dialogs in order, one action each: the action gets the dialog (a
    ''' MessageBox or a form) and closes it, for example with Kapat(DialogResult.Yes).
    ''' </summary>
    Protected Sub Yanitla(ParamArray islemler() As Action(Of Form))
        Dim kuyruk As New Queue(Of Action(Of Form))(islemler)
        Bekle(kuyruk)
    End Sub

    Private Sub Bekle(kuyruk As Queue(Of Action(Of Form)))
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               Dim f As Form = Application.OpenForms.Cast(Of Form).LastOrDefault(Function(x) x.Modal AndAlso Not islenen.Contains(x))
                               If f Is Nothing Then Return
                               t.Stop()
                               islenen.Add(f)
                               Dim alan = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                               Mesajlar.Add(f.Text & ": " & If(alan Is Nothing, "", alan.GetValue(f)))
                               Dim islem As Action(Of Form) = kuyruk.Dequeue()
                               If kuyruk.Count > 0 Then Bekle(kuyruk)
                               islem(f)
                           End Sub
        t.Start()
    End Sub

    ''' <summary>Runs the message loop for the given milliseconds, so timers and workers can finish.</summary>
    Protected Shared Sub Pompala(ms As Integer)
        Dim son As Date = Date.Now.AddMilliseconds(ms)
        Do While Date.Now < son
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
    End Sub

    Protected Shared Function Kapat(sonuc As DialogResult) As Action(Of Form)
        Return Sub(f) f.DialogResult = sonuc
    End Function

    ''' <summary>The first column of the first row that the query returns.</summary>
    Protected Shared Function Deger(sql As String) As Object
        Using baglanti As MySqlConnection = veritabani.baglan()
            baglanti.Open()
            Return New MySqlCommand(sql, baglanti).ExecuteScalar()
        End Using
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            f.Dispose()
        Next
    End Sub
End Class
