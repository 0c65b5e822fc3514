Imports WelleTor

''' <summary>
''' The planners and calculators, each through its own buttons: good input, then one mistake that
''' its code checks for.
''' </summary>
Public Class CalculatorTests

    ''' <summary>
    ''' The goal is changed to 3000000000 between the two presses and the expected saved amount
    ''' stays 2646, so only the deposit, rate and length move it. Clearing the deposit then draws
    ''' its own message.
    ''' </summary>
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
        form.txtSavingsGoal.Text = "3000000000"
        Assert.Empty(Press(form.btnCalculate))
        Assert.Equal(FormatCurrency(2646, 2), form.lblSavedAmount.Text)
        form.txtDepositAmount.Text = ""
        Assert.Equal({"Please Enter a number for Deposit Amount"}, Press(form.btnCalculate))
        form.Dispose()
    End Sub

    ''' <summary>
    ''' Only three fields are filled, and the expected total counts the blank ones as nothing: 1500
    ''' - 1000 - 750 = -250, shown red with a leading "-". Text in a cost field, as "lots" in Food,
    ''' is refused by the field's name.
    ''' </summary>
    <Fact>
    Public Sub BudgetPlannerSubtractsTheExpenses()
        Dim form As New frmPersonalBudgetPlanner
        form.Show()
        form.txtSalary.Text = "1500"
        form.txtHousing.Text = "1000"
        form.txtGift.Text = "750"
        Press(form.btnCalculate)
        Assert.Equal("-" & FormatCurrency(250, 2), form.lblTotalBudget.Text)
        Assert.Equal(Color.Red, form.lblTotalBudget.ForeColor)
        form.txtFood.Text = "lots"
        Assert.Equal({"Please Enter a number for The Food Cost"}, Press(form.btnCalculate))
        form.Dispose()
    End Sub

    ''' <summary>
    ''' The two columns are summed apart: monthly 1200 + 350 + 150 = 1700, totals 200000 + 1500.5 =
    ''' 201500.5. A negative total for Car 2 is then refused.
    ''' </summary>
    <Fact>
    Public Sub LongTermObligationsAddsBothColumns()
        Dim form As New frmLongTermObligation
        form.Show()
        form.txtMortgage.Text = "1200"
        form.txtCar1.Text = "350"
        form.txtStudentLoan.Text = "150"
        form.txtTotalMortgage.Text = "200000"
        form.txtTotalCreditCard2.Text = "1500.5"
        Press(form.btnCalculate)
        Assert.Equal(FormatCurrency(1700, 2), form.lblTotalMonthlyObligations.Text)
        Assert.Equal(FormatCurrency(201500.5, 2), form.lblTotalObligations.Text)
        form.txtTotalCar2.Text = "-5"
        Assert.Equal({"Please enter a positive number for the total of Car 2"}, Press(form.btnCalculate))
        form.Dispose()
    End Sub

    ''' <summary>
    ''' Debt to income is 500 / 2000 = 0.25, shown as a percentage. The cash-flow tab has its own
    ''' Calculate button, and 3000 - 3500 = -500 is expected as minus-signed currency, not in
    ''' parentheses, coloured red.
    ''' </summary>
    <Fact>
    Public Sub FinancialStatisticsGivesRatioAndCashFlow()
        Dim form As New frmFinancialStatistics
        form.Show()
        form.txtmonthlyloanpayment.Text = "500"
        form.txtnetincome.Text = "2000"
        Press(form.btncalculate)
        Assert.Equal(FormatPercent(0.25) & " is Your Debt to Income Ratio", form.lbltotalfin.Text)
        form.txtnetincome.Text = ""
        Assert.Equal({"Please Enter a number for The Net Income"}, Press(form.btncalculate))
        form.tbfinancialstats.SelectedTab = form.tbCashFlowAnalysis
        form.txtgrossincome.Text = "3000"
        form.txtexpend.Text = "3500"
        Press(form.btncfacalculate)
        Assert.Equal(FormatCurrency(-500, 2, , TriState.False), form.lbltotalcashflow.Text)
        Assert.Equal(Color.Red, form.lbltotalcashflow.ForeColor)
        form.txtgrossincome.Text = ""
        Assert.Equal({"Please Enter a number for The Gross Income"}, Press(form.btncfacalculate))
        form.Dispose()
    End Sub

    ''' <summary>
    ''' Pmt at 0.5 % a month over 60 months gives about 193.33. The totals multiply the unrounded
    ''' payment, giving 11599.68 paid and 1599.68 interest. A length of 0 is refused as not
    ''' positive.
    ''' </summary>
    <Fact>
    Public Sub BorrowingPlannerGivesPaymentAndTotals()
        Dim form As New frmBorrowingPlanner
        form.Show()
        form.txtAmount.Text = "10000"
        form.txtRate.Text = "6"
        form.txtLengthTime.Text = "5"
        Assert.Empty(Press(form.btnCalculate))
        Assert.Equal(FormatCurrency(193.33, 2), form.lblMonthlyPayment.Text)
        Assert.Equal(FormatCurrency(11599.68, 2), form.lblTotalPaid.Text)
        Assert.Equal(FormatCurrency(1599.68, 2), form.lblTotalInterest.Text)
        form.txtLengthTime.Text = "0"
        Assert.Equal({"Please enter a positive number for Length of time"}, Press(form.btnCalculate))
        form.Dispose()
    End Sub
End Class
