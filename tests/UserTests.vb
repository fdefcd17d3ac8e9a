''' <summary>frmRegistration keeps the users that frmLogin lets in; frmLoginDetails lists them.</summary>
Public Class UserTests
    Inherits UiTest

    ''' <summary>
    ''' Fills every registration field for a new record of type User, and returns the boxes that
    ''' btnSave raised.
    ''' </summary>
    Private Function Register(ByVal user As String, ByVal password As String) As List(Of String)
        Dim f = MyProject.Forms.frmRegistration
        f.Show()
        f.btnNewRecord.PerformClick()
        f.txtUserName.Text = user
        f.cmbUserType.SelectedItem = "User"
        f.txtPassword.Text = password
        f.txtName.Text = "Bob Smith"
        f.txtContactNo.Text = "0912"
        Return Click(f.btnSave)
    End Function

    Private Function LogIn(ByVal user As String, ByVal password As String) As List(Of String)
        Dim f = MyProject.Forms.frmLogin
        f.Show()
        f.txtUsername.Text = user
        f.txtPassword.Text = password
        Return Click(f.btnOK)
    End Function

    <Test>
    Public Sub RegisteredUserLogsIn()
        Assert.That(Register("bob", "pw1"), [Is].EqualTo({"Record: Successfully saved"}))
        ' The saved row keeps the type, full name and contact number as entered.
        Assert.That(Db("select UserType, NameOfuser, ContactNo from Registration where UserName='bob'").Rows(0).ItemArray, [Is].EqualTo({"User", "Bob Smith", "0912"}))
        ' The new account logs in with no message, and its name shows on the main window.
        Assert.That(LogIn("bob", "pw1"), [Is].Empty)
        Assert.That(MyProject.Forms.frmMain.Visible)
        Assert.That(MyProject.Forms.frmMain.lblUser.Text, [Is].EqualTo("bob"))
    End Sub

    <Test>
    Public Sub ExistingUserNameAndMissingPasswordAreRefused()
        ' The admin account present in every fresh database makes this name a duplicate; an empty
        ' password is refused too, and admin's row stays the only one.
        Assert.That(Register("admin", "x"), [Is].EqualTo({"Input Error: User Name Already Exists"}))
        Assert.That(Register("bob", ""), [Is].EqualTo({"Input Error: Please enter password"}))
        Assert.That(Db("select UserName from Registration").Rows.Count, [Is].EqualTo(1))
    End Sub

    <Test>
    Public Sub UserPickedFromTheListIsUpdatedAndDeleted()
        Register("bob", "pw1")
        Dim f = MyProject.Forms.frmRegistration
        f.btnGetData.PerformClick()
        ' Row 1 is bob because admin is listed first; picking it loads the user back into
        ' frmRegistration with update enabled and save disabled.
        PickRow(Grid(MyProject.Forms.frmLoginDetails), 1)
        Assert.That({f.txtUserName.Text, f.cmbUserType.Text, f.txtPassword.Text, f.btnUpdate_record.Enabled, f.btnSave.Enabled}, [Is].EqualTo({"bob", "User", "pw1", True, False}))
        f.txtPassword.Text = "pw2"
        ' Only the password changes, and the next login must use the new one.
        Assert.That(Click(f.btnUpdate_record), [Is].EqualTo({"Record: Successfully updated"}))
        Assert.That(LogIn("bob", "pw2"), [Is].Empty)
        ' The confirmation is answered Yes before the success message appears; afterwards bob can
        ' no longer log in.
        Assert.That(Click(f.btnDelete, "Yes"), [Is].EqualTo({"Confirmation: Do you really want to delete this record?", "Record: Successfully deleted"}))
        Assert.That(LogIn("bob", "pw2"), [Is].EqualTo({"Login Denied: Login failed: wrong user name or password"}))
    End Sub

    <Test>
    Public Sub NameFilterKeepsTheMatchingUsers()
        Register("bob", "pw1")
        Dim f = MyProject.Forms.frmLoginDetails
        f.Show()
        Assert.That(Column(Grid(f), "User Name"), [Is].EqualTo({"admin", "bob"}))
        ' Only bob contains a "b", so admin drops out of the list.
        f.Controls.Find("txtUsers", True)(0).Text = "b"
        Assert.That(Column(Grid(f), "User Name"), [Is].EqualTo({"bob"}))
    End Sub
End Class
