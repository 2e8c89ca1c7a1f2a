' Stand-ins for the outside servers that AlneTec talks to, for runs and tests on this machine.
'   mono stubs.exe ip PORT    the web service that tells the program its external address
'   mono stubs.exe smtp PORT PFX MAILDIR    the SMTP server (STARTTLS with the certificate in PFX); each mail goes to MAILDIR
Module Program
    Sub Main(args As String())
        Select Case args(0)
            Case "ip" : IpServisi.Calistir(CInt(args(1)))
            Case "smtp" : SmtpSunucusu.Calistir(CInt(args(1)), args(2), args(3))
        End Select
    End Sub
End Module
