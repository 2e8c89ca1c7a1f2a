Imports MySql.Data.MySqlClient

Public Class veritabani
    ''' <summary>
    ''' Returns a new, closed connection to the program's database; every caller opens and closes it itself.
    ''' </summary>
    Public Shared Function baglan() As MySqlConnection
        Return New MySqlConnection("server=localhost;database=alnetec;uid=alnetec;pwd=alnetec;charset=utf8mb4")
    End Function
End Class
