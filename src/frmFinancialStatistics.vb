''' <summary>
''' Computes two personal finance figures from amounts typed into the form: a debt-to-income ratio
''' (monthly loan payment divided by net income) and a cash flow (gross income minus expenditures).
''' Each figure has its own calculate and clear buttons, and the handlers share no state beyond the
''' form's controls. Every calculation first checks its inputs and, on the first bad value, shows a
''' message box and stops before any arithmetic. The return button brings back the owning form and
''' disposes this one.
''' </summary>
Public Class frmFinancialStatistics
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

#Region "Event Procedures"
    ''' <summary>
    ''' Checks the payment first, then the income, and stops at the first failure, so each click
    ''' reports at most one problem.
    ''' </summary>
    Private Sub btnCalculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btncalculate.Click
        Dim loanPayment As Double
        Dim netIncome As Double
        Dim ratio As Double
        ' IsNumeric has to pass before CType converts the text, so non-numeric text never reaches
        ' the conversion; a zero payment is accepted.
        If Not IsNumeric(txtmonthlyloanpayment.Text) Then 'validate user input
            MsgBox("Please Enter a number for The Loan Payment")
            Exit Sub
        Else
            loanPayment = CType(txtmonthlyloanpayment.Text, Double)
            If loanPayment < 0 Then
                MsgBox("Please enter a positive number for The Loan Payment")
                Exit Sub
            End If
        End If
        If Not IsNumeric(txtnetincome.Text) Then
            MsgBox("Please Enter a number for The Net Income")
            Exit Sub
        Else
            netIncome = CType(txtnetincome.Text, Double)
            ' Zero is rejected here, not just negatives, because net income is the divisor in the
            ' ratio below.
            If netIncome <= 0 Then
                MsgBox("Please enter a positive number for The Net Income")
                Exit Sub
            End If
        End If

        ' Net income is above zero, so the division always gives a number. Example: 500 / 2000 =
        ' 0.25, shown as 25.00%.
        ratio = loanPayment / netIncome

        ' A zero payment gives a ratio of zero, shown as 0.00%.
        If ratio >= 0 Then
            lbltotalfin.Text = FormatPercent(ratio) & " is Your Debt to Income Ratio"
        Else
            lbltotalfin.ForeColor = Color.Red
            lbltotalfin.Text = "-" & FormatPercent(ratio)
            lbltotalfin.ForeColor = Color.White
            lbltotalfin.Text &= " is Your Debt to Income Ratio"
        End If

    End Sub

    ''' <summary>
    ''' Resets only the ratio section and returns the cursor to the payment box for the next entry.
    ''' </summary>
    Private Sub btnclear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnclear.Click
        txtmonthlyloanpayment.Clear()
        txtnetincome.Clear()
        lbltotalfin.Text = ""
        txtmonthlyloanpayment.Focus()
    End Sub

    ''' <summary>
    ''' Owner must have been set when this form was opened; the owner is shown before this form is
    ''' disposed.
    ''' </summary>
    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click

        'back to parent form
        Me.Owner.Show()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Uses the same validate-then-convert order as the ratio handler, but both amounts may be
    ''' zero.
    ''' </summary>
    Private Sub btncfacalculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btncfacalculate.Click
        Dim grossIncome As Double
        Dim expenditures As Double
        Dim cashFlow As Double

        If Not IsNumeric(txtgrossincome.Text) Then 'validate user input
            MsgBox("Please Enter a number for The Gross Income")
            Exit Sub
        Else
            grossIncome = CType(txtgrossincome.Text, Double)
            If grossIncome < 0 Then
                MsgBox("Please enter a positive number for The Gross Income")
                Exit Sub
            End If
        End If

        If Not IsNumeric(txtexpend.Text) Then 'validate user input
            MsgBox("Please Enter a number for The Expenditures")
            Exit Sub
        Else
            expenditures = CType(txtexpend.Text, Double)
            If expenditures < 0 Then
                MsgBox("Please enter a positive number for The Expenditures")
                Exit Sub
            End If
        End If

        cashFlow = grossIncome - expenditures
        ' Only a strictly positive result is white, for example 4000 - 3000 gives $1,000.00; a
        ' result of exactly zero takes the red branch.
        If cashFlow > 0 Then
            lbltotalcashflow.ForeColor = Color.White
            lbltotalcashflow.Text = FormatCurrency(cashFlow, 2)
        Else
            lbltotalcashflow.ForeColor = Color.Red
            ' TriState.False shows a negative with a minus sign instead of parentheses. Example:
            ' 3000 - 3500 gives -$500.00 in US culture.
            lbltotalcashflow.Text = FormatCurrency(cashFlow, 2, , TriState.False)
        End If
    End Sub

    ''' <summary>
    ''' Clears only the cash flow section and leaves the ratio section untouched.
    ''' </summary>
    Private Sub btncfaclear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btncfaclear.Click
        txtgrossincome.Clear()
        txtexpend.Clear()
        lbltotalcashflow.Text = ""
        txtgrossincome.Focus()
    End Sub
#End Region
End Class
