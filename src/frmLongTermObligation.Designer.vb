Partial Class frmLongTermObligation
#Region "Windows Form Designer generated code "
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmLongTermObligation))
        Me.lblObligationTotal = New System.Windows.Forms.Label
        Me.lblMortgage = New System.Windows.Forms.Label
        Me.lblCarOne = New System.Windows.Forms.Label
        Me.lblCarTwo = New System.Windows.Forms.Label
        Me.lblCreditCardOne = New System.Windows.Forms.Label
        Me.lblCreditCardTwo = New System.Windows.Forms.Label
        Me.lblCreditCardThree = New System.Windows.Forms.Label
        Me.lblStudentLoan = New System.Windows.Forms.Label
        Me.lblPersonalLoans = New System.Windows.Forms.Label
        Me.lblMonthlyObligations = New System.Windows.Forms.Label
        Me.lblIR = New System.Windows.Forms.Label
        Me.txtMortgage = New System.Windows.Forms.TextBox
        Me.txtCar1 = New System.Windows.Forms.TextBox
        Me.txtCar2 = New System.Windows.Forms.TextBox
        Me.txtCreditCard1 = New System.Windows.Forms.TextBox
        Me.txtCreditCard2 = New System.Windows.Forms.TextBox
        Me.txtCreditCard3 = New System.Windows.Forms.TextBox
        Me.txtStudentLoan = New System.Windows.Forms.TextBox
        Me.txtPersonalLoan = New System.Windows.Forms.TextBox
        Me.txtMortgageIR = New System.Windows.Forms.TextBox
        Me.txtCar1IR = New System.Windows.Forms.TextBox
        Me.txtCar2IR = New System.Windows.Forms.TextBox
        Me.txtCreditCard1IR = New System.Windows.Forms.TextBox
        Me.txtCreditCard2IR = New System.Windows.Forms.TextBox
        Me.txtCreditCard3IR = New System.Windows.Forms.TextBox
        Me.txtStudentLoanIR = New System.Windows.Forms.TextBox
        Me.txtPersonalLoansIR = New System.Windows.Forms.TextBox
        Me.lblTotalMonthlyObligations = New System.Windows.Forms.Label
        Me.lblTotalObligations = New System.Windows.Forms.Label
        Me.txtPayOffDate1 = New System.Windows.Forms.TextBox
        Me.txtPayOffDate2 = New System.Windows.Forms.TextBox
        Me.txtPayOffDate3 = New System.Windows.Forms.TextBox
        Me.txtPayOffDate4 = New System.Windows.Forms.TextBox
        Me.txtPayOffDate5 = New System.Windows.Forms.TextBox
        Me.txtPayOffDate6 = New System.Windows.Forms.TextBox
        Me.txtPayOffDate7 = New System.Windows.Forms.TextBox
        Me.txtPayOffDate8 = New System.Windows.Forms.TextBox
        Me.lblPayOffDate = New System.Windows.Forms.Label
        Me.txtTotalMortgage = New System.Windows.Forms.TextBox
        Me.txtTotalCar1 = New System.Windows.Forms.TextBox
        Me.txtTotalCar2 = New System.Windows.Forms.TextBox
        Me.txtTotalCreditCard1 = New System.Windows.Forms.TextBox
        Me.txtTotalCreditCard2 = New System.Windows.Forms.TextBox
        Me.txtTotalCreditCard3 = New System.Windows.Forms.TextBox
        Me.txtTotalStudentLoan = New System.Windows.Forms.TextBox
        Me.txtTotalPersonalLoans = New System.Windows.Forms.TextBox
        Me.lblTotal = New System.Windows.Forms.Label
        Me.btnReturn = New GlassButton.GlassButton
        Me.btnClear = New GlassButton.GlassButton
        Me.btnCalculate = New GlassButton.GlassButton
        Me.imgLogo = New System.Windows.Forms.PictureBox
        Me.SuspendLayout()
        '
        'lblObligationTotal
        '
        Me.lblObligationTotal.ForeColor = System.Drawing.Color.White
        Me.lblObligationTotal.Location = New System.Drawing.Point(336, 16)
        Me.lblObligationTotal.Name = "lblObligationTotal"
        Me.lblObligationTotal.Size = New System.Drawing.Size(107, 20)
        Me.lblObligationTotal.TabIndex = 4
        Me.lblObligationTotal.Text = "Total Obligations"
        '
        'lblMortgage
        '
        Me.lblMortgage.ForeColor = System.Drawing.Color.White
        Me.lblMortgage.Location = New System.Drawing.Point(8, 48)
        Me.lblMortgage.Name = "lblMortgage"
        Me.lblMortgage.Size = New System.Drawing.Size(93, 28)
        Me.lblMortgage.TabIndex = 12
        Me.lblMortgage.Text = "Mortgage"
        Me.lblMortgage.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCarOne
        '
        Me.lblCarOne.ForeColor = System.Drawing.Color.White
        Me.lblCarOne.Location = New System.Drawing.Point(8, 80)
        Me.lblCarOne.Name = "lblCarOne"
        Me.lblCarOne.Size = New System.Drawing.Size(93, 20)
        Me.lblCarOne.TabIndex = 13
        Me.lblCarOne.Text = "Car 1"
        Me.lblCarOne.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCarTwo
        '
        Me.lblCarTwo.ForeColor = System.Drawing.Color.White
        Me.lblCarTwo.Location = New System.Drawing.Point(8, 112)
        Me.lblCarTwo.Name = "lblCarTwo"
        Me.lblCarTwo.Size = New System.Drawing.Size(93, 19)
        Me.lblCarTwo.TabIndex = 14
        Me.lblCarTwo.Text = "Car 2"
        Me.lblCarTwo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCreditCardOne
        '
        Me.lblCreditCardOne.ForeColor = System.Drawing.Color.White
        Me.lblCreditCardOne.Location = New System.Drawing.Point(8, 144)
        Me.lblCreditCardOne.Name = "lblCreditCardOne"
        Me.lblCreditCardOne.Size = New System.Drawing.Size(83, 20)
        Me.lblCreditCardOne.TabIndex = 15
        Me.lblCreditCardOne.Text = "Credit Card 1"
        Me.lblCreditCardOne.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCreditCardTwo
        '
        Me.lblCreditCardTwo.ForeColor = System.Drawing.Color.White
        Me.lblCreditCardTwo.Location = New System.Drawing.Point(8, 176)
        Me.lblCreditCardTwo.Name = "lblCreditCardTwo"
        Me.lblCreditCardTwo.Size = New System.Drawing.Size(83, 20)
        Me.lblCreditCardTwo.TabIndex = 16
        Me.lblCreditCardTwo.Text = "Credit Card 2"
        Me.lblCreditCardTwo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCreditCardThree
        '
        Me.lblCreditCardThree.ForeColor = System.Drawing.Color.White
        Me.lblCreditCardThree.Location = New System.Drawing.Point(8, 208)
        Me.lblCreditCardThree.Name = "lblCreditCardThree"
        Me.lblCreditCardThree.Size = New System.Drawing.Size(83, 19)
        Me.lblCreditCardThree.TabIndex = 17
        Me.lblCreditCardThree.Text = "Credit Card 3"
        Me.lblCreditCardThree.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblStudentLoan
        '
        Me.lblStudentLoan.ForeColor = System.Drawing.Color.White
        Me.lblStudentLoan.Location = New System.Drawing.Point(8, 240)
        Me.lblStudentLoan.Name = "lblStudentLoan"
        Me.lblStudentLoan.Size = New System.Drawing.Size(83, 20)
        Me.lblStudentLoan.TabIndex = 18
        Me.lblStudentLoan.Text = "Student Loan"
        Me.lblStudentLoan.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPersonalLoans
        '
        Me.lblPersonalLoans.ForeColor = System.Drawing.Color.White
        Me.lblPersonalLoans.Location = New System.Drawing.Point(8, 272)
        Me.lblPersonalLoans.Name = "lblPersonalLoans"
        Me.lblPersonalLoans.Size = New System.Drawing.Size(83, 20)
        Me.lblPersonalLoans.TabIndex = 19
        Me.lblPersonalLoans.Text = "Personal Loans"
        Me.lblPersonalLoans.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMonthlyObligations
        '
        Me.lblMonthlyObligations.ForeColor = System.Drawing.Color.White
        Me.lblMonthlyObligations.Location = New System.Drawing.Point(120, 16)
        Me.lblMonthlyObligations.Name = "lblMonthlyObligations"
        Me.lblMonthlyObligations.Size = New System.Drawing.Size(106, 20)
        Me.lblMonthlyObligations.TabIndex = 20
        Me.lblMonthlyObligations.Text = "Monthly Obligations"
        '
        'lblIR
        '
        Me.lblIR.ForeColor = System.Drawing.Color.White
        Me.lblIR.Location = New System.Drawing.Point(240, 16)
        Me.lblIR.Name = "lblIR"
        Me.lblIR.Size = New System.Drawing.Size(73, 20)
        Me.lblIR.TabIndex = 21
        Me.lblIR.Text = "Interest Rate"
        '
        'txtMortgage
        '
        Me.txtMortgage.AutoSize = False
        Me.txtMortgage.Location = New System.Drawing.Point(120, 48)
        Me.txtMortgage.Name = "txtMortgage"
        Me.txtMortgage.Size = New System.Drawing.Size(93, 20)
        Me.txtMortgage.TabIndex = 0
        Me.txtMortgage.Text = ""
        '
        'txtCar1
        '
        Me.txtCar1.AutoSize = False
        Me.txtCar1.Location = New System.Drawing.Point(120, 80)
        Me.txtCar1.Name = "txtCar1"
        Me.txtCar1.Size = New System.Drawing.Size(93, 20)
        Me.txtCar1.TabIndex = 4
        Me.txtCar1.Text = ""
        '
        'txtCar2
        '
        Me.txtCar2.AutoSize = False
        Me.txtCar2.Location = New System.Drawing.Point(120, 112)
        Me.txtCar2.Name = "txtCar2"
        Me.txtCar2.Size = New System.Drawing.Size(93, 20)
        Me.txtCar2.TabIndex = 8
        Me.txtCar2.Text = ""
        '
        'txtCreditCard1
        '
        Me.txtCreditCard1.AutoSize = False
        Me.txtCreditCard1.Location = New System.Drawing.Point(120, 144)
        Me.txtCreditCard1.Name = "txtCreditCard1"
        Me.txtCreditCard1.Size = New System.Drawing.Size(93, 20)
        Me.txtCreditCard1.TabIndex = 12
        Me.txtCreditCard1.Text = ""
        '
        'txtCreditCard2
        '
        Me.txtCreditCard2.AutoSize = False
        Me.txtCreditCard2.Location = New System.Drawing.Point(120, 176)
        Me.txtCreditCard2.Name = "txtCreditCard2"
        Me.txtCreditCard2.Size = New System.Drawing.Size(93, 20)
        Me.txtCreditCard2.TabIndex = 16
        Me.txtCreditCard2.Text = ""
        '
        'txtCreditCard3
        '
        Me.txtCreditCard3.AutoSize = False
        Me.txtCreditCard3.Location = New System.Drawing.Point(120, 208)
        Me.txtCreditCard3.Name = "txtCreditCard3"
        Me.txtCreditCard3.Size = New System.Drawing.Size(93, 20)
        Me.txtCreditCard3.TabIndex = 20
        Me.txtCreditCard3.Text = ""
        '
        'txtStudentLoan
        '
        Me.txtStudentLoan.AutoSize = False
        Me.txtStudentLoan.Location = New System.Drawing.Point(120, 240)
        Me.txtStudentLoan.Name = "txtStudentLoan"
        Me.txtStudentLoan.Size = New System.Drawing.Size(93, 20)
        Me.txtStudentLoan.TabIndex = 24
        Me.txtStudentLoan.Text = ""
        '
        'txtPersonalLoan
        '
        Me.txtPersonalLoan.AutoSize = False
        Me.txtPersonalLoan.Location = New System.Drawing.Point(120, 272)
        Me.txtPersonalLoan.Name = "txtPersonalLoan"
        Me.txtPersonalLoan.Size = New System.Drawing.Size(93, 20)
        Me.txtPersonalLoan.TabIndex = 28
        Me.txtPersonalLoan.Text = ""
        '
        'txtMortgageIR
        '
        Me.txtMortgageIR.AutoSize = False
        Me.txtMortgageIR.Location = New System.Drawing.Point(232, 48)
        Me.txtMortgageIR.Name = "txtMortgageIR"
        Me.txtMortgageIR.Size = New System.Drawing.Size(93, 20)
        Me.txtMortgageIR.TabIndex = 1
        Me.txtMortgageIR.Text = ""
        '
        'txtCar1IR
        '
        Me.txtCar1IR.AutoSize = False
        Me.txtCar1IR.Location = New System.Drawing.Point(232, 80)
        Me.txtCar1IR.Name = "txtCar1IR"
        Me.txtCar1IR.Size = New System.Drawing.Size(93, 20)
        Me.txtCar1IR.TabIndex = 5
        Me.txtCar1IR.Text = ""
        '
        'txtCar2IR
        '
        Me.txtCar2IR.AutoSize = False
        Me.txtCar2IR.Location = New System.Drawing.Point(232, 112)
        Me.txtCar2IR.Name = "txtCar2IR"
        Me.txtCar2IR.Size = New System.Drawing.Size(93, 20)
        Me.txtCar2IR.TabIndex = 9
        Me.txtCar2IR.Text = ""
        '
        'txtCreditCard1IR
        '
        Me.txtCreditCard1IR.AutoSize = False
        Me.txtCreditCard1IR.Location = New System.Drawing.Point(232, 144)
        Me.txtCreditCard1IR.Name = "txtCreditCard1IR"
        Me.txtCreditCard1IR.Size = New System.Drawing.Size(93, 20)
        Me.txtCreditCard1IR.TabIndex = 13
        Me.txtCreditCard1IR.Text = ""
        '
        'txtCreditCard2IR
        '
        Me.txtCreditCard2IR.AutoSize = False
        Me.txtCreditCard2IR.Location = New System.Drawing.Point(232, 176)
        Me.txtCreditCard2IR.Name = "txtCreditCard2IR"
        Me.txtCreditCard2IR.Size = New System.Drawing.Size(93, 20)
        Me.txtCreditCard2IR.TabIndex = 17
        Me.txtCreditCard2IR.Text = ""
        '
        'txtCreditCard3IR
        '
        Me.txtCreditCard3IR.AutoSize = False
        Me.txtCreditCard3IR.Location = New System.Drawing.Point(232, 208)
        Me.txtCreditCard3IR.Name = "txtCreditCard3IR"
        Me.txtCreditCard3IR.Size = New System.Drawing.Size(93, 20)
        Me.txtCreditCard3IR.TabIndex = 21
        Me.txtCreditCard3IR.Text = ""
        '
        'txtStudentLoanIR
        '
        Me.txtStudentLoanIR.AutoSize = False
        Me.txtStudentLoanIR.Location = New System.Drawing.Point(232, 240)
        Me.txtStudentLoanIR.Name = "txtStudentLoanIR"
        Me.txtStudentLoanIR.Size = New System.Drawing.Size(93, 20)
        Me.txtStudentLoanIR.TabIndex = 25
        Me.txtStudentLoanIR.Text = ""
        '
        'txtPersonalLoansIR
        '
        Me.txtPersonalLoansIR.AutoSize = False
        Me.txtPersonalLoansIR.Location = New System.Drawing.Point(232, 272)
        Me.txtPersonalLoansIR.Name = "txtPersonalLoansIR"
        Me.txtPersonalLoansIR.Size = New System.Drawing.Size(93, 20)
        Me.txtPersonalLoansIR.TabIndex = 29
        Me.txtPersonalLoansIR.Text = ""
        '
        'lblTotalMonthlyObligations
        '
        Me.lblTotalMonthlyObligations.BackColor = System.Drawing.Color.DarkGray
        Me.lblTotalMonthlyObligations.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTotalMonthlyObligations.Location = New System.Drawing.Point(120, 304)
        Me.lblTotalMonthlyObligations.Name = "lblTotalMonthlyObligations"
        Me.lblTotalMonthlyObligations.Size = New System.Drawing.Size(93, 20)
        Me.lblTotalMonthlyObligations.TabIndex = 47
        '
        'lblTotalObligations
        '
        Me.lblTotalObligations.BackColor = System.Drawing.Color.DarkGray
        Me.lblTotalObligations.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTotalObligations.Location = New System.Drawing.Point(344, 304)
        Me.lblTotalObligations.Name = "lblTotalObligations"
        Me.lblTotalObligations.Size = New System.Drawing.Size(93, 20)
        Me.lblTotalObligations.TabIndex = 48
        '
        'txtPayOffDate1
        '
        Me.txtPayOffDate1.AutoSize = False
        Me.txtPayOffDate1.Location = New System.Drawing.Point(456, 48)
        Me.txtPayOffDate1.Name = "txtPayOffDate1"
        Me.txtPayOffDate1.Size = New System.Drawing.Size(93, 20)
        Me.txtPayOffDate1.TabIndex = 3
        Me.txtPayOffDate1.Text = ""
        '
        'txtPayOffDate2
        '
        Me.txtPayOffDate2.AutoSize = False
        Me.txtPayOffDate2.Location = New System.Drawing.Point(456, 80)
        Me.txtPayOffDate2.Name = "txtPayOffDate2"
        Me.txtPayOffDate2.Size = New System.Drawing.Size(93, 20)
        Me.txtPayOffDate2.TabIndex = 7
        Me.txtPayOffDate2.Text = ""
        '
        'txtPayOffDate3
        '
        Me.txtPayOffDate3.AutoSize = False
        Me.txtPayOffDate3.Location = New System.Drawing.Point(456, 112)
        Me.txtPayOffDate3.Name = "txtPayOffDate3"
        Me.txtPayOffDate3.Size = New System.Drawing.Size(93, 20)
        Me.txtPayOffDate3.TabIndex = 11
        Me.txtPayOffDate3.Text = ""
        '
        'txtPayOffDate4
        '
        Me.txtPayOffDate4.AutoSize = False
        Me.txtPayOffDate4.Location = New System.Drawing.Point(456, 144)
        Me.txtPayOffDate4.Name = "txtPayOffDate4"
        Me.txtPayOffDate4.Size = New System.Drawing.Size(93, 20)
        Me.txtPayOffDate4.TabIndex = 15
        Me.txtPayOffDate4.Text = ""
        '
        'txtPayOffDate5
        '
        Me.txtPayOffDate5.AutoSize = False
        Me.txtPayOffDate5.Location = New System.Drawing.Point(456, 176)
        Me.txtPayOffDate5.Name = "txtPayOffDate5"
        Me.txtPayOffDate5.Size = New System.Drawing.Size(93, 20)
        Me.txtPayOffDate5.TabIndex = 19
        Me.txtPayOffDate5.Text = ""
        '
        'txtPayOffDate6
        '
        Me.txtPayOffDate6.AutoSize = False
        Me.txtPayOffDate6.Location = New System.Drawing.Point(456, 208)
        Me.txtPayOffDate6.Name = "txtPayOffDate6"
        Me.txtPayOffDate6.Size = New System.Drawing.Size(93, 20)
        Me.txtPayOffDate6.TabIndex = 23
        Me.txtPayOffDate6.Text = ""
        '
        'txtPayOffDate7
        '
        Me.txtPayOffDate7.AutoSize = False
        Me.txtPayOffDate7.Location = New System.Drawing.Point(456, 240)
        Me.txtPayOffDate7.Name = "txtPayOffDate7"
        Me.txtPayOffDate7.Size = New System.Drawing.Size(93, 20)
        Me.txtPayOffDate7.TabIndex = 27
        Me.txtPayOffDate7.Text = ""
        '
        'txtPayOffDate8
        '
        Me.txtPayOffDate8.AutoSize = False
        Me.txtPayOffDate8.Location = New System.Drawing.Point(456, 272)
        Me.txtPayOffDate8.Name = "txtPayOffDate8"
        Me.txtPayOffDate8.Size = New System.Drawing.Size(93, 20)
        Me.txtPayOffDate8.TabIndex = 31
        Me.txtPayOffDate8.Text = ""
        '
        'lblPayOffDate
        '
        Me.lblPayOffDate.ForeColor = System.Drawing.Color.White
        Me.lblPayOffDate.Location = New System.Drawing.Point(464, 16)
        Me.lblPayOffDate.Name = "lblPayOffDate"
        Me.lblPayOffDate.Size = New System.Drawing.Size(73, 20)
        Me.lblPayOffDate.TabIndex = 57
        Me.lblPayOffDate.Text = "Payoff Date"
        '
        'txtTotalMortgage
        '
        Me.txtTotalMortgage.AutoSize = False
        Me.txtTotalMortgage.Location = New System.Drawing.Point(344, 48)
        Me.txtTotalMortgage.Name = "txtTotalMortgage"
        Me.txtTotalMortgage.Size = New System.Drawing.Size(93, 20)
        Me.txtTotalMortgage.TabIndex = 2
        Me.txtTotalMortgage.Text = ""
        '
        'txtTotalCar1
        '
        Me.txtTotalCar1.AutoSize = False
        Me.txtTotalCar1.Location = New System.Drawing.Point(344, 80)
        Me.txtTotalCar1.Name = "txtTotalCar1"
        Me.txtTotalCar1.Size = New System.Drawing.Size(93, 20)
        Me.txtTotalCar1.TabIndex = 6
        Me.txtTotalCar1.Text = ""
        '
        'txtTotalCar2
        '
        Me.txtTotalCar2.AutoSize = False
        Me.txtTotalCar2.Location = New System.Drawing.Point(344, 112)
        Me.txtTotalCar2.Name = "txtTotalCar2"
        Me.txtTotalCar2.Size = New System.Drawing.Size(93, 20)
        Me.txtTotalCar2.TabIndex = 10
        Me.txtTotalCar2.Text = ""
        '
        'txtTotalCreditCard1
        '
        Me.txtTotalCreditCard1.AutoSize = False
        Me.txtTotalCreditCard1.Location = New System.Drawing.Point(344, 144)
        Me.txtTotalCreditCard1.Name = "txtTotalCreditCard1"
        Me.txtTotalCreditCard1.Size = New System.Drawing.Size(93, 20)
        Me.txtTotalCreditCard1.TabIndex = 14
        Me.txtTotalCreditCard1.Text = ""
        '
        'txtTotalCreditCard2
        '
        Me.txtTotalCreditCard2.AutoSize = False
        Me.txtTotalCreditCard2.Location = New System.Drawing.Point(344, 176)
        Me.txtTotalCreditCard2.Name = "txtTotalCreditCard2"
        Me.txtTotalCreditCard2.Size = New System.Drawing.Size(93, 20)
        Me.txtTotalCreditCard2.TabIndex = 18
        Me.txtTotalCreditCard2.Text = ""
        '
        'txtTotalCreditCard3
        '
        Me.txtTotalCreditCard3.AutoSize = False
        Me.txtTotalCreditCard3.Location = New System.Drawing.Point(344, 208)
        Me.txtTotalCreditCard3.Name = "txtTotalCreditCard3"
        Me.txtTotalCreditCard3.Size = New System.Drawing.Size(93, 20)
        Me.txtTotalCreditCard3.TabIndex = 22
        Me.txtTotalCreditCard3.Text = ""
        '
        'txtTotalStudentLoan
        '
        Me.txtTotalStudentLoan.AutoSize = False
        Me.txtTotalStudentLoan.Location = New System.Drawing.Point(344, 240)
        Me.txtTotalStudentLoan.Name = "txtTotalStudentLoan"
        Me.txtTotalStudentLoan.Size = New System.Drawing.Size(93, 20)
        Me.txtTotalStudentLoan.TabIndex = 26
        Me.txtTotalStudentLoan.Text = ""
        '
        'txtTotalPersonalLoans
        '
        Me.txtTotalPersonalLoans.AutoSize = False
        Me.txtTotalPersonalLoans.Location = New System.Drawing.Point(344, 272)
        Me.txtTotalPersonalLoans.Name = "txtTotalPersonalLoans"
        Me.txtTotalPersonalLoans.Size = New System.Drawing.Size(93, 20)
        Me.txtTotalPersonalLoans.TabIndex = 30
        Me.txtTotalPersonalLoans.Text = ""
        '
        'lblTotal
        '
        Me.lblTotal.ForeColor = System.Drawing.Color.White
        Me.lblTotal.Location = New System.Drawing.Point(8, 304)
        Me.lblTotal.Name = "lblTotal"
        Me.lblTotal.Size = New System.Drawing.Size(48, 16)
        Me.lblTotal.TabIndex = 58
        Me.lblTotal.Text = "Total"
        '
        'btnReturn
        '
        Me.btnReturn.BackColor = System.Drawing.Color.Transparent
        Me.btnReturn.ButtonColor = System.Drawing.Color.Green
        Me.btnReturn.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(64, Byte), CType(64, Byte), CType(64, Byte))
        Me.btnReturn.ButtonColorDown = System.Drawing.Color.DarkGreen
        Me.btnReturn.ButtonColorHover = System.Drawing.Color.LimeGreen
        Me.btnReturn.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.btnReturn.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnReturn.Location = New System.Drawing.Point(472, 352)
        Me.btnReturn.Name = "btnReturn"
        Me.btnReturn.Size = New System.Drawing.Size(80, 40)
        Me.btnReturn.TabIndex = 59
        Me.btnReturn.Text = "Close"
        Me.btnReturn.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnReturn.TextColor = System.Drawing.Color.White
        Me.btnReturn.TextColorDisabled = System.Drawing.Color.Black
        Me.btnReturn.TextColorDown = System.Drawing.Color.Black
        Me.btnReturn.TextColorHover = System.Drawing.Color.Black
        '
        'btnClear
        '
        Me.btnClear.BackColor = System.Drawing.Color.Transparent
        Me.btnClear.ButtonColor = System.Drawing.Color.Green
        Me.btnClear.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(64, Byte), CType(64, Byte), CType(64, Byte))
        Me.btnClear.ButtonColorDown = System.Drawing.Color.DarkGreen
        Me.btnClear.ButtonColorHover = System.Drawing.Color.LimeGreen
        Me.btnClear.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.btnClear.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnClear.Location = New System.Drawing.Point(384, 352)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(80, 40)
        Me.btnClear.TabIndex = 60
        Me.btnClear.Text = "Clear"
        Me.btnClear.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnClear.TextColor = System.Drawing.Color.White
        Me.btnClear.TextColorDisabled = System.Drawing.Color.Black
        Me.btnClear.TextColorDown = System.Drawing.Color.Black
        Me.btnClear.TextColorHover = System.Drawing.Color.Black
        '
        'btnCalculate
        '
        Me.btnCalculate.BackColor = System.Drawing.Color.Transparent
        Me.btnCalculate.ButtonColor = System.Drawing.Color.Green
        Me.btnCalculate.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(64, Byte), CType(64, Byte), CType(64, Byte))
        Me.btnCalculate.ButtonColorDown = System.Drawing.Color.DarkGreen
        Me.btnCalculate.ButtonColorHover = System.Drawing.Color.LimeGreen
        Me.btnCalculate.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.btnCalculate.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnCalculate.Location = New System.Drawing.Point(296, 352)
        Me.btnCalculate.Name = "btnCalculate"
        Me.btnCalculate.Size = New System.Drawing.Size(80, 40)
        Me.btnCalculate.TabIndex = 61
        Me.btnCalculate.Text = "Calculate"
        Me.btnCalculate.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnCalculate.TextColor = System.Drawing.Color.White
        Me.btnCalculate.TextColorDisabled = System.Drawing.Color.Black
        Me.btnCalculate.TextColorDown = System.Drawing.Color.Black
        Me.btnCalculate.TextColorHover = System.Drawing.Color.Black
        '
        'imgLogo
        '
        Me.imgLogo.Image = CType(resources.GetObject("imgLogo.Image"), System.Drawing.Image)
        Me.imgLogo.Location = New System.Drawing.Point(0, 296)
        Me.imgLogo.Name = "imgLogo"
        Me.imgLogo.Size = New System.Drawing.Size(160, 120)
        Me.imgLogo.TabIndex = 62
        Me.imgLogo.TabStop = False
        '
        'frmLongTermObligation
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.Gray
        Me.ClientSize = New System.Drawing.Size(576, 413)
        Me.ControlBox = False
        Me.Controls.Add(Me.btnCalculate)
        Me.Controls.Add(Me.btnClear)
        Me.Controls.Add(Me.btnReturn)
        Me.Controls.Add(Me.lblTotal)
        Me.Controls.Add(Me.txtTotalPersonalLoans)
        Me.Controls.Add(Me.txtTotalStudentLoan)
        Me.Controls.Add(Me.txtTotalCreditCard3)
        Me.Controls.Add(Me.txtTotalCreditCard2)
        Me.Controls.Add(Me.txtTotalCreditCard1)
        Me.Controls.Add(Me.txtTotalCar2)
        Me.Controls.Add(Me.txtTotalCar1)
        Me.Controls.Add(Me.txtTotalMortgage)
        Me.Controls.Add(Me.lblPayOffDate)
        Me.Controls.Add(Me.txtPayOffDate8)
        Me.Controls.Add(Me.txtPayOffDate7)
        Me.Controls.Add(Me.txtPayOffDate6)
        Me.Controls.Add(Me.txtPayOffDate5)
        Me.Controls.Add(Me.txtPayOffDate4)
        Me.Controls.Add(Me.txtPayOffDate3)
        Me.Controls.Add(Me.txtPayOffDate2)
        Me.Controls.Add(Me.txtPayOffDate1)
        Me.Controls.Add(Me.lblTotalObligations)
        Me.Controls.Add(Me.lblTotalMonthlyObligations)
        Me.Controls.Add(Me.txtPersonalLoansIR)
        Me.Controls.Add(Me.txtStudentLoanIR)
        Me.Controls.Add(Me.txtCreditCard3IR)
        Me.Controls.Add(Me.txtCreditCard2IR)
        Me.Controls.Add(Me.txtCreditCard1IR)
        Me.Controls.Add(Me.txtCar2IR)
        Me.Controls.Add(Me.txtCar1IR)
        Me.Controls.Add(Me.txtMortgageIR)
        Me.Controls.Add(Me.txtPersonalLoan)
        Me.Controls.Add(Me.txtStudentLoan)
        Me.Controls.Add(Me.txtCreditCard3)
        Me.Controls.Add(Me.txtCreditCard2)
        Me.Controls.Add(Me.txtCreditCard1)
        Me.Controls.Add(Me.txtCar2)
        Me.Controls.Add(Me.txtCar1)
        Me.Controls.Add(Me.txtMortgage)
        Me.Controls.Add(Me.lblIR)
        Me.Controls.Add(Me.lblMonthlyObligations)
        Me.Controls.Add(Me.lblPersonalLoans)
        Me.Controls.Add(Me.lblStudentLoan)
        Me.Controls.Add(Me.lblCreditCardThree)
        Me.Controls.Add(Me.lblCreditCardTwo)
        Me.Controls.Add(Me.lblCreditCardOne)
        Me.Controls.Add(Me.lblCarTwo)
        Me.Controls.Add(Me.lblCarOne)
        Me.Controls.Add(Me.lblMortgage)
        Me.Controls.Add(Me.lblObligationTotal)
        Me.Controls.Add(Me.imgLogo)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmLongTermObligation"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Long Term Obligation"
        Me.ResumeLayout(False)

    End Sub
