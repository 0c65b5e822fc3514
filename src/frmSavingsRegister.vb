' Shows a user's savings accounts, the transactions of the selected account in a grid, and the
' account's cleared balance. It also lets the user add, edit, delete and transfer. Setting UserID
' fills both account lists and selects the first savings account. Loading, reselecting or showing
' the form again reruns displaySavingsRegister, which rebinds the grid and sets intAccountNumber.
' Transfer and add read that shared field, so they rely on the last display having run for the
' current selection. Add and edit open an owned form and hide this one, and the redisplay on
' VisibleChanged picks up their changes.
Imports System.Data.OleDb

Partial Public Class frmSavingsRegister

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

#Region "Global Variables"

    Private uid As Integer 'User ID of logged in user
    ''' <summary>
    ''' Replaced by a new clsDB for each operation, and displaySavingsRegister closes it and sets it
    ''' to Nothing.
    ''' </summary>
    Private db As clsDB
    Private dr As OleDbDataReader
    Private sql As String
    ''' <summary>
    ''' Name of the account chosen in lstOtherAccounts, kept by its SelectedValueChanged handler;
    ''' the transfer looks up the other account by this name.
    ''' </summary>
    Private strAccountName As String
    ''' <summary>
    ''' Account number of the account selected in lstAccounts, as set by the last
    ''' displaySavingsRegister; it is -1 when no account row was found.
    ''' </summary>
    Private intAccountNumber As Integer
    ''' <summary>
    ''' Rows currently bound to the grid; delete and edit check its row count before reading a grid
    ''' row.
    ''' </summary>
    Private dsSavingsRegister As DataSet
    Private dsAccountName As DataSet
