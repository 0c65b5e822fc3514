''' <summary>
''' Lets a user enter a salary and ten expense amounts, then shows what is left over. The Calculate
''' handler checks each text box in a fixed order and stops at the first bad value. It adds the
''' expenses, subtracts them from the salary and writes the result to lblTotalBudget. Load and Clear
''' both reset every box to 0 and empty the result label. Return and closing the window both show
''' the Owner form again, so this form expects to have been opened with an owner set.
''' </summary>
Public Class frmPersonalBudgetPlanner

    ''' <summary>
    ''' The constructor calls the base Form constructor first, then InitializeComponent, which
    ''' creates the text boxes, buttons and label. Any code that touches a control has to go after
    ''' that call, or the control does not exist yet.
    ''' </summary>
    Public Sub New()
        MyBase.New()


        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    ''' <summary>
    ''' Validation is one nested chain of If blocks in this order: salary, housing, utilities, food,
    ''' transportation, entertainment, medical, insurance, clothing, miscellaneous, gift. The first
    ''' field that fails shows its own message box, and every later field is left unchecked. Nothing
    ''' reaches lblTotalBudget unless all eleven fields pass, so after a failure the label keeps
    ''' whatever it showed before.
    ''' </summary>
    Private Sub btnCalculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalculate.Click
        ' the code will enable to let the program will taking number only
        Dim SalaryCheck As Decimal
        ' Every amount is held as a Decimal. This keeps cents exact when the amounts are added and
        ' subtracted.
        Dim GiftNum As Decimal
        Dim ClothingNum As Decimal
        Dim EntertainmentNum As Decimal
        Dim FoodNum As Decimal
        Dim InsuranceNum As Decimal
        Dim MedicalNum As Decimal
        Dim MiscellaneousNum As Decimal
        Dim UtilitieNum As Decimal
        Dim HousingNum As Decimal
        Dim TransportationNum As Decimal
        ' ExpensesNum and BalanceNum are only assigned in the innermost branch, after every input
        ' has been parsed and accepted.
        Dim ExpensesNum As Decimal
        Dim BalanceNum As Decimal
        ' IsNumeric runs before CDec so that text such as "abc" or an empty box produces a message
        ' instead of a conversion exception.
        If IsNumeric(txtSalary.Text) = False Then
            MsgBox("Please Enter a number for The Salary")
        Else
            SalaryCheck = CDec(txtSalary.Text)
            'This code will enable us to let the program counting a positive number
            If SalaryCheck < System.Decimal.Zero Then
                MsgBox("Please enter a positive number for The Salary")
            Else
                ' Each cost below repeats the salary pattern: a numeric check, then CDec, then a
                ' negative check, each step with its own message. When adding a new category, copy
                ' this pattern and nest it in the same way so its position in the order is clear.
                If IsNumeric(txtHousing.Text) = False Then
                    MsgBox("Please Enter a number for The Housing Cost")
                Else
                    HousingNum = CDec(txtHousing.Text)
                    'This code will enable us to let the program counting a positive number
                    If HousingNum < System.Decimal.Zero Then
                        MsgBox("Please enter a positive number for The Housing Cost")
                    Else
                        If IsNumeric(txtUtilities.Text) = False Then
                            MsgBox("Please Enter a number for The Utilities Cost")
                        Else
                            UtilitieNum = CDec(txtUtilities.Text)
                            'This code will enable us to let the program counting a positive number
                            If UtilitieNum < System.Decimal.Zero Then
                                MsgBox("Please enter a positive number for The Utilities Cost")
                            Else
                                If IsNumeric(txtFood.Text) = False Then
                                    MsgBox("Please Enter a number for The Food Cost")
                                Else
                                    FoodNum = CDec(txtFood.Text)
                                    'This code will enable us to let the program counting a positive number
                                    If FoodNum < System.Decimal.Zero Then
                                        MsgBox("Please enter a positive number for The Food Cost")
                                    Else
                                        If IsNumeric(txtTransportation.Text) = False Then
                                            MsgBox("Please Enter a number for The Transportation Cost")
                                        Else
                                            TransportationNum = CDec(txtTransportation.Text)
                                            'This code will enable us to let the program counting a positive number
                                            If TransportationNum < System.Decimal.Zero Then
                                                MsgBox("Please enter a positive number for The Transportation Cost")
                                            Else
                                                If IsNumeric(txtEntertainment.Text) = False Then
                                                    MsgBox("Please Enter a number for The Entertainment Cost")
                                                Else
                                                    EntertainmentNum = CDec(txtEntertainment.Text)
                                                    'This code will enable us to let the program counting a positive number
                                                    If EntertainmentNum < System.Decimal.Zero Then
                                                        MsgBox("Please enter a positive number for The Entertainment Cost")
                                                    Else
                                                        If IsNumeric(txtMedical.Text) = False Then
                                                            MsgBox("Please Enter a number for The Medical Cost")
                                                        Else
                                                            MedicalNum = CDec(txtMedical.Text)
                                                            'This code will enable us to let the program counting a positive number
                                                            If MedicalNum < System.Decimal.Zero Then
                                                                MsgBox("Please enter a positive number for The Medical Cost")
                                                            Else
                                                                If IsNumeric(txtInsurance.Text) = False Then
                                                                    MsgBox("Please Enter a number for The Insurance Cost")
                                                                Else
                                                                    InsuranceNum = CDec(txtInsurance.Text)
                                                                    'This code will enable us to let the program counting a positive number
                                                                    If InsuranceNum < System.Decimal.Zero Then
                                                                        MsgBox("Please enter a positive number for The Insurance Cost")
                                                                    Else
                                                                        If IsNumeric(txtClothing.Text) = False Then
                                                                            MsgBox("Please Enter a number for The Clothing Cost")
                                                                        Else
                                                                            ClothingNum = CDec(txtClothing.Text)
                                                                            'This code will enable us to let the program counting a positive number
                                                                            If ClothingNum < System.Decimal.Zero Then
                                                                                MsgBox("Please enter a positive number for The Clothing Cost")
                                                                            Else
                                                                                If IsNumeric(txtMiscellaneous.Text) = False Then
                                                                                    MsgBox("Please Enter a number for The Miscellaneous Cost")
                                                                                Else
                                                                                    MiscellaneousNum = CDec(txtMiscellaneous.Text)
                                                                                    'This code will enable us to let the program counting a positive number
                                                                                    If MiscellaneousNum < System.Decimal.Zero Then
                                                                                        MsgBox("Please enter a positive number for The Miscellaneous Cost")
                                                                                    Else
                                                                                        If IsNumeric(txtGift.Text) = False Then
                                                                                            MsgBox("Please Enter a number for The Gift Cost")
                                                                                        Else
                                                                                            GiftNum = CDec(txtGift.Text)
                                                                                            'This code will enable us to let the program counting a positive number
                                                                                            If GiftNum < System.Decimal.Zero Then
                                                                                                MsgBox("Please enter a positive number for The Gift Cost")
                                                                                            Else
                                                                                                ' The salary is not part of this sum. Each of the
                                                                                                ' ten expense values is added once. For example,
                                                                                                ' housing 1200, utilities 150, food 400 and
                                                                                                ' transportation 250, with every other cost left at
                                                                                                ' 0, gives 2000.
                                                                                                ExpensesNum = HousingNum + UtilitieNum + FoodNum + TransportationNum + EntertainmentNum + MedicalNum + InsuranceNum + ClothingNum + MiscellaneousNum + GiftNum

                                                                                                ' Continuing that example, a salary of 2500 gives a
                                                                                                ' balance of 500. A salary of 1800 gives -200.
                                                                                                BalanceNum = SalaryCheck - ExpensesNum

                                                                                                ' Only a balance strictly greater than zero takes
                                                                                                ' the white branch. A balance of exactly zero goes
                                                                                                ' to the red branch, just as a negative one does.
                                                                                                If BalanceNum > System.Decimal.Zero Then
                                                                                                    lblTotalBudget.ForeColor = System.Drawing.Color.White
                                                                                                    ' FormatCurrency with two decimal places uses the
                                                                                                    ' current culture's currency symbol and separators.
                                                                                                    ' In a US culture, 500 is shown as $500.00.
                                                                                                    lblTotalBudget.Text = FormatCurrency(BalanceNum, 2)
                                                                                                Else
                                                                                                    lblTotalBudget.ForeColor = System.Drawing.Color.Red
                                                                                                    ' The absolute value is formatted and a minus sign
                                                                                                    ' is added in front by hand. This way the culture's
                                                                                                    ' own negative-currency format is never applied.
                                                                                                    ' With TriState.False for parentheses, -200 is shown
                                                                                                    ' as "-$200.00" in a US culture, not "($200.00)".
                                                                                                    lblTotalBudget.Text = "-" & FormatCurrency(Math.Abs(BalanceNum), 2, , TriState.False)
                                                                                                End If
                                                                                            End If
                                                                                        End If
                                                                                    End If
                                                                                End If
                                                                            End If
                                                                        End If
                                                                    End If
                                                                End If
                                                            End If
                                                        End If
                                                    End If
                                                End If
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Clear puts the form back into the same state that Load creates. Each Text is given the
    ''' Integer 0, which the language converts to the string "0".
    ''' </summary>
    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        txtHousing.Text = 0
        txtUtilities.Text = 0
        txtFood.Text = 0
        txtTransportation.Text = 0
        txtEntertainment.Text = 0
        txtMedical.Text = 0
        txtInsurance.Text = 0
        txtClothing.Text = 0
        txtMiscellaneous.Text = 0
        txtGift.Text = 0
        txtSalary.Text = 0
        ' The cursor returns to the salary box because salary is the first field that Calculate
        ' checks.
        txtSalary.Focus()
        ' Emptying the label removes the last balance so that it cannot be mistaken for the new,
        ' cleared inputs.
        lblTotalBudget.Text = ""
    End Sub

    ''' <summary>
    ''' Return brings the Owner form back and then disposes of this form. Owner must have been set
    ''' by the code that opened this form, or the first line fails with a null reference.
    ''' </summary>
    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        Owner.Show()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' This handler runs when the window is closed by other means, such as the title bar close box.
    ''' It also shows the Owner again, so the owner form reappears however the planner is left.
    ''' </summary>
    Private Sub frmPersonalBudgetPlanner_Closed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        Owner.Show()
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Load gives every input a starting value of "0" so that Calculate can be pressed at once
    ''' without a validation message. With everything untouched, the balance is 0 and it is
    ''' displayed in red.
    ''' </summary>
    Private Sub frmPersonalBudgetPlanner_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txtHousing.Text = 0
        txtUtilities.Text = 0
        txtFood.Text = 0
        txtTransportation.Text = 0
        txtEntertainment.Text = 0
        txtMedical.Text = 0
        txtInsurance.Text = 0
        txtClothing.Text = 0
        txtMiscellaneous.Text = 0
        txtGift.Text = 0
        txtSalary.Text = 0
        ' Focus is given to the salary box to match the first field in the validation order, the
        ' same as in Clear.
        txtSalary.Focus()
        lblTotalBudget.Text = ""
    End Sub

End Class
