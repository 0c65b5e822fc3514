Imports WelleTor

''' <summary>
''' Login, new users, the main window, user management and accounts, from the login screen on a
''' fresh database.
''' </summary>
Public Class UserTests
    Implements IDisposable

    Private ReadOnly login As New frmLogin

    Public Sub New()
        FreshDatabase()
        login.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each form As Form In Application.OpenForms.Cast(Of Form)().ToList()
            form.Dispose()
        Next
    End Sub

    Private Shared Function Shown(Of T As Form)() As T
        Return Application.OpenForms.OfType(Of T)().Single(Function(f) f.Visible)
    End Function

    ''' <summary>
    ''' Creates a user through New User, with an account through Add Account, and returns to the login.
    ''' </summary>
    Private Sub NewUser(ByVal name As String, ByVal account As Integer)
        Press(login.btnNew)
        Dim add As frmAddUser = Shown(Of frmAddUser)()
        add.txtUserName.Text = name
        add.txtFname.Text = "First " & name
        add.txtLName.Text = "Last"
        add.txtPWD.Text = "pw" & name
        add.txtPWDConf.Text = "pw" & name
        Assert.Equal({"User First " & name & " Last was Successfully Created!" & vbCrLf & "Would you Like to add a New Account?"}, Press(add.btnCreate, "Yes"))
        Dim form As frmAddAccount = Shown(Of frmAddAccount)()
        form.txtAccountNumber.Text = CStr(account)
        form.txtAccountName.Text = "Checking " & name
        form.txtBalance.Text = "100"
        Assert.Equal({"New Account was Succesfully Created!"}, Press(form.btnCreate))
        Press(form.btnReturn)
        Assert.True(login.Visible)
    End Sub

    Private Function SignIn(ByVal name As String) As frmMain
        login.txtUName.Text = name
        login.txtPwd.Text = "pw" & name
        Assert.Equal({"Successful Login"}, Press(login.btnLogin))
        Return Shown(Of frmMain)()
    End Function

    <Fact>
    Public Sub NewUsersCanLogIn()
        NewUser("ann", 11)
        NewUser("bob", 22)
        Dim main As frmMain = SignIn("bob")
        Assert.Equal(CInt(New clsDB().getDataSet("SELECT UID FROM tblUsers WHERE UserName='bob'").Tables(0).Rows(0)(0)), main.UserId)
    End Sub

    <Fact>
    Public Sub LoginChecksItsFields()
        NewUser("ann", 11)
        Assert.Equal({"Please Enter ALL data"}, Press(login.btnLogin))
        login.txtPwd.Text = "pwann"
        Assert.Equal({"Please Enter User Name"}, Press(login.btnLogin))
        login.txtUName.Text = "ann"
        login.txtPwd.Text = ""
        Assert.Equal({"Please Enter Password"}, Press(login.btnLogin))
        login.txtPwd.Text = "wrong"
        Assert.Equal({"User Name or Password was Incorrect"}, Press(login.btnLogin))
        Press(login.btnClear)
        Assert.Equal("", login.txtUName.Text & login.txtPwd.Text)
    End Sub

    <Fact>
    Public Sub NewUserChecksItsFields()
        NewUser("ann", 11)
        Press(login.btnNew)
        Dim add As frmAddUser = Shown(Of frmAddUser)()
        Press(add.btnClear)
        Assert.Equal({"Please Enter a User Name"}, Press(add.btnCreate))
        add.txtUserName.Text = "ann"
        add.txtFname.Text = "Ann"
        Assert.Equal({"Please Enter a Last Name"}, Press(add.btnCreate))
        add.txtLName.Text = "Lee"
        add.txtPWD.Text = "a"
        add.txtPWDConf.Text = "b"
        Assert.Equal({"The Passwords you entered do not match. Please re-enter your password"}, Press(add.btnCreate))
        add.txtPWD.Text = "a"
        add.txtPWDConf.Text = "a"
        Assert.Equal({"The UserName ""ann"" Already Exists. Please select another name"}, Press(add.btnCreate))
        add.txtUserName.Text = "cy"
        Press(add.btnCreate, "No")
        Assert.True(add.Visible)
        Assert.Equal(2, New clsDB().getDataSet("SELECT * FROM tblUsers").Tables(0).Rows.Count)
        Press(add.btnReturn)
        Assert.True(login.Visible)
    End Sub

    <Fact>
    Public Sub MainWindowOpensEachScreenAndComesBack()
        NewUser("ann", 11)
        NewUser("bob", 22)
        Dim main As frmMain = SignIn("ann")
        Dim openers As Object() = {main.btnCheckRegister, main.mnuRegisterCheckReg, main.btnSavingRegister, main.mnuRegisterSaveReg,
            main.btnSavingPlanner, main.mnuPlanSav, main.btnBorrowingPlanner, main.mnuPlanBorrow, main.btnBudgetPlanner, main.mnuPlanPersonal,
            main.btnLongTerm, main.mnuPlanLongTerm, main.btnNetWorth, main.mnuToolsNetWorth, main.btnFinancialStatistics, main.mnuToolsFinancal,
            main.btnUsers, main.mnuToolsUsers, main.btnAccounts, main.mnuToolsAccount}
        Dim screens As String() = {"frmCheckRegister", "frmSavingsRegister", "frmSavingsPlanner", "frmBorrowingPlanner", "frmPersonalBudgetPlanner",
            "frmLongTermObligation", "frmNetWorthCalc", "frmFinancialStatistics", "frmMembers", "frmAccounts"}
        For i As Integer = 0 To openers.Length - 1
            Assert.Empty(Press(openers(i)))
            Assert.False(main.Visible)
            Dim screen As Form = Application.OpenForms.Cast(Of Form)().Single(Function(f) f.Visible)
            Assert.Equal(screens(i \ 2), screen.Name)
            Press(screen.Controls.Find("btnReturn", True).Concat(screen.Controls.Find("btnExit", True)).First())
            Assert.True(main.Visible)
        Next
        Press(main.mnuHelpAbout)
        Dim about As frmAbout = Shown(Of frmAbout)()
        Assert.Equal(Application.ProductVersion, about.lblVersion.Text)
        Press(about.btnReturn)
        Press(main.btnLogOff)
        Assert.True(login.Visible)
        SignIn("bob")
        Press(main.btnCheckRegister)
        Assert.Equal({"Checking bob"}, Shown(Of frmCheckRegister)().lstAccounts.Items.Cast(Of String)())
    End Sub
End Class
