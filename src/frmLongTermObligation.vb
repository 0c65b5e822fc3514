Option Strict Off
Option Explicit On

Partial Public Class frmLongTermObligation
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds the form in the standard WinForms order. MyBase.New sets up the Form itself, and
    ''' InitializeComponent then runs so that every text box and label exists before Load or any
    ''' button handler reads or writes them.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Checks all 24 entries in a fixed order (payments, then rates, then balances) and stops at
    ''' the first bad one. On failure the two total labels keep whatever they showed before.
    ''' </summary>
    Private Sub btnCalculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalculate.Click
        ' These are the eight payment amounts, one per obligation, in the same order the sum at
        ' the end adds them. Decimal keeps money sums exact in base ten, so 0.10 + 0.20 gives 0.30
        ' with no binary rounding error.
        Dim mortgage As Decimal
        Dim car1 As Decimal
        Dim car2 As Decimal
        Dim creditCard1 As Decimal
        Dim creditCard2 As Decimal
        Dim creditCard3 As Decimal
        Dim studentLoan As Decimal
        Dim personalLoan As Decimal
        ' The eight rate values are parsed and range-checked in the same way as the payments. A
        ' bad one stops the calculation just as a bad payment would.
        Dim mortgageIR As Decimal
        Dim car1IR As Decimal
        Dim car2IR As Decimal
        Dim creditCard1IR As Decimal
        Dim creditCard2IR As Decimal
        Dim creditCard3IR As Decimal
        Dim studentLoanIR As Decimal
        Dim personalLoanIR As Decimal
        ' These are the eight balance amounts that feed the second total. Each one pairs with the
        ' payment variable of the same obligation.
        Dim totalMortgage As Decimal
        Dim totalCar1 As Decimal
        Dim totalCar2 As Decimal
        Dim totalCreditCard1 As Decimal
        Dim totalCreditCard2 As Decimal
        Dim totalCreditCard3 As Decimal
        Dim totalStudentLoan As Decimal
        Dim totalPersonalLoan As Decimal
        ' The two results are assigned only after all 24 inputs have passed, so a failed check
        ' never leaves a partial result to display.
        Dim monthlyObligations As Decimal
        Dim totalObligations As Decimal
        ' A blank box fails IsNumeric, so one emptied field blocks the whole calculation. Load and
        ' Clear put "0" in every box so that a first Calculate succeeds.
        If Not IsNumeric(txtMortgage.Text) Then
            ' MsgBox is modal, so the handler pauses until the user dismisses it and only then
            ' reaches Exit Sub. IsNumeric and CDec both read the text under the current regional
            ' settings, so under en-US a value such as 1,200 passes and converts to 1200.
            MsgBox("Please Enter a number for The Mortgage")
            Exit Sub
        Else
            ' CDec runs only after IsNumeric has passed, so the conversion is not attempted on
            ' plain text.
            mortgage = CDec(txtMortgage.Text)
            ' Zero passes despite the message wording. Only values below zero are rejected.
            If mortgage < 0 Then
                ' Exiting here means the remaining boxes are not examined, so each click reports
                ' at most one problem. Fixing it and clicking again reveals the next one.
                MsgBox("Please enter a positive number for The Mortgage")
                Exit Sub
            End If
        End If
        ' Each remaining box follows the same two-step pattern: reject text that is not numeric,
        ' then reject a value below zero. The order of these blocks decides which message appears
        ' when several boxes are wrong at once.
        If Not IsNumeric(txtCar1.Text) Then
            MsgBox("Please Enter a number for Car 1")
            Exit Sub
        Else
            car1 = CDec(txtCar1.Text)
            If car1 < 0 Then
                MsgBox("Please enter a positive number for Car 1")
                Exit Sub
            End If
        End If
        If Not IsNumeric(txtCar2.Text) Then
            MsgBox("Please Enter a number for Car 2")
            Exit Sub
        Else
            car2 = CDec(txtCar2.Text)
            If car2 < 0 Then
                MsgBox("Please enter a positive number for Car 2")
                Exit Sub
            End If
        End If
        If Not IsNumeric(txtCreditCard1.Text) Then
            MsgBox("Please Enter a number for Credit Card 1")
            Exit Sub
        Else
            creditCard1 = CDec(txtCreditCard1.Text)
            If creditCard1 < 0 Then
                MsgBox("Please enter a positive number for Credit Card 1")
                Exit Sub
            End If
        End If
        If Not IsNumeric(txtCreditCard2.Text) Then
            MsgBox("Please Enter a number for Credit Card 2")
            Exit Sub
        Else
            creditCard2 = CDec(txtCreditCard2.Text)
            If creditCard2 < 0 Then
                MsgBox("Please enter a positive number for Credit Card 2")
                Exit Sub
            End If
        End If
        If Not IsNumeric(txtCreditCard3.Text) Then
            MsgBox("Please Enter a number for Credit Card 3")
            Exit Sub
        Else
            creditCard3 = CDec(txtCreditCard3.Text)
            If creditCard3 < 0 Then
                MsgBox("Please enter a positive number for Credit Card 3")
                Exit Sub
            End If
        End If
        If Not IsNumeric(txtStudentLoan.Text) Then
            MsgBox("Please Enter a number for Student Loan")
            Exit Sub
        Else
            studentLoan = CDec(txtStudentLoan.Text)
            If studentLoan < 0 Then
                MsgBox("Please enter a positive number for Student Loan")
                Exit Sub
            End If
        End If
        If Not IsNumeric(txtPersonalLoan.Text) Then
            MsgBox("Please Enter a number for The Personal Loan")
            Exit Sub
        Else
            personalLoan = CDec(txtPersonalLoan.Text)
            If personalLoan < 0 Then
                MsgBox("Please enter a positive number for The Personal Loan")
                Exit Sub
            End If
        End If
        ' Rates must pass the same checks before either total is shown, even though neither sum
        ' below includes them.
        If Not IsNumeric(txtMortgageIR.Text) Then
            ' These rate messages reuse the payment-box wording. Every payment box has already
            ' passed by this point, so a message raised from this block refers to the matching
            ' rate box, not the payment.
            MsgBox("Please Enter a number for The Mortgage")
            Exit Sub
        Else
            ' A rate of 4.5, for example, converts to 4.5 and is kept as it is. No division by 100
            ' or other scaling happens anywhere in this handler.
            mortgageIR = CDec(txtMortgageIR.Text)
            If mortgageIR < 0 Then
                MsgBox("Please enter a positive number for The Mortgage")
                Exit Sub
            End If
        End If
        If Not IsNumeric(txtCar1IR.Text) Then
            MsgBox("Please Enter a number for Car 1")
            Exit Sub
        Else
            car1IR = CDec(txtCar1IR.Text)
            If car1IR < 0 Then
                MsgBox("Please enter a positive number for Car 1")
                Exit Sub
            End If
        End If
        If Not IsNumeric(txtCar2IR.Text) Then
            MsgBox("Please Enter a number for Car 2")
            Exit Sub
        Else
            car2IR = CDec(txtCar2IR.Text)
            If car2IR < 0 Then
                MsgBox("Please enter a positive number for Car 2")
                Exit Sub
            End If
        End If
        If Not IsNumeric(txtCreditCard1IR.Text) Then
            MsgBox("Please Enter a number for Credit Card 1")
            Exit Sub
        Else
            creditCard1IR = CDec(txtCreditCard1IR.Text)
            If creditCard1IR < 0 Then
                MsgBox("Please enter a positive number for Credit Card 1")
                Exit Sub
            End If
        End If
        If Not IsNumeric(txtCreditCard2IR.Text) Then
            MsgBox("Please Enter a number for Credit Card 2")
            Exit Sub
        Else
            creditCard2IR = CDec(txtCreditCard2IR.Text)
            If creditCard2IR < 0 Then
                MsgBox("Please enter a positive number for Credit Card 2")
                Exit Sub
            End If
        End If
        If Not IsNumeric(txtCreditCard3IR.Text) Then
            MsgBox("Please Enter a number for Credit Card 3")
            Exit Sub
        Else
            creditCard3IR = CDec(txtCreditCard3IR.Text)
            If creditCard3IR < 0 Then
                MsgBox("Please enter a positive number for Credit Card 3")
                Exit Sub
            End If
        End If
        If Not IsNumeric(txtStudentLoanIR.Text) Then
            MsgBox("Please Enter a number for Student Loan")
            Exit Sub
        Else
            studentLoanIR = CDec(txtStudentLoanIR.Text)
            If studentLoanIR < 0 Then
                MsgBox("Please enter a positive number for Student Loan")
                Exit Sub
            End If
        End If
        If Not IsNumeric(txtPersonalLoansIR.Text) Then
            MsgBox("Please Enter a number for The Personal Loan")
            Exit Sub
        Else
            personalLoanIR = CDec(txtPersonalLoansIR.Text)
            If personalLoanIR < 0 Then
                MsgBox("Please enter a positive number for The Personal Loan")
                Exit Sub
            End If
        End If
        ' The balance checks begin here. Their messages carry the word total, which is how they
        ' differ from the payment and rate messages above.
        If Not IsNumeric(txtTotalMortgage.Text) Then
            MsgBox("Please Enter a number for The total Mortgage")
            Exit Sub
        Else
            totalMortgage = CDec(txtTotalMortgage.Text)
            ' A value such as -500 passes IsNumeric and converts to -500, so this second test is
            ' the one that catches it.
            If totalMortgage < 0 Then
                MsgBox("Please enter a positive number for The total Mortgage")
                Exit Sub
            End If
        End If
        If Not IsNumeric(txtTotalCar1.Text) Then
            MsgBox("Please Enter a number for the total of Car 1")
            Exit Sub
        Else
            totalCar1 = CDec(txtTotalCar1.Text)
            If totalCar1 < 0 Then
                MsgBox("Please enter a positive number for the total of Car 1")
                Exit Sub
            End If
        End If
        If Not IsNumeric(txtTotalCar2.Text) Then
            MsgBox("Please Enter a number for the total of Car 2")
            Exit Sub
        Else
            totalCar2 = CDec(txtTotalCar2.Text)
            If totalCar2 < 0 Then
                MsgBox("Please enter a positive number for the total of Car 2")
                Exit Sub
            End If
        End If
        If Not IsNumeric(txtTotalCreditCard1.Text) Then
            MsgBox("Please Enter a number for the total of Credit Card 1")
            Exit Sub
        Else
            totalCreditCard1 = CDec(txtTotalCreditCard1.Text)
            If totalCreditCard1 < 0 Then
                MsgBox("Please enter a positive number for the total of Credit Card 1")
                Exit Sub
            End If
        End If
        If Not IsNumeric(txtTotalCreditCard2.Text) Then
            MsgBox("Please Enter a number for the total of Credit Card 2")
            Exit Sub
        Else
            totalCreditCard2 = CDec(txtTotalCreditCard2.Text)
            If totalCreditCard2 < 0 Then
                MsgBox("Please enter a positive number for the total of Credit Card 2")
                Exit Sub
            End If
        End If
        If Not IsNumeric(txtTotalCreditCard3.Text) Then
            MsgBox("Please Enter a number for the total of Credit Card 3")
            Exit Sub
        Else
            totalCreditCard3 = CDec(txtTotalCreditCard3.Text)
            If totalCreditCard3 < 0 Then
                MsgBox("Please enter a positive number for the total of Credit Card 3")
                Exit Sub
            End If
        End If
        If Not IsNumeric(txtTotalStudentLoan.Text) Then
            MsgBox("Please Enter a number for the total of the Student Loan")
            Exit Sub
        Else
            totalStudentLoan = CDec(txtTotalStudentLoan.Text)
            If totalStudentLoan < 0 Then
                MsgBox("Please enter a positive number for the total of the Student Loan")
                Exit Sub
            End If
        End If
        If Not IsNumeric(txtTotalPersonalLoans.Text) Then
            MsgBox("Please Enter a number for the total of The Personal Loan")
            Exit Sub
        Else
            totalPersonalLoan = CDec(txtTotalPersonalLoans.Text)
            If totalPersonalLoan < 0 Then
                MsgBox("Please enter a positive number for the total of The Personal Loan")
                Exit Sub
            End If
        End If
        ' This adds the monthly payment column only. For example, 1200 + 350 + 0 + 45 + 0 + 0 +
        ' 150 + 0 = 1745.
        monthlyObligations = mortgage + car1 + car2 + creditCard1 + creditCard2 + creditCard3 + studentLoan + personalLoan
        ' This adds the outstanding-balance column, the one headed "Total Obligations". The payoff
        ' date boxes are not read here.
        totalObligations = totalMortgage + totalCar1 + totalCar2 + totalCreditCard1 + totalCreditCard2 + totalCreditCard3 + totalStudentLoan + totalPersonalLoan
        ' FormatCurrency uses the current regional settings. Under en-US, 1745 shows as
        ' "$1,745.00", rounded to 2 decimal places.
        lblTotalMonthlyObligations.Text = FormatCurrency(monthlyObligations, 2)
        ' Both labels are written one after the other, and only on the success path, so after a
        ' successful click they describe the same set of inputs.
        lblTotalObligations.Text = FormatCurrency(totalObligations, 2)
    End Sub
    ''' <summary>
    ''' Resets every box to "0" rather than empty so that Calculate works straight away. This list
    ''' matches the one in Load, so the two must change together.
    ''' </summary>
    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        ' Option Strict Off lets the Integer 0 be assigned to Text, where it becomes "0".
        txtMortgage.Text = 0
        txtCar1.Text = 0
        txtCar2.Text = 0
        txtCreditCard1.Text = 0
        txtCreditCard2.Text = 0
        txtCreditCard3.Text = 0
        txtStudentLoan.Text = 0
        txtPersonalLoan.Text = 0
        txtMortgageIR.Text = 0
        txtCar1IR.Text = 0
        txtCar2IR.Text = 0
        txtCreditCard1IR.Text = 0
        txtCreditCard2IR.Text = 0
        txtCreditCard3IR.Text = 0
        txtStudentLoanIR.Text = 0
        txtPersonalLoansIR.Text = 0
        txtTotalMortgage.Text = 0
        txtTotalCar1.Text = 0
        txtTotalCar2.Text = 0
        txtTotalCreditCard1.Text = 0
        txtTotalCreditCard2.Text = 0
        txtTotalCreditCard3.Text = 0
        txtTotalStudentLoan.Text = 0
        txtTotalPersonalLoans.Text = 0
        ' The eight pay-off date boxes are also reset to 0 even though Calculate does not read
        ' them, so no earlier entry stays on screen after Clear.
        txtPayOffDate1.Text = 0
        txtPayOffDate2.Text = 0
        txtPayOffDate3.Text = 0
        txtPayOffDate4.Text = 0
        txtPayOffDate5.Text = 0
        txtPayOffDate6.Text = 0
        txtPayOffDate7.Text = 0
        txtPayOffDate8.Text = 0
        ' Focus goes to the mortgage payment box, the first one Calculate checks, so typing starts
        ' where validation starts.
        txtMortgage.Focus()
        ' Blanks the results so that figures from earlier inputs do not stay on screen next to the
        ' zeroed boxes.
        lblTotalMonthlyObligations.Text = ""
        lblTotalObligations.Text = ""
    End Sub

    ''' <summary>
    ''' Needs the form to have been shown with an owner. Owner is Nothing otherwise, and this line
    ''' would throw.
    ''' </summary>
    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        ' The owner is brought back before this form is disposed. After Dispose the form's
        ' controls and handle are released, so no code placed after it should touch them.
        Owner.Show()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Closing by any route other than the Close button also brings the owner back. The same Owner
    ''' precondition applies.
    ''' </summary>
    Private Sub frmLongTermObligation_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        ' Closed is raised once the form has already closed, so the only work left is to bring the
        ' owner back and release this form's resources.
        Owner.Show()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Seeds the same "0" defaults as Clear, so the form opens ready to calculate.
    ''' </summary>
    Private Sub frmLongTermObligation_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Load runs once, before the form is first displayed, so these values are in place when
        ' the user first sees the boxes.
        txtMortgage.Text = 0
        txtCar1.Text = 0
        txtCar2.Text = 0
        txtCreditCard1.Text = 0
        txtCreditCard2.Text = 0
        txtCreditCard3.Text = 0
        txtStudentLoan.Text = 0
        txtPersonalLoan.Text = 0
        txtMortgageIR.Text = 0
        txtCar1IR.Text = 0
        txtCar2IR.Text = 0
        txtCreditCard1IR.Text = 0
        txtCreditCard2IR.Text = 0
        txtCreditCard3IR.Text = 0
        txtStudentLoanIR.Text = 0
        txtPersonalLoansIR.Text = 0
        txtTotalMortgage.Text = 0
        txtTotalCar1.Text = 0
        txtTotalCar2.Text = 0
        txtTotalCreditCard1.Text = 0
        txtTotalCreditCard2.Text = 0
        txtTotalCreditCard3.Text = 0
        txtTotalStudentLoan.Text = 0
        txtTotalPersonalLoans.Text = 0
        ' The pay-off date boxes are seeded with 0 like the amount boxes, although Calculate never
        ' reads them.
        txtPayOffDate1.Text = 0
        txtPayOffDate2.Text = 0
        txtPayOffDate3.Text = 0
        txtPayOffDate4.Text = 0
        txtPayOffDate5.Text = 0
        txtPayOffDate6.Text = 0
        txtPayOffDate7.Text = 0
        txtPayOffDate8.Text = 0
        txtMortgage.Focus()
        ' The result labels start empty and stay that way until the first click of Calculate that
        ' passes every check.
        lblTotalMonthlyObligations.Text = ""
        lblTotalObligations.Text = ""
    End Sub
End Class
