''' <summary>The stock, rentals and payments.</summary>
Public Class InventoryTests
    Inherits WindowTest

    ''' <summary>
    ''' Random prefix; movie titles, transaction numbers and the pay test's user name start with it
    ''' so the teardown finds them.
    ''' </summary>
    Private ReadOnly tag As String = "t" & Guid.NewGuid().ToString("N").Substring(0, 8)

    <TearDown>
    Public Sub RemoveTestRows()
        Rows("DELETE FROM inventory WHERE movie_title LIKE @0", tag & "%")
        ' The pattern also removes the second transaction, prefix plus x, that the rent test adds.
        Rows("DELETE FROM rental_records WHERE Transaction LIKE @0", tag & "%")
        Rows("DELETE FROM transactions WHERE TransNumber LIKE @0", tag & "%")
        Rows("DELETE FROM customer_acc WHERE username = @0", tag)
    End Sub

    ''' <summary>
    ''' Adds a tagged movie with five in stock and fixed expiry and release dates, returning its
    ''' generated id.
    ''' </summary>
    Private Function AddMovie(title As String, price As Integer) As Integer
        Rows("INSERT INTO inventory(movie_title, movie_type, movie_actors, movie_director, movie_rate, qty, Date_expired, Date_Released, Price, Status) VALUES(@0, 'Comedy', 'Vic Sotto', 'Jose Javier', 'PG', 5, '2021-06-30', '2020-01-15', @1, 'Available')", tag & title, price)
        Return CInt(Rows("SELECT movie_id FROM inventory WHERE movie_title = @0", tag & title)(0)(0))
    End Function

    Private Shared Function Cells(item As ListViewItem) As String()
        Return item.SubItems.Cast(Of ListViewItem.ListViewSubItem).Select(Function(s) s.Text).ToArray()
    End Function

    ''' <summary>
    ''' The one item whose first column is the id; Single throws on none or several.
    ''' </summary>
    Private Shared Function Row(list As ListView, id As Integer) As String()
        Return Cells(list.Items.Cast(Of ListViewItem).Single(Function(i) i.Text = id.ToString()))
    End Function

    <Test>
    Public Sub MoviesListsEachMovieUnderItsHeaders()
        Dim id = AddMovie("Movie", 50)
        Forms.frmCLIENTMAIN.Show()
        Click(Forms.frmCLIENTMAIN.btnMOVIES)
        Dim list = Forms.frmINVENTORY.ListView1
        Dim cell = Row(list, id)
        ' The list holds every inventory row, not just the test's.
        Assert.That(list.Items.Count, [Is].EqualTo(CInt(Rows("SELECT COUNT(*) FROM inventory")(0)(0))))
        Assert.That(list.Columns.Cast(Of ColumnHeader).Select(Function(c) c.Text), [Is].EqualTo({"ID", "Title", "Genre", "Actors", "Director", "Rate", "Quantity", "Date Expiration", "Date Released", "Price", "Status"}))
        Assert.That(cell.Take(7), [Is].EqualTo({id.ToString(), tag & "Movie", "Comedy", "Vic Sotto", "Jose Javier", "PG", "5"}))
        ' Dates are parsed, not compared as text, because their printed form depends on the
        ' culture; column 7 is expiry and 8 release, as the headers name them.
        Assert.That({Date.Parse(cell(7)), Date.Parse(cell(8))}, [Is].EqualTo({New Date(2021, 6, 30), New Date(2020, 1, 15)}))
        ' Val takes the leading number, so a price shown with decimals still compares as "50".
        Assert.That({Val(cell(9)).ToString(), cell(10)}, [Is].EqualTo({"50", "Available"}))
    End Sub

    ''' <summary>
    ''' DateTimePicker1 is the release date and DateTimePicker2 the expiry, as the saved row checked
    ''' below bears out; quantity is a parameter so a non-number can be tried.
    ''' </summary>
    Private Function OpenAddStock(quantity As String) As VRS.frmADDSTOCK
        Forms.frmADMIN.Show()
        Click(Forms.frmADMIN.btnADDSTOCK)
        Dim f = Forms.frmADDSTOCK
        f.txtTITLE.Text = tag & "New"
        f.cmbGENRE.Text = "Comedy"
        f.txtACTORS.Text = "Vic Sotto"
        f.txtDIRECTOR.Text = "Jose Javier"
        f.cmbRATING.SelectedItem = "PG"
        f.txtQUANTITY.Text = quantity
        f.txtPrice.Text = "45"
        f.DateTimePicker1.Value = New Date(2020, 1, 15)
        f.DateTimePicker2.Value = New Date(2021, 6, 30)
        Return f
    End Function

    <Test>
    Public Sub AddStockSavesTheMovieWithBothDates()
        Dim f = OpenAddStock("4")
        Assert.That(Answer(Sub() Click(f.btnSAVE)), [Is].EqualTo({"Record has been saved!"}))
        Dim saved = Rows("SELECT movie_type, movie_actors, movie_director, movie_rate, qty, Date_Released, Date_expired, Price FROM inventory WHERE movie_title = @0", tag & "New")
        ' Values come back typed: qty as an Integer, price as a Decimal, dates as Date.
        Assert.That(saved.Single(), [Is].EqualTo(New Object() {"Comedy", "Vic Sotto", "Jose Javier", "PG", 4, New Date(2020, 1, 15), New Date(2021, 6, 30), 45D}))
    End Sub

    <Test>
    Public Sub AddStockRefusesAnEmptyBoxOrAQuantityThatIsNoNumber()
        Dim f = OpenAddStock("4")
        f.txtACTORS.Clear()
        ' An empty actors box is caught with its own message.
        Assert.That(Answer(Sub() Click(f.btnSAVE)), [Is].EqualTo({"Please complete the fields!"}))
        f.txtACTORS.Text = "Vic Sotto"
        f.txtQUANTITY.Text = "four"
        ' A quantity that is no number passes the empty-box check but gets the save error; neither
        ' attempt leaves a row.
        Assert.That(Answer(Sub() Click(f.btnSAVE)), [Is].EqualTo({"Unable to save record!"}))
        Assert.That(Rows("SELECT * FROM inventory WHERE movie_title = @0", tag & "New"), [Is].Empty)
    End Sub

    Private Function OpenUpdateStock() As VRS.frmUPDATESTOCK
        Forms.frmADMIN.Show()
        Click(Forms.frmADMIN.btnUPDATESTOCK)
        Return Forms.frmUPDATESTOCK
    End Function

    <Test>
    Public Sub UpdateStockCopiesTheClickedRowAndSavesWhatTheFormShows()
        Dim id = AddMovie("Movie", 50)
        Dim f = OpenUpdateStock()
        Dim item = f.ListView1.Items.Cast(Of ListViewItem).Single(Function(i) i.Text = id.ToString())
        item.Selected = True
        item.Focused = True
        ' Selecting and focusing the item, then clicking the list, copies that row into the edit
        ' boxes.
        Click(f.ListView1)
        Dim boxes As Control() = {f.txtID, f.txtTITLE, f.cmbGENRE, f.txtACTORS, f.txtDIRECTOR, f.cmbRATING, f.txtQUANTITY}
        Assert.That(boxes.Select(Function(b) b.Text), [Is].EqualTo({id.ToString(), tag & "Movie", "Comedy", "Vic Sotto", "Jose Javier", "PG", "5"}))
        Assert.That({Val(f.txtPrice.Text), f.dtpEXPIRATION.Value, f.dtpRELEASED.Value}, [Is].EqualTo({50, New Date(2021, 6, 30), New Date(2020, 1, 15)}))
        f.txtTITLE.Text = tag & "Renamed"
        ' Set through SelectedItem, so R-13 must be one of the combo's items for the save to carry
        ' it.
        f.cmbRATING.SelectedItem = "R-13"
        Assert.That(Answer(Sub() Click(f.btnSAVE)), [Is].EqualTo({"Record has been saved!"}))
        ' Quantity and both dates come back unchanged, each date in its own column.
        Assert.That(Rows("SELECT movie_title, movie_rate, qty, Date_expired, Date_Released FROM inventory WHERE movie_id = @0", id).Single(), [Is].EqualTo(New Object() {tag & "Renamed", "R-13", 5, New Date(2021, 6, 30), New Date(2020, 1, 15)}))
    End Sub

    <Test>
    Public Sub UpdateStockShowsEachDateUnderItsHeader()
        Dim id = AddMovie("Movie", 50)
        ' The update window's list puts the two dates in the same column order.
        Dim cell = Row(OpenUpdateStock().ListView1, id)
        Dim headers = Forms.frmUPDATESTOCK.ListView1.Columns
        Assert.That({headers(7).Text, headers(8).Text}, [Is].EqualTo({"Date Expiration", "Date Released"}))
        Assert.That({Date.Parse(cell(7)), Date.Parse(cell(8))}, [Is].EqualTo({New Date(2021, 6, 30), New Date(2020, 1, 15)}))
    End Sub

    ''' <summary>
    ''' Fills the rental boxes with the prefix as transaction number and 3 days as details, presses
    ''' Rent and returns the message texts.
    ''' </summary>
    Private Function Rent(id As Integer, title As String, price As String, quantity As String) As List(Of String)
        Dim f = Forms.frmRENTAL
        f.txtTran.Text = tag
        f.txtIDBOY.Text = id.ToString()
        f.txtTitle.Text = title
        f.txtDirect.Text = "3 days"
        f.txtQuant.Text = quantity
        f.txtFinalPrice.Text = price
        Return Answer(Sub() Click(f.btnRENT))
    End Function

    <Test>
    Public Sub RentRecordsTheLineAndTakesItOffTheStock()
        Dim id = AddMovie("Movie", 50)
        ' One earlier line under the same transaction and one under prefix plus x; the list
        ' afterwards must show the first but not the second.
        Rows("INSERT INTO rental_records(Transaction, Title, Details, Price, Quantity) VALUES(@0, 'Earlier', '', 30, 1), (@1, 'Other', '', 10, 1)", tag, tag & "x")
        Forms.frmCLIENTMAIN.Show()
        Click(Forms.frmCLIENTMAIN.btnRENT)
        ' An empty price is refused and the stock stays at 5, so nothing is taken off when the
        ' save fails.
        Assert.That(Rent(id, "Movie", "", "2"), [Is].EqualTo({"Unable to save record!"}))
        Assert.That(Rows("SELECT qty FROM inventory WHERE movie_id = @0", id).Single()(0), [Is].EqualTo(5))
        Assert.That(Rent(id, "Movie", "100", "2"), [Is].EqualTo({"Movie Insert to Data With the Transaction Number " & tag}))
        Assert.That(Rows("SELECT Title, Details, Price, Quantity FROM rental_records WHERE Transaction = @0 AND Title = 'Movie'", tag).Single(), [Is].EqualTo(New Object() {"Movie", "3 days", 100D, 2}))
        ' Renting 2 of 5 leaves 3.
        Assert.That(Rows("SELECT qty FROM inventory WHERE movie_id = @0", id).Single()(0), [Is].EqualTo(3))
        ' Column 2 holds the title; order is not checked.
        Assert.That(Forms.frmRENTAL.ListView1.Items.Cast(Of ListViewItem).Select(Function(i) i.SubItems(2).Text), [Is].EquivalentTo({"Earlier", "Movie"}))
    End Sub

    <Test>
    Public Sub PayShowsTheChangeAndRecordsThePayment()
        ' Logging in through the window leaves the prefix in the log-in box, which the pay window
        ' then shows as the name.
        Rows("INSERT INTO customer_acc(username, password) VALUES(@0, 'pw')", tag)
        Forms.frmMAIN.Show()
        Click(Forms.frmMAIN.btnLOGIN)
        Forms.frmLOGIN.txtUser.Text = tag
        Forms.frmLOGIN.txtPass.Text = "pw"
        Answer(Sub() Click(Forms.frmLOGIN.btnLOGIN))
        ' The successful log-in opened the client window whose Rent button is clicked here.
        Click(Forms.frmCLIENTMAIN.btnRENT)
        Rent(AddMovie("One", 50), "One", "50", "1")
        ' Two lines of 50 and 30, so the rental list's Price column totals 80.
        Rent(AddMovie("Two", 30), "Two", "30", "1")
        Click(Forms.frmRENTAL.btnPAY)
        Dim f = Forms.frmPAY
        ' With a thousands comma the payment is refused with the save error; Val alone would read
        ' this text as 1.
        f.txtCash.Text = "1,000"
        Assert.That(Answer(Sub() Click(f.btnPAY)), [Is].EqualTo({"Unable to save record!"}))
        f.txtCash.Text = "100"
        Click(f.btnPAY)
        ' 100 cash less 80 of rentals leaves 20 change.
        Assert.That({f.lblName.Text, f.lblTransNo.Text, f.lblChange.Text}, [Is].EqualTo({tag, tag, "20"}))
        Assert.That(Rows("SELECT Name_Applicant, CashAppli, ChangeAppli FROM transactions WHERE TransNumber = @0", tag).Single(), [Is].EqualTo(New Object() {tag, 100D, 20D}))
    End Sub

    <Test>
    Public Sub PaymentsListShowsEachPayment()
        Rows("INSERT INTO transactions(Name_Applicant, TransNumber, CashAppli, ChangeAppli) VALUES('juan', @0, 100, 20)", tag)
        Forms.frmADMIN.Show()
        Click(Forms.frmADMIN.btnTRANSACTIONS)
        Dim list = Forms.frmTRANSACTIONLIST.ListView1
        Assert.That(list.Items.Count, [Is].EqualTo(CInt(Rows("SELECT COUNT(*) FROM transactions")(0)(0))))
        ' Columns are name, transaction number, cash and change; the test row is found by its
        ' transaction number in column 1.
        Dim shown = Cells(list.Items.Cast(Of ListViewItem).Single(Function(i) i.SubItems(1).Text = tag))
        ' Cash and change go through Val, so a decimal display still compares as 100 and 20.
        Assert.That({shown(0), Val(shown(2)).ToString(), Val(shown(3)).ToString()}, [Is].EqualTo({"juan", "100", "20"}))
    End Sub
End Class
