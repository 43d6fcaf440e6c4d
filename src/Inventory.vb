' Reads and writes the rental_system MySQL database for the WinForms screens: it loads inventory,
' rental lines, transactions and customers into the forms' ListView controls, and saves, updates
' or deletes rows from values typed into those forms. Each method reads its input from and writes
' its output to a form's default instance, so that form's controls must already hold the values it
' reads. The listing methods build a new command and reader on a fresh connection and close it in
' Finally. The writing methods open a local connection of their own and reuse the module's shared
' cmd. SelectDataList reads back the ListView that UpdateStockList fills, so that query's column
' order and those subitem indexes must change together.
Imports MySql.Data.MySqlClient
Imports System.Drawing.Printing
Imports System.Windows.Forms.VisualStyles.VisualStyleElement


Module Inventory

    Public con As New MySqlConnection("server=localhost;user id=root; password=; database=rental_system")
    ''' <summary>
    ''' Every method uses this command. The list methods replace it with a new one and dispose it in
    ''' Finally. The write methods set its text, connection and parameters afresh, which is why each
    ''' of them calls Parameters.Clear first.
    ''' </summary>
    Public cmd As New MySqlCommand
    Public da As New MySqlDataAdapter
    Public dt As New DataTable
    ''' <summary>
    ''' The list methods reassign conn, dr and sql. The write methods declare a local conn that
    ''' hides this field, so closing one never closes the other.
    ''' </summary>
    Private conn As MySqlConnection
    Private dr As MySqlDataReader
    Private sql As String

    Public Sub InventList(ByVal Inventorylist As String)
        Try
            conn = New MySqlConnection
            ' Allow Zero Datetime lets the connector return all-zero MySQL dates in Date_expired
            ' or Date_Released instead of failing on them.
            conn.ConnectionString = "server=localhost; userid=root; password=; database=rental_system;Allow Zero Datetime=True;"
            conn.Open()
            ' Single-argument concat returns the column as text. A NULL column comes back as
            ' DBNull, whose ToString is an empty string, so every cell below is a string. This
            ' query has 11 columns with Status last, one more than the Add and Update lists.
            sql = "SELECT concat(movie_id) as ID,  concat(movie_title) as TITLE, concat(movie_type) as TYPE, concat(movie_actors) as Actors, concat(movie_director) as Director, concat(movie_rate) as Rate, concat(qty) as Quantity, Date_expired  ,Date_Released, Price , Status FROM inventory ;"

            cmd = New MySqlCommand(sql, conn)
            dr = cmd.ExecuteReader()
            Dim itm As ListViewItem


            ' The list is cleared first so that a reload replaces the rows instead of adding a
            ' second copy.
            frmINVENTORY.ListView1.Items.Clear()

            Do While dr.Read()

                ' Column 0 (ID) becomes the item's own text and columns 1 to 10 become subitems 1
                ' to 10, so each subitem index matches its query position.
                itm = New ListViewItem(dr(0).ToString())
                itm.SubItems.Add(dr(1).ToString())
                itm.SubItems.Add(dr(2).ToString())
                itm.SubItems.Add(dr(3).ToString())
                itm.SubItems.Add(dr(4).ToString())
                itm.SubItems.Add(dr(5).ToString())
                itm.SubItems.Add(dr(6).ToString())
                itm.SubItems.Add(dr(7).ToString())
                itm.SubItems.Add(dr(8).ToString())
                itm.SubItems.Add(dr(9).ToString())
                itm.SubItems.Add(dr(10).ToString())
                frmINVENTORY.ListView1.Items.Add(itm)

            Loop
        Catch ex As MySqlException
            ' Only database errors are caught and shown. Any other exception still runs Finally
            ' and then reaches the caller.
            MsgBox(ex.Message)
        Finally
            conn.Close()
            cmd.Dispose()
        End Try
    End Sub


    Public Sub Add_stock(ByVal Inventorylist As String)

        ' VB's Or evaluates every test, but the result is the same: any one empty field shows the
        ' warning and returns before a connection is opened.
        If frmADDSTOCK.txtTITLE.Text = "" Or frmADDSTOCK.cmbGENRE.Text = "" Or frmADDSTOCK.txtACTORS.Text = "" Or frmADDSTOCK.txtDIRECTOR.Text = "" Or frmADDSTOCK.cmbRATING.Text = "" Or frmADDSTOCK.txtQUANTITY.Text = "" Or frmADDSTOCK.DateTimePicker1.Text = "" Or frmADDSTOCK.DateTimePicker2.Text = "" Or frmADDSTOCK.txtPrice.Text = "" Then
            MsgBox("Please complete the fields!", MsgBoxStyle.Exclamation, "System Message")
        Exit Sub
        End If
        ' Convert Zero Datetime makes all-zero dates read back as DateTime.MinValue.
        Dim conn = New MySqlConnection("Server = localhost; User Id = root; Password =; Database = rental_system; Convert Zero Datetime = True; Allow Zero Datetime = True;")
        ' Open sits outside the Try, so a connection failure goes to the caller instead of to the
        ' "Unable to save record!" box.
        conn.Open()
        Try
            ' movie_id and Status are not in the column list, so the table supplies their values.
            sql = "INSERT INTO inventory(movie_title, movie_type, movie_actors, movie_director, movie_rate, qty,Date_expired,Date_Released,Price) VALUES( @title, @genre, @actors, @director, @rating, @qty, @expired, @released, @price)"
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@title", frmADDSTOCK.txtTITLE.Text)
            cmd.Parameters.AddWithValue("@genre", frmADDSTOCK.cmbGENRE.Text)
            cmd.Parameters.AddWithValue("@actors", frmADDSTOCK.txtACTORS.Text)
            cmd.Parameters.AddWithValue("@director", frmADDSTOCK.txtDIRECTOR.Text)
            cmd.Parameters.AddWithValue("@rating", frmADDSTOCK.cmbRATING.Text)
            ' Quantity and price are sent as the raw box text, not as numbers, and the server does
            ' the conversion.
            cmd.Parameters.AddWithValue("@qty", frmADDSTOCK.txtQUANTITY.Text)
            ' DateTimePicker2 holds the expiry date and DateTimePicker1 the release date, the
            ' reverse of their numbering.
            cmd.Parameters.AddWithValue("@expired", frmADDSTOCK.DateTimePicker2.Text)
            cmd.Parameters.AddWithValue("@released", frmADDSTOCK.DateTimePicker1.Text)
            cmd.Parameters.AddWithValue("@price", frmADDSTOCK.txtPrice.Text)
            cmd.CommandText = sql
            cmd.Connection = conn
            cmd.ExecuteNonQuery()

            MsgBox("Record has been saved!", MsgBoxStyle.Information, "System Message")
            conn.Close()

        Catch ex As Exception
            ' Every exception, from the database or not, ends here with the same message, and the
            ' text of ex is not shown.
            MsgBox("Unable to save record!", MsgBoxStyle.Critical, "System Message")
            conn.Close()
            Exit Sub
        End Try
    End Sub

    Public Sub AddStockList(ByVal Inventorylist As String)
        Try
            conn = New MySqlConnection
            conn.ConnectionString = "server=localhost; userid=root; password=; database=rental_system;Convert Zero Datetime=True; Allow Zero Datetime = True;"
            conn.Open()
            ' This is InventList's query without Status, so frmADDSTOCK's list has ten columns, 0
            ' to 9.
            sql = "SELECT concat(movie_id) as ID, concat(movie_title) as TITLE, concat(movie_type) as TYPE, concat(movie_actors) as Actors, concat(movie_director) as Director, concat(movie_rate) as Rate, concat(qty) as Quantity , Date_expired,Date_Released,Price FROM inventory;"

            cmd = New MySqlCommand(sql, conn)
            dr = cmd.ExecuteReader()
            Dim itm As ListViewItem

            ' The list is cleared before the loop so that a reload after a save shows each row
            ' once.
            frmADDSTOCK.ListView1.Items.Clear()

            Do While dr.Read()

                itm = New ListViewItem(dr(0).ToString())
                itm.SubItems.Add(dr(1).ToString())
                itm.SubItems.Add(dr(2).ToString())
                itm.SubItems.Add(dr(3).ToString())
                itm.SubItems.Add(dr(4).ToString())
                itm.SubItems.Add(dr(5).ToString())
                itm.SubItems.Add(dr(6).ToString())
                itm.SubItems.Add(dr(7).ToString())
                itm.SubItems.Add(dr(8).ToString())
                itm.SubItems.Add(dr(9).ToString())
                frmADDSTOCK.ListView1.Items.Add(itm)

            Loop
        Catch ex As MySqlException
            MsgBox(ex.Message)
        Finally
            conn.Close()
            cmd.Dispose()
        End Try
    End Sub

    Public Sub SelectDataList(ByVal Inventorylistview As String)
        ' With nothing selected there is no row to copy, so the boxes keep their contents. Only
        ' the first selected item is read.
        If frmUPDATESTOCK.ListView1.SelectedItems.Count = 0 Then Exit Sub
        ' The subitem indexes follow UpdateStockList's SELECT: 1 title, 2 type, 3 actors, 4
        ' director, 5 rate, 6 quantity.
        frmUPDATESTOCK.txtID.Text = frmUPDATESTOCK.ListView1.SelectedItems.Item(0).Text
        frmUPDATESTOCK.txtTITLE.Text = frmUPDATESTOCK.ListView1.SelectedItems.Item(0).SubItems(1).Text
        frmUPDATESTOCK.cmbGENRE.Text = frmUPDATESTOCK.ListView1.SelectedItems.Item(0).SubItems(2).Text
        frmUPDATESTOCK.txtACTORS.Text = frmUPDATESTOCK.ListView1.SelectedItems.Item(0).SubItems(3).Text
        frmUPDATESTOCK.txtDIRECTOR.Text = frmUPDATESTOCK.ListView1.SelectedItems.Item(0).SubItems(4).Text
        frmUPDATESTOCK.cmbRATING.Text = frmUPDATESTOCK.ListView1.SelectedItems.Item(0).SubItems(5).Text
        frmUPDATESTOCK.txtQUANTITY.Text = frmUPDATESTOCK.ListView1.SelectedItems.Item(0).SubItems(6).Text
        ' In the SELECT order of UpdateStockList, 7 and 8 are the expiry and release dates (shown in
        ' the invariant culture's short date form) and 9 is Price.
        frmUPDATESTOCK.dtpEXPIRATION.Value = Date.Parse(frmUPDATESTOCK.ListView1.SelectedItems.Item(0).SubItems(7).Text, Globalization.CultureInfo.InvariantCulture)
        ' No Try surrounds these assignments, so a date cell that does not parse makes Date.Parse
        ' throw out of this method.
        frmUPDATESTOCK.dtpRELEASED.Value = Date.Parse(frmUPDATESTOCK.ListView1.SelectedItems.Item(0).SubItems(8).Text, Globalization.CultureInfo.InvariantCulture)
        frmUPDATESTOCK.txtPrice.Text = frmUPDATESTOCK.ListView1.SelectedItems.Item(0).SubItems(9).Text

    End Sub

    Public Sub UpdateItems(ByVal UpsInvent As String)

        ' Any empty box stops the update before the database is touched.
        If frmUPDATESTOCK.txtTITLE.Text = "" Or frmUPDATESTOCK.cmbGENRE.Text = "" Or frmUPDATESTOCK.txtACTORS.Text = "" Or frmUPDATESTOCK.txtDIRECTOR.Text = "" Or frmUPDATESTOCK.cmbRATING.Text = "" Or frmUPDATESTOCK.txtQUANTITY.Text = "" Or frmUPDATESTOCK.dtpEXPIRATION.Text = "" Or frmUPDATESTOCK.dtpRELEASED.Text = "" Or frmUPDATESTOCK.txtPrice.Text = "" Then
            MsgBox("Please complete the fields!", MsgBoxStyle.Exclamation, "System Message")
            Exit Sub
        End If

        ' Unlike the Add_stock connection, this connection string has no zero-date options.
        Dim conn = New MySqlConnection("Server = localhost; User Id = root; Password =; Database = rental_system")
        conn.Open()
        Try
            ' Quantity is written over the stock, as every other field is. SelectDataList fills
            ' txtQUANTITY with the current qty, so saving with the box left at 5 keeps 5.
            sql = "UPDATE  inventory set movie_id = @id,movie_title = @title , movie_type= @genre, movie_actors = @actors, movie_director= @director, movie_rate= @rating, qty = @qty,Date_expired = @expired,Date_Released = @released,Price = @price  where movie_id = @id "
            ' movie_id is both set to @id and matched on @id, so the key never changes. With txtID
            ' 7, row 7 gets the new values and keeps ID 7.
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@id", frmUPDATESTOCK.txtID.Text)
            cmd.Parameters.AddWithValue("@title", frmUPDATESTOCK.txtTITLE.Text)
            cmd.Parameters.AddWithValue("@genre", frmUPDATESTOCK.cmbGENRE.Text)
            cmd.Parameters.AddWithValue("@actors", frmUPDATESTOCK.txtACTORS.Text)
            cmd.Parameters.AddWithValue("@director", frmUPDATESTOCK.txtDIRECTOR.Text)
            cmd.Parameters.AddWithValue("@rating", frmUPDATESTOCK.cmbRATING.Text)
            ' Val keeps only the leading number. "3 copies" writes 3, and text with no leading
            ' digits writes 0.
            cmd.Parameters.AddWithValue("@qty", Val(frmUPDATESTOCK.txtQUANTITY.Text))
            ' The dates go in as the pickers' display text, so what the server receives depends on
            ' each picker's Format.
            cmd.Parameters.AddWithValue("@expired", frmUPDATESTOCK.dtpEXPIRATION.Text)
            cmd.Parameters.AddWithValue("@released", frmUPDATESTOCK.dtpRELEASED.Text)
            cmd.Parameters.AddWithValue("@price", frmUPDATESTOCK.txtPrice.Text)
            cmd.CommandText = sql
            cmd.Connection = conn
            cmd.ExecuteNonQuery()
            MsgBox("Record has been saved!", MsgBoxStyle.Information, "System Message")

            conn.Close()
            ' The update form is shown again only after a save succeeds, because the Catch returns
            ' before this line.
            frmUPDATESTOCK.Show()

        Catch ex As Exception
            MsgBox("Unable to save record!", MsgBoxStyle.Critical, "System Message")
            conn.Close()
            Exit Sub
        End Try
    End Sub
    Public Sub UpdateStockList(ByVal Inventorylist As String)
        Try
            conn = New MySqlConnection
            conn.ConnectionString = "server=localhost; userid=root; password=; database=rental_system;Allow Zero Datetime=True;"
            conn.Open()
            ' SelectDataList's subitem indexes 1 to 9 depend on this column order. Adding a column
            ' before Price shifts every index after it.
            sql = "SELECT concat(movie_id) as ID, concat(movie_title) as TITLE, concat(movie_type) as TYPE, concat(movie_actors) as Actors, concat(movie_director) as Director, concat(movie_rate) as Rate, concat(qty) as Quantity, Date_expired  ,Date_Released, Price  FROM inventory;"

            cmd = New MySqlCommand(sql, conn)
            dr = cmd.ExecuteReader()
            Dim itm As ListViewItem

            frmUPDATESTOCK.ListView1.Items.Clear()

            Do While dr.Read()

                itm = New ListViewItem(dr(0).ToString())
                itm.SubItems.Add(dr(1).ToString())
                itm.SubItems.Add(dr(2).ToString())
                itm.SubItems.Add(dr(3).ToString())
                itm.SubItems.Add(dr(4).ToString())
                itm.SubItems.Add(dr(5).ToString())
                itm.SubItems.Add(dr(6).ToString())
                itm.SubItems.Add(dr(7).ToString())
                itm.SubItems.Add(dr(8).ToString())
                itm.SubItems.Add(dr(9).ToString())
                frmUPDATESTOCK.ListView1.Items.Add(itm)

            Loop
        Catch ex As MySqlException
            MsgBox(ex.Message)
        Finally
            conn.Close()
            cmd.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Records one rental line, then takes its quantity off the stock. The two statements run
    ''' separately; a failed insert shows its message and leaves the stock as it is.
    ''' </summary>
    Public Sub less_records(ByVal Inventorylist As String)
        ' This one local connection is opened for the insert, closed, and then reopened for the
        ' stock update.
        Dim conn = New MySqlConnection("Server = localhost; User Id = root; Password =; Database = rental_system; Convert Zero Datetime = True; Allow Zero Datetime = True;")
        conn.Open()
        Try
            ' Details takes txtDirect and Price takes txtFinalPrice, and both are sent as text.
            sql = "INSERT INTO rental_records(Transaction,Title, Details, Price, Quantity) VALUES( @tran, @title, @details, @price, @quantity)"
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@tran", frmRENTAL.txtTran.Text)
            cmd.Parameters.AddWithValue("@title", frmRENTAL.txtTitle.Text)
            cmd.Parameters.AddWithValue("@details", frmRENTAL.txtDirect.Text)
            cmd.Parameters.AddWithValue("@price", frmRENTAL.txtFinalPrice.Text)
            cmd.Parameters.AddWithValue("@quantity", frmRENTAL.txtQuant.Text)
            cmd.CommandText = sql
            cmd.Connection = conn
            cmd.ExecuteNonQuery()
            conn.Close()
        Catch ex As Exception
            MsgBox("Unable to save record!", MsgBoxStyle.Critical, "System Message")
            conn.Close()
            Exit Sub
        End Try

        ' The first block closes the connection, so it has to be opened again here.
        conn.Open()
        Try
            ' The database reduces qty itself instead of the code reading it, changing it and
            ' writing it back. With qty 5 and txtQuant "2", the row ends at 3.
            sql = "UPDATE  inventory set qty = qty - @qty where movie_id = @id "
            cmd.Parameters.Clear()
            ' Val turns the box text into a number, so a blank box subtracts 0 and leaves qty as
            ' it was.
            cmd.Parameters.AddWithValue("@qty", Val(frmRENTAL.txtQuant.Text))
            ' The row is found by the ID in txtIDBOY, not by its title.
            cmd.Parameters.AddWithValue("@id", frmRENTAL.txtIDBOY.Text)


            cmd.CommandText = sql
            cmd.Connection = conn
            cmd.ExecuteNonQuery()
            ' This confirmation appears only after both the insert and the update have run.
            MsgBox(frmRENTAL.txtTitle.Text + " Insert to Data With the Transaction Number " + frmRENTAL.txtTran.Text, MsgBoxStyle.Information, "System Message")
            conn.Close()
        Catch ex As Exception
            MsgBox("Unable to save record!", MsgBoxStyle.Critical, "System Message")
            conn.Close()
            Exit Sub
        End Try
    End Sub

    Public Sub load_records(ByVal Inventorylist As String)
        Try
            conn = New MySqlConnection
            conn.ConnectionString = "server=localhost; userid=root; password=; database=rental_system;Allow Zero Datetime=True;"
            conn.Open()
            ' LIKE gets the transaction text as typed, with no wildcards added. It matches that
            ' transaction number unless the user types % or _ themselves.
            sql = "SELECT * FROM rental_records  where Transaction like @tran ;"

            ' A new command is built here, so no parameters carry over from the shared one.
            cmd = New MySqlCommand(sql, conn)
            cmd.Parameters.AddWithValue("@tran", frmRENTAL.txtTran.Text)
            dr = cmd.ExecuteReader()
            Dim itm As ListViewItem

            frmRENTAL.ListView1.Items.Clear()

            Do While dr.Read()

                ' SELECT * gives the cells in the table's column order, so adding or reordering
                ' columns in rental_records changes what each ListView column shows.
                itm = New ListViewItem(dr(0).ToString())
                itm.SubItems.Add(dr(1).ToString())
                itm.SubItems.Add(dr(2).ToString())
                itm.SubItems.Add(dr(3).ToString())
                itm.SubItems.Add(dr(4).ToString())
                itm.SubItems.Add(dr(5).ToString())
                frmRENTAL.ListView1.Items.Add(itm)

            Loop
        Catch ex As MySqlException
            MsgBox(ex.Message)
        Finally
            conn.Close()
            cmd.Dispose()
        End Try
    End Sub
    Public Sub save_transaction(ByVal Inventorylist As String)
        Dim conn = New MySqlConnection("Server = localhost; User Id = root; Password =; Database = rental_system; Convert Zero Datetime = True; Allow Zero Datetime = True;")
        conn.Open()
        Try
            ' This records the payment. Unlike the other saves, it shows no message on success.
            sql = "INSERT INTO transactions(Name_Applicant,TransNumber,CashAppli,ChangeAppli) VALUES( @name, @transno, @cash, @change)"
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@name", frmPAY.lblName.Text)
            cmd.Parameters.AddWithValue("@transno", frmPAY.lblTransNo.Text)
            ' Cash and change are saved as the text frmPAY displays.
            cmd.Parameters.AddWithValue("@cash", frmPAY.txtCash.Text)
            cmd.Parameters.AddWithValue("@change", frmPAY.lblChange.Text)
            cmd.CommandText = sql
            cmd.Connection = conn
            cmd.ExecuteNonQuery()
            conn.Close()
        Catch ex As Exception
            MsgBox("Unable to save record!", MsgBoxStyle.Critical, "System Message")
            conn.Close()
            Exit Sub
        End Try
    End Sub

    Public Sub transactions_Listahan(ByVal Inventorylist As String)
        Try
            conn = New MySqlConnection
            conn.ConnectionString = "server=localhost; userid=root; password=; database=rental_system;Allow Zero Datetime=True;"
            conn.Open()
            ' The four columns fill ListView columns 0 to 3 in this order.
            sql = "SELECT  Name_Applicant,TransNumber,CashAppli,ChangeAppli FROM transactions;"

            cmd = New MySqlCommand(sql, conn)
            dr = cmd.ExecuteReader()
            Dim itm As ListViewItem

            frmTRANSACTIONLIST.ListView1.Items.Clear()

            Do While dr.Read()

                itm = New ListViewItem(dr(0).ToString())
                itm.SubItems.Add(dr(1).ToString())
                itm.SubItems.Add(dr(2).ToString())
                itm.SubItems.Add(dr(3).ToString())
                frmTRANSACTIONLIST.ListView1.Items.Add(itm)

            Loop
        Catch ex As MySqlException
            MsgBox(ex.Message)
        Finally
            conn.Close()
            cmd.Dispose()
        End Try
    End Sub

    Public Sub search_cusName(ByVal Inventorylist As String)
        Try
            conn = New MySqlConnection
            conn.ConnectionString = "server=localhost; userid=root; password=; database=rental_system;Allow Zero Datetime=True;"
            conn.Open()
            ' The WHERE clause matches the same first-name, space, last-name string that column 1
            ' shows. A full name finds only an exact match unless the user adds % wildcards.
            sql = "SELECT customer_id,concat( firstname,' ', lastname), username, password, email, address, contact_number, city  FROM customer_acc  where concat( firstname,' ', lastname) like @name ;"

            cmd = New MySqlCommand(sql, conn)
            cmd.Parameters.AddWithValue("@name", frmCUSTOMERLIST.txtNAMESEARCH.Text)
            dr = cmd.ExecuteReader()
            Dim itm As ListViewItem


            frmCUSTOMERLIST.ListView1.Items.Clear()

            Do While dr.Read()

                itm = New ListViewItem(dr(0).ToString())
                itm.SubItems.Add(dr(1).ToString())
                itm.SubItems.Add(dr(2).ToString())
                ' Column 3 (password) is skipped, and that cell always shows eight asterisks.
                itm.SubItems.Add("********")
                itm.SubItems.Add(dr(4).ToString())
                itm.SubItems.Add(dr(5).ToString())
                ' The +63 prefix is added here, in front of the contact number as the database
                ' returns it.
                itm.SubItems.Add("(+63) " + dr(6).ToString())
                itm.SubItems.Add(dr(7).ToString())
                frmCUSTOMERLIST.ListView1.Items.Add(itm)

            Loop
        Catch ex As MySqlException
            MsgBox(ex.Message)
        Finally
            conn.Close()
            cmd.Dispose()
        End Try
    End Sub

    'DELETE USER
    Public Sub delete(ByVal Inventorylist As String)
        Dim conn = New MySqlConnection("Server = localhost; User Id = root; Password =; Database = rental_system; Convert Zero Datetime = True; Allow Zero Datetime = True;")
        conn.Open()

        Try
            ' This removes a customer account, not a movie, using the ID in frmDELETE.TextBox1.
            sql = "DELETE FROM  customer_acc  Where customer_id = @id"
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@id", frmDELETE.TextBox1.Text)

            cmd.CommandText = sql
            cmd.Connection = conn
            ' ExecuteNonQuery returns the number of rows deleted. A matching ID gives a count
            ' above 0 and the success box, and an unknown ID gives 0 and "No record found!".
            Dim deleted = cmd.ExecuteNonQuery()
            conn.Close()
            If deleted = 0 Then MsgBox("No record found!", MsgBoxStyle.Exclamation, "System Message") Else MsgBox("sucess")

        Catch ex As Exception
            MsgBox("Unable to delete record!", MsgBoxStyle.Critical, "System Message")
            conn.Close()
            Exit Sub
        End Try

    End Sub
End Module
