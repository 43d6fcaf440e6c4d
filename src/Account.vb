Imports Bunifu.Framework.UI
Imports System.Data
Imports MySql.Data.MySqlClient

Module Account
    ''' <summary>
    ''' Shared connection that LogCustomer, chck, LogAdmin and DisplayCustomer each overwrite with a
    ''' newly built connection before using it.
    ''' </summary>
    Dim conn As New MySqlConnection

    ''' <summary>
    ''' Connection string used by the two login routines and chck. DisplayCustomer sets an
    ''' equivalent string of its own.
    ''' </summary>
    Private loginConnectionString As String = "Server=127.0.0.1;Port=3306;Database=rental_system;Uid=root; Pwd=;"
    '**********Sign Up************'
    Public con As New MySqlConnection("server=localhost;user id=root; password=; database=rental_system")
    ''' <summary>
    ''' Module-wide command. SignUp reuses this instance and clears its parameters, while the login
    ''' and display routines replace it with a new command object.
    ''' </summary>
    Public cmd As New MySqlCommand
    Public da As New MySqlDataAdapter
    Public dt As New DataTable
    ''' <summary>
    ''' Reader shared by the login and display routines, filled from cmd.ExecuteReader each time.
    ''' </summary>
    Dim dr As MySqlDataReader
    ''' <summary>
    ''' Query text, overwritten by each routine just before it builds or assigns its command.
    ''' </summary>
    Dim sql As String
    Dim ss As String

    ''' <summary>
    ''' Inserts one customer_acc row from the frmSIGNUP controls, but only after checking that none
    ''' of the eight inputs is empty.
    ''' </summary>
    Public Sub SignUp(SignUpdate As String)
        ' The condition is true when any field is blank. For example, an empty city alone shows
        ' the warning and skips the insert.
        If frmSIGNUP.txtFname.Text = "" Or frmSIGNUP.txtLname.Text = "" Or frmSIGNUP.txtUser.Text = "" Or frmSIGNUP.txtPass.Text = "" Or frmSIGNUP.txtEmail.Text = "" Or frmSIGNUP.txtAddress.Text = "" Or frmSIGNUP.msktxtNumber.Text = "" Or frmSIGNUP.txtCity.Text = "" Then
            MsgBox("Please complete the fields!", MsgBoxStyle.Exclamation, "System Message")
            Exit Sub
        End If
        ' This local con hides the module-level con, so the insert runs on this new connection.
        Dim con As New MySqlConnection("Server = localhost; User Id = root; Password =; Database = rental_system")

        Try
            con.Open()

            sql = "INSERT INTO customer_acc(firstname, lastname, username, password, email, address,contact_number,city) VALUES(@firstname, @lastname, @username, @password, @email, @address, @contact_number, @city)"
            cmd.CommandText = sql
            cmd.Connection = con
            ' Clearing is required because cmd is shared. Without it, a second sign-up would still
            ' carry the previous call's parameters.
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@firstname", frmSIGNUP.txtFname.Text)
            cmd.Parameters.AddWithValue("@lastname", frmSIGNUP.txtLname.Text)
            cmd.Parameters.AddWithValue("@username", frmSIGNUP.txtUser.Text)
            cmd.Parameters.AddWithValue("@password", frmSIGNUP.txtPass.Text)
            cmd.Parameters.AddWithValue("@email", frmSIGNUP.txtEmail.Text)
            cmd.Parameters.AddWithValue("@address", frmSIGNUP.txtAddress.Text)
            cmd.Parameters.AddWithValue("@contact_number", frmSIGNUP.msktxtNumber.Text)
            cmd.Parameters.AddWithValue("@city", frmSIGNUP.txtCity.Text)
            ' The values travel as parameters, so quotes typed into the text boxes are stored as
            ' data and not read as SQL.
            cmd.ExecuteNonQuery()
            MsgBox("Record has been saved!", MsgBoxStyle.Information, "System Message")
            con.Close()

        Catch ex As Exception
            ' Every failure, whether opening the connection or inserting the row, ends here with
            ' one message. Close is repeated because there is no Finally block.
            MsgBox("Unable to save record!", MsgBoxStyle.Critical, "System Message")
            con.Close()

        End Try


    End Sub
    ''' <summary>
    ''' Empties the eight sign-up inputs. It does not touch the database.
    ''' </summary>
    Public Sub ClearData(ClearingData As String)

        '----------clear----------
        Call frmSIGNUP.txtFname.Clear()
        Call frmSIGNUP.txtLname.Clear()
        Call frmSIGNUP.txtUser.Clear()
        Call frmSIGNUP.txtPass.Clear()
        Call frmSIGNUP.txtAddress.Clear()
        Call frmSIGNUP.msktxtNumber.Clear()

        Call frmSIGNUP.txtEmail.Clear()
        Call frmSIGNUP.txtCity.Clear()

    End Sub
    '************Log IN***************************'

    Public Sub LogCustomer(ByVal LoginUser As String)
        Try
            conn = New MySqlConnection(loginConnectionString)
            conn.Open()
            ' Both credentials are passed as parameters. Any returned row counts as a successful
            ' login.
            sql = "select * from customer_acc where Username = @username And Password = @password;"
            conn.Close()
            conn = New MySqlConnection(loginConnectionString)
            conn.Open()
            cmd = New MySqlCommand(sql, conn)
            cmd.Parameters.AddWithValue("@username", frmLOGIN.txtUser.Text)
            cmd.Parameters.AddWithValue("@password", frmLOGIN.txtPass.Text)
            dr = cmd.ExecuteReader

            ' Only the first row is examined. A match shows frmCLIENTMAIN and hides the login
            ' form. Otherwise both login boxes are emptied for another attempt.
            If dr.Read Then
                MsgBox("Welcome Client", vbInformation)
                frmCLIENTMAIN.Show()
                frmLOGIN.Hide()

            Else
                MsgBox("Please Try Again", vbExclamation)
                Call frmLOGIN.txtUser.Clear()
                Call frmLOGIN.txtPass.Clear()

            End If
            dr.Close()
            conn.Close()
        Catch ex As Exception
            ' Errors from opening, querying or reading all end here with the same generic message.
            MsgBox("error", vbOKOnly)
            conn.Close()
        End Try
    End Sub

    Public Sub chck(checkbox As String)
        Try
            conn = New MySqlConnection(loginConnectionString)
            conn.Open()
            Dim firstNameQuery = "select firstname  from customer_acc;"

            conn = New MySqlConnection(loginConnectionString)
            conn.Open()
            If frmLOGIN.txtUser.Text = firstNameQuery Then
            End If
        Catch ex As Exception
            MsgBox("error", vbOKOnly)
        End Try


    End Sub
    '**********LOG IN ADMIN*****************************'
    Public Sub LogAdmin(ByVal LoginAdministrator As String)
        ' Follows the same steps as LogCustomer, but queries admin_acc using the user name and
        ' password from frmADMIN.
        Try
            conn = New MySqlConnection(loginConnectionString)
            conn.Open()
            sql = "select * from admin_acc where Username = @username And Password = @password;"
            conn.Close()
            conn = New MySqlConnection(loginConnectionString)
            conn.Open()
            cmd = New MySqlCommand(sql, conn)
            cmd.Parameters.AddWithValue("@username", frmADMIN.txtUser.Text)
            cmd.Parameters.AddWithValue("@password", frmADMIN.txtPass.Text)
            dr = cmd.ExecuteReader

            ' On a match frmADMIN is shown. On no match its user name is cleared, the form is
            ' closed and its password box is cleared.
            If dr.Read Then
                MsgBox("Welcome Client", vbInformation)
                frmADMIN.Show()

            Else
                MsgBox("Please Try Again", vbExclamation)
                Call frmADMIN.txtUser.Clear()
                frmADMIN.Close()
                Call frmADMIN.txtPass.Clear()

            End If
            dr.Close()
            conn.Close()
        Catch ex As Exception
            MsgBox("error", vbOKOnly)
            conn.Close()
        End Try
    End Sub
    '**********DISPLAY CUSTOMER READ DATABASE*****************************'
    Public Sub DisplayCustomer(ByVal ListCustomer As String)
        Dim lvItem As ListViewItem

        Try
            conn = New MySqlConnection
            conn.ConnectionString = "server=localhost; userid=root; password=; database=rental_system;"
            conn.Open()
            ' The loop reads fields by position, so this column order matters. Index 1 is the
            ' joined full name and index 3 is the password column.
            sql = "SELECT customer_id,concat( firstname,' ', lastname), username, password, email, address, contact_number, city FROM customer_acc WHERE customer_id"
            cmd = New MySqlCommand(sql, conn)
            dr = cmd.ExecuteReader

            ' Existing items are removed first, so repeated calls replace the list instead of
            ' appending to it.
            frmCUSTOMERLIST.ListView1.Items.Clear()
            Do While dr.Read = True
                lvItem = New ListViewItem(dr(0).ToString)
                lvItem.SubItems.Add(dr(1).ToString)
                lvItem.SubItems.Add(dr(2).ToString)
                ' The password value is never copied into the list. A fixed mask is shown in its
                ' place.
                lvItem.SubItems.Add("********")
                lvItem.SubItems.Add(dr(4).ToString)
                lvItem.SubItems.Add(dr(5).ToString)
                ' The prefix is added for display only. For example, a stored 9171234567 appears
                ' as "(+63) 9171234567".
                lvItem.SubItems.Add("(+63) " + dr(6).ToString)
                lvItem.SubItems.Add(dr(7).ToString)

                Call frmCUSTOMERLIST.ListView1.Items.Add(lvItem)

            Loop
        Catch myerror As MySqlException
            MsgBox(myerror.Message)
        Finally
            ' Runs whether reading succeeded or failed, closing the connection and disposing the
            ' command.
            conn.Close()
            cmd.Dispose()
        End Try
    End Sub


End Module
