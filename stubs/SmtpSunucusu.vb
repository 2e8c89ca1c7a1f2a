' Stand-in for the SMTP server that kisisel.kodgonder sends the e-mail code to: on localhost:PORT it
' answers EHLO, STARTTLS (with the certificate in PFX), AUTH LOGIN/PLAIN, MAIL, RCPT, DATA and QUIT,
' writes each mail to MAILDIR as one .eml file and prints one line for it.
Imports System.Net
Imports System.Net.Security
Imports System.Net.Sockets
Imports System.Security.Cryptography.X509Certificates
Imports System.Text

Module SmtpSunucusu
    Sub Calistir(port As Integer, pfx As String, klasor As String)
        Dim sertifika As New X509Certificate2(pfx, "")
        IO.Directory.CreateDirectory(klasor)
        Dim dinleyici As New TcpListener(IPAddress.Loopback, port)
        dinleyici.Start()
        Console.WriteLine("smtp stand-in listening on " & port & ", mail in " & klasor)
        Do
            Using istemci As TcpClient = dinleyici.AcceptTcpClient()
                Try
                    Konus(istemci.GetStream(), sertifika, klasor)
                Catch ex As Exception
                    Console.WriteLine("smtp: " & ex.Message)
                End Try
            End Using
        Loop
    End Sub

    Private Sub Konus(akis As IO.Stream, sertifika As X509Certificate2, klasor As String)
        Dim okuyucu As New IO.StreamReader(akis, Encoding.UTF8)
        Dim yazici As New IO.StreamWriter(akis, New UTF8Encoding(False)) With {.AutoFlush = True, .NewLine = vbCrLf}
        Dim alicilar As New List(Of String)
        yazici.WriteLine("220 mail.posta.example ESMTP")
        Do
            Dim satir As String = okuyucu.ReadLine()
            If satir Is Nothing Then Return
            Dim parca() As String = satir.Split(" "c)
            Select Case parca(0).ToUpperInvariant()
                Case "EHLO", "HELO"
                    yazici.WriteLine("250-mail.posta.example" & vbCrLf & "250-STARTTLS" & vbCrLf & "250 AUTH LOGIN PLAIN")
                Case "STARTTLS"
                    yazici.WriteLine("220 Ready to start TLS")
                    Dim ssl As New SslStream(akis)
                    ssl.AuthenticateAsServer(sertifika)
                    akis = ssl
                    okuyucu = New IO.StreamReader(ssl, Encoding.UTF8)
                    yazici = New IO.StreamWriter(ssl, New UTF8Encoding(False)) With {.AutoFlush = True, .NewLine = vbCrLf}
                ' Any user and password are accepted with 235; a real server checks them and
                ' answers 535 when they are wrong.
                Case "AUTH"
                    ' LOGIN asks for the user and the password, PLAIN for one line, less what came with AUTH.
                    For i As Integer = parca.Length - 1 To If(parca(1).ToUpperInvariant() = "LOGIN", 2, 1)
                        yazici.WriteLine("334 ")
                        okuyucu.ReadLine()
                    Next
                    yazici.WriteLine("235 Authentication successful")
                Case "RCPT"
                    alicilar.Add(satir.Substring(satir.IndexOf(":"c) + 1).Trim())
                    yazici.WriteLine("250 OK")
                Case "DATA"
                    yazici.WriteLine("354 End data with <CR><LF>.<CR><LF>")
                    Dim posta As New StringBuilder
                    satir = okuyucu.ReadLine()
                    Do Until satir = "."
                        posta.Append(If(satir.StartsWith("."), satir.Substring(1), satir)).Append(vbCrLf)
                        satir = okuyucu.ReadLine()
                    Loop
                    Dim dosya As String = IO.Path.Combine(klasor, Date.Now.ToString("yyyyMMdd-HHmmss-fffffff") & ".eml")
                    IO.File.WriteAllText(dosya, posta.ToString())
                    Console.WriteLine("mail to " & String.Join(", ", alicilar) & ": " & dosya)
                    alicilar.Clear()
                    yazici.WriteLine("250 OK")
                Case "QUIT"
                    yazici.WriteLine("221 Bye")
                    Return
                ' Any other command, unknown ones included, gets 250 OK, whereas a real server
                ' answers 500 to a command it doesn't know.
                Case Else
                    yazici.WriteLine("250 OK")
            End Select
        Loop
    End Sub
End Module