#End Region

    Friend WithEvents txtCar1 As System.Windows.Forms.TextBox
    Friend WithEvents txtCar2 As System.Windows.Forms.TextBox
    Friend WithEvents txtCreditCard3 As System.Windows.Forms.TextBox
    Friend WithEvents btnClear As GlassButton.GlassButton
    Friend WithEvents btnCalculate As GlassButton.GlassButton
    Friend WithEvents imgLogo As System.Windows.Forms.PictureBox
    Friend WithEvents lblObligationTotal As System.Windows.Forms.Label
    Friend WithEvents lblMortgage As System.Windows.Forms.Label
    Friend WithEvents lblCarOne As System.Windows.Forms.Label
    Friend WithEvents lblCarTwo As System.Windows.Forms.Label
    Friend WithEvents lblCreditCardOne As System.Windows.Forms.Label
    Friend WithEvents lblCreditCardTwo As System.Windows.Forms.Label
    Friend WithEvents lblCreditCardThree As System.Windows.Forms.Label
    Friend WithEvents lblStudentLoan As System.Windows.Forms.Label
    Friend WithEvents lblPersonalLoans As System.Windows.Forms.Label
    Friend WithEvents lblMonthlyObligations As System.Windows.Forms.Label
    Friend WithEvents lblIR As System.Windows.Forms.Label
    Friend WithEvents txtMortgage As System.Windows.Forms.TextBox
    Friend WithEvents txtCreditCard1 As System.Windows.Forms.TextBox
    Friend WithEvents txtCreditCard2 As System.Windows.Forms.TextBox
    Friend WithEvents txtStudentLoan As System.Windows.Forms.TextBox
    Friend WithEvents txtPersonalLoan As System.Windows.Forms.TextBox
    Friend WithEvents txtMortgageIR As System.Windows.Forms.TextBox
    Friend WithEvents txtCar1IR As System.Windows.Forms.TextBox
    Friend WithEvents txtCar2IR As System.Windows.Forms.TextBox
    Friend WithEvents txtCreditCard1IR As System.Windows.Forms.TextBox
    Friend WithEvents txtCreditCard2IR As System.Windows.Forms.TextBox
    Friend WithEvents txtCreditCard3IR As System.Windows.Forms.TextBox
    Friend WithEvents txtStudentLoanIR As System.Windows.Forms.TextBox
    Friend WithEvents txtPersonalLoansIR As System.Windows.Forms.TextBox
    Friend WithEvents lblTotalMonthlyObligations As System.Windows.Forms.Label
    Friend WithEvents lblTotalObligations As System.Windows.Forms.Label
    Friend WithEvents txtPayOffDate1 As System.Windows.Forms.TextBox
    Friend WithEvents txtPayOffDate2 As System.Windows.Forms.TextBox
    Friend WithEvents txtPayOffDate3 As System.Windows.Forms.TextBox
    Friend WithEvents txtPayOffDate4 As System.Windows.Forms.TextBox
    Friend WithEvents txtPayOffDate5 As System.Windows.Forms.TextBox
    Friend WithEvents txtPayOffDate6 As System.Windows.Forms.TextBox
    Friend WithEvents txtPayOffDate7 As System.Windows.Forms.TextBox
    Friend WithEvents txtPayOffDate8 As System.Windows.Forms.TextBox
    Friend WithEvents lblPayOffDate As System.Windows.Forms.Label
    Friend WithEvents txtTotalMortgage As System.Windows.Forms.TextBox
    Friend WithEvents txtTotalCar1 As System.Windows.Forms.TextBox
    Friend WithEvents txtTotalCar2 As System.Windows.Forms.TextBox
    Friend WithEvents txtTotalCreditCard1 As System.Windows.Forms.TextBox
    Friend WithEvents txtTotalCreditCard2 As System.Windows.Forms.TextBox
    Friend WithEvents txtTotalCreditCard3 As System.Windows.Forms.TextBox
    Friend WithEvents txtTotalStudentLoan As System.Windows.Forms.TextBox
    Friend WithEvents txtTotalPersonalLoans As System.Windows.Forms.TextBox
    Friend WithEvents lblTotal As System.Windows.Forms.Label
    Friend WithEvents btnReturn As GlassButton.GlassButton
End Class