#End Region

    ''' <summary>
    ''' Records both sides of a transfer. "From" credits the selected account and debits the other
    ''' one. "To" debits the selected account and credits the other. Both rows carry the same
    ''' amount and reason and the current time, are marked cleared, and use the category
    ''' 'Transfer'.
    ''' </summary>
    Private Sub btnTransfer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTransfer.Click

        ' Both sides of the transfer must be chosen before anything is written.
        If lstOtherAccounts.SelectedIndex = -1 OrElse lstAccounts.SelectedIndex = -1 Then
            MsgBox("Please Select an account to transfer", MsgBoxStyle.Critical, "Savings Register")
            Exit Sub
        End If

        'If selected accounts are duplicated
        If lstOtherAccounts.SelectedItem = lstAccounts.SelectedItem Then
            MsgBox("Please select an alternate account to transfer to.", MsgBoxStyle.Critical, "Error")
            Exit Sub
        End If

        ' Must come before the comparison with zero, because late-bound comparison of non-numeric
        ' text with a number throws instead of returning False.
        If Not IsNumeric(txtAmountToTransfer.Text) Then
            MsgBox("Please enter a numeric monetary amount to transfer.", MsgBoxStyle.Exclamation, "Error")
            Exit Sub
        End If

        ' Zero and negatives are refused; for example "-5" and "0" stop here, while "12.50" goes
        ' on.
        If txtAmountToTransfer.Text <= 0 Then
            MsgBox("Please enter a positive amount to transfer.", MsgBoxStyle.Exclamation, "Error")
            Exit Sub
        End If

        Dim AmountTransferred As Decimal
        ' The amount is moved as typed, cents included.
        AmountTransferred = CDec(txtAmountToTransfer.Text)

        ' Every other value of cboType takes the Else branch, which books the opposite pair.
        If cboType.SelectedItem = "From" Then ' If transfer is coming IN into the current account
            sql = "INSERT INTO tblTransactions"
            sql &= "( AccountNumber, TransactionType, TransactionAmount, TransactionDate,  Description, IsCleared, Category)"
            sql &= "VALUES"
            ' Doubling single quotes keeps the reason inside the SQL string literal. The amount and
            ' Now go in as values, whatever the regional number and date formats.
            sql &= "(" & intAccountNumber & ",'Credit(+)',?,?, '" & Replace(txtTransferReason.Text, "'", "''") & "',true,'Transfer')"
            db = New clsDB
            ' The two values fill the two ? placeholders in order, amount then time, so their
            ' order must match the column list.
            db.Execute(sql, AmountTransferred, Now)

            ' displaySavingsRegister closes db and sets it to Nothing, which is why a new clsDB is
            ' created before the lookup that follows.
            displaySavingsRegister()

            'Getting account number for 'TO' account
            sql = "SELECT AccountNumber FROM tblAccounts WHERE AccountName='" & Replace(strAccountName, "'", "''") & "' AND UID=" & uid
            db = New clsDB
            dsAccountName = db.getDataSet(sql)

            Dim OtherAccountNumber As Integer
            ' The name lookup is limited to this user's accounts, and the first matching row is
            ' used.
            OtherAccountNumber = dsAccountName.Tables(0).Rows(0)("AccountNumber")

            sql = "INSERT INTO tblTransactions"
            sql &= "(AccountNumber, TransactionType, TransactionAmount, TransactionDate, Description, IsCleared, Category)"
            sql &= "VALUES"
            sql &= "(" & OtherAccountNumber & " ,'Debit(-)',?,?, '" & Replace(txtTransferReason.Text, "'", "''") & "',true,'Transfer')"
            ' Reuses the clsDB created for the lookup above, which is still open here.
            db.Execute(sql, AmountTransferred, Now)

        Else
            sql = "INSERT INTO tblTransactions"
            sql &= "( AccountNumber, TransactionType, TransactionAmount, TransactionDate,  Description, IsCleared, Category)"
            sql &= "VALUES"
            sql &= "(" & intAccountNumber & ",'Debit(-)',?,?, '" & Replace(txtTransferReason.Text, "'", "''") & "',true,'Transfer')"
            db = New clsDB
            db.Execute(sql, AmountTransferred, Now)

            ' Same refresh step as in the "From" branch, with the same effect on db.
            displaySavingsRegister()

            'Getting account number for 'TO' account
            sql = "SELECT * FROM tblAccounts WHERE AccountName='" & Replace(strAccountName, "'", "''") & "' AND UID=" & uid
            db = New clsDB
            dsAccountName = db.getDataSet(sql)

            Dim OtherAccountNumber As Integer
            ' Same first-row lookup as in the "From" branch, limited to this user's accounts.
            OtherAccountNumber = dsAccountName.Tables(0).Rows(0)("AccountNumber")

            sql = "INSERT INTO tblTransactions"
            sql &= "(AccountNumber, TransactionType, TransactionAmount, TransactionDate, Description, IsCleared, Category)"
            sql &= "VALUES"
            sql &= "(" & OtherAccountNumber & " ,'Credit(+)',?,?, '" & Replace(txtTransferReason.Text, "'", "''") & "',true,'Transfer')"
            db.Execute(sql, AmountTransferred, Now)
        End If

    End Sub


    ''' <summary>
    ''' Rebinds the grid to the selected account's transactions, oldest first, and sets
    ''' intAccountNumber. It then shows the balance as cleared credits minus cleared debits;
    ''' uncleared rows appear in the grid but are left out of the sums.
    ''' </summary>
    Public Sub displaySavingsRegister()
        Dim TotalCredit As Decimal
        Dim TotalDebit As Decimal
        Dim TotalBalance As Decimal

        db = New clsDB()

        ' The subquery resolves the selected account name within this user's accounts only, so two
        ' users can have accounts with the same name.
        sql = "SELECT * FROM tblTransactions WHERE AccountNumber=(SELECT AccountNumber FROM tblAccounts WHERE AccountName='" & Replace(CStr(lstAccounts.SelectedItem), "'", "''") & "' AND UID=" & uid & ")ORDER BY TransactionDate ASC"

        dsSavingsRegister = db.getDataSet(sql)
        dgSavingsRegister.DataSource = dsSavingsRegister.Tables(0)
        dgSavingsRegister.TableStyles.Clear()

        Dim i As Integer

        ' Adding a style whose MappingName matches the bound table makes the DataGrid generate its
        ' column styles, which the indexed settings below depend on.
        For i = 0 To dsSavingsRegister.Tables.Count - 1
            Dim DGtableStyle As New DataGridTableStyle
            DGtableStyle.MappingName = dsSavingsRegister.Tables(i).TableName
            dgSavingsRegister.TableStyles.Add(DGtableStyle)
        Next i

        With dgSavingsRegister.TableStyles(0)

            ' Width 0 hides a column but keeps its value readable; delete and edit read column 0
            ' through the grid indexer as the transaction number. The indexes follow the column
            ' order of tblTransactions returned by SELECT *.
            .GridColumnStyles(0).Width = 0
            .GridColumnStyles(1).Width = 50
            .GridColumnStyles(2).Width = 0
            .GridColumnStyles(3).Width = 90
            .GridColumnStyles(4).Width = 78
            .GridColumnStyles(4).HeaderText = "Amount"
            .GridColumnStyles(5).Width = 70
            .GridColumnStyles(5).HeaderText = "Date"
            .GridColumnStyles(6).Width = 85
            .GridColumnStyles(7).Width = 0
            .GridColumnStyles(8).Width = 76

            .AlternatingBackColor = Color.LightGreen
            .HeaderBackColor = Color.Green
            .HeaderForeColor = Color.White

        End With

        dsSavingsRegister.EnforceConstraints = True

        ' Keeps the grid in the date order produced by the query.
        dgSavingsRegister.TableStyles(0).AllowSorting = False
        dgSavingsRegister.TableStyles(0).RowHeadersVisible = False
        dgSavingsRegister.CaptionVisible = False

        dgSavingsRegister.Refresh()

        ' With no rows, the balance is zero and the sums are skipped. The account number comes from
        ' the account itself, so that a first transaction or transfer can be booked to it; with no
        ' account selected it is -1, which no account has.
        If dsSavingsRegister.Tables(0).Rows.Count = 0 Then
            lblTotalBalance.ForeColor = Color.White
            lblTotalBalance.Text = FormatCurrency(0, 2)
            intAccountNumber = -1
            Dim dsAccount As DataSet = db.getDataSet("SELECT AccountNumber FROM tblAccounts WHERE AccountName=? AND UID=?", CStr(lstAccounts.SelectedItem), uid)
            If dsAccount.Tables(0).Rows.Count > 0 Then intAccountNumber = dsAccount.Tables(0).Rows(0)("AccountNumber")
            db.close()
            Exit Sub
        End If

        ' Every row is filtered to one account, so the first row gives the account number.
        intAccountNumber = dsSavingsRegister.Tables(0).Rows(0)("AccountNumber")

        ' Get CREDIT totals sum
        sql = "SELECT SUM(TransactionAmount) AS Credit FROM(tblTransactions)"
        ' The closing parenthesis of FROM(tblTransactions) separates the table from the WHERE that
        ' follows without a space.
        sql = sql & "WHERE AccountNumber=" & intAccountNumber & " AND TransactionType='Credit(+)' AND IsCleared = TRUE;"
        Dim dsExpense As DataSet
        dsExpense = db.getDataSet(sql)
        ' SUM over no matching rows returns Null, so an account with only debits gets a credit
        ' total of 0.
        If Not dsExpense.Tables(0).Rows(0)(0) Is System.DBNull.Value Then
            TotalCredit = dsExpense.Tables(0).Rows(0)(0)
        Else
            TotalCredit = 0
        End If

        'Get Debit totals sum
        sql = "SELECT SUM(TransactionAmount) AS Debit FROM(tblTransactions)"
        sql = sql & "WHERE AccountNumber=" & intAccountNumber & " AND TransactionType='Debit(-)' AND IsCleared = TRUE;"
        dsExpense = db.getDataSet(sql)
        ' Read by the alias Debit, while the credit sum above is read by position; both point at
        ' the single result column.
        If Not dsExpense.Tables(0).Rows(0)("Debit") Is System.DBNull.Value Then
            TotalDebit = dsExpense.Tables(0).Rows(0)("Debit")
        Else
            TotalDebit = 0
        End If

        ' For example, cleared credits of 500.00 and cleared debits of 545.50 give -45.50.
        TotalBalance = TotalCredit - TotalDebit

        ' A negative balance is shown as a minus sign followed by the formatted absolute value;
        ' -45.50 becomes "-" plus the currency text for 45.50, in red.
        If TotalBalance < 0 Then
            lblTotalBalance.ForeColor = Color.Red
            lblTotalBalance.Text = "-" & FormatCurrency(Math.Abs(TotalBalance), 2)
        Else
            lblTotalBalance.ForeColor = Color.White
            lblTotalBalance.Text = FormatCurrency(TotalBalance, 2, , TriState.False)
        End If

        dsExpense.Dispose()
        dsExpense = Nothing

        db.close()
        db = Nothing
    End Sub

    Private Sub frmSavingsRegister_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        displaySavingsRegister()
    End Sub

    Private Sub lstOtherAccounts_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstOtherAccounts.SelectedValueChanged
        ' Only the name is kept; the account number is looked up when the transfer runs.
        strAccountName = lstOtherAccounts.SelectedItem
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        ' With an empty register there is no transaction to delete
        If dgSavingsRegister.CurrentRowIndex = -1 OrElse dsSavingsRegister.Tables(0).Rows.Count = 0 Then
            MsgBox("Please select a transaction to delete", MsgBoxStyle.Critical, "Error")
            Exit Sub
        End If
        db = New clsDB()
        Dim intRow As Integer
        Dim TransactionNumber As Integer
        intRow = dgSavingsRegister.CurrentRowIndex
        ' Column 0 holds the transaction number even though it is hidden.
        TransactionNumber = dgSavingsRegister(intRow, 0)

        If MsgBox("Are you sure you want to delete this transaction?", MsgBoxStyle.YesNo, "Confirm Delete") = MsgBoxResult.Yes Then
            sql = "DELETE * FROM tblTransactions WHERE TransactionNumber=" & TransactionNumber
            db.Execute(sql)
            ' Refreshes the grid and the balance after the row is removed.
            displaySavingsRegister()
        End If


    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' With no account selected there is no account to add to
        If lstAccounts.SelectedIndex = -1 Then
            MsgBox("Please select an account to add a transaction to", MsgBoxStyle.Critical, "Error")
            Exit Sub
        End If
        Dim frmAddSavingsTransaction As New frmAddSavingsTransaction
        Me.AddOwnedForm(frmAddSavingsTransaction)
        ' The new form gets the account number from the last display, which is -1 if the selected
        ' account could not be found.
        frmAddSavingsTransaction.AccountNumber = intAccountNumber
        frmAddSavingsTransaction.Show()
        ' When this form is shown again, VisibleChanged reloads the register, picking up the added
        ' transaction.
        Me.Hide()
    End Sub

    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        ' With an empty register there is no transaction to edit
        If dgSavingsRegister.CurrentRowIndex = -1 OrElse dsSavingsRegister.Tables(0).Rows.Count = 0 Then
            MsgBox("Please select an account with transactions to edit", MsgBoxStyle.Critical, "Error")
            Exit Sub
        End If
        Dim frmEditSavingsTransaction As New frmEditSavingsTransaction
        Me.AddOwnedForm(frmEditSavingsTransaction)
        ' The edit form receives the transaction number from the hidden column 0 of the current
        ' row.
        frmEditSavingsTransaction.TransactionNumber = dgSavingsRegister(dgSavingsRegister.CurrentRowIndex, 0)
        frmEditSavingsTransaction.Show()
        Me.Hide()
    End Sub

    Private Sub frmSavingsRegister_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.VisibleChanged
        ' Fires when a child form brings this one back, so edits made there show up.
        If Me.Visible Then
            displaySavingsRegister()
        End If
    End Sub

    Private Sub lstAccounts_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstAccounts.SelectedIndexChanged

        displaySavingsRegister()

    End Sub

    ''' <summary>
    ''' Must be set before the form is used, since the account lists and every query depend on uid.
    ''' </summary>
    Public Property UserID() As Integer
        Get
            Return uid
        End Get
        Set(ByVal Value As Integer)
            uid = Value

            db = New clsDB()
            'Load all accounts into the Transaction Account List
            sql = "SELECT AccountName FROM tblAccounts WHERE UID=" & uid & " AND AccountType = 'Savings'"
            dr = db.getDataReader(sql)
            lstAccounts.Items.Clear()
            Do While dr.Read
                lstAccounts.Items.Add(dr("AccountName"))
            Loop
            dr.Close()
            dr = Nothing

            'Load all Accounts into Other Account List
            sql = "SELECT AccountName FROM tblAccounts WHERE UID=" & uid
            dr = db.getDataReader(sql)
            lstOtherAccounts.Items.Clear()
            Do While dr.Read
                lstOtherAccounts.Items.Add(dr("AccountName"))
            Loop
            dr.Close()
            dr = Nothing

            If Not lstAccounts.Items.Count = 0 Then
                ' Selecting the first account fires SelectedIndexChanged, which already displays
                ' the register.
                lstAccounts.SelectedIndex = 0
            End If

            ' Also runs when there are no savings accounts, so the grid and balance are reset for
            ' the new user.
            displaySavingsRegister()
        End Set
    End Property

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        ' Returns to the form that owns this one; the caller must have set Owner.
        Owner.Show()
        Me.Hide()
    End Sub

End Class
