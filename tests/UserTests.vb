Imports WelleTor

''' <summary>
''' Login, new users, the main window, user management and accounts, from the login screen on a
''' fresh database.
''' </summary>
Public Class UserTests
    Implements IDisposable

    ''' <summary>
    ''' One login form per test instance is shared by every helper and test, so each scenario starts
    ''' from this screen and returns to it after logging off.
    ''' </summary>
    Private ReadOnly login As New frmLogin

    ''' <summary>
    ''' xUnit builds a new instance for each test, so every test resets the database first and only
    ''' then shows the login form.
    ''' </summary>
    Public Sub New()
        FreshDatabase()
        login.Show()
    End Sub

    ''' <summary>
    ''' xUnit calls Dispose after each test method, so the forms a test opened are handed to
    ''' DisposeForms before the next test starts.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        DisposeForms()
    End Sub

    ''' <summary>
    ''' Creates a user through New User (or the given button), which opens empty, with an account
    ''' through Add Account, and returns to the screen that opened New User.
    ''' </summary>
    Private Sub NewUser(ByVal name As String, ByVal account As Integer, Optional ByVal opener As Button = Nothing)
        ' Defaults to the login screen's New button. Passing members.btnAdd runs the same flow
        ' from user management, and the last assertion checks that whichever form owns the opener
        ' is visible again.
        opener = If(opener, login.btnNew)
        Press(opener)
        Dim add As frmAddUser = Shown(Of frmAddUser)()
        ' Joining all five boxes and comparing the result with "" checks in one assert that each
        ' box starts empty, so text left over from an earlier user would fail here.
        Assert.Equal("", add.txtUserName.Text & add.txtFname.Text & add.txtLName.Text & add.txtPWD.Text & add.txtPWDConf.Text)
        add.txtUserName.Text = name
        add.txtFname.Text = "First " & name
        add.txtLName.Text = "Last"
        ' The password is always "pw" plus the user name, and SignIn depends on this, so "ann"
        ' signs in with "pwann".
        add.txtPWD.Text = "pw" & name
        add.txtPWDConf.Text = "pw" & name
        ' "Yes" answers the prompt to add an account, which is what opens Add Account next. The
        ' whole prompt, including its vbCrLf break, must match.
        Assert.Equal({"User First " & name & " Last was Successfully Created!" & vbCrLf & "Would you Like to add a New Account?"}, Press(add.btnCreate, "Yes"))
        Dim form As frmAddAccount = Shown(Of frmAddAccount)()
        ' Account numbers come from the caller and must differ between users, for example 11 for
        ' ann and 22 for bob. AddAccountChecksItsFields relies on 11 already being taken.
        form.txtAccountNumber.Text = CStr(account)
        form.txtAccountName.Text = "Checking " & name
        form.txtBalance.Text = "100"
        Assert.Equal({"New Account was Succesfully Created!"}, Press(form.btnCreate))
        Press(form.btnReturn)
        Assert.True(opener.FindForm().Visible)
    End Sub

    ''' <summary>
    ''' Uses NewUser's password rule and returns the main window that a successful login shows.
    ''' </summary>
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
        ' UserId must equal bob's stored UID, which shows that the second user signed in and not
        ' the first.
        Assert.Equal(CInt(New clsDB().getDataSet("SELECT UID FROM tblUsers WHERE UserName='bob'").Tables(0).Rows(0)(0)), main.UserId)
    End Sub

    <Fact>
    Public Sub LoginChecksItsFields()
        NewUser("ann", 11)
        ' The checks run in this order: both boxes empty, then only the name missing, then only
        ' the password missing, then a wrong password, each with its own message.
        Assert.Equal({"Please Enter ALL data"}, Press(login.btnLogin))
        login.txtPwd.Text = "pwann"
        Assert.Equal({"Please Enter User Name"}, Press(login.btnLogin))
        login.txtUName.Text = "ann"
        login.txtPwd.Text = ""
        Assert.Equal({"Please Enter Password"}, Press(login.btnLogin))
        login.txtPwd.Text = "wrong"
        Assert.Equal({"User Name or Password was Incorrect"}, Press(login.btnLogin))
        ' Clear must empty both boxes.
        Press(login.btnClear)
        Assert.Equal("", login.txtUName.Text & login.txtPwd.Text)
    End Sub

    <Fact>
    Public Sub NewUserChecksItsFields()
        NewUser("ann", 11)
        Press(login.btnNew)
        Dim add As frmAddUser = Shown(Of frmAddUser)()
        ' Clearing first makes the checks start from empty boxes, even though the form was just
        ' used.
        Press(add.btnClear)
        Assert.Equal({"Please Enter a User Name"}, Press(add.btnCreate))
        add.txtUserName.Text = "ann"
        add.txtFname.Text = "Ann"
        ' With the first name filled in and the last name empty, only the last-name message
        ' appears.
        Assert.Equal({"Please Enter a Last Name"}, Press(add.btnCreate))
        add.txtLName.Text = "Lee"
        add.txtPWD.Text = "a"
        add.txtPWDConf.Text = "b"
        Assert.Equal({"The Passwords you entered do not match. Please re-enter your password"}, Press(add.btnCreate))
        add.txtPWD.Text = "a"
        add.txtPWDConf.Text = "a"
        ' The duplicate-name check is reached only after every other field passes. The doubled
        ' quotes in the literal stand for the quotes around "ann".
        Assert.Equal({"The UserName ""ann"" Already Exists. Please select another name"}, Press(add.btnCreate))
        add.txtUserName.Text = "cy"
        ' "No" keeps Add User open instead of moving on to Add Account. The row count of 2 (ann
        ' plus cy) shows that cy was saved anyway.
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
        ' Typed as Object because the array mixes buttons and menu items.
        Dim openers As Object() = {main.btnCheckRegister, main.mnuRegisterCheckReg, main.btnSavingRegister, main.mnuRegisterSaveReg,
            main.btnSavingPlanner, main.mnuPlanSav, main.btnBorrowingPlanner, main.mnuPlanBorrow, main.btnBudgetPlanner, main.mnuPlanPersonal,
            main.btnLongTerm, main.mnuPlanLongTerm, main.btnNetWorth, main.mnuToolsNetWorth, main.btnFinancialStatistics, main.mnuToolsFinancial,
            main.btnUsers, main.mnuToolsUsers, main.btnAccounts, main.mnuToolsAccount}
        ' The openers come in pairs (a button, then the menu item for the same screen), so
        ' screens(i \ 2) gives both one name. For example, i = 7 (mnuPlanBorrow) gives 7 \ 2 = 3,
        ' which is frmBorrowingPlanner.
        Dim screens As String() = {"frmCheckRegister", "frmSavingsRegister", "frmSavingsPlanner", "frmBorrowingPlanner", "frmPersonalBudgetPlanner",
            "frmLongTermObligation", "frmNetWorthCalc", "frmFinancialStatistics", "frmMembers", "frmAccounts"}
        For i As Integer = 0 To openers.Length - 1
            ' Opening a screen shows no message and hides the main window.
            Assert.Empty(Press(openers(i)))
            Assert.False(main.Visible)
            ' Single throws if no form or more than one form is visible, so this also checks that
            ' only the opened screen is showing.
            Dim screen As Form = Application.OpenForms.Cast(Of Form)().Single(Function(f) f.Visible)
            Assert.Equal(screens(i \ 2), screen.Name)
            ' A screen has either btnReturn or btnExit. Find with True searches nested containers,
            ' Concat puts btnReturn first, and First takes whichever exists.
            Press(screen.Controls.Find("btnReturn", True).Concat(screen.Controls.Find("btnExit", True)).First())
            Assert.True(main.Visible)
        Next
        Press(main.mnuHelpAbout)
        Dim about As frmAbout = Shown(Of frmAbout)()
        Assert.Equal(Application.ProductVersion, about.lblVersion.Text)
        Press(about.btnReturn)
        Press(main.btnLogOff)
        Assert.True(login.Visible)
        ' The main window from ann's session is pressed again after bob signs in, and the check
        ' register must list only bob's account.
        SignIn("bob")
        Press(main.btnCheckRegister)
        Assert.Equal({"Checking bob"}, Shown(Of frmCheckRegister)().lstAccounts.Items.Cast(Of String)())
    End Sub

    <Fact>
    Public Sub UserManagementEditsAndDeletesUsers()
        NewUser("ann", 11)
        NewUser("bob", 22)
        Dim db As New clsDB
        ' This hidden savings account is written straight to the database. The grid below must
        ' still show only "Checking ann", and deleting ann must remove this account too.
        db.Execute("INSERT INTO tblAccounts (AccountNumber, UID, AccountName, AccountType, Hidden) SELECT 12, UID, 'Secret', 'Savings', TRUE FROM tblUsers WHERE UserName='ann'")
        Dim main As frmMain = SignIn("bob")
        Press(main.btnUsers)
        Dim members As frmMembers = Shown(Of frmMembers)()
        ' The list holds every user, not just the signed-in bob. ann, the first entry, is shown in
        ' the detail labels.
        Assert.Equal({"ann", "bob"}, members.lstMembers.Items.Cast(Of String)())
        Assert.Equal("First ann", members.lblFirstName.Text)
        Assert.Equal({"Checking ann"}, CType(members.dgAccountInfo.DataSource, DataTable).Rows.Cast(Of DataRow)().Select(Function(r) r("AccountName")))

        Press(members.btnEdit)
        Dim edit As frmEditUser = Shown(Of frmEditUser)()
        edit.txtUserName.Text = "anna"
        edit.txtPWD.Text = "new"
        edit.txtPWDConf.Text = "new"
        edit.txtOldPWD.Text = "wrong"
        ' The old password is checked before anything is saved.
        Assert.Equal({"Incorrect Password"}, Press(edit.btnEdit))
        edit.txtOldPWD.Text = "pwann"
        ' The message uses the first and last names, "First ann Last", even though the user name
        ' changed to anna.
        Assert.Equal({"User First ann Last was Succesfully Edited!"}, Press(edit.btnEdit))
        Press(edit.btnReturn)
        Assert.Equal({"anna", "bob"}, members.lstMembers.Items.Cast(Of String)())
        ' The password column holds the text exactly as typed.
        Assert.Equal("new", db.getDataSet("SELECT Password FROM tblUsers WHERE UserName='anna'").Tables(0).Rows(0)(0))

        members.lstMembers.SelectedIndex = 0
        ' The answers go in order: "Yes" confirms the delete and the next answer is the password.
        ' The old "pwann" no longer works after the edit, but "new" does.
        Assert.Equal({"Are you sure you want to delete anna and all associated data?", "Incorrect Password!"}, Press(members.btnDelete, "Yes", "pwann"))
        Assert.Equal({"Are you sure you want to delete anna and all associated data?", "User anna Successfully Deleted!"}, Press(members.btnDelete, "Yes", "new"))
        Assert.Equal({"bob"}, members.lstMembers.Items.Cast(Of String)())
        ' One row is left in each table: bob, bob's checking account and its one transaction.
        ' ann's hidden account is gone as well.
        For Each table As String In {"tblUsers", "tblAccounts", "tblTransactions"}
            Assert.Equal(1, db.getDataSet("SELECT * FROM " & table).Tables(0).Rows.Count)
        Next

        ' Run from user management, NewUser ends by checking that frmMembers is visible again. The
        ' list must then include cy and di.
        NewUser("cy", 31, members.btnAdd)
        NewUser("di", 41, members.btnAdd)
        Assert.Equal({"bob", "cy", "di"}, members.lstMembers.Items.Cast(Of String)())
    End Sub

    <Fact>
    Public Sub UserManagementListsUsersCreatedAfterTheMainWindowLoaded()
        ' fay is created after ann's main window first loaded, and the reopened user management
        ' must still list her.
        NewUser("ann", 11)
        Dim main As frmMain = SignIn("ann")
        Press(main.btnLogOff)
        NewUser("fay", 61)
        SignIn("ann")
        Press(main.btnUsers)
        Assert.Equal({"ann", "fay"}, Shown(Of frmMembers)().lstMembers.Items.Cast(Of String)())
    End Sub

    <Fact>
    Public Sub AccountManagementAddsAndEditsAccounts()
        NewUser("ann", 11)
        NewUser("bob", 22)
        Dim main As frmMain = SignIn("ann")
        Press(main.btnAccounts)
        Dim accounts As frmAccounts = Shown(Of frmAccounts)()
        Assert.Equal({"Checking ann"}, accounts.lstAccounts.Items.Cast(Of String)())
        ' Edit with no account selected reports a message instead of opening a form.
        Assert.Equal({"Please select an account to edit"}, Press(accounts.btnEdit))

        Press(accounts.btnAdd)
        Dim add As frmAddAccount = Shown(Of frmAddAccount)()
        add.txtAccountNumber.Text = "12"
        add.txtAccountName.Text = "Rainy Day"
        add.cmbAccountType.SelectedItem = "Savings"
        add.txtInterest.Text = "2.5"
        add.txtBalance.Text = "250.75"
        Assert.Equal({"New Account was Succesfully Created!"}, Press(add.btnCreate))
        Press(add.btnReturn)
        Assert.Equal({"Checking ann", "Rainy Day"}, accounts.lstAccounts.Items.Cast(Of String)())
        ' Creating an account also writes a transaction row, which is why this join finds a row.
        Dim row As DataRow = New clsDB().getDataSet("SELECT * FROM tblAccounts INNER JOIN tblTransactions ON tblAccounts.AccountNumber = tblTransactions.AccountNumber WHERE tblAccounts.AccountNumber=12").Tables(0).Rows(0)
        Assert.Equal(Today, row("CreationDate"))
        ' Values are compared as text through CStr. The blank withdrawal fee is stored as 0, the
        ' account is not hidden, and the opening balance is a cleared "Credit(+)" transaction
        ' described as "Start Balance".
        Assert.Equal({"Savings", "2.5", "0", "False", "Credit(+)", "250.75", "Start Balance", "True"}, {row("AccountType"), row("IntrestRate"), row("WithdrawalFee"), row("Hidden"), row("TransactionType"), row("TransactionAmount"), row("Description"), row("IsCleared")}.Select(Function(v) CStr(v)))

        accounts.lstAccounts.SelectedItem = "Rainy Day"
        Press(accounts.btnEdit)
        Dim edit As frmEditAccount = Shown(Of frmEditAccount)()
        ' The edit form loads the selected account's stored values.
        Assert.Equal({"12", "Rainy Day", "Savings", "2.5"}, {edit.txtAccountNumber.Text, edit.txtAccountName.Text, edit.cmbAccountType.Text, edit.txtInterest.Text})
        edit.txtAccountNumber.Text = "13"
        edit.txtAccountName.Text = "Holiday"
        edit.txtWithFee.Text = "1.5"
        ' The message uses the new name. The second edit below then works on the renumbered
        ' account 13.
        Assert.Equal({"Account Holiday was Succesfully Edited!"}, Press(edit.btnEdit))
        edit.txtAccountName.Text = "Holiday Fund"
        Press(edit.btnEdit)
        Press(edit.btnReturn)
        Assert.Equal({"Checking ann", "Holiday Fund"}, accounts.lstAccounts.Items.Cast(Of String)())
        row = New clsDB().getDataSet("SELECT * FROM tblAccounts INNER JOIN tblTransactions ON tblAccounts.AccountNumber = tblTransactions.AccountNumber WHERE tblAccounts.AccountNumber=13").Tables(0).Rows(0)
        ' The start-balance transaction follows the account from number 12 to 13, since the join
        ' on 13 still finds 250.75.
        Assert.Equal({1.5D, 250.75D}, {row("WithdrawalFee"), row("TransactionAmount")})
        Press(accounts.btnReturn)
        Assert.True(main.Visible)
    End Sub

    <Fact>
    Public Sub AccountManagementTakesCommaDecimalsAndDayFirstDates()
        NewUser("ann", 11)
        ' Under de-DE a comma is the decimal separator and a period groups thousands.
        InCulture("de-DE", Sub()
                               Press(SignIn("ann").btnAccounts)
                               Dim accounts As frmAccounts = Shown(Of frmAccounts)()
                               Press(accounts.btnAdd)
                               Dim add As frmAddAccount = Shown(Of frmAddAccount)()
                               add.txtAccountNumber.Text = "12"
                               add.txtAccountName.Text = "Rainy Day"
                               add.cmbAccountType.SelectedItem = "Savings"
                               add.txtInterest.Text = "2,5"
                               add.txtWithFee.Text = "1,25"
                               add.txtBalance.Text = "250,75"
                               Assert.Equal({"New Account was Succesfully Created!"}, Press(add.btnCreate))
                               Press(add.btnReturn)
                               Dim sql As String = "SELECT CreationDate, IntrestRate, WithdrawalFee, TransactionAmount, TransactionDate FROM tblAccounts INNER JOIN tblTransactions ON tblAccounts.AccountNumber = tblTransactions.AccountNumber WHERE tblAccounts.AccountNumber=12"
                               Dim row As DataRow = New clsDB().getDataSet(sql).Tables(0).Rows(0)
                               ' The interest rate is compared as a Double and the fee and amount
                               ' as Decimal. TransactionDate is cut to its date part before
                               ' comparing with Today.
                               Assert.Equal({Today, 2.5, 1.25D, 250.75D, Today}, {row(0), row(1), row(2), row(3), CDate(row(4)).Date})

                               accounts.lstAccounts.SelectedItem = "Rainy Day"
                               Press(accounts.btnEdit)
                               Dim edit As frmEditAccount = Shown(Of frmEditAccount)()
                               edit.txtInterest.Text = "3,75"
                               ' In de-DE "1.000" means one thousand, hence 1000D below.
                               edit.txtWithFee.Text = "1.000"
                               Assert.Equal({"Account Rainy Day was Succesfully Edited!"}, Press(edit.btnEdit))
                               row = New clsDB().getDataSet(sql).Tables(0).Rows(0)
                               Assert.Equal({3.75, 1000D}, {row(1), row(2)})
                           End Sub)
    End Sub

    <Fact>
    Public Sub AddAccountChecksItsFields()
        NewUser("ann", 11)
        Press(SignIn("ann").btnAccounts)
        Press(Shown(Of frmAccounts)().btnAdd)
        Dim add As frmAddAccount = Shown(Of frmAddAccount)()
        ' Each correction brings up the next check's message in turn.
        add.txtAccountNumber.Text = "x"
        Assert.Equal({"Please Enter a Numeric Value for Account Number"}, Press(add.btnCreate))
        add.txtAccountNumber.Text = "11"
        Assert.Equal({"Please Enter an Account Name"}, Press(add.btnCreate))
        add.txtAccountName.Text = "Rainy Day"
        add.cmbAccountType.SelectedItem = "Savings"
        ' Interest is asked for once Savings is chosen. NewUser creates accounts without any
        ' interest value.
        Assert.Equal({"Please Enter an Interst Amount for your Savings Account"}, Press(add.btnCreate))
        add.txtInterest.Text = "2"
        add.txtWithFee.Text = "-1"
        Assert.Equal({"Please Enter a Non-Negative Value for The Withdrawal Fee"}, Press(add.btnCreate))
        add.txtWithFee.Text = "1"
        add.txtBalance.Text = "lots"
        Assert.Equal({"Please Enter a Numeric Value for Initial Balance"}, Press(add.btnCreate))
        add.txtBalance.Text = "5"
        ' Number 11, taken by ann's account, is rejected only after every other field passes.
        Assert.Equal({"The Account Number ""11"" Already Exists. Please enter a New Account Number"}, Press(add.btnCreate))
    End Sub
End Class
