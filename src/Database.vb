Imports System.Data
Imports MySql.Data.MySqlClient

Module Database
    Private ConnectionString As String = "server=localhost; port=3306; user id=root; password=; database=rental_system;"
    Public dbConnection As New MySqlConnection(ConnectionString)

    Public DataReader As MySqlDataReader
    Public dbCommand As MySqlCommand

    ''' <summary>
    ''' Callers share one connection for the whole program; this opens it only when it is not
    ''' already Open, so calling it before each query is harmless.
    ''' </summary>
    Public Sub OpenConnection()
        If dbConnection.State = ConnectionState.Open Then
            '//do nothing
        Else
            dbConnection.Open()
        End If
    End Sub

End Module
