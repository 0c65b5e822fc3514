<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBorrowingPlanner
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents lblamount As System.Windows.Forms.Label
    Friend WithEvents txtAmount As System.Windows.Forms.TextBox
    Friend WithEvents lblrate As System.Windows.Forms.Label
    Friend WithEvents txtRate As System.Windows.Forms.TextBox
    Friend WithEvents lbllengthtime As System.Windows.Forms.Label
    Friend WithEvents txtLengthTime As System.Windows.Forms.TextBox
    Friend WithEvents lblpayment As System.Windows.Forms.Label
    Friend WithEvents lblMonthlyPayment As System.Windows.Forms.Label
    Friend WithEvents lbltotal As System.Windows.Forms.Label
    Friend WithEvents lblTotalPaid As System.Windows.Forms.Label
    Friend WithEvents lblinterest As System.Windows.Forms.Label
    Friend WithEvents lblTotalInterest As System.Windows.Forms.Label
    Friend WithEvents btnCalculate As GlassButton.GlassButton
    Friend WithEvents btnClear As GlassButton.GlassButton
    Friend WithEvents btnReturn As GlassButton.GlassButton

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblamount = New System.Windows.Forms.Label
        Me.txtAmount = New System.Windows.Forms.TextBox
        Me.lblrate = New System.Windows.Forms.Label
        Me.txtRate = New System.Windows.Forms.TextBox
        Me.lbllengthtime = New System.Windows.Forms.Label
        Me.txtLengthTime = New System.Windows.Forms.TextBox
        Me.lblpayment = New System.Windows.Forms.Label
        Me.lblMonthlyPayment = New System.Windows.Forms.Label
        Me.lbltotal = New System.Windows.Forms.Label
        Me.lblTotalPaid = New System.Windows.Forms.Label
        Me.lblinterest = New System.Windows.Forms.Label
        Me.lblTotalInterest = New System.Windows.Forms.Label
        Me.btnCalculate = New GlassButton.GlassButton
        Me.btnClear = New GlassButton.GlassButton
        Me.btnReturn = New GlassButton.GlassButton
        Me.SuspendLayout()
        '
        'lblamount
        '
        Me.lblamount.ForeColor = System.Drawing.Color.White
        Me.lblamount.Location = New System.Drawing.Point(48, 24)
        Me.lblamount.Name = "lblamount"
        Me.lblamount.Size = New System.Drawing.Size(120, 24)
        Me.lblamount.Text = "Amount to Borrow"
        Me.lblamount.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtAmount
        '
        Me.txtAmount.AutoSize = False
        Me.txtAmount.Location = New System.Drawing.Point(184, 24)
        Me.txtAmount.Name = "txtAmount"
        Me.txtAmount.Size = New System.Drawing.Size(120, 24)
        Me.txtAmount.TabIndex = 0
        Me.txtAmount.Text = ""
        '
        'lblrate
        '
        Me.lblrate.ForeColor = System.Drawing.Color.White
        Me.lblrate.Location = New System.Drawing.Point(48, 56)
        Me.lblrate.Name = "lblrate"
        Me.lblrate.Size = New System.Drawing.Size(120, 24)
        Me.lblrate.Text = "Interest Rate (yearly %)"
        Me.lblrate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtRate
        '
        Me.txtRate.AutoSize = False
        Me.txtRate.Location = New System.Drawing.Point(184, 56)
        Me.txtRate.Name = "txtRate"
        Me.txtRate.Size = New System.Drawing.Size(120, 24)
        Me.txtRate.TabIndex = 1
        Me.txtRate.Text = ""
        '
        'lbllengthtime
        '
        Me.lbllengthtime.ForeColor = System.Drawing.Color.White
        Me.lbllengthtime.Location = New System.Drawing.Point(48, 88)
        Me.lbllengthtime.Name = "lbllengthtime"
        Me.lbllengthtime.Size = New System.Drawing.Size(120, 24)
        Me.lbllengthtime.Text = "Length Of Time (years)"
        Me.lbllengthtime.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtLengthTime
        '
        Me.txtLengthTime.AutoSize = False
        Me.txtLengthTime.Location = New System.Drawing.Point(184, 88)
        Me.txtLengthTime.Name = "txtLengthTime"
        Me.txtLengthTime.Size = New System.Drawing.Size(120, 24)
        Me.txtLengthTime.TabIndex = 2
        Me.txtLengthTime.Text = ""
        '
        'lblpayment
        '
        Me.lblpayment.ForeColor = System.Drawing.Color.White
        Me.lblpayment.Location = New System.Drawing.Point(48, 120)
        Me.lblpayment.Name = "lblpayment"
        Me.lblpayment.Size = New System.Drawing.Size(120, 24)
        Me.lblpayment.Text = "Monthly Payment"
        Me.lblpayment.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMonthlyPayment
        '
        Me.lblMonthlyPayment.BackColor = System.Drawing.Color.DarkGray
        Me.lblMonthlyPayment.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMonthlyPayment.Location = New System.Drawing.Point(184, 120)
        Me.lblMonthlyPayment.Name = "lblMonthlyPayment"
        Me.lblMonthlyPayment.Size = New System.Drawing.Size(120, 24)
        '
        'lbltotal
        '
        Me.lbltotal.ForeColor = System.Drawing.Color.White
        Me.lbltotal.Location = New System.Drawing.Point(48, 152)
        Me.lbltotal.Name = "lbltotal"
        Me.lbltotal.Size = New System.Drawing.Size(120, 24)
        Me.lbltotal.Text = "Total Paid"
        Me.lbltotal.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTotalPaid
        '
        Me.lblTotalPaid.BackColor = System.Drawing.Color.DarkGray
        Me.lblTotalPaid.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTotalPaid.Location = New System.Drawing.Point(184, 152)
        Me.lblTotalPaid.Name = "lblTotalPaid"
        Me.lblTotalPaid.Size = New System.Drawing.Size(120, 24)
        '
        'lblinterest
        '
        Me.lblinterest.ForeColor = System.Drawing.Color.White
        Me.lblinterest.Location = New System.Drawing.Point(48, 184)
        Me.lblinterest.Name = "lblinterest"
        Me.lblinterest.Size = New System.Drawing.Size(120, 24)
        Me.lblinterest.Text = "Total Interest"
        Me.lblinterest.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTotalInterest
        '
        Me.lblTotalInterest.BackColor = System.Drawing.Color.DarkGray
        Me.lblTotalInterest.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTotalInterest.Location = New System.Drawing.Point(184, 184)
        Me.lblTotalInterest.Name = "lblTotalInterest"
        Me.lblTotalInterest.Size = New System.Drawing.Size(120, 24)
        '
        'btnCalculate
        '
        Me.btnCalculate.BackColor = System.Drawing.Color.Transparent
        Me.btnCalculate.ButtonColor = System.Drawing.Color.Green
        Me.btnCalculate.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnCalculate.ButtonColorDown = System.Drawing.Color.DarkGreen
        Me.btnCalculate.ButtonColorHover = System.Drawing.Color.LimeGreen
        Me.btnCalculate.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.btnCalculate.Location = New System.Drawing.Point(128, 224)
        Me.btnCalculate.Name = "btnCalculate"
        Me.btnCalculate.Size = New System.Drawing.Size(80, 40)
        Me.btnCalculate.TabIndex = 3
        Me.btnCalculate.Text = "Calculate"
        Me.btnCalculate.TextColor = System.Drawing.Color.White
        Me.btnCalculate.TextColorDisabled = System.Drawing.Color.Black
        Me.btnCalculate.TextColorDown = System.Drawing.Color.Black
        Me.btnCalculate.TextColorHover = System.Drawing.Color.Black
        '
        'btnClear
        '
        Me.btnClear.BackColor = System.Drawing.Color.Transparent
        Me.btnClear.ButtonColor = System.Drawing.Color.Green
        Me.btnClear.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnClear.ButtonColorDown = System.Drawing.Color.DarkGreen
        Me.btnClear.ButtonColorHover = System.Drawing.Color.LimeGreen
        Me.btnClear.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.btnClear.Location = New System.Drawing.Point(216, 224)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(80, 40)
        Me.btnClear.TabIndex = 4
        Me.btnClear.Text = "Clear"
        Me.btnClear.TextColor = System.Drawing.Color.White
        Me.btnClear.TextColorDisabled = System.Drawing.Color.Black
        Me.btnClear.TextColorDown = System.Drawing.Color.Black
        Me.btnClear.TextColorHover = System.Drawing.Color.Black
        '
        'btnReturn
        '
        Me.btnReturn.BackColor = System.Drawing.Color.Transparent
        Me.btnReturn.ButtonColor = System.Drawing.Color.Green
        Me.btnReturn.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnReturn.ButtonColorDown = System.Drawing.Color.DarkGreen
        Me.btnReturn.ButtonColorHover = System.Drawing.Color.LimeGreen
        Me.btnReturn.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.btnReturn.Location = New System.Drawing.Point(304, 224)
        Me.btnReturn.Name = "btnReturn"
        Me.btnReturn.Size = New System.Drawing.Size(80, 40)
        Me.btnReturn.TabIndex = 5
        Me.btnReturn.Text = "Close"
        Me.btnReturn.TextColor = System.Drawing.Color.White
        Me.btnReturn.TextColorDisabled = System.Drawing.Color.Black
        Me.btnReturn.TextColorDown = System.Drawing.Color.Black
        Me.btnReturn.TextColorHover = System.Drawing.Color.Black
        '
        'frmBorrowingPlanner
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.Gray
        Me.ClientSize = New System.Drawing.Size(400, 280)
        Me.ControlBox = False
        Me.Controls.Add(Me.btnCalculate)
        Me.Controls.Add(Me.btnClear)
        Me.Controls.Add(Me.btnReturn)
        Me.Controls.Add(Me.txtAmount)
        Me.Controls.Add(Me.lblamount)
        Me.Controls.Add(Me.txtRate)
        Me.Controls.Add(Me.lblrate)
        Me.Controls.Add(Me.txtLengthTime)
        Me.Controls.Add(Me.lbllengthtime)
        Me.Controls.Add(Me.lblMonthlyPayment)
        Me.Controls.Add(Me.lblpayment)
        Me.Controls.Add(Me.lblTotalPaid)
        Me.Controls.Add(Me.lbltotal)
        Me.Controls.Add(Me.lblTotalInterest)
        Me.Controls.Add(Me.lblinterest)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "frmBorrowingPlanner"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Borrowing Planner"
        Me.ResumeLayout(False)

    End Sub

End Class
