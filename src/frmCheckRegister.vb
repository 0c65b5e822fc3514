Imports System.Data.OleDb
''' <summary>
''' Check register screen for one user's checking accounts. UserID must be set before the lists hold
''' anything, and every query keys off the account selected in lstAccounts.
''' </summary>
Public Class frmCheckRegister

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    'Class level variables
    Dim uid As Integer
    ''' <summary>
    ''' Recreated for each operation. DisplayCheckRegister and getReportTotal close it and set it to
    ''' Nothing when done.
    ''' </summary>
    Dim db As clsDB
    Dim dsCheckRegister As DataSet
    Dim dsAccountName As DataSet
    Dim sql As String
    Dim strAccountName As String
    ''' <summary>
    ''' Account number of the register shown, taken from its first row, or from the account when
    ''' the register is empty. getReportTotal, the balance queries, Add and Transfer use it.
    ''' </summary>
    Dim intAccountNumber As Integer

    Private Sub frmCheckRegister_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Display check register on load
        DisplayCheckRegister()
    End Sub

    Private Sub lstOtherAccounts_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstOtherAccounts.SelectedValueChanged
        ' Kept for the transfer handler, which looks up the target account number by this name.
        strAccountName = lstOtherAccounts.SelectedItem
    End Sub

    Private Sub btnTransfer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTransfer.Click

        Dim intOtherAccountNumber As Integer
        Dim decAmount As Decimal

        ' Error checking
        If lstOtherAccounts.SelectedIndex = -1 OrElse lstAccounts.SelectedIndex = -1 Then
            MsgBox("Please Select an account to transfer", MsgBoxStyle.Critical, "Check Register")

        ElseIf lstOtherAccounts.SelectedItem = lstAccounts.SelectedItem Then
            MsgBox("Please select an alternate account to transfer to.", MsgBoxStyle.Critical, "Error")

        ElseIf IsNumeric(txtAmountToTransfer.Text) = False Then
            MsgBox("Please enter a numeric monetary amount to transfer.", MsgBoxStyle.Exclamation, "Error")

        ElseIf CDbl(txtAmountToTransfer.Text) <= 0 Then
            MsgBox("Please enter a positive amount to transfer.", MsgBoxStyle.Exclamation, "Error")

        Else
            ' The amount is moved as typed, cents included.
            decAmount = CDec(txtAmountToTransfer.Text)

            ' With "From", this account gets the Credit(+) row and the other account gets the
            ' Debit(-) row. With "To", or any other text, it is the reverse. Both rows are marked
            ' cleared and filed under 'Transfer', so they count in the balance and in the Transfer
            ' report.
            If cboType.SelectedItem = "From" Then
                'Debit this account and credit the other account

                'Debit from this account
                sql = "INSERT INTO tblTransactions"
                sql = sql & "( AccountNumber, TransactionType, TransactionAmount, TransactionDate,  Description, IsCleared, Category)"
                sql = sql & "VALUES"

                ' Replace doubles apostrophes so the reason stays inside the SQL string literal:
                ' rent's becomes rent''s. The amount and Now() go in as values, whatever the
                ' regional number and date formats.
                sql = sql & "(" & intAccountNumber & ",'Credit(+)',?,?, '" & Replace(txtTransferReason.Text, "'", "''") & "',true,'Transfer')"

                db = New clsDB
                db.Execute(sql, decAmount, Now())

                ' display check register
                DisplayCheckRegister()

                'Credit this account
                ' get account number of account to transfer to
                sql = "SELECT AccountNumber FROM tblAccounts WHERE AccountName='" & Replace(strAccountName, "'", "''") & "' AND UID=" & uid
                ' DisplayCheckRegister closes db and sets it to Nothing, so a new clsDB is needed
                ' before the account lookup.
                db = New clsDB
                dsAccountName = db.getDataSet(sql)

                ' The lookup matches on this user's account name, so the first row with that name
                ' supplies the account number.
                intOtherAccountNumber = dsAccountName.Tables(0).Rows(0).Item("AccountNumber")

                sql = "INSERT INTO tblTransactions"
                sql = sql & "(AccountNumber, TransactionType, TransactionAmount, TransactionDate, Description, IsCleared, Category)"
                sql = sql & "VALUES"
                ' No refresh follows this insert. The row belongs to the other account, and the
                ' earlier check keeps that account different from the one shown.
                sql = sql & "(" & intOtherAccountNumber & " ,'Debit(-)',?,?, '" & Replace(txtTransferReason.Text, "'", "''") & "',true,'Transfer')"
                db.Execute(sql, decAmount, Now())

            Else
                ' Credit this account and debit the other account

                'Credit this account
                sql = "INSERT INTO tblTransactions"
                sql = sql & "( AccountNumber, TransactionType, TransactionAmount, TransactionDate,  Description, IsCleared, Category)"
                sql = sql & "VALUES"

                sql = sql & "(" & intAccountNumber & ",'Debit(-)',?,?, '" & Replace(txtTransferReason.Text, "'", "''") & "',true,'Transfer')"


                db = New clsDB
                db.Execute(sql, decAmount, Now())

                ' display check register
                DisplayCheckRegister()

                'Debit other account
                ' get account number of account to transfer to
                sql = "SELECT * FROM tblAccounts WHERE AccountName='" & Replace(strAccountName, "'", "''") & "' AND UID=" & uid
                ' A new clsDB is needed here because DisplayCheckRegister has just closed db and
                ' set it to Nothing.
                db = New clsDB
                dsAccountName = db.getDataSet(sql)

                intOtherAccountNumber = dsAccountName.Tables(0).Rows(0).Item("AccountNumber")

                'Debit other account
                sql = "INSERT INTO tblTransactions"
                sql = sql & "(AccountNumber, TransactionType, TransactionAmount, TransactionDate, Description, IsCleared, Category)"
                sql = sql & "VALUES"
                sql = sql & "(" & intOtherAccountNumber & " ,'Credit(+)',?,?, '" & Replace(txtTransferReason.Text, "'", "''") & "',true,'Transfer')"
                db.Execute(sql, decAmount, Now())
            End If
        End If

    End Sub

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click

        'Go to main menu
        Hide()
        ' Owner must be set by whatever form opened this one.
        Owner.Show()
    End Sub

    Private Sub frmCheckRegister_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        ' Go to Main Menu
        Hide()
        Owner.Show()
    End Sub

    Private Sub btnReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReport.Click

        Dim report As Decimal
        Dim strCat As String ' The string variable representing the end user's desired category

        ' With no selection, SelectedItem is Nothing, which VB compares equal to "", so this test
        ' covers that case too.
        If Not (cboCategories.SelectedItem = "") Then
            strCat = cboCategories.SelectedItem

            'Sets the text in these labels to blank
            lblCurrentTotalLabel.Text = ""
            lblCurrentTotal.Text = ""
            lblLastTotalLabel.Text = ""
            lblLastTotal.Text = ""
            lbl2LastTotalLabel.Text = "Generating Report..."
            lbl2LastTotal.Text = ""
            lbl3LastTotalLabel.Text = ""
            lbl3LastTotal.Text = ""
            lbl4LastTotalLabel.Text = ""
            lbl4LastTotal.Text = ""
            lbl5LastTotalLabel.Text = ""
            lbl5LastTotal.Text = ""
            lbl6LastTotalLabel.Text = ""
            lbl6LastTotal.Text = ""
            ' This forces the blanked labels and "Generating Report..." to paint before the
            ' queries block the UI thread.
            Refresh()


            If (rdoMonth.Checked = True) Then

                Dim dt0 As Date = Now.AddMonths(-1)
                Dim dt1 As Date = Now.AddMonths(-2)
                Dim dt2 As Date = Now.AddMonths(-3)
                Dim dt3 As Date = Now.AddMonths(-4)
                Dim dt4 As Date = Now.AddMonths(-5)
                Dim dt5 As Date = Now.AddMonths(-6)
                'dates for month checking


                report = getReportTotal(strCat, dt0, Now()) 'the total from the last 30 days
                lblCurrentTotalLabel.Text = "Past 30 Days total for " & strCat & ":"

                'sets negative numbers to be red
                If report < 0 Then
                    lblCurrentTotal.ForeColor = Color.Red
                    lblCurrentTotal.Text = "-" & FormatCurrency(-report, 2)
                Else
                    lblCurrentTotal.ForeColor = Color.White
                    lblCurrentTotal.Text = FormatCurrency(report, 2)
                End If


                'The following block of code prints the label for and the totals for the past 6 months
                report = getReportTotal(strCat, dt0.AddDays(-dt0.Day), dt0.AddDays(DateTime.DaysInMonth(dt0.Year, dt0.Month) - dt0.Day))
                lblLastTotalLabel.Text = MonthName(dt0.Month, False) & "'s total for " & strCat & ":" 'the total from last month
                If report < 0 Then
                    lblLastTotal.ForeColor = Color.Red
                    lblLastTotal.Text = "-" & FormatCurrency(-report, 2)
                Else
                    lblLastTotal.ForeColor = Color.White
                    lblLastTotal.Text = FormatCurrency(report, 2)
                End If

                report = getReportTotal(strCat, dt1.AddDays(-dt1.Day), dt1.AddDays(DateTime.DaysInMonth(dt1.Year, dt1.Month) - dt1.Day))
                lbl2LastTotalLabel.Text = MonthName(dt1.Month, False) & "'s total for " & strCat & ":"
                If report < 0 Then
                    lbl2LastTotal.ForeColor = Color.Red
                    lbl2LastTotal.Text = "-" & FormatCurrency(-report, 2)
                Else
                    lbl2LastTotal.ForeColor = Color.White
                    lbl2LastTotal.Text = FormatCurrency(report, 2)
                End If

                report = getReportTotal(strCat, dt2.AddDays(-dt2.Day), dt2.AddDays(DateTime.DaysInMonth(dt2.Year, dt2.Month) - dt2.Day))
                lbl3LastTotalLabel.Text = MonthName(dt2.Month, False) & "'s total for " & strCat & ":"
                If report < 0 Then
                    lbl3LastTotal.ForeColor = Color.Red
                    lbl3LastTotal.Text = "-" & FormatCurrency(-report, 2)
                Else
                    lbl3LastTotal.ForeColor = Color.White
                    lbl3LastTotal.Text = FormatCurrency(report, 2)
                End If

                report = getReportTotal(strCat, dt3.AddDays(-dt3.Day), dt3.AddDays(DateTime.DaysInMonth(dt3.Year, dt3.Month) - dt3.Day))
                lbl4LastTotalLabel.Text = MonthName(dt3.Month, False) & "'s total for " & strCat & ":"
                If report < 0 Then
                    lbl4LastTotal.ForeColor = Color.Red
                    lbl4LastTotal.Text = "-" & FormatCurrency(-report, 2)
                Else
                    lbl4LastTotal.ForeColor = Color.White
                    lbl4LastTotal.Text = FormatCurrency(report, 2)
                End If

                report = getReportTotal(strCat, dt4.AddDays(-dt4.Day), dt4.AddDays(DateTime.DaysInMonth(dt4.Year, dt4.Month) - dt4.Day))
                lbl5LastTotalLabel.Text = MonthName(dt4.Month, False) & "'s total for " & strCat & ":"
                If report < 0 Then
                    lbl5LastTotal.ForeColor = Color.Red
                    lbl5LastTotal.Text = "-" & FormatCurrency(-report, 2)
                Else
                    lbl5LastTotal.ForeColor = Color.White
                    lbl5LastTotal.Text = FormatCurrency(report, 2)
                End If

                report = getReportTotal(strCat, dt5.AddDays(-dt5.Day), dt5.AddDays(DateTime.DaysInMonth(dt5.Year, dt5.Month) - dt5.Day))
                lbl6LastTotalLabel.Text = MonthName(dt5.Month, False) & "'s total for " & strCat & ":"
                If report < 0 Then
                    lbl6LastTotal.ForeColor = Color.Red
                    lbl6LastTotal.Text = "-" & FormatCurrency(-report, 2)
                Else
                    lbl6LastTotal.ForeColor = Color.White
                    lbl6LastTotal.Text = FormatCurrency(report, 2)
                End If


            ElseIf (rdoYear.Checked = True) Then

                'Set each date to the first day of its year
                Dim dt0 As Date = Now.AddYears(-1)
                ' For example, in month 5 on day 15, AddMonths(-4) lands on month 1 day 15 and
                ' AddDays(-14) then lands on day 1.
                dt0 = dt0.AddMonths(1 - dt0.Month)
                dt0 = dt0.AddDays(1 - dt0.Day)


                Dim dt1 As Date = Now.AddYears(-2)
                dt1 = dt1.AddMonths(1 - dt1.Month)
                dt1 = dt1.AddDays(1 - dt1.Day)

                Dim dt2 As Date = Now.AddYears(-3)
                dt2 = dt2.AddMonths(1 - dt2.Month)
                dt2 = dt2.AddDays(1 - dt2.Day)

                Dim dt3 As Date = Now.AddYears(-4)
                dt3 = dt3.AddMonths(1 - dt3.Month)
                dt3 = dt3.AddDays(1 - dt3.Day)

                Dim dt4 As Date = Now.AddYears(-5)
                dt4 = dt4.AddMonths(1 - dt4.Month)
                dt4 = dt4.AddDays(1 - dt4.Day)

                Dim dt5 As Date = Now.AddYears(-6)
                dt5 = dt5.AddMonths(1 - dt5.Month)
                dt5 = dt5.AddDays(1 - dt5.Day)

                'dates for year checking

                report = getReportTotal(strCat, Now.AddYears(-1), Now())
                lblCurrentTotalLabel.Text = "Past Year total for " & strCat & ":"
                'sets negative numbers to be red
                If report < 0 Then
                    lblCurrentTotal.ForeColor = Color.Red
                    lblCurrentTotal.Text = "-" & FormatCurrency(-report, 2)
                Else
                    lblCurrentTotal.ForeColor = Color.White
                    lblCurrentTotal.Text = FormatCurrency(report, 2)
                End If
                'The following block of code prints the label for and the totals for the past 6 years
                report = getReportTotal(strCat, dt0.AddDays(-1), dt0.AddYears(1).AddDays(-1))
                lblLastTotalLabel.Text = dt0.Year & "'s total for " & strCat & ":"
                If report < 0 Then
                    lblLastTotal.ForeColor = Color.Red
                    lblLastTotal.Text = "-" & FormatCurrency(-report, 2)
                Else
                    lblLastTotal.ForeColor = Color.White
                    lblLastTotal.Text = FormatCurrency(report, 2)
                End If

                report = getReportTotal(strCat, dt1.AddDays(-1), dt1.AddYears(1).AddDays(-1))
                lbl2LastTotalLabel.Text = dt1.Year & "'s total for " & strCat & ":"
                If report < 0 Then
                    lbl2LastTotal.ForeColor = Color.Red
                    lbl2LastTotal.Text = "-" & FormatCurrency(-report, 2)
                Else
                    lbl2LastTotal.ForeColor = Color.White
                    lbl2LastTotal.Text = FormatCurrency(report, 2)
                End If

                report = getReportTotal(strCat, dt2.AddDays(-1), dt2.AddYears(1).AddDays(-1))
                lbl3LastTotalLabel.Text = dt2.Year & "'s total for " & strCat & ":"
                If report < 0 Then
                    lbl3LastTotal.ForeColor = Color.Red
                    lbl3LastTotal.Text = "-" & FormatCurrency(-report, 2)
                Else
                    lbl3LastTotal.ForeColor = Color.White
                    lbl3LastTotal.Text = FormatCurrency(report, 2)
                End If

                report = getReportTotal(strCat, dt3.AddDays(-1), dt3.AddYears(1).AddDays(-1))
                lbl4LastTotalLabel.Text = dt3.Year & "'s total for " & strCat & ":"
                If report < 0 Then
                    lbl4LastTotal.ForeColor = Color.Red
                    lbl4LastTotal.Text = "-" & FormatCurrency(-report, 2)
                Else
                    lbl4LastTotal.ForeColor = Color.White
                    lbl4LastTotal.Text = FormatCurrency(report, 2)
                End If

                report = getReportTotal(strCat, dt4.AddDays(-1), dt4.AddYears(1).AddDays(-1))
                lbl5LastTotalLabel.Text = dt4.Year & "'s total for " & strCat & ":"
                If report < 0 Then
                    lbl5LastTotal.ForeColor = Color.Red
                    lbl5LastTotal.Text = "-" & FormatCurrency(-report, 2)
                Else
                    lbl5LastTotal.ForeColor = Color.White
                    lbl5LastTotal.Text = FormatCurrency(report, 2)
                End If

                report = getReportTotal(strCat, dt5.AddDays(-1), dt5.AddYears(1).AddDays(-1))
                lbl6LastTotalLabel.Text = dt5.Year & "'s total for " & strCat & ":"
                If report < 0 Then
                    lbl6LastTotal.ForeColor = Color.Red
                    lbl6LastTotal.Text = "-" & FormatCurrency(-report, 2)
                Else
                    lbl6LastTotal.ForeColor = Color.White
                    lbl6LastTotal.Text = FormatCurrency(report, 2)
                End If
            Else
                MsgBox("Please select time amount to generate the report by", MsgBoxStyle.Critical, "Error")
            End If
        Else
            MsgBox("Please select a category to check against", MsgBoxStyle.Critical, "Error")
        End If
    End Sub


    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Dim intRow As Integer
        Dim intTransactionNum As Integer
        Dim intResponse As MsgBoxResult

        ' With an empty register there is no transaction to delete
        If dgCheckRegister.CurrentRowIndex = -1 OrElse CType(dgCheckRegister.DataSource, DataTable).Rows.Count = 0 Then
            MsgBox("Please select a transaction to delete", MsgBoxStyle.Critical, "Error")
            Exit Sub
        End If

        ' Get transaction number from selected row
        db = New clsDB
        intRow = dgCheckRegister.CurrentRowIndex
        ' Column 0 holds the transaction number. It stays in the grid at width 0 so it can be read
        ' here.
        intTransactionNum = dgCheckRegister.Item(intRow, 0)

        ' Show message box confirmation
        intResponse = MsgBox("Are you sure you want to delete this transaction?", MsgBoxStyle.YesNo, "Confirm Delete")
        If intResponse = MsgBoxResult.Yes Then

            ' Delete record in database
            sql = "DELETE * FROM tblTransactions WHERE TransactionNumber=" & intTransactionNum
            db.Execute(sql)

            ' Display Check Register
            DisplayCheckRegister()
        End If

    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click

        ' With no account selected there is no account to add to
        If lstAccounts.SelectedIndex = -1 Then
            MsgBox("Please select an account to add a transaction to", MsgBoxStyle.Critical, "Error")
            Exit Sub
        End If

        Dim add As New frmAddTransaction

        ' AddOwnedForm makes this form the Owner of the new form. Hide rather than Close keeps
        ' this form alive, and VisibleChanged reloads the register when it is shown again.
        AddOwnedForm(add)

        ' Load the selected account number into the add check window
        add.AccountNumber = intAccountNumber
        add.Show()

        Hide()
    End Sub

    Private Sub btnDeleteMonthly_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeleteMonthly.Click
        Dim intRow As Integer
        Dim intTID As Integer
        Dim intResponse As MsgBoxResult

        ' With no monthly transactions there is none to delete
        If dgMonthlyTransactions.CurrentRowIndex = -1 OrElse CType(dgMonthlyTransactions.DataSource, DataTable).Rows.Count = 0 Then
            MsgBox("Please select a transaction to delete", MsgBoxStyle.Critical, "Error")
            Exit Sub
        End If

        ' Get transaction number of selected row
        db = New clsDB
        intRow = dgMonthlyTransactions.CurrentRowIndex
        ' Column 0 of the monthly grid is the TID, which is kept hidden at width 0.
        intTID = dgMonthlyTransactions.Item(intRow, 0)

        ' Prompt the user for confirmation
        intResponse = MsgBox("Are you sure you want to delete this transaction?", MsgBoxStyle.YesNo, "Confirm Delete")
        If intResponse = MsgBoxResult.Yes Then

            ' Delete record from database
            sql = "DELETE * FROM tblMonthlyTransactions WHERE TID=" & intTID
            db.Execute(sql)

            ' Redisplay check register
            DisplayCheckRegister()
        End If


    End Sub

    Private Sub btnAddMonthly_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddMonthly.Click

        ' With no account selected there is no account to add to
        If lstAccounts.SelectedIndex = -1 Then
            MsgBox("Please select an account to add a transaction to", MsgBoxStyle.Critical, "Error")
            Exit Sub
        End If

        Dim add As New frmAddMonthlyTransaction

        AddOwnedForm(add)

        ' Load the selected account number into the add check window
        add.AccountNumber = intAccountNumber
        add.Show()

        Hide()
    End Sub

    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click

        Dim edit As frmEditTransaction

        ' If none of the accounts are selected, or its register is empty, there are no checks to edit
        If dgCheckRegister.CurrentRowIndex = -1 OrElse CType(dgCheckRegister.DataSource, DataTable).Rows.Count = 0 Then
            MsgBox("Please select an account with transactions to edit", MsgBoxStyle.Critical, "Error")
            Exit Sub
        End If

        ' Load the selected transaction number
        edit = New frmEditTransaction
        AddOwnedForm(edit)
        edit.TransactionNumber = dgCheckRegister.Item(dgCheckRegister.CurrentRowIndex, 0)
        edit.Show()

        Hide()
    End Sub

    Private Sub lstAccounts_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstAccounts.SelectedIndexChanged
        ' When the selected checking account changes, display the check register
        ' for the chosen account

        DisplayCheckRegister()
    End Sub

    ''' <summary>
    ''' On first show this runs after Load, so the register is queried twice.
    ''' </summary>
    Private Sub frmCheckRegister_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.VisibleChanged
        ' When the form is shown/hidden, either display the check register after the form has been shown, or blank the labels for use
        ' with other modules so the check register doesn't show up in the background with incorrect information.

        If Me.Visible = True Then

            'if the form is visible show what needs to be shown, if the form is not visible then hide what needs to be hidden
            DisplayCheckRegister()
        Else
            lblCurrentTotalLabel.Text = ""
            lblCurrentTotal.Text = ""
            lblLastTotalLabel.Text = ""
            lblLastTotal.Text = ""
            lbl2LastTotalLabel.Text = ""
            lbl2LastTotal.Text = ""
            lbl3LastTotalLabel.Text = ""
            lbl3LastTotal.Text = ""
            lbl4LastTotalLabel.Text = ""
            lbl4LastTotal.Text = ""
            lbl5LastTotalLabel.Text = ""
            lbl5LastTotal.Text = ""
            lbl6LastTotalLabel.Text = ""
            lbl6LastTotal.Text = ""
        End If
    End Sub

    Private Sub btnEditMonthly_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEditMonthly.Click

        Dim edit As frmEditMonthlyTransaction

        ' If none of the accounts are selected, or its register is empty, there are no checks to edit
        If dgMonthlyTransactions.CurrentRowIndex = -1 OrElse CType(dgMonthlyTransactions.DataSource, DataTable).Rows.Count = 0 Then
            MsgBox("Please Select an account with transactions to Edit", MsgBoxStyle.Critical, "Error")
            Exit Sub
        End If

        ' Load the selected transaction number
        edit = New frmEditMonthlyTransaction
        AddOwnedForm(edit)
        edit.TransactionNumber = dgMonthlyTransactions.Item(dgMonthlyTransactions.CurrentRowIndex, 0)
        edit.Show()

        Hide()
    End Sub

    ''' <summary>
    ''' Returns cleared credits minus cleared debits for one category of the account in
    ''' intAccountNumber. A SUM over no rows comes back as DBNull and counts as 0. For example,
    ''' credits of 200 and debits of 75.25 give 124.75.
    ''' </summary>
    Private Function getReportTotal(ByVal strCat As String, ByVal dtLow As Date, ByVal dtHigh As Date) As Decimal

        'Computes the sum for a particular category between two dates

        Dim dsReport As DataSet
        Dim currencyOne As Decimal
        Dim currencyTwo As Decimal
        Dim total As Decimal


        ' Get the sum of credits of this category
        sql = "SELECT SUM(TransactionAmount) AS Credit FROM tblTransactions "
        ' The low bound becomes the start of the next day and the high bound the end of its own
        ' day, so a caller passes the day before the first day it wants and the last day it wants.
        ' Both go in as values, whatever the regional date format. strCat goes in without doubled
        ' quotes; its values come from the fixed cboCategories list, and no entry there contains an
        ' apostrophe.
        sql = sql & "WHERE AccountNumber=" & intAccountNumber & " AND TransactionType='Credit(+)' AND IsCleared = TRUE AND Category= '" & strCat & "' AND TransactionDate >= ? AND TransactionDate <= ?;"

        db = New clsDB
        dsReport = db.getDataSet(sql, dtLow.Date.AddDays(1), dtHigh.Date.AddDays(1).AddSeconds(-1))
        If dsReport.Tables(0).Rows(0).Item(0) IsNot DBNull.Value Then

            currencyOne = CDec(dsReport.Tables(0).Rows(0).Item(0))
        Else
            currencyOne = 0
        End If
        ' The connection is closed between the two sums, and the debit query opens a fresh clsDB.
        dsReport.Dispose()
        dsReport = Nothing
        db.close()
        db = Nothing

        ' Get the sum of debits of this category
        sql = "SELECT SUM(TransactionAmount) AS Debit FROM tblTransactions "
        sql = sql & "WHERE AccountNumber=" & intAccountNumber & " AND TransactionType='Debit(-)' AND IsCleared = TRUE AND Category= '" & strCat & "' AND TransactionDate >= ? AND TransactionDate <= ?;"
        db = New clsDB

        dsReport = db.getDataSet(sql, dtLow.Date.AddDays(1), dtHigh.Date.AddDays(1).AddSeconds(-1))
        If dsReport.Tables(0).Rows(0).Item("Debit") IsNot DBNull.Value Then
            currencyTwo = CDec(dsReport.Tables(0).Rows(0).Item("Debit"))
        Else
            currencyTwo = 0
        End If


        total = currencyOne - currencyTwo

        dsReport.Dispose()
        dsReport = Nothing
        db.close()
        db = Nothing

        Return total

    End Function

    ''' <summary>
    ''' Reloads both grids and the cleared balance for the account named in lstAccounts. With no
    ''' selection, CStr(Nothing) yields "", the subquery finds no account, and both grids come back
    ''' empty.
    ''' </summary>
    Private Sub DisplayCheckRegister()

        '----------------------------------------------------------
        ' Display the check register in a datagrid
        '----------------------------------------------------------

        db = New clsDB

        ' Display the check register for the selected account
        sql = "SELECT * FROM tblTransactions WHERE AccountNumber=(SELECT AccountNumber FROM tblAccounts WHERE AccountName='" & Replace(CStr(lstAccounts.SelectedItem), "'", "''") & "' AND UID=" & uid & ")ORDER BY TransactionDate ASC"
        ' ORDER BY puts the earliest transaction in row 0. Every row carries the same
        ' AccountNumber, so row 0 serves for the lookup below.
        dsCheckRegister = db.getDataSet(sql)
        dgCheckRegister.DataSource = dsCheckRegister.Tables(0)

        ' Set the display style of the table and its columns
        dgCheckRegister.TableStyles.Clear()

        Dim i As Integer
        For i = 0 To dsCheckRegister.Tables.Count - 1
            Dim newDataGridTableStyle As New DataGridTableStyle
            Dim Table As DataTable = dsCheckRegister.Tables(i)
            ' The style applies only when MappingName equals the bound table's name. Adding it to
            ' the bound grid fills GridColumnStyles with one entry per column, and the indexes
            ' below rely on that.
            newDataGridTableStyle.MappingName = Table.TableName
            dgCheckRegister.TableStyles.Add(newDataGridTableStyle)

        Next

        With dgCheckRegister.TableStyles.Item(0)
            ' Column 0 is kept at width 0 instead of removed because the delete and edit handlers
            ' read the transaction number from it. Indexes 0 to 8 require at least nine columns in
            ' tblTransactions.
            .GridColumnStyles.Item(0).Width = 0
            .GridColumnStyles.Item(1).Width = 70
            .GridColumnStyles.Item(2).Width = 45
            .GridColumnStyles.Item(2).HeaderText = "Check#"
            .GridColumnStyles.Item(3).Width = 90
            .GridColumnStyles.Item(4).Width = 78
            .GridColumnStyles.Item(4).HeaderText = "Amount"
            .GridColumnStyles.Item(5).Width = 70
            .GridColumnStyles.Item(5).HeaderText = "Date"
            .GridColumnStyles.Item(6).Width = 85
            .GridColumnStyles.Item(7).Width = 50
            .GridColumnStyles.Item(7).HeaderText = "Cleared?"
            .GridColumnStyles.Item(8).Width = 76
            .AlternatingBackColor = Color.LightGreen
            .HeaderBackColor = Color.Green
            .HeaderForeColor = Color.White
        End With
        dsCheckRegister.EnforceConstraints = True
        dgCheckRegister.TableStyles.Item(0).AllowSorting = False
        dgCheckRegister.TableStyles.Item(0).RowHeadersVisible = False
        dgCheckRegister.CaptionVisible = False
        dgCheckRegister.Refresh()

        ' Get the current account number so that it can be used in matching cleared checks
        If dsCheckRegister.Tables(0).Rows.Count > 0 Then
            intAccountNumber = dsCheckRegister.Tables(0).Rows(0).Item("AccountNumber")
        Else
            ' An empty register takes the number of the account itself, so that a first
            ' transaction or transfer can be booked to it. With no account selected it is -1, which
            ' no account has. Either way the balance is zero.
            intAccountNumber = -1
            Dim dsAccount As DataSet = db.getDataSet("SELECT AccountNumber FROM tblAccounts WHERE AccountName=? AND UID=?", CStr(lstAccounts.SelectedItem), uid)
            If dsAccount.Tables(0).Rows.Count > 0 Then intAccountNumber = dsAccount.Tables(0).Rows(0).Item("AccountNumber")
        End If

        'Display the monthly transactions for the selected account
        sql = "SELECT * FROM tblMonthlyTransactions WHERE AccountNumber=(SELECT AccountNumber FROM tblAccounts WHERE AccountName='" & Replace(CStr(lstAccounts.SelectedItem), "'", "''") & "' AND UID=" & uid & ")"
        Dim dsMonthlyTransactions As DataSet = db.getDataSet(sql)
        dgMonthlyTransactions.DataSource = dsMonthlyTransactions.Tables(0)

        dgMonthlyTransactions.TableStyles.Clear()

        For i = 0 To dsMonthlyTransactions.Tables.Count - 1
            Dim newDataGridTableStyle As New DataGridTableStyle
            Dim Table As DataTable = dsMonthlyTransactions.Tables(i)
            newDataGridTableStyle.MappingName = Table.TableName
            dgMonthlyTransactions.TableStyles.Add(newDataGridTableStyle)

        Next

        With dgMonthlyTransactions.TableStyles.Item(0)
            ' Columns 0 and 1 are hidden. Column 0 is the TID read by the monthly delete and edit
            ' handlers.
            .GridColumnStyles.Item(0).Width = 0
            .GridColumnStyles.Item(1).Width = 0
            .GridColumnStyles.Item(2).Width = 100
            .GridColumnStyles.Item(3).Width = 105
            .GridColumnStyles.Item(4).Width = 100

            .AlternatingBackColor = Color.LightGreen
            .HeaderBackColor = Color.Green
            .HeaderForeColor = Color.White
        End With
        dsMonthlyTransactions.EnforceConstraints = True
        dgMonthlyTransactions.TableStyles.Item(0).AllowSorting = False
        dgMonthlyTransactions.TableStyles.Item(0).RowHeadersVisible = False
        dgMonthlyTransactions.CaptionVisible = False
        dgMonthlyTransactions.Refresh()

        ' Get the sum of credits
        Dim decTotalCredits As Decimal
        sql = "SELECT SUM(TransactionAmount) AS Credit FROM("
        sql = sql & "tblTransactions)"
        ' 'Credit(+)' and 'Debit(-)' must match the stored TransactionType text exactly, or rows
        ' drop out of the balance. Only cleared rows count.
        sql = sql & "WHERE AccountNumber=" & intAccountNumber & " AND TransactionType='Credit(+)' AND IsCleared = TRUE;"

        Dim dsCheckedCredits As DataSet = db.getDataSet(sql)
        If dsCheckedCredits.Tables(0).Rows(0).Item(0) IsNot DBNull.Value Then
            decTotalCredits = CDec(dsCheckedCredits.Tables(0).Rows(0).Item(0))
        Else
            decTotalCredits = 0
        End If

        ' Get the sum of debits
        Dim decTotalDebits As Decimal
        sql = "SELECT SUM(TransactionAmount) AS Debit FROM("
        sql = sql & "tblTransactions)"
        sql = sql & "WHERE AccountNumber=" & intAccountNumber & " AND TransactionType='Debit(-)' AND IsCleared = TRUE;"

        dsCheckedCredits = db.getDataSet(sql)

        If dsCheckedCredits.Tables(0).Rows(0).Item("Debit") IsNot DBNull.Value Then
            decTotalDebits = CDec(dsCheckedCredits.Tables(0).Rows(0).Item("Debit"))
        Else
            decTotalDebits = 0
        End If

        ' For example, cleared credits of 500 and cleared debits of 620.50 give -120.50, which is
        ' shown in red.
        Dim balance As Decimal = decTotalCredits - decTotalDebits
        If balance < 0 Then
            lblTotalBalance.ForeColor = Color.Red
            lblTotalBalance.Text = "-" & FormatCurrency(-balance, 2)
        Else
            lblTotalBalance.ForeColor = Color.White
            lblTotalBalance.Text = FormatCurrency(balance, 2)
        End If


        dsCheckedCredits.Dispose()
        dsCheckedCredits = Nothing
        db.close()
        db = Nothing

    End Sub

    ''' <summary>
    ''' The setter fills lstAccounts with Checking accounts only and lstOtherAccounts with every
    ''' account, so a transfer can go to any account type.
    ''' </summary>
    Public Property UserID() As Integer
        Get
            ' Return the UserID
            Return uid

        End Get
        Set(ByVal Value As Integer)
            ' Set the UserID
            uid = Value


            ' Add any accounts the user has to the listboxes
            db = New clsDB

            ' Display the users checking accounts in the lstAccounts listbox
            sql = "SELECT AccountName FROM tblAccounts WHERE UID=" & uid & " AND AccountType = 'Checking'"

            Dim dr As OleDbDataReader = db.getDataReader(sql)
            lstAccounts.Items.Clear()
            Do While (dr.Read)
                lstAccounts.Items.Add(dr("AccountName"))
            Loop
            dr.Close()
            dr = Nothing

            ' Display all users accounts in the lstOtherAccounts listbox
            sql = "SELECT AccountName FROM tblAccounts WHERE UID=" & uid

            dr = db.getDataReader(sql)
            lstOtherAccounts.Items.Clear()
            Do While (dr.Read)
                lstOtherAccounts.Items.Add(dr("AccountName"))
            Loop
            dr.Close()
            dr = Nothing

            ' Make the first index of lstAccounts the selected one if there are items in it
            If lstAccounts.Items.Count > 0 Then
                ' Setting SelectedIndex raises SelectedIndexChanged, which already loads the
                ' register. The explicit call below still runs when the user has no checking
                ' accounts.
                lstAccounts.SelectedIndex = 0
            End If

            DisplayCheckRegister()
        End Set
    End Property

End Class
