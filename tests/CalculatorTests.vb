Imports WelleTor

Public Class CalculatorTests

    <Fact>
    Public Sub SavingsPlannerCompoundsTheDeposits()
        Dim form As New frmSavingsPlanner
        form.Show()
        form.txtSavingsGoal.Text = "5000"
        form.txtLengthTime.Text = "2"
        form.txtDepositAmount.Text = "100"
        form.txtSavingsRate.Text = "500"
        Assert.Empty(Press(form.btnCalculate))
        Assert.Equal(FormatCurrency(2646, 2), form.lblSavedAmount.Text)
        form.txtDepositAmount.Text = ""
        Assert.Equal({"Please Enter a number for Deposit Amount"}, Press(form.btnCalculate))
        form.Dispose()
    End Sub
End Class
