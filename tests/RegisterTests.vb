Imports WelleTor

''' <summary>
''' The check register and the savings register, opened from the main window of a user with two
''' checking accounts and one savings account, on a fresh database.
''' </summary>
Public Class RegisterTests
    Implements IDisposable

    ''' <summary>
    ''' Seeds rows and reads back stored values without going through the forms under test.
    ''' </summary>
    Private ReadOnly db As New clsDB
    ''' <summary>
    ''' Logging in through this form opens the main window for the user.
    ''' </summary>
    Private ReadOnly login As New frmLogin
    ''' <summary>
    ''' Main window reached after login; each register and the net worth calculator are opened from
    ''' it.
    ''' </summary>
    Private main As frmMain

    ''' <summary>
    ''' Every test starts from this seed. The accounts take ann, the second user inserted, to be UID
    ''' 2: 11 Checking, 12 Bills and 13 Rainy Day (savings) are hers, and 10 is bob's. Cleared
    ''' balances are 69.75 for 11 (100 - 30.25, the 500 debit being uncleared), 50 for 12 and 1000
    ''' for 13. Bob's 900 should never reach ann's views.
    ''' </summary>
    Public Sub New()
        FreshDatabase()
        db.Execute("INSERT INTO tblUsers (UserName, Password, FName, LName) VALUES ('bob', 'b', 'Bob', 'Lee')")
        db.Execute("INSERT INTO tblUsers (UserName, Password, FName, LName) VALUES ('ann', 'a', 'Ann', 'Lee')")
        db.Execute("INSERT INTO tblAccounts (AccountNumber, UID, AccountName, AccountType) VALUES (10, 1, 'Checking', 'Checking')")
        db.Execute("INSERT INTO tblAccounts (AccountNumber, UID, AccountName, AccountType) VALUES (11, 2, 'Checking', 'Checking')")
        db.Execute("INSERT INTO tblAccounts (AccountNumber, UID, AccountName, AccountType) VALUES (12, 2, 'Bills', 'Checking')")
        db.Execute("INSERT INTO tblAccounts (AccountNumber, UID, AccountName, AccountType) VALUES (13, 2, 'Rainy Day', 'Savings')")
        Add(10, "Credit(+)", 900, Today.AddDays(-9))
        Add(11, "Credit(+)", 100, Today.AddDays(-9))
        Add(11, "Debit(-)", 30.25, Today.AddDays(-3))
        Add(11, "Debit(-)", 500, Today.AddDays(-2), False)
        Add(12, "Credit(+)", 50, Today.AddDays(-9))
        Add(13, "Credit(+)", 1000, Today.AddDays(-9))
        ' Press answers whatever the login shows, and Shown then needs exactly one visible main
        ' window.
        login.Show()
        login.txtUName.Text = "ann"
        login.txtPwd.Text = "a"
        Press(login.btnLogin)
        main = Shown(Of frmMain)()
    End Sub

    ''' <summary>
    ''' xUnit calls this after each test. Disposing every open form keeps one test's windows out of
    ''' the next test's Shown lookups.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        DisposeForms()
    End Sub

    ''' <summary>
    ''' The six values bind by position to the six "?" in column order. Transactions are cleared and
    ''' in Deposit unless told otherwise.
    ''' </summary>
    Private Sub Add(ByVal account As Integer, ByVal type As String, ByVal amount As Decimal, ByVal day As Date, Optional ByVal cleared As Boolean = True, Optional ByVal category As String = "Deposit")
        db.Execute("INSERT INTO tblTransactions (AccountNumber, TransactionType, TransactionAmount, TransactionDate, IsCleared, Category) VALUES (?, ?, ?, ?, ?, ?)", account, type, amount, day, cleared, category)
    End Sub

    ''' <summary>
    ''' Reads the grid's bound DataTable rather than its cells, giving amounts in row order. The
    ''' grid therefore has to be bound straight to a DataTable.
    ''' </summary>
    Private Shared Function Amounts(ByVal grid As DataGrid) As Decimal()
        Return CType(grid.DataSource, DataTable).Rows.Cast(Of DataRow)().Select(Function(r) CDec(r("TransactionAmount"))).ToArray()
    End Function

    ''' <summary>
    ''' The values of the first row that sql finds, as stored.
    ''' </summary>
    Private Function Stored(ByVal sql As String) As Object()
        ' Checks the type as well as the value, so a de-DE "19,99" has to have been saved as the
        ' Decimal 19.99.
        Return db.getDataSet(sql).Tables(0).Rows(0).ItemArray
    End Function

    ''' <summary>
    ''' The register opens on ann's first checking account, Checking (11).
    ''' </summary>
    Private Function CheckRegister() As frmCheckRegister
        Press(main.btnCheckRegister)
        Return Shown(Of frmCheckRegister)()
    End Function

    ''' <summary>
    ''' Only ann's accounts of type Checking fill lstAccounts, while lstOtherAccounts, the transfer
    ''' targets, lists all three of hers. Bob's Checking shows in neither. The balance of 69.75
    ''' leaves out the uncleared 500.
    ''' </summary>
    <Fact>
    Public Sub CheckRegisterShowsTheAccountAndItsClearedBalance()
        Dim check As frmCheckRegister = CheckRegister()
        Assert.Equal({"Checking", "Bills"}, check.lstAccounts.Items.Cast(Of String)())
        Assert.Equal({"Checking", "Bills", "Rainy Day"}, check.lstOtherAccounts.Items.Cast(Of String)())
        Assert.Equal({100D, 30.25D, 500D}, Amounts(check.dgCheckRegister))
        Assert.Equal(FormatCurrency(69.75, 2), check.lblTotalBalance.Text)
        Assert.Equal(Color.White, check.lblTotalBalance.ForeColor)
        ' This row is added after the form loaded. Choosing Bills reads the account again, showing
        ' 50 and 80, and 50 - 80 = -30 in red with a leading "-".
        Add(12, "Debit(-)", 80, Today)
        check.lstAccounts.SelectedItem = "Bills"
        Assert.Equal({50D, 80D}, Amounts(check.dgCheckRegister))
        Assert.Equal("-" & FormatCurrency(30, 2), check.lblTotalBalance.Text)
        Assert.Equal(Color.Red, check.lblTotalBalance.ForeColor)
        db.Execute("DELETE * FROM tblTransactions WHERE AccountNumber=12")
        ' Selecting Checking first makes Bills a real change of selection, so the emptied account
        ' is read again. Its balance of 0 shows that empty sums count as 0.
        check.lstAccounts.SelectedItem = "Checking"
        check.lstAccounts.SelectedItem = "Bills"
        Assert.Equal(FormatCurrency(0, 2), check.lblTotalBalance.Text)
    End Sub

    ''' <summary>
    ''' The 0 amount is refused before anything is saved. The saved row joins pkrDate's day with
    ''' pkrTime's 14:30 and keeps the apostrophe of "book's". As a cleared debit it takes the
    ''' balance to 69.75 - 19.99 = 49.76.
    ''' </summary>
    <Fact>
    Public Sub CheckRegisterAddsEditsAndDeletesTransactions()
        Dim check As frmCheckRegister = CheckRegister()
        Press(check.btnAdd)
        Dim add As frmAddTransaction = Shown(Of frmAddTransaction)()
        add.cboTransactionType.SelectedItem = "Debit(-)"
        add.txtCheckNumber.Text = "101"
        add.txtTransactionAmount.Text = "0"
        Assert.Equal({"Please enter a positive number for the amount"}, Press(add.btnAdd))
        add.txtTransactionAmount.Text = "19.99"
        add.pkrDate.Value = Today.AddDays(-1)
        add.pkrTime.Value = Today.AddHours(14.5)
        add.txtDescription.Text = "book's"
        add.chkCleared.Checked = True
        add.cboCategory.SelectedItem = "Entertainment"
        Assert.Equal({"Transaction Added!"}, Press(add.btnAdd))
        ' Closing the add form hands control back to the register, which already shows the new
        ' row.
        Assert.True(check.Visible)
        Assert.Equal({100D, 30.25D, 500D, 19.99D}, Amounts(check.dgCheckRegister))
        Assert.Equal(FormatCurrency(49.76, 2), check.lblTotalBalance.Text)
        Dim row As DataRow = CType(check.dgCheckRegister.DataSource, DataTable).Rows(3)
        Assert.Equal({"Debit(-)", "101", CStr(Today.AddDays(-1).AddHours(14.5)), "book's", "True", "Entertainment"}, {row("TransactionType"), row("CheckNumber"), row("TransactionDate"), row("Description"), row("IsCleared"), row("Category")}.Select(Function(v) CStr(v)))

        ' The edit form is filled from row 3. Making the debit 25 and uncleared returns the
        ' balance to 69.75, since uncleared rows do not count. "Yes" answers the confirmation, and
        ' a second message reports the edit.
        check.dgCheckRegister.CurrentRowIndex = 3
        Press(check.btnEdit)
        Dim edit As frmEditTransaction = Shown(Of frmEditTransaction)()
        Assert.Equal({"Debit(-)", "101", "book's", "Entertainment", CStr(Today.AddDays(-1)), "14:30", "True"}, {edit.cboTransactionType.Text, edit.txtCheckNumber.Text, edit.txtDescription.Text, edit.cboCategory.Text, CStr(edit.pkrDate.Value.Date), edit.pkrTime.Value.ToString("HH:mm"), CStr(edit.chkCleared.Checked)})
        edit.txtTransactionAmount.Text = "25"
        edit.chkCleared.Checked = False
        Assert.Equal({"Are you sure you want to edit this Transaction?", "Transaction Edited!"}, Press(edit.btnEdit, "Yes"))
        Assert.Equal({100D, 30.25D, 500D, 25D}, Amounts(check.dgCheckRegister))
        Assert.Equal(FormatCurrency(69.75, 2), check.lblTotalBalance.Text)

        ' Row 1 is the cleared 30.25 debit. Once it is gone only the 100 credit is still cleared,
        ' so the balance is 100 while 500 and 25 stay in the grid.
        check.dgCheckRegister.CurrentRowIndex = 1
        Press(check.btnDelete, "Yes")
        Assert.Equal({100D, 500D, 25D}, Amounts(check.dgCheckRegister))
        Assert.Equal(FormatCurrency(100, 2), check.lblTotalBalance.Text)
    End Sub

    ''' <summary>
    ''' The amount is checked before the type: "x" fails first, then the missing type. Monthly
    ''' transactions have their own grid, and edit and delete act on its current row.
    ''' </summary>
    <Fact>
    Public Sub CheckRegisterKeepsMonthlyTransactions()
        Dim check As frmCheckRegister = CheckRegister()
        Press(check.btnAddMonthly)
        Dim add As frmAddMonthlyTransaction = Shown(Of frmAddMonthlyTransaction)()
        add.txtTransactionName.Text = "Rent"
        add.txtTransactionAmount.Text = "x"
        Assert.Equal({"Please enter a number for the amount."}, Press(add.btnAdd))
        add.txtTransactionAmount.Text = "750"
        Assert.Equal({"Please select a transaction type"}, Press(add.btnAdd))
        add.cboTransactionType.SelectedItem = "Debit(-)"
        Assert.Equal({"Transaction Added!"}, Press(add.btnAdd))
        Assert.Equal({750D}, Amounts(check.dgMonthlyTransactions))

        check.dgMonthlyTransactions.CurrentRowIndex = 0
        Press(check.btnEditMonthly)
        Dim edit As frmEditMonthlyTransaction = Shown(Of frmEditMonthlyTransaction)()
        Assert.Equal({"Rent", "Debit(-)"}, {edit.txtTransactionName.Text, edit.cboTransactionType.Text})
        edit.txtTransactionAmount.Text = "800"
        Assert.Equal({"Are you sure you want to edit this Monthly Transaction?", "Monthly Transaction Edited!"}, Press(edit.btnEdit, "Yes"))
        Assert.Equal({800D}, Amounts(check.dgMonthlyTransactions))

        check.dgMonthlyTransactions.CurrentRowIndex = 0
        Press(check.btnDeleteMonthly, "Yes")
        Assert.Empty(Amounts(check.dgMonthlyTransactions))
    End Sub

    <Fact>
    Public Sub CheckRegisterTakesCommaDecimalsAndDayFirstDates()
        ' The 3rd of last month. Day 3 stays valid if day and month are swapped, so a day-first
        ' date read month-first would land on another date rather than fail. Last month is also
        ' the period lblLastTotal reports.
        Dim lastMonth As Date = Today.AddMonths(-1)
        lastMonth = lastMonth.AddDays(3 - lastMonth.Day)
        ' Under de-DE, typed amounts use a decimal comma and must still be saved as the intended
        ' decimals and days.
        InCulture("de-DE", Sub()
                               Dim check As frmCheckRegister = CheckRegister()
                               Press(check.btnAdd)
                               Dim add As frmAddTransaction = Shown(Of frmAddTransaction)()
                               add.cboTransactionType.SelectedItem = "Debit(-)"
                               add.txtTransactionAmount.Text = "19,99"
                               add.pkrDate.Value = lastMonth
                               add.pkrTime.Value = Today.AddHours(14.5)
                               add.chkCleared.Checked = True
                               add.cboCategory.SelectedItem = "Food"
                               Assert.Equal({"Transaction Added!"}, Press(add.btnAdd))
                               ' The time saved is pkrTime's 14:30.
                               Assert.Equal({19.99D, lastMonth.AddHours(14.5)}, Stored("SELECT TransactionAmount, TransactionDate FROM tblTransactions WHERE Category='Food'"))
                               check.cboCategories.SelectedItem = "Food"
                               Press(check.btnReport)
                               ' In its default month mode, the Food report puts the cleared 19.99
                               ' debit under last month as -19.99.
                               Assert.Equal("-" & FormatCurrency(19.99, 2), check.lblLastTotal.Text)

                               ' The row is found by its amount, not by a fixed index.
                               check.dgCheckRegister.CurrentRowIndex = Amounts(check.dgCheckRegister).ToList().IndexOf(19.99D)
                               Press(check.btnEdit)
                               Dim edit As frmEditTransaction = Shown(Of frmEditTransaction)()
                               edit.txtTransactionAmount.Text = "25,5"
                               ' A day and month that a swap would turn into a different date. The
                               ' stored time stays 14:30, as only the day is changed.
                               edit.pkrDate.Value = New Date(2026, 2, 3)
                               Assert.Equal({"Are you sure you want to edit this Transaction?", "Transaction Edited!"}, Press(edit.btnEdit, "Yes"))
                               Assert.Equal({25.5D, New Date(2026, 2, 3, 14, 30, 0)}, Stored("SELECT TransactionAmount, TransactionDate FROM tblTransactions WHERE Category='Food'"))

                               Press(check.btnAddMonthly)
                               Dim monthly As frmAddMonthlyTransaction = Shown(Of frmAddMonthlyTransaction)()
                               monthly.txtTransactionName.Text = "Gym"
                               monthly.txtTransactionAmount.Text = "39,99"
                               monthly.cboTransactionType.SelectedItem = "Debit(-)"
                               Assert.Equal({"Transaction Added!"}, Press(monthly.btnAdd))
                               ' No row is selected first; the only monthly row, index 0, is the
                               ' current one.
                               Press(check.btnEditMonthly)
                               Dim editMonthly As frmEditMonthlyTransaction = Shown(Of frmEditMonthlyTransaction)()
                               editMonthly.txtTransactionAmount.Text = "45,5"
                               Press(editMonthly.btnEdit, "Yes")
                               Assert.Equal({45.5D}, Amounts(check.dgMonthlyTransactions))

                               ' Transferring To Rainy Day takes 10.75 from Checking, 69.75 - 25.5
                               ' - 10.75 = 33.5, and stores 10.75 in account 13 under Transfer.
                               check.lstOtherAccounts.SelectedItem = "Rainy Day"
                               check.txtAmountToTransfer.Text = "10,75"
                               check.cboType.SelectedItem = "To"
                               Assert.Empty(Press(check.btnTransfer))
                               Assert.Equal(FormatCurrency(69.75 - 25.5 - 10.75, 2), check.lblTotalBalance.Text)
                               Assert.Equal({10.75D}, Stored("SELECT TransactionAmount FROM tblTransactions WHERE AccountNumber=13 AND Category='Transfer'"))
                           End Sub)
    End Sub

    ''' <summary>
    ''' Bills (12) starts with no transactions. The delete buttons on its empty grids only show
    ''' their message. Its first monthly and first regular transactions are then booked, and the
    ''' cleared 60 credit makes the balance 60.
    ''' </summary>
    <Fact>
    Public Sub CheckRegisterBooksTheFirstTransactionsOfAnEmptyAccount()
        db.Execute("DELETE * FROM tblTransactions WHERE AccountNumber=12")
        Dim check As frmCheckRegister = CheckRegister()
        check.lstAccounts.SelectedItem = "Bills"
        Assert.Equal({"Please select a transaction to delete"}, Press(check.btnDelete))
        Assert.Equal({"Please select a transaction to delete"}, Press(check.btnDeleteMonthly))
        Press(check.btnAddMonthly)
        Dim monthly As frmAddMonthlyTransaction = Shown(Of frmAddMonthlyTransaction)()
        monthly.txtTransactionName.Text = "Gym"
        monthly.txtTransactionAmount.Text = "40"
        monthly.cboTransactionType.SelectedItem = "Debit(-)"
        Assert.Equal({"Transaction Added!"}, Press(monthly.btnAdd))
        Assert.Equal({40D}, Amounts(check.dgMonthlyTransactions))
        Press(check.btnAdd)
        Dim add As frmAddTransaction = Shown(Of frmAddTransaction)()
        add.cboTransactionType.SelectedItem = "Credit(+)"
        add.txtTransactionAmount.Text = "60"
        add.chkCleared.Checked = True
        Assert.Equal({"Transaction Added!"}, Press(add.btnAdd))
        Assert.Equal(FormatCurrency(60, 2), check.lblTotalBalance.Text)

        ' With the 60 deleted, a transfer From Checking puts 25 into Bills and books a 25 Debit(-)
        ' Transfer in ann's Checking (11). Bob's Checking (10) keeps its single row, so the named
        ' account is looked up among ann's accounts only.
        check.dgCheckRegister.CurrentRowIndex = 0
        Press(check.btnDelete, "Yes")
        check.lstOtherAccounts.SelectedItem = "Checking"
        check.txtAmountToTransfer.Text = "25"
        check.cboType.SelectedItem = "From"
        Assert.Empty(Press(check.btnTransfer))
        Assert.Equal(FormatCurrency(25, 2), check.lblTotalBalance.Text)
        Assert.Equal({"Debit(-)", 25D}, Stored("SELECT TransactionType, TransactionAmount FROM tblTransactions WHERE AccountNumber=11 AND Category='Transfer'"))
        Assert.Equal(1, db.getDataSet("SELECT * FROM tblTransactions WHERE AccountNumber=10").Tables(0).Rows.Count)
    End Sub

    ''' <summary>
    ''' Checking (11), the account the register opens on, is emptied. Both edit buttons have to stop
    ''' at their messages, worded as in the code with different capitals, and open no edit form.
    ''' </summary>
    <Fact>
    Public Sub CheckRegisterEditOnAnEmptyRegisterShowsItsMessage()
        db.Execute("DELETE * FROM tblTransactions WHERE AccountNumber=11")
        Dim check As frmCheckRegister = CheckRegister()
        Assert.Equal({"Please select an account with transactions to edit"}, Press(check.btnEdit))
        Assert.Equal({"Please Select an account with transactions to Edit"}, Press(check.btnEditMonthly))
        Assert.True(check.Visible)
        Assert.Empty(Application.OpenForms.OfType(Of frmEditTransaction)())
        Assert.Empty(Application.OpenForms.OfType(Of frmEditMonthlyTransaction)())
    End Sub

    ''' <summary>
    ''' The transfer is refused without a target account, then for a negative amount. To Rainy Day
    ''' takes 10.75 from Checking, giving 59; From then adds 100, giving 159. The savings side gets
    ''' the opposite type, cleared, in Transfer, with the reason as its description.
    ''' </summary>
    <Fact>
    Public Sub CheckRegisterTransfersBetweenAccounts()
        Dim check As frmCheckRegister = CheckRegister()
        Assert.Equal({"Please Select an account to transfer"}, Press(check.btnTransfer))
        check.lstOtherAccounts.SelectedItem = "Rainy Day"
        check.txtAmountToTransfer.Text = "-5"
        Assert.Equal({"Please enter a positive amount to transfer."}, Press(check.btnTransfer))
        check.txtAmountToTransfer.Text = "10.75"
        check.txtTransferReason.Text = "saving"
        check.cboType.SelectedItem = "To"
        Assert.Empty(Press(check.btnTransfer))
        Assert.Equal(FormatCurrency(59, 2), check.lblTotalBalance.Text)
        check.cboType.SelectedItem = "From"
        check.txtAmountToTransfer.Text = "100"
        Press(check.btnTransfer)
        Assert.Equal(FormatCurrency(159, 2), check.lblTotalBalance.Text)
        Dim saved = db.getDataSet("SELECT TransactionType, TransactionAmount, IsCleared, Category FROM tblTransactions WHERE AccountNumber=13 AND Description='saving'").Tables(0).Rows
        Assert.Equal({"Credit(+) 10.75 True Transfer", "Debit(-) 100 True Transfer"}, saved.Cast(Of DataRow)().Select(Function(r) String.Join(" ", r.ItemArray)))
    End Sub

    ''' <summary>
    ''' lastMonth is the first day of last month. In month mode, Food last month is 40 - 15 = 25,
    ''' the 15 falling at 22:00 on its last day; the month before gets 5. Left out are the uncleared
    ''' 1000, the Rent 1000, and the 1000 thirteen months back, same month but a year earlier.
    ''' </summary>
    <Fact>
    Public Sub CheckRegisterReportsACategoryByMonthAndYear()
        Dim lastMonth As Date = Today.AddMonths(-1)
        lastMonth = lastMonth.AddDays(1 - lastMonth.Day)
        Add(11, "Credit(+)", 40, lastMonth.AddHours(8), True, "Food")
        Add(11, "Debit(-)", 15, lastMonth.AddMonths(1).AddHours(-2), True, "Food")
        Add(11, "Debit(-)", 1000, lastMonth.AddDays(3), False, "Food")
        Add(11, "Debit(-)", 1000, lastMonth.AddDays(3), True, "Rent")
        Add(11, "Credit(+)", 5, lastMonth.AddMonths(-1).AddDays(14), True, "Food")
        Add(11, "Credit(+)", 1000, Today.AddMonths(-13), True, "Food")
        Dim threeYearsAgo As New Date(Today.Year - 3, 1, 1)
        ' Three years back, year mode counts the 300 at 06:00 on its first day and the -100 at
        ' 23:00 on its last: 200. The 1 at 23:30 the evening before falls in the fourth year back.
        ' The current year's 30 is 25 + 5 from the two recent months.
        Add(11, "Credit(+)", 300, threeYearsAgo.AddHours(6), True, "Food")
        Add(11, "Debit(-)", 100, threeYearsAgo.AddYears(1).AddHours(-1), True, "Food")
        Add(11, "Credit(+)", 1, threeYearsAgo.AddMinutes(-30), True, "Food")
        Dim check As frmCheckRegister = CheckRegister()
        ' A category is required first. Unchecking rdoYear again leaves no time span chosen, and
        ' the report asks for one.
        Assert.Equal({"Please select a category to check against"}, Press(check.btnReport))
        check.cboCategories.SelectedItem = "Food"
        Press(check.btnReport)
        Assert.Equal({FormatCurrency(25, 2), FormatCurrency(5, 2)}, {check.lblLastTotal.Text, check.lbl2LastTotal.Text})
        check.rdoYear.Checked = True
        Press(check.btnReport)
        Assert.Equal({FormatCurrency(30, 2), FormatCurrency(200, 2), FormatCurrency(1, 2)}, {check.lblCurrentTotal.Text, check.lbl3LastTotal.Text, check.lbl4LastTotal.Text})
        check.rdoYear.Checked = False
        Assert.Equal({"Please select time amount to generate the report by"}, Press(check.btnReport))
    End Sub

    ''' <summary>
    ''' The savings register lists only the savings account. No cleared flag is set in the add form,
    ''' yet the debit counts: 1000 - 250.5 = 749.5. Editing it to 1200 gives -200, shown in red.
    ''' </summary>
    <Fact>
    Public Sub SavingsRegisterAddsEditsDeletesAndTransfers()
        Press(main.btnSavingRegister)
        Dim sav As frmSavingsRegister = Shown(Of frmSavingsRegister)()
        Assert.Equal({"Rainy Day"}, sav.lstAccounts.Items.Cast(Of String)())
        Assert.Equal({1000D}, Amounts(sav.dgSavingsRegister))
        Assert.Equal(FormatCurrency(1000, 2), sav.lblTotalBalance.Text)

        Press(sav.btnAdd)
        Dim add As frmAddSavingsTransaction = Shown(Of frmAddSavingsTransaction)()
        add.cboTransactionType.SelectedItem = "Debit(-)"
        add.txtTransactionAmount.Text = "-3"
        Assert.Equal({"Please enter a positive number for the amount"}, Press(add.btnAdd))
        add.txtTransactionAmount.Text = "250.5"
        add.cboCategory.SelectedItem = "Withdrawal"
        add.pkrDate.Value = Today
        Assert.Equal({"Transaction Added!"}, Press(add.btnAdd))
        Assert.Equal({1000D, 250.5D}, Amounts(sav.dgSavingsRegister))
        Assert.Equal(FormatCurrency(749.5, 2), sav.lblTotalBalance.Text)

        sav.dgSavingsRegister.CurrentRowIndex = 1
        Press(sav.btnEdit)
        Dim edit As frmEditSavingsTransaction = Shown(Of frmEditSavingsTransaction)()
        Assert.Equal({"Debit(-)", "Withdrawal"}, {edit.cboTransactionType.Text, edit.cboCategory.Text})
        edit.txtTransactionAmount.Text = "1200"
        Assert.Equal({"Are you sure you want to edit this Transaction?", "Transaction Edited!"}, Press(edit.btnEdit, "Yes"))
        Assert.Equal("-" & FormatCurrency(200, 2), sav.lblTotalBalance.Text)
        Assert.Equal(Color.Red, sav.lblTotalBalance.ForeColor)

        ' Row 1 is the edited withdrawal; deleting it leaves the 1000 deposit.
        sav.dgSavingsRegister.CurrentRowIndex = 1
        Press(sav.btnDelete, "Yes")
        Assert.Equal({1000D}, Amounts(sav.dgSavingsRegister))

        ' Text fails the numeric check, while 99.99 To Bills leaves 1000 - 99.99 = 900.01.
        sav.lstOtherAccounts.SelectedItem = "Bills"
        sav.txtAmountToTransfer.Text = "none"
        Assert.Equal({"Please enter a numeric monetary amount to transfer."}, Press(sav.btnTransfer))
        sav.txtAmountToTransfer.Text = "99.99"
        sav.cboType.SelectedItem = "To"
        Press(sav.btnTransfer)
        Assert.Equal(FormatCurrency(900.01, 2), sav.lblTotalBalance.Text)
        ' Row 1 goes before row 0, so each index still names a row when it is used. Deleting the
        ' savings side of the transfer leaves Bills with 50 + 99.99 = 149.99, read back in the
        ' check register.
        For Each row As Integer In {1, 0}
            sav.dgSavingsRegister.CurrentRowIndex = row
            Press(sav.btnDelete, "Yes")
        Next
        Assert.Equal(FormatCurrency(0, 2), sav.lblTotalBalance.Text)
        Press(sav.btnReturn)
        Press(main.btnCheckRegister)
        Dim check As frmCheckRegister = Shown(Of frmCheckRegister)()
        check.lstAccounts.SelectedItem = "Bills"
        Assert.Equal(FormatCurrency(149.99, 2), check.lblTotalBalance.Text)
    End Sub

    ''' <summary>
    ''' The same checks for the savings forms under de-DE. "250,5" and "300,25" have to be saved as
    ''' decimals, and the dates, which a swap would turn into other days, with pkrTime's 09:00. The
    ''' balance ends at 1000 - 300.25 - 99.99 = 599.76.
    ''' </summary>
    <Fact>
    Public Sub SavingsRegisterTakesCommaDecimalsAndDayFirstDates()
        InCulture("de-DE", Sub()
                               Press(main.btnSavingRegister)
                               Dim sav As frmSavingsRegister = Shown(Of frmSavingsRegister)()
                               Press(sav.btnAdd)
                               Dim add As frmAddSavingsTransaction = Shown(Of frmAddSavingsTransaction)()
                               add.cboTransactionType.SelectedItem = "Debit(-)"
                               add.txtTransactionAmount.Text = "250,5"
                               add.cboCategory.SelectedItem = "Withdrawal"
                               add.pkrDate.Value = New Date(2026, 2, 3)
                               add.pkrTime.Value = Today.AddHours(9)
                               Assert.Equal({"Transaction Added!"}, Press(add.btnAdd))
                               Assert.Equal({250.5D, New Date(2026, 2, 3, 9, 0, 0)}, Stored("SELECT TransactionAmount, TransactionDate FROM tblTransactions WHERE Category='Withdrawal'"))

                               sav.dgSavingsRegister.CurrentRowIndex = 0
                               Press(sav.btnEdit)
                               Dim edit As frmEditSavingsTransaction = Shown(Of frmEditSavingsTransaction)()
                               edit.txtTransactionAmount.Text = "300,25"
                               edit.pkrDate.Value = New Date(2026, 2, 4)
                               Press(edit.btnEdit, "Yes")
                               Assert.Equal({300.25D, New Date(2026, 2, 4, 9, 0, 0)}, Stored("SELECT TransactionAmount, TransactionDate FROM tblTransactions WHERE Category='Withdrawal'"))

                               sav.lstOtherAccounts.SelectedItem = "Bills"
                               sav.txtAmountToTransfer.Text = "99,99"
                               sav.cboType.SelectedItem = "To"
                               Assert.Empty(Press(sav.btnTransfer))
                               Assert.Equal(FormatCurrency(1000 - 300.25 - 99.99, 2), sav.lblTotalBalance.Text)
                           End Sub)
    End Sub

    ''' <summary>
    ''' Rainy Day (13) starts empty. A transfer From Checking gives it 30 and books a 30 Debit(-) in
    ''' ann's Checking (11), not bob's (10). Once that row is deleted, a first credit of 10 brings
    ''' the balance to 10.
    ''' </summary>
    <Fact>
    Public Sub SavingsRegisterBooksTheFirstTransactionsOfAnEmptyAccount()
        db.Execute("DELETE * FROM tblTransactions WHERE AccountNumber=13")
        Press(main.btnSavingRegister)
        Dim sav As frmSavingsRegister = Shown(Of frmSavingsRegister)()
        sav.lstOtherAccounts.SelectedItem = "Checking"
        sav.txtAmountToTransfer.Text = "30"
        sav.cboType.SelectedItem = "From"
        Assert.Empty(Press(sav.btnTransfer))
        Assert.Equal(FormatCurrency(30, 2), sav.lblTotalBalance.Text)
        Assert.Equal({"Debit(-)", 30D}, Stored("SELECT TransactionType, TransactionAmount FROM tblTransactions WHERE AccountNumber=11 AND Category='Transfer'"))
        Assert.Equal(1, db.getDataSet("SELECT * FROM tblTransactions WHERE AccountNumber=10").Tables(0).Rows.Count)

        sav.dgSavingsRegister.CurrentRowIndex = 0
        Press(sav.btnDelete, "Yes")
        Press(sav.btnAdd)
        Dim add As frmAddSavingsTransaction = Shown(Of frmAddSavingsTransaction)()
        add.cboTransactionType.SelectedItem = "Credit(+)"
        add.txtTransactionAmount.Text = "10"
        Assert.Equal({"Transaction Added!"}, Press(add.btnAdd))
        Assert.Equal(FormatCurrency(10, 2), sav.lblTotalBalance.Text)
    End Sub

    ''' <summary>
    ''' Net worth adds the cleared balances of ann's three accounts, 69.75 + 50 + 1000 = 1119.75,
    ''' and leaves out bob's. With Liabilities blank the check stops there. 1119.75 + 5000 - 20000 =
    ''' -13880.25 is shown red, and Return shows the main window again.
    ''' </summary>
    <Fact>
    Public Sub NetWorthAddsTheClearedBalancesOfAllAccounts()
        Press(main.btnNetWorth)
        Dim calc As frmNetWorthCalc = Shown(Of frmNetWorthCalc)()
        Assert.Equal(FormatCurrency(1119.75, 2), calc.lblAccountBalances.Text)
        calc.txtOtherAssets.Text = "5000"
        Assert.Equal({"Please Enter a number for Liabilities"}, Press(calc.btnCalculate))
        calc.txtLiabilities.Text = "20000"
        Press(calc.btnCalculate)
        Assert.Equal("-" & FormatCurrency(13880.25, 2), calc.lblNetWorth.Text)
        Assert.Equal(Color.Red, calc.lblNetWorth.ForeColor)
        Press(calc.btnReturn)
        Assert.True(main.Visible)
    End Sub
End Class
