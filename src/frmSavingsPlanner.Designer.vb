<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSavingsPlanner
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

    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lblamountsaved As System.Windows.Forms.Label
    Friend WithEvents lbllengthtime As System.Windows.Forms.Label
    Friend WithEvents lblsavingsamount As System.Windows.Forms.Label
    Friend WithEvents txtDepositAmount As System.Windows.Forms.TextBox
    Friend WithEvents txtSavingsRate As System.Windows.Forms.TextBox
    Friend WithEvents txtLengthTime As System.Windows.Forms.TextBox
    Friend WithEvents txtSavingsGoal As System.Windows.Forms.TextBox
    Friend WithEvents lblSavedAmount As System.Windows.Forms.Label
    Friend WithEvents btnClear As GlassButton.GlassButton
    Friend WithEvents btnCalculate As GlassButton.GlassButton
    Friend WithEvents imgLogo As System.Windows.Forms.PictureBox
    Friend WithEvents btnReturn As GlassButton.GlassButton

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmSavingsPlanner))
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtDepositAmount = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtSavingsRate = New System.Windows.Forms.TextBox
        Me.lblSavedAmount = New System.Windows.Forms.Label
        Me.lblamountsaved = New System.Windows.Forms.Label
        Me.lbllengthtime = New System.Windows.Forms.Label
        Me.txtLengthTime = New System.Windows.Forms.TextBox
        Me.lblsavingsamount = New System.Windows.Forms.Label
        Me.txtSavingsGoal = New System.Windows.Forms.TextBox
        Me.btnReturn = New GlassButton.GlassButton
        Me.btnClear = New GlassButton.GlassButton
        Me.btnCalculate = New GlassButton.GlassButton
        Me.imgLogo = New System.Windows.Forms.PictureBox
        Me.SuspendLayout()
        '
        'Label3
        '
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(48, 88)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(104, 28)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Deposit Amount (Monthly)"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtDepositAmount
        '
        Me.txtDepositAmount.AutoSize = False
        Me.txtDepositAmount.Location = New System.Drawing.Point(168, 88)
        Me.txtDepositAmount.Name = "txtDepositAmount"
        Me.txtDepositAmount.Size = New System.Drawing.Size(120, 24)
        Me.txtDepositAmount.TabIndex = 2
        Me.txtDepositAmount.Text = ""
        '
        'Label4
        '
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(48, 120)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(96, 28)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Interest Rate"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtSavingsRate
        '
        Me.txtSavingsRate.AutoSize = False
        Me.txtSavingsRate.Location = New System.Drawing.Point(168, 120)
        Me.txtSavingsRate.Name = "txtSavingsRate"
        Me.txtSavingsRate.Size = New System.Drawing.Size(120, 24)
        Me.txtSavingsRate.TabIndex = 3
        Me.txtSavingsRate.Text = ""
        '
        'lblSavedAmount
        '
        Me.lblSavedAmount.BackColor = System.Drawing.Color.DarkGray
        Me.lblSavedAmount.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSavedAmount.Location = New System.Drawing.Point(168, 152)
        Me.lblSavedAmount.Name = "lblSavedAmount"
        Me.lblSavedAmount.Size = New System.Drawing.Size(120, 24)
        Me.lblSavedAmount.TabIndex = 11
        '
        'lblamountsaved
        '
        Me.lblamountsaved.ForeColor = System.Drawing.Color.White
        Me.lblamountsaved.Location = New System.Drawing.Point(48, 152)
        Me.lblamountsaved.Name = "lblamountsaved"
        Me.lblamountsaved.Size = New System.Drawing.Size(84, 28)
        Me.lblamountsaved.TabIndex = 12
        Me.lblamountsaved.Text = "Amount Saved"
        Me.lblamountsaved.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbllengthtime
        '
        Me.lbllengthtime.ForeColor = System.Drawing.Color.White
        Me.lbllengthtime.Location = New System.Drawing.Point(48, 56)
        Me.lbllengthtime.Name = "lbllengthtime"
        Me.lbllengthtime.Size = New System.Drawing.Size(120, 27)
        Me.lbllengthtime.TabIndex = 14
        Me.lbllengthtime.Text = "Length Of Time(years)"
        Me.lbllengthtime.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtLengthTime
        '
        Me.txtLengthTime.AutoSize = False
        Me.txtLengthTime.Location = New System.Drawing.Point(168, 56)
        Me.txtLengthTime.Name = "txtLengthTime"
        Me.txtLengthTime.Size = New System.Drawing.Size(120, 24)
        Me.txtLengthTime.TabIndex = 1
        Me.txtLengthTime.Text = ""
        '
        'lblsavingsamount
        '
        Me.lblsavingsamount.ForeColor = System.Drawing.Color.White
        Me.lblsavingsamount.Location = New System.Drawing.Point(48, 24)
        Me.lblsavingsamount.Name = "lblsavingsamount"
        Me.lblsavingsamount.Size = New System.Drawing.Size(86, 24)
        Me.lblsavingsamount.TabIndex = 16
        Me.lblsavingsamount.Text = "Savings Goal"
        Me.lblsavingsamount.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtSavingsGoal
        '
        Me.txtSavingsGoal.AutoSize = False
        Me.txtSavingsGoal.Location = New System.Drawing.Point(168, 24)
        Me.txtSavingsGoal.Name = "txtSavingsGoal"
        Me.txtSavingsGoal.Size = New System.Drawing.Size(120, 24)
        Me.txtSavingsGoal.TabIndex = 0
        Me.txtSavingsGoal.Text = ""
        '
        'btnReturn
        '
        Me.btnReturn.BackColor = System.Drawing.Color.Transparent
        Me.btnReturn.ButtonColor = System.Drawing.Color.Green
        Me.btnReturn.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnReturn.ButtonColorDown = System.Drawing.Color.DarkGreen
        Me.btnReturn.ButtonColorHover = System.Drawing.Color.LimeGreen
        Me.btnReturn.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.btnReturn.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnReturn.Location = New System.Drawing.Point(336, 232)
        Me.btnReturn.Name = "btnReturn"
        Me.btnReturn.Size = New System.Drawing.Size(80, 40)
        Me.btnReturn.TabIndex = 6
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
        Me.btnClear.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnClear.ButtonColorDown = System.Drawing.Color.DarkGreen
        Me.btnClear.ButtonColorHover = System.Drawing.Color.LimeGreen
        Me.btnClear.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.btnClear.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnClear.Location = New System.Drawing.Point(248, 232)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(80, 40)
        Me.btnClear.TabIndex = 5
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
        Me.btnCalculate.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnCalculate.ButtonColorDown = System.Drawing.Color.DarkGreen
        Me.btnCalculate.ButtonColorHover = System.Drawing.Color.LimeGreen
        Me.btnCalculate.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.btnCalculate.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnCalculate.Location = New System.Drawing.Point(160, 232)
        Me.btnCalculate.Name = "btnCalculate"
        Me.btnCalculate.Size = New System.Drawing.Size(80, 40)
        Me.btnCalculate.TabIndex = 4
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
        Me.imgLogo.Location = New System.Drawing.Point(0, 168)
        Me.imgLogo.Name = "imgLogo"
        Me.imgLogo.Size = New System.Drawing.Size(160, 120)
        Me.imgLogo.TabIndex = 24
        Me.imgLogo.TabStop = False
        '
        'frmSavingsPlanner
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.Gray
        Me.ClientSize = New System.Drawing.Size(432, 286)
        Me.ControlBox = False
        Me.Controls.Add(Me.btnCalculate)
        Me.Controls.Add(Me.btnClear)
        Me.Controls.Add(Me.btnReturn)
        Me.Controls.Add(Me.txtLengthTime)
        Me.Controls.Add(Me.txtSavingsGoal)
        Me.Controls.Add(Me.txtSavingsRate)
        Me.Controls.Add(Me.txtDepositAmount)
        Me.Controls.Add(Me.lblsavingsamount)
        Me.Controls.Add(Me.lbllengthtime)
        Me.Controls.Add(Me.lblamountsaved)
        Me.Controls.Add(Me.lblSavedAmount)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.imgLogo)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmSavingsPlanner"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Savings Planner"
        Me.ResumeLayout(False)

    End Sub

End Class
