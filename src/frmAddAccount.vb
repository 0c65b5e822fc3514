''' <summary>
''' Collects the details of a new account, checks each field, and writes the account and an opening
''' transaction to the database through clsDB. The caller should set UserID before Create is
''' pressed, because its value becomes the UID of the new account row. Create checks the number,
''' name, the Savings-only interest and fee, and the balance in that order, and stops at the first
''' bad field. It then makes sure the number is unused, inserts the account, and inserts the
''' start-balance transaction only if the account insert succeeded. Cancel and closing the window
''' both reset the fields, show the calling form (or its owner when called from frmAddUser), and
''' dispose this form.
''' </summary>
Public Class frmAddAccount

    ''' <summary>
    ''' Set only through UserID and written into the UID column of tblAccounts; it stays 0 if the
    ''' caller never sets it.
    ''' </summary>
    Private uid As Integer 'Declare variable to store UserID

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click

        txtAccountNumber.Clear()
        txtAccountName.Clear()
        ' Moving back to the first type fires SelectedIndexChanged when the index actually
        ' changes, which resets whether the interest and fee boxes are enabled.
        cmbAccountType.SelectedIndex = 0
        txtLocation.Clear()
        txtInterest.Clear()
        txtWithFee.Clear()
        txtBalance.Clear()
        chkHidden.Checked = False

        ' When this form was opened from frmAddUser, that form is skipped and its own owner is
        ' shown instead.
        If Owner.Name Is "frmAddUser" Then
            Owner.Owner.Show() 'Show frmUsers
            Me.Dispose() 'Dispose frmAddAccount
        Else
            Owner.Show() 'Show owner form
            Me.Dispose() 'Dispose frmAddAccount
        End If

    End Sub

    ''' <summary>
    ''' Resets the same fields as Cancel but keeps the form open and puts the cursor back in the
    ''' account number box.
    ''' </summary>
    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        txtAccountNumber.Clear()
        txtAccountName.Clear()
        cmbAccountType.SelectedIndex = 0
        txtLocation.Clear()
        txtInterest.Clear()
        txtWithFee.Clear()
        txtBalance.Clear()
        chkHidden.Checked = False

        txtAccountNumber.Focus()
    End Sub

    ''' <summary>
    ''' A failing check shows a message, focuses the bad box and leaves with Exit Sub, so nothing
    ''' reaches the database until every check has passed.
    ''' </summary>
    Private Sub btnCreate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCreate.Click
        'Variables
        Dim DBase As clsDB, AccountNumber As Long, AccountName As String
        Dim Interest As Double
        Dim WithdrawalFee As Double, Balance As Double
        Dim Records As DataSet, SQL As String
        Dim frm As frmAccounts

        'Account Number Validation
        If txtAccountNumber.Text = "" Then
            MsgBox("Please Enter an Account Number", MsgBoxStyle.Exclamation, "Add Account")

            txtAccountNumber.Clear()
            txtAccountNumber.Focus()
            Exit Sub
        ElseIf IsNumeric(txtAccountNumber.Text) Then
            ' IsNumeric also accepts decimals, and assigning to a Long rounds them, so "12.5"
            ' becomes 12 and "13.5" becomes 14. A number outside the Long range throws an
            ' OverflowException here.
            AccountNumber = txtAccountNumber.Text

            If AccountNumber < 0 Then
                MsgBox("Please Enter a Non-Negative Value for Account Number", MsgBoxStyle.Exclamation, "Add Account")

                txtAccountNumber.Clear()
                txtAccountNumber.Focus()
                Exit Sub
            End If

        Else
            MsgBox("Please Enter a Numeric Value for Account Number", MsgBoxStyle.Exclamation, "Add Account") 'Display Error Message

            txtAccountNumber.Clear()
            txtAccountNumber.Focus()
            Exit Sub
        End If

        'Account Name Validation
        If txtAccountName.Text = "" Then
            MsgBox("Please Enter an Account Name", MsgBoxStyle.Exclamation, "Add Account")

            txtAccountName.Focus()
            Exit Sub
        Else
            AccountName = txtAccountName.Text
        End If

        'Account Type, Interest Amount, and Withdraw Fee Validation
        If cmbAccountType.SelectedItem = "Savings" Then
            If txtInterest.Text = "" Then
                MsgBox("Please Enter an Interst Amount for your Savings Account", MsgBoxStyle.Exclamation, "Add Account")

                txtInterest.Clear()
                txtInterest.Focus()
                Exit Sub
            ElseIf IsNumeric(txtInterest.Text) Then
                Interest = txtInterest.Text
                If Interest < 0 Then
                    MsgBox("Please Enter a Non-Negative Value for Interest", MsgBoxStyle.Exclamation, "Add Account")

                    txtInterest.Clear()
                    txtInterest.Focus()
                    Exit Sub
                End If
            Else
                MsgBox("Please Enter Numeric Value for an Interest Amount", MsgBoxStyle.Exclamation, "Add Account")

                txtInterest.Clear()
                txtInterest.Focus()
                Exit Sub
            End If


            ' An empty fee box means no fee.
            If txtWithFee.Text = "" Then
                WithdrawalFee = 0
            ElseIf IsNumeric(txtWithFee.Text) Then
                WithdrawalFee = txtWithFee.Text
                ' The text is compared with 0 as a number, so this check rejects the same values
                ' as testing WithdrawalFee < 0.
                If txtWithFee.Text < 0 Then
                    MsgBox("Please Enter a Non-Negative Value for The Withdrawal Fee", MsgBoxStyle.Exclamation, "Add Account")

                    txtWithFee.Clear()
                    txtWithFee.Focus()
                    Exit Sub
                End If
            Else
                MsgBox("Please Enter a Numeric Value for The Withdrawal Fee", MsgBoxStyle.Exclamation, "Add Account")

                txtWithFee.Clear()
                txtWithFee.Focus()
                Exit Sub
            End If
        End If

        'Balance Validation
        If txtBalance.Text = "" Then
            Balance = 0
        ElseIf IsNumeric(txtBalance.Text) Then
            Balance = CDbl(txtBalance.Text)
        Else
            MsgBox("Please Enter a Numeric Value for Initial Balance", MsgBoxStyle.Exclamation, "Add Account")

            txtBalance.Clear()
            txtBalance.Focus()
            Exit Sub
        End If

        'Initialization
        DBase = New clsDB()

        'Check if Account Number is Unique
        SQL = "SELECT AccountNumber FROM tblAccounts WHERE AccountNumber=" & AccountNumber
        Records = DBase.getDataSet(SQL)

        ' Any returned row means the number is taken. The other fields are left filled in so only
        ' the number has to be typed again.
        If Records.Tables(0).Rows.Count <> 0 Then 'Check if AccountNumber Exists
            MsgBox("The Account Number """ & AccountNumber & """ Already Exists. Please enter a New Account Number", MsgBoxStyle.Information, "Add Account")

            txtAccountNumber.Clear() 'Clear Textbox
            txtAccountNumber.Focus()

            Records.Dispose() 'Release DataSet
            Records = Nothing 'Establish for garbage collection
            DBase.close() 'Close Connection
            DBase = Nothing 'Establish for garbage collection
        Else
            'SQL
            SQL = "INSERT INTO tblAccounts"
            SQL = SQL & "(AccountNumber, UID, AccountName, AccountType, Location, CreationDate, IntrestRate, WithdrawalFee, Hidden)"
            SQL = SQL & "VALUES"
            ' Quotes in the name and location are doubled so an apostrophe cannot end the SQL
            ' string. The date, interest and fee go in as values, whatever the regional date and
            ' number formats. The Hidden value is written as the text True or False.
            SQL = SQL & "(" & AccountNumber & ", " & uid & ",'" & Replace(AccountName, "'", "''") & "','" & cmbAccountType.SelectedItem & "', '" & Replace(txtLocation.Text, "'", "''") & "', ?, ?, ?, " & chkHidden.Checked & ")"

            ' The three values fill the ? markers in the order they appear: creation date,
            ' interest, fee. If this insert does not return True, no message is shown and no
            ' transaction is written.
            If DBase.Execute(SQL, Now.Date, Interest, WithdrawalFee) = True Then 'Insert into tblAccounts
                SQL = "INSERT INTO tblTransactions"
                SQL = SQL & "(AccountNumber, TransactionType, TransactionAmount, TransactionDate, Description, IsCleared)"
                SQL = SQL & "VALUES"
                ' The transaction keeps the full date and time from Now. The account's
                ' CreationDate keeps only the date.
                SQL = SQL & "(" & AccountNumber & ", 'Credit(+)', ?, ?, 'Start Balance', TRUE)"

                ' Balance and Now fill the two ? markers in order. If this insert fails, the
                ' account row already exists, so the message still reports the account as created.
                If DBase.Execute(SQL, Balance, Now) = True Then 'If Insert into tblTransaction is Succesful;
                    MsgBox("New Account was Succesfully Created!", MsgBoxStyle.Information, "Account Created!")

                    ' Only a frmAccounts owner gets the new name added to its list, so the account
                    ' appears without a reload. When the owner is frmAddUser, nothing is added.
                    If Owner.Name Is "frmAccounts" Then
                        frm = Owner
                        frm.lstAccounts.Items.Add(AccountName)
                    End If

                Else
                    MsgBox("New Account was Created but no Initial Balance was set, Sorry", MsgBoxStyle.Information, "Account Created!")

                    If Owner.Name Is "frmAccounts" Then
                        frm = Owner
                        frm.lstAccounts.Items.Add(AccountName)
                    End If
                End If
            End If
            'Release Objects
            Records.Dispose() 'Release Dataset
            Records = Nothing 'Establish for garbage collection
            ' The connection is closed after both the duplicate path and the insert path.
            DBase.close() 'Close DBase Connection
            DBase = Nothing 'Establish for garbage collection
        End If

    End Sub

    ''' <summary>
    ''' Runs when the window is closed, so leaving by the title bar resets the fields and hands
    ''' control back just as Cancel does.
    ''' </summary>
    Private Sub frmAddAccount_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Closed
        txtAccountNumber.Clear()
        txtAccountName.Clear()
        cmbAccountType.SelectedIndex = 0
        txtLocation.Clear()
        txtInterest.Clear()
        txtWithFee.Clear()
        txtBalance.Clear()
        chkHidden.Checked = False
        ' Closing through the window also clears the fields and shows the same form as Cancel.
        If Owner.Name Is "frmAddUser" Then
            Owner.Owner.Show() 'Show frmUsers
        Else
            Owner.Show() 'Show frmAccounts
        End If
        Me.Dispose() 'Dispose frmAddAccount
    End Sub

    ''' <summary>
    ''' Enables the interest and fee boxes only for Savings, which matches Create reading those
    ''' boxes only for that type.
    ''' </summary>
    Private Sub cmbAccountType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbAccountType.SelectedIndexChanged
        If cmbAccountType.SelectedItem = "Savings" Then
            txtInterest.Enabled = True
            txtWithFee.Enabled = True
        Else
            txtInterest.Enabled = False
            txtWithFee.Enabled = False
        End If
    End Sub

    Private Sub frmAddAccount_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The combo starts with no selection, so choosing index 0 fires SelectedIndexChanged and
        ' sets the interest and fee boxes for the first type.
        cmbAccountType.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' The caller sets this before Create is used. Both accessors read or write uid directly.
    ''' </summary>
    Public Property UserID() As Integer
        Get
            UserID = uid
        End Get
        Set(ByVal Value As Integer)
            uid = Value
        End Set
    End Property

End Class
