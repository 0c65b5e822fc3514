''' <summary>
''' Net worth of the user in UserID: the cleared balances of all of that user's accounts, plus other
''' assets, less liabilities.
''' </summary>
Public Class frmNetWorthCalc
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The owner whose accounts are summed. It has to be set through UserID before the form loads,
    ''' because Load binds it into its query.
    ''' </summary>
    Private uid As Integer
    ''' <summary>
    ''' Cleared balance over all of the user's accounts. Load works it out once and every Calculate
    ''' reuses it, so transactions changed while the form is open show only in a new form.
    ''' </summary>
    Private balances As Decimal

    Public Property UserID() As Integer
        Get
            Return uid
        End Get
        Set(ByVal Value As Integer)
            uid = Value
        End Set
    End Property

    ''' <summary>
    ''' The registers' rule: cleared credits less cleared debits. A SUM over no rows is DBNull.
    ''' </summary>
    Private Sub frmNetWorthCalc_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim db As New clsDB
        Dim sql As String = "SELECT SUM(TransactionAmount) FROM tblTransactions WHERE TransactionType=? AND IsCleared = TRUE" & _
            " AND AccountNumber IN (SELECT AccountNumber FROM tblAccounts WHERE UID=?)"
        ' Both sums run the same SQL. The "?" markers bind by position, so the transaction type
        ' has to be passed before uid.
        Dim credits As Object = db.getDataSet(sql, "Credit(+)", uid).Tables(0).Rows(0).Item(0)
        Dim debits As Object = db.getDataSet(sql, "Debit(-)", uid).Tables(0).Rows(0).Item(0)
        db.close()
        ' For example, cleared credits of 1150 and cleared debits of 30.25 give 1119.75. An
        ' uncleared debit adds nothing.
        balances = 0
        ' Each sum is applied only when present. A user with no cleared debits gets the credits
        ' alone, and one with no transactions at all gets 0.
        If credits IsNot DBNull.Value Then
            balances += CDec(credits)
        End If
        If debits IsNot DBNull.Value Then
            balances -= CDec(debits)
        End If
        ShowAmount(lblAccountBalances, balances)
    End Sub

    ''' <summary>
    ''' Checks Other Assets before Liabilities and stops at the first bad field; 0 is accepted for
    ''' both. For example, 1119.75 + 5000 - 20000 = -13880.25 goes to ShowAmount and is shown red
    ''' with a leading "-".
    ''' </summary>
    Private Sub btnCalculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalculate.Click
        Dim assets As Decimal
        Dim liabilities As Decimal
        If Not IsNumeric(txtOtherAssets.Text) Then
            MsgBox("Please Enter a number for Other Assets", MsgBoxStyle.Exclamation, "Net Worth Calculator")
            Exit Sub
        Else
            assets = CDec(txtOtherAssets.Text)
            If assets < 0 Then
                MsgBox("Please enter a positive number for Other Assets", MsgBoxStyle.Exclamation, "Net Worth Calculator")
                Exit Sub
            End If
        End If
        If Not IsNumeric(txtLiabilities.Text) Then
            MsgBox("Please Enter a number for Liabilities", MsgBoxStyle.Exclamation, "Net Worth Calculator")
            Exit Sub
        Else
            liabilities = CDec(txtLiabilities.Text)
            If liabilities < 0 Then
                MsgBox("Please enter a positive number for Liabilities", MsgBoxStyle.Exclamation, "Net Worth Calculator")
                Exit Sub
            End If
        End If
        ShowAmount(lblNetWorth, balances + assets - liabilities)
    End Sub

    ''' <summary>
    ''' As the registers show a balance: white when not negative, red with a leading "-" when it is.
    ''' </summary>
    Private Sub ShowAmount(ByVal target As Label, ByVal amount As Decimal)
        If amount < 0 Then
            target.ForeColor = Color.Red
            ' Formats the magnitude and adds the "-" itself, so a negative amount always reads
            ' with a minus sign, whatever form FormatCurrency would give a negative number.
            target.Text = "-" & FormatCurrency(-amount, 2)
        Else
            target.ForeColor = Color.White
            target.Text = FormatCurrency(amount, 2)
        End If
    End Sub

    ''' <summary>
    ''' lblAccountBalances is left as it is, since balances does not depend on the two inputs.
    ''' </summary>
    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        txtOtherAssets.Clear()
        txtLiabilities.Clear()
        lblNetWorth.Text = ""
        txtOtherAssets.Focus()
    End Sub

    ''' <summary>
    ''' The form is disposed rather than hidden. Owner, set by the opener, is shown again, and the
    ''' next visit builds a new form whose Load reads the balances afresh.
    ''' </summary>
    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        Me.Owner.Show()
        Me.Dispose()
    End Sub
End Class
