' Stand-ins for the outside servers that AlneTec talks to, for runs and tests on this machine.
'   mono stubs.exe ip PORT    the web service that tells the program its external address
Module Program
    Sub Main(args As String())
        Select Case args(0)
            Case "ip" : IpServisi.Calistir(CInt(args(1)))
        End Select
    End Sub
End Module
