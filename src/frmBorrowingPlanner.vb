Public Class frmBorrowingPlanner
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Checks the fields in tab order and stops at the first bad one. A loan needs at least one
    ''' payment, so a length of 0 is rejected with the negative values.
    ''' </summary>
    Private Sub btnCalculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalculate.Click
        Dim amount As Double 'amount to borrow
        Dim rate As Double 'yearly interest rate in percent
        Dim years As Double 'length of the loan
        Dim payment As Double 'monthly payment
        If Not (IsNumeric(txtAmount.Text)) Then
            MsgBox("Please Enter a number for Amount to Borrow", _
            MsgBoxStyle.Exclamation + MsgBoxStyle.OKOnly, "Borrowing Planner")
            Exit Sub
        Else
            amount = CDbl(txtAmount.Text)
            If amount < 0 Then
                MsgBox("Please enter a positive number for Amount to Borrow", _
                MsgBoxStyle.Exclamation + MsgBoxStyle.OKOnly, "Borrowing Planner")
                Exit Sub
            End If
        End If
        If Not (IsNumeric(txtRate.Text)) Then
            MsgBox("Please Enter a number for Interest Rate", _
            MsgBoxStyle.Exclamation + MsgBoxStyle.OKOnly, "Borrowing Planner")
            Exit Sub
        Else
            rate = CDbl(txtRate.Text)
            If rate < 0 Then
                MsgBox("Please enter a positive number for Interest Rate", _
                MsgBoxStyle.Exclamation + MsgBoxStyle.OKOnly, "Borrowing Planner")
                Exit Sub
            End If
        End If
        If Not (IsNumeric(txtLengthTime.Text)) Then
            MsgBox("Please Enter a number for Length of time", _
            MsgBoxStyle.Exclamation + MsgBoxStyle.OKOnly, "Borrowing Planner")
            Exit Sub
        Else
            years = CDbl(txtLengthTime.Text)
            If years <= 0 Then
                MsgBox("Please enter a positive number for Length of time", _
                MsgBoxStyle.Exclamation + MsgBoxStyle.OKOnly, "Borrowing Planner")
                Exit Sub
            End If
        End If
        ' For example, 10000 at 6 % over 5 years pays 193.33 a month, 11599.68 in all.
        payment = Pmt(rate / 100 / 12, years * 12, -amount)
        lblMonthlyPayment.Text = FormatCurrency(payment, 2)
        lblTotalPaid.Text = FormatCurrency(payment * years * 12, 2)
        lblTotalInterest.Text = FormatCurrency(payment * years * 12 - amount, 2)
    End Sub

    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        txtAmount.Clear()
        txtRate.Clear()
        txtLengthTime.Clear()
        lblMonthlyPayment.Text = ""
        lblTotalPaid.Text = ""
        lblTotalInterest.Text = ""
        txtAmount.Focus()
    End Sub

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        Me.Owner.Show()
        Me.Dispose()
    End Sub
End Class
