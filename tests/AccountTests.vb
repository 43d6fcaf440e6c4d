''' <summary>Customers sign up and log in, the administrator logs in and keeps the customer list.</summary>
Public Class AccountTests
    Inherits WindowTest

    ''' <summary>
    ''' Random prefix of "t" and eight hex digits; every user name these tests create starts with
    ''' it, so the teardown can find those rows without touching others.
    ''' </summary>
    Private ReadOnly tag As String = "t" & Guid.NewGuid().ToString("N").Substring(0, 8)

    <TearDown>
    Public Sub RemoveTestRows()
        ' The trailing % catches both the sign-up user, named by the bare prefix, and customers
        ' from AddCustomer, named prefix plus first name.
        Rows("DELETE FROM customer_acc WHERE username LIKE @0", tag & "%")
        Rows("DELETE FROM admin_acc WHERE Username = @0", tag)
    End Sub

    ''' <summary>
    ''' Adds a customer with password pw and user name prefix plus first name, so "Ana" gives the
    ''' prefix followed by Ana, then reads back the generated id by that user name.
    ''' </summary>
    Private Function AddCustomer(first As String, last As String) As Integer
        Rows("INSERT INTO customer_acc(firstname, lastname, username, password, email, address, contact_number, city) VALUES(@0, @1, @2, 'pw', 'e@x.ph', 'Rizal St', '9171234567', 'Manila')", first, last, tag & first)
        Return CInt(Rows("SELECT customer_id FROM customer_acc WHERE username = @0", tag & first)(0)(0))
    End Function

    ''' <summary>
    ''' Reaches sign-up through the main window's button, as a user would, and fills all eight
    ''' boxes; the user name is the bare prefix so the teardown removes it.
    ''' </summary>
    Private Function OpenSignUp() As VRS.frmSIGNUP
        Forms.frmMAIN.Show()
        Click(Forms.frmMAIN.btnSIGNUP)
        Dim f = Forms.frmSIGNUP
        f.txtFname.Text = "Juan"
        f.txtLname.Text = "Dela Cruz"
        f.txtUser.Text = tag
        f.txtPass.Text = "pw123"
        f.txtEmail.Text = "juan@x.ph"
        f.txtAddress.Text = "12 Rizal St"
        f.msktxtNumber.Text = "9171234567"
        f.txtCity.Text = "Manila"
        Return f
    End Function

    <Test>
    Public Sub SignUpSavesTheCustomer()
        Dim f = OpenSignUp()
        ' Answer returns the text of each message box the click shows, so this also proves exactly
        ' one box appeared.
        Assert.That(Answer(Sub() Click(f.btnSAVE)), [Is].EqualTo({"Record has been saved!"}))
        Dim saved = Rows("SELECT firstname, lastname, username, password, email, address, contact_number, city FROM customer_acc WHERE username = @0", tag)
        Assert.That(saved.Single(), [Is].EqualTo({"Juan", "Dela Cruz", tag, "pw123", "juan@x.ph", "12 Rizal St", "9171234567", "Manila"}))
    End Sub

    <Test>
    Public Sub SignUpWithAnEmptyBoxSavesNothing()
        Dim f = OpenSignUp()
        ' One empty box, here the phone number, is enough for the save to be refused.
        f.msktxtNumber.Clear()
        Assert.That(Answer(Sub() Click(f.btnSAVE)), [Is].EqualTo({"Please complete the fields!"}))
        Assert.That(Rows("SELECT * FROM customer_acc WHERE username = @0", tag), [Is].Empty)
    End Sub

    <Test>
    Public Sub ClearEmptiesTheSignUpBoxes()
        Dim f = OpenSignUp()
        Click(f.btnCLEAR)
        Dim boxes As Control() = {f.txtFname, f.txtLname, f.txtUser, f.txtPass, f.txtEmail, f.txtAddress, f.msktxtNumber, f.txtCity}
        Assert.That(boxes.Select(Function(b) b.Text), [Is].All.Empty)
    End Sub

    ''' <summary>
    ''' The customer's password is pw, so LogIn("pw") succeeds and any other password fails; the
    ''' list holds the message texts.
    ''' </summary>
    Private Function LogIn(password As String) As List(Of String)
        AddCustomer("Ana", "Reyes")
        Forms.frmMAIN.Show()
        Click(Forms.frmMAIN.btnLOGIN)
        Forms.frmLOGIN.txtUser.Text = tag & "Ana"
        Forms.frmLOGIN.txtPass.Text = password
        Return Answer(Sub() Click(Forms.frmLOGIN.btnLOGIN))
    End Function

    <Test>
    Public Sub CustomerLogInOpensTheClientWindow()
        Assert.That(LogIn("pw"), [Is].EqualTo({"Welcome Client"}))
        Assert.That(Forms.frmCLIENTMAIN.Visible, [Is].True)
        Assert.That(Forms.frmLOGIN.Visible, [Is].False)
    End Sub

    <Test>
    Public Sub CustomerLogInWithAWrongPasswordClearsTheBoxes()
        Assert.That(LogIn("nope"), [Is].EqualTo({"Please Try Again"}))
        ' Joining both boxes and expecting an empty string proves each was cleared.
        Assert.That(Forms.frmLOGIN.txtUser.Text & Forms.frmLOGIN.txtPass.Text, [Is].Empty)
        ' Not merely hidden: no client window is among the open forms.
        Assert.That(Application.OpenForms.OfType(Of VRS.frmCLIENTMAIN).Any(), [Is].False)
    End Sub

    ''' <summary>
    ''' Adds an administrator named by the prefix with password secret, then logs in through the
    ''' main window's admin button.
    ''' </summary>
    Private Function AdminLogIn(password As String) As List(Of String)
        Rows("INSERT INTO admin_acc(Username, Password) VALUES(@0, 'secret')", tag)
        Forms.frmMAIN.Show()
        Click(Forms.frmMAIN.btnADMIN)
        Forms.frmADMIN.txtUser.Text = tag
        Forms.frmADMIN.txtPass.Text = password
        Return Answer(Sub() Click(Forms.frmADMIN.btnLOGIN))
    End Function

    <Test>
    Public Sub AdminLogInKeepsTheAdminWindow()
        ' A correct admin log-in shows the same greeting text as a customer one.
        Assert.That(AdminLogIn("secret"), [Is].EqualTo({"Welcome Client"}))
        Assert.That(Application.OpenForms.OfType(Of VRS.frmADMIN).Single().Visible, [Is].True)
    End Sub

    <Test>
    Public Sub AdminLogInWithAWrongPasswordClosesTheAdminWindow()
        Assert.That(AdminLogIn("nope"), [Is].EqualTo({"Please Try Again"}))
        ' A wrong admin password leaves no admin window open.
        Assert.That(Application.OpenForms.OfType(Of VRS.frmADMIN).Any(), [Is].False)
    End Sub

    <Test>
    Public Sub LogInsGiveTheirConnectionsBack()
        ' The repeated clicks below reuse these windows as these calls left them; after the wrong
        ' password the customer boxes are empty.
        LogIn("nope")
        AdminLogIn("secret")
        ' Each count includes the connection Rows opens for itself, so before and after compare on
        ' equal terms.
        Dim connections = Function() CInt(Rows("SELECT COUNT(*) FROM information_schema.PROCESSLIST")(0)(0))
        Dim before = connections()
        For i As Integer = 1 To 3
            Answer(Sub() Click(Forms.frmLOGIN.btnLOGIN))
            Answer(Sub() Click(Forms.frmADMIN.btnLOGIN))
        Next
        ' Six more log-ins must leave no extra connections: if before is 5, after may be at most
        ' 5.
        Assert.That(connections(), [Is].LessThanOrEqualTo(before))
    End Sub

    ''' <summary>
    ''' The list window fills itself on Load, so showing it through Customers loads the list.
    ''' </summary>
    Private Function OpenCustomerList() As VRS.frmCUSTOMERLIST
        Forms.frmADMIN.Show()
        Click(Forms.frmADMIN.btnCUSTOMERS)
        Return Forms.frmCUSTOMERLIST
    End Function

    ''' <summary>
    ''' Each row as its cell texts; sub-item 0 is the item's own text, the first column.
    ''' </summary>
    Private Shared Function Shown(list As ListView) As List(Of String())
        Return list.Items.Cast(Of ListViewItem).Select(Function(i) i.SubItems.Cast(Of ListViewItem.ListViewSubItem).Select(Function(s) s.Text).ToArray()).ToList()
    End Function

    <Test>
    Public Sub CustomerListShowsEveryCustomer()
        Dim id = AddCustomer("Ana", "Reyes")
        Dim list = Shown(OpenCustomerList().ListView1)
        Assert.That(list.Count, [Is].EqualTo(CInt(Rows("SELECT COUNT(*) FROM customer_acc")(0)(0))))
        ' Expects first and last name joined by a space, the two-letter password as eight
        ' asterisks and the number behind a (+63) prefix.
        Assert.That(list, Has.Member({id.ToString(), "Ana Reyes", tag & "Ana", "********", "e@x.ph", "Rizal St", "(+63) 9171234567", "Manila"}))
    End Sub

    <Test>
    Public Sub SearchByFullNameListsJustThatCustomer()
        ' Both customers share the tagged last name, so listing Ana alone needs first and last
        ' name matched together.
        Dim id = AddCustomer("Ana", "Reyes" & tag)
        AddCustomer("Ben", "Reyes" & tag)
        Dim f = OpenCustomerList()
        f.txtNAMESEARCH.Text = "Ana Reyes" & tag
        Click(f.btnSEARCH)
        Assert.That(Shown(f.ListView1).Select(Function(r) r(0)), [Is].EqualTo({id.ToString()}))
        f.txtNAMESEARCH.Text = "Nobody " & tag
        Click(f.btnSEARCH)
        Assert.That(f.ListView1.Items, [Is].Empty)
    End Sub

    <Test>
    Public Sub DeleteRemovesTheCustomerWithThatID()
        Dim gone = AddCustomer("Ana", "Reyes" & tag)
        Dim kept = AddCustomer("Ben", "Reyes" & tag)
        Dim f = OpenCustomerList()
        f.txtNAMESEARCH.Text = "Ana Reyes" & tag
        Click(f.btnSEARCH)
        Click(Forms.frmADMIN.btnDELETE)
        Forms.frmDELETE.TextBox1.Text = gone.ToString()
        ' The delete window takes the customer id, not the searched name, and answers with exactly
        ' this text.
        Assert.That(Answer(Sub() Click(Forms.frmDELETE.btnDELETE)), [Is].EqualTo({"sucess"}))
        ' Of the two customers only the kept one remains.
        Assert.That(Rows("SELECT customer_id FROM customer_acc WHERE customer_id IN (@0, @1)", gone, kept).Select(Function(r) CInt(r(0))), [Is].EqualTo({kept}))
    End Sub
End Class
