Public Class metotlar
    ''' <summary>
    ''' The external address that the service at My.Settings.ipservis reports, or an empty text when it can't be reached.
    ''' </summary>
    Public Shared Function DisIpGetir() As String
        Try
            Using istemci As New Net.WebClient()
                Return istemci.DownloadString(My.Settings.ipservis).Trim()
            End Using
        Catch ex As Exception
            Return ""
        End Try
    End Function
End Class
