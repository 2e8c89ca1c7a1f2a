' Stand-in for the web service that tells a caller its external IP address: every HTTP request on
' localhost:PORT is answered with the caller's address as plain text.
Imports System.Net
Imports System.Net.Sockets
Imports System.Text

Module IpServisi
    Sub Calistir(port As Integer)
        Dim dinleyici As New TcpListener(IPAddress.Loopback, port)
        dinleyici.Start()
        Console.WriteLine("ip stand-in listening on " & port)
        Do
            Using istemci As TcpClient = dinleyici.AcceptTcpClient()
                Dim akis As NetworkStream = istemci.GetStream()
                Dim okuyucu As New IO.StreamReader(akis, Encoding.ASCII)
                Do While okuyucu.ReadLine() <> ""
                Loop
                Dim adres As String = CType(istemci.Client.RemoteEndPoint, IPEndPoint).Address.ToString()
                Dim cevap As Byte() = Encoding.ASCII.GetBytes("HTTP/1.0 200 OK" & vbCrLf & "Content-Type: text/plain" & vbCrLf & "Content-Length: " & adres.Length & vbCrLf & "Connection: close" & vbCrLf & vbCrLf & adres)
                akis.Write(cevap, 0, cevap.Length)
            End Using
        Loop
    End Sub
End Module
