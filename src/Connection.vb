Imports MySql.Data.MySqlClient

Module connection
    ''' <summary>
    ''' Connection and command shared program-wide through this module.
    ''' </summary>
    Public cn As New MySqlConnection, cm As New MySqlCommand
    Public dr As MySqlDataReader

    ''' <summary>
    ''' Opens and immediately closes cn, so it returns normally only when the database is reachable.
    ''' </summary>
    Public Sub ConnectionDB()

        With cn
            .ConnectionString = "server=localhost;user id=root;password=;database=rental_system;"

            .Open()
            .Close()
        End With

    End Sub

End Module
