Public Class frmSavingsPlanner
    Inherits System.Windows.Forms.Form

    Private Sub btnCalculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalculate.Click
        'Declare variables
        Dim mPayment As Decimal 'variable for Deposit amount
        Dim mRate As Decimal   'variable for interest rate
        Dim intYears As Integer   'variable for number of years
        Dim dblSavingsGoal As Double   'variable for Savings Goal
        Dim mTotal As Decimal 'variable for total
        Dim fltReturn As Double ' variable for the Interest calculation (read as double)
        'validate savings amount
        If Not (IsNumeric(txtSavingsGoal.Text)) Then
            MsgBox("Please Enter a number for Savings Goal", _
            MsgBoxStyle.Exclamation + MsgBoxStyle.OKOnly, "Savings Planner")
            Exit Sub
        Else
            ' The goal is only checked for its sign, and a Double holds any number that passes
            ' IsNumeric.
            dblSavingsGoal = CDbl(txtSavingsGoal.Text)
            If dblSavingsGoal < 0 Then
                MsgBox("Please enter a positive number for Savings Goal", _
                MsgBoxStyle.Exclamation + MsgBoxStyle.OKOnly, "Savings Planner")
                Exit Sub
            End If
        End If
        'validate length of time
        If Not (IsNumeric(txtLengthTime.Text)) Then
            MsgBox("Please Enter a number for Length of time", _
            MsgBoxStyle.Exclamation + MsgBoxStyle.OKOnly, "Savings Planner")
            Exit Sub
        Else
            ' CInt rounds to the nearest whole number with ties to even, so 2.5 becomes 2, and 0
            ' years gives no deposits and no compounding, so the result is zero.
            intYears = CInt(txtLengthTime.Text)
            If intYears < 0 Then
                MsgBox("Please enter a positive number for Length of time", _
                MsgBoxStyle.Exclamation + MsgBoxStyle.OKOnly, "Savings Planner")
                Exit Sub
            End If
        End If
        'validate monthly contribution
        If Not (IsNumeric(txtDepositAmount.Text)) Then
            MsgBox("Please Enter a number for Deposit Amount", _
            MsgBoxStyle.Exclamation + MsgBoxStyle.OKOnly, "Savings Planner")
            Exit Sub
        Else
            mPayment = CDec(txtDepositAmount.Text)
            ' Fields are checked in tab order, and only the first failing field is reported.
            If mPayment < 0 Then
                MsgBox("Please enter a positive number for Deposit Amount", _
                MsgBoxStyle.Exclamation + MsgBoxStyle.OKOnly, "Savings Planner")
                Exit Sub
            End If
        End If
        'validate interest rate
        If Not (IsNumeric(txtSavingsRate.Text)) Then
            MsgBox("Please Enter a number for Interest Rate", _
            MsgBoxStyle.Exclamation + MsgBoxStyle.OKOnly, "Savings Planner")
            Exit Sub
        Else
            ' The rate is scaled by 0.0001 below, so entering 500 gives 0.05 per period.
            mRate = CDec(txtSavingsRate.Text)
            If mRate < 0 Then
                MsgBox("Please enter a positive number for Interest Rate", _
                MsgBoxStyle.Exclamation + MsgBoxStyle.OKOnly, "Savings Planner")
                Exit Sub
            End If
        End If
        'converting mRate to decimal using .0001
        mRate = mRate * 0.0001
        'the formula calculation
        mTotal = mPayment * intYears * 12
        ' Deposits are summed first and then compounded once per year. For example, 100 a month
        ' for 2 years at 500 gives 2400, then 2520, then 2646.
        fltReturn = CompoundInterest(mTotal, mRate, intYears)
        fltReturn = mTotal + fltReturn
        ' Validation keeps every input non-negative, so zero is the smallest result.
        If fltReturn >= 0 Then
            lblSavedAmount.ForeColor = Color.White
            lblSavedAmount.Text = FormatCurrency(fltReturn, 2)
        Else
            lblSavedAmount.ForeColor = Color.White
            lblSavedAmount.Text = "-" + FormatCurrency(fltReturn, 2, , TriState.False)
        End If
    End Sub
    'calculates the InterestEarned
    Private Function CompoundInterest(ByVal cStartAmount As Decimal, ByVal fInterestPerPeriod As Single, ByVal lPeriods As Long) As Decimal
        Dim ctr As Long
        Dim cEndingAmount As Decimal
        ' begin with the start amount 
        cEndingAmount = cStartAmount
        ' add the amount by the interest percentage for each period
        For ctr = 1 To lPeriods
            ' The balance stays a Decimal, so every cent of it is kept.
            cEndingAmount = cEndingAmount + cEndingAmount * CDec(fInterestPerPeriod)
        Next
        ' calculate the amount earned (ending balance minus start) 
        CompoundInterest = cEndingAmount - cStartAmount
    End Function
    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        txtDepositAmount.Clear()
        txtSavingsRate.Clear()
        lblSavedAmount.Text = ""
        txtSavingsGoal.Clear()
        txtLengthTime.Clear()
        ' Focus returns to the first field in tab order.
        txtSavingsGoal.Focus()
    End Sub

    ''' <summary>
    ''' Owner must be set when this form is shown, or Owner.Show throws NullReferenceException.
    ''' </summary>
    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        'closes form
        Me.Owner.Show()
        Me.Dispose()
    End Sub
    Private Sub frmSavingsPlanner_Closed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Closed
        'closes form
        Me.Owner.Show()
        Me.Dispose()
    End Sub
End Class
