Partial Class frmPersonalBudgetPlanner
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents lblHousing As System.Windows.Forms.Label
    Friend WithEvents lblFood As System.Windows.Forms.Label
    Friend WithEvents lblTransportation As System.Windows.Forms.Label
    Friend WithEvents lblInsurance As System.Windows.Forms.Label
    Friend WithEvents txtHousing As System.Windows.Forms.TextBox
    Friend WithEvents txtUtilities As System.Windows.Forms.TextBox
    Friend WithEvents txtFood As System.Windows.Forms.TextBox
    Friend WithEvents txtTransportation As System.Windows.Forms.TextBox
    Friend WithEvents txtEntertainment As System.Windows.Forms.TextBox
    Friend WithEvents txtMedical As System.Windows.Forms.TextBox
    Friend WithEvents txtInsurance As System.Windows.Forms.TextBox
    Friend WithEvents txtClothing As System.Windows.Forms.TextBox
    Friend WithEvents txtMiscellaneous As System.Windows.Forms.TextBox
    Friend WithEvents txtGift As System.Windows.Forms.TextBox
    Friend WithEvents txtSalary As System.Windows.Forms.TextBox
    Friend WithEvents lblTotalBudget As System.Windows.Forms.Label
    Friend WithEvents btnClear As GlassButton.GlassButton
    Friend WithEvents btnCalculate As GlassButton.GlassButton
    Friend WithEvents lblSalary As System.Windows.Forms.Label
    Friend WithEvents lblUtilities As System.Windows.Forms.Label
    Friend WithEvents lblEntertainment As System.Windows.Forms.Label
    Friend WithEvents lblMedical As System.Windows.Forms.Label
    Friend WithEvents lblClothing As System.Windows.Forms.Label
    Friend WithEvents lblMiscellaneous As System.Windows.Forms.Label
    Friend WithEvents lblGift As System.Windows.Forms.Label
    Friend WithEvents lblTB As System.Windows.Forms.Label
    Friend WithEvents imgLogo As System.Windows.Forms.PictureBox
    Friend WithEvents btnReturn As GlassButton.GlassButton
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmPersonalBudgetPlanner))
        Me.lblSalary = New System.Windows.Forms.Label
        Me.lblHousing = New System.Windows.Forms.Label
        Me.lblUtilities = New System.Windows.Forms.Label
        Me.lblFood = New System.Windows.Forms.Label
        Me.lblTransportation = New System.Windows.Forms.Label
        Me.lblEntertainment = New System.Windows.Forms.Label
        Me.lblMedical = New System.Windows.Forms.Label
        Me.lblInsurance = New System.Windows.Forms.Label
        Me.lblClothing = New System.Windows.Forms.Label
        Me.lblMiscellaneous = New System.Windows.Forms.Label
        Me.lblGift = New System.Windows.Forms.Label
        Me.txtHousing = New System.Windows.Forms.TextBox
        Me.txtUtilities = New System.Windows.Forms.TextBox
        Me.txtFood = New System.Windows.Forms.TextBox
        Me.txtTransportation = New System.Windows.Forms.TextBox
        Me.txtEntertainment = New System.Windows.Forms.TextBox
        Me.txtMedical = New System.Windows.Forms.TextBox
        Me.txtInsurance = New System.Windows.Forms.TextBox
        Me.txtClothing = New System.Windows.Forms.TextBox
        Me.txtMiscellaneous = New System.Windows.Forms.TextBox
        Me.txtGift = New System.Windows.Forms.TextBox
        Me.txtSalary = New System.Windows.Forms.TextBox
        Me.lblTB = New System.Windows.Forms.Label
        Me.lblTotalBudget = New System.Windows.Forms.Label
        Me.btnReturn = New GlassButton.GlassButton
        Me.btnClear = New GlassButton.GlassButton
        Me.btnCalculate = New GlassButton.GlassButton
        Me.imgLogo = New System.Windows.Forms.PictureBox
        Me.SuspendLayout()
        '
        'lblSalary
        '
        Me.lblSalary.ForeColor = System.Drawing.Color.White
        Me.lblSalary.Location = New System.Drawing.Point(16, 8)
        Me.lblSalary.Name = "lblSalary"
        Me.lblSalary.Size = New System.Drawing.Size(93, 24)
        Me.lblSalary.TabIndex = 0
        Me.lblSalary.Text = "Monthly Salary"
        Me.lblSalary.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblHousing
        '
        Me.lblHousing.ForeColor = System.Drawing.Color.White
        Me.lblHousing.Location = New System.Drawing.Point(16, 40)
        Me.lblHousing.Name = "lblHousing"
        Me.lblHousing.Size = New System.Drawing.Size(93, 24)
        Me.lblHousing.TabIndex = 1
        Me.lblHousing.Text = "Housing"
        Me.lblHousing.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblUtilities
        '
        Me.lblUtilities.ForeColor = System.Drawing.Color.White
        Me.lblUtilities.Location = New System.Drawing.Point(16, 72)
        Me.lblUtilities.Name = "lblUtilities"
        Me.lblUtilities.Size = New System.Drawing.Size(93, 16)
        Me.lblUtilities.TabIndex = 2
        Me.lblUtilities.Text = "Utilities"
        Me.lblUtilities.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblFood
        '
        Me.lblFood.ForeColor = System.Drawing.Color.White
        Me.lblFood.Location = New System.Drawing.Point(16, 104)
        Me.lblFood.Name = "lblFood"
        Me.lblFood.Size = New System.Drawing.Size(93, 24)
        Me.lblFood.TabIndex = 3
        Me.lblFood.Text = "Food"
        Me.lblFood.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTransportation
        '
        Me.lblTransportation.ForeColor = System.Drawing.Color.White
        Me.lblTransportation.Location = New System.Drawing.Point(16, 136)
        Me.lblTransportation.Name = "lblTransportation"
        Me.lblTransportation.Size = New System.Drawing.Size(93, 20)
        Me.lblTransportation.TabIndex = 4
        Me.lblTransportation.Text = "Transportation"
        Me.lblTransportation.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblEntertainment
        '
        Me.lblEntertainment.ForeColor = System.Drawing.Color.White
        Me.lblEntertainment.Location = New System.Drawing.Point(16, 168)
        Me.lblEntertainment.Name = "lblEntertainment"
        Me.lblEntertainment.Size = New System.Drawing.Size(80, 20)
        Me.lblEntertainment.TabIndex = 5
        Me.lblEntertainment.Text = "Entertainment"
        Me.lblEntertainment.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMedical
        '
        Me.lblMedical.ForeColor = System.Drawing.Color.White
        Me.lblMedical.Location = New System.Drawing.Point(232, 8)
        Me.lblMedical.Name = "lblMedical"
        Me.lblMedical.Size = New System.Drawing.Size(83, 20)
        Me.lblMedical.TabIndex = 6
        Me.lblMedical.Text = "Medical"
        Me.lblMedical.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblInsurance
        '
        Me.lblInsurance.ForeColor = System.Drawing.Color.White
        Me.lblInsurance.Location = New System.Drawing.Point(232, 40)
        Me.lblInsurance.Name = "lblInsurance"
        Me.lblInsurance.Size = New System.Drawing.Size(83, 20)
        Me.lblInsurance.TabIndex = 7
        Me.lblInsurance.Text = "Insurance"
        Me.lblInsurance.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblClothing
        '
        Me.lblClothing.ForeColor = System.Drawing.Color.White
        Me.lblClothing.Location = New System.Drawing.Point(232, 72)
        Me.lblClothing.Name = "lblClothing"
        Me.lblClothing.Size = New System.Drawing.Size(83, 20)
        Me.lblClothing.TabIndex = 8
        Me.lblClothing.Text = "Clothing"
        Me.lblClothing.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMiscellaneous
        '
        Me.lblMiscellaneous.ForeColor = System.Drawing.Color.White
        Me.lblMiscellaneous.Location = New System.Drawing.Point(232, 104)
        Me.lblMiscellaneous.Name = "lblMiscellaneous"
        Me.lblMiscellaneous.Size = New System.Drawing.Size(83, 20)
        Me.lblMiscellaneous.TabIndex = 9
        Me.lblMiscellaneous.Text = "Miscellaneous"
        Me.lblMiscellaneous.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblGift
        '
        Me.lblGift.ForeColor = System.Drawing.Color.White
        Me.lblGift.Location = New System.Drawing.Point(232, 136)
        Me.lblGift.Name = "lblGift"
        Me.lblGift.Size = New System.Drawing.Size(83, 20)
        Me.lblGift.TabIndex = 10
        Me.lblGift.Text = "Gift"
        Me.lblGift.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtHousing
        '
        Me.txtHousing.AutoSize = False
        Me.txtHousing.Location = New System.Drawing.Point(120, 40)
        Me.txtHousing.Name = "txtHousing"
        Me.txtHousing.Size = New System.Drawing.Size(93, 20)
        Me.txtHousing.TabIndex = 1
        Me.txtHousing.Text = ""
        '
        'txtUtilities
        '
        Me.txtUtilities.AutoSize = False
        Me.txtUtilities.Location = New System.Drawing.Point(120, 72)
        Me.txtUtilities.Name = "txtUtilities"
        Me.txtUtilities.Size = New System.Drawing.Size(93, 20)
        Me.txtUtilities.TabIndex = 2
        Me.txtUtilities.Text = ""
        '
        'txtFood
        '
        Me.txtFood.AutoSize = False
        Me.txtFood.Location = New System.Drawing.Point(120, 104)
        Me.txtFood.Name = "txtFood"
        Me.txtFood.Size = New System.Drawing.Size(93, 20)
        Me.txtFood.TabIndex = 3
        Me.txtFood.Text = ""
        '
        'txtTransportation
        '
        Me.txtTransportation.AutoSize = False
        Me.txtTransportation.Location = New System.Drawing.Point(120, 136)
        Me.txtTransportation.Name = "txtTransportation"
        Me.txtTransportation.Size = New System.Drawing.Size(93, 20)
        Me.txtTransportation.TabIndex = 4
        Me.txtTransportation.Text = ""
        '
        'txtEntertainment
        '
        Me.txtEntertainment.AutoSize = False
        Me.txtEntertainment.Location = New System.Drawing.Point(120, 168)
        Me.txtEntertainment.Name = "txtEntertainment"
        Me.txtEntertainment.Size = New System.Drawing.Size(93, 20)
        Me.txtEntertainment.TabIndex = 5
        Me.txtEntertainment.Text = ""
        '
        'txtMedical
        '
        Me.txtMedical.AutoSize = False
        Me.txtMedical.Location = New System.Drawing.Point(336, 8)
        Me.txtMedical.Name = "txtMedical"
        Me.txtMedical.Size = New System.Drawing.Size(93, 20)
        Me.txtMedical.TabIndex = 6
        Me.txtMedical.Text = ""
        '
        'txtInsurance
        '
        Me.txtInsurance.AutoSize = False
        Me.txtInsurance.Location = New System.Drawing.Point(336, 40)
        Me.txtInsurance.Name = "txtInsurance"
        Me.txtInsurance.Size = New System.Drawing.Size(93, 20)
        Me.txtInsurance.TabIndex = 7
        Me.txtInsurance.Text = ""
        '
        'txtClothing
        '
        Me.txtClothing.AutoSize = False
        Me.txtClothing.Location = New System.Drawing.Point(336, 72)
        Me.txtClothing.Name = "txtClothing"
        Me.txtClothing.Size = New System.Drawing.Size(93, 20)
        Me.txtClothing.TabIndex = 8
        Me.txtClothing.Text = ""
        '
        'txtMiscellaneous
        '
        Me.txtMiscellaneous.AutoSize = False
        Me.txtMiscellaneous.Location = New System.Drawing.Point(336, 104)
        Me.txtMiscellaneous.Name = "txtMiscellaneous"
        Me.txtMiscellaneous.Size = New System.Drawing.Size(93, 20)
        Me.txtMiscellaneous.TabIndex = 9
        Me.txtMiscellaneous.Text = ""
        '
        'txtGift
        '
        Me.txtGift.AutoSize = False
        Me.txtGift.Location = New System.Drawing.Point(336, 136)
        Me.txtGift.Name = "txtGift"
        Me.txtGift.Size = New System.Drawing.Size(93, 20)
        Me.txtGift.TabIndex = 10
        Me.txtGift.Text = ""
        '
        'txtSalary
        '
        Me.txtSalary.AutoSize = False
        Me.txtSalary.Location = New System.Drawing.Point(120, 8)
        Me.txtSalary.Name = "txtSalary"
        Me.txtSalary.Size = New System.Drawing.Size(93, 20)
        Me.txtSalary.TabIndex = 0
        Me.txtSalary.Text = ""
        '
        'lblTB
        '
        Me.lblTB.ForeColor = System.Drawing.Color.White
        Me.lblTB.Location = New System.Drawing.Point(232, 168)
        Me.lblTB.Name = "lblTB"
        Me.lblTB.Size = New System.Drawing.Size(88, 27)
        Me.lblTB.TabIndex = 24
        Me.lblTB.Text = "Available Funds:"
        Me.lblTB.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTotalBudget
        '
        Me.lblTotalBudget.BackColor = System.Drawing.Color.DarkGray
        Me.lblTotalBudget.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTotalBudget.Location = New System.Drawing.Point(336, 168)
        Me.lblTotalBudget.Name = "lblTotalBudget"
        Me.lblTotalBudget.Size = New System.Drawing.Size(93, 20)
        Me.lblTotalBudget.TabIndex = 27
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
        Me.btnReturn.Location = New System.Drawing.Point(352, 232)
        Me.btnReturn.Name = "btnReturn"
        Me.btnReturn.Size = New System.Drawing.Size(80, 40)
        Me.btnReturn.TabIndex = 28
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
        Me.btnClear.Location = New System.Drawing.Point(264, 232)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(80, 40)
        Me.btnClear.TabIndex = 29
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
        Me.btnCalculate.Location = New System.Drawing.Point(176, 232)
        Me.btnCalculate.Name = "btnCalculate"
        Me.btnCalculate.Size = New System.Drawing.Size(80, 40)
        Me.btnCalculate.TabIndex = 30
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
        Me.imgLogo.Location = New System.Drawing.Point(0, 184)
        Me.imgLogo.Name = "imgLogo"
        Me.imgLogo.Size = New System.Drawing.Size(168, 112)
        Me.imgLogo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgLogo.TabIndex = 63
        Me.imgLogo.TabStop = False
        '
        'frmPersonalBudgetPlanner
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.Gray
        Me.ClientSize = New System.Drawing.Size(454, 291)
        Me.ControlBox = False
        Me.Controls.Add(Me.btnCalculate)
        Me.Controls.Add(Me.btnClear)
        Me.Controls.Add(Me.btnReturn)
        Me.Controls.Add(Me.lblTotalBudget)
        Me.Controls.Add(Me.lblTB)
        Me.Controls.Add(Me.txtSalary)
        Me.Controls.Add(Me.txtGift)
        Me.Controls.Add(Me.txtMiscellaneous)
        Me.Controls.Add(Me.txtClothing)
        Me.Controls.Add(Me.txtInsurance)
        Me.Controls.Add(Me.txtMedical)
        Me.Controls.Add(Me.txtEntertainment)
        Me.Controls.Add(Me.txtTransportation)
        Me.Controls.Add(Me.txtFood)
        Me.Controls.Add(Me.txtUtilities)
        Me.Controls.Add(Me.txtHousing)
        Me.Controls.Add(Me.lblGift)
        Me.Controls.Add(Me.lblMiscellaneous)
        Me.Controls.Add(Me.lblClothing)
        Me.Controls.Add(Me.lblInsurance)
        Me.Controls.Add(Me.lblMedical)
        Me.Controls.Add(Me.lblEntertainment)
        Me.Controls.Add(Me.lblTransportation)
        Me.Controls.Add(Me.lblFood)
        Me.Controls.Add(Me.lblUtilities)
        Me.Controls.Add(Me.lblHousing)
        Me.Controls.Add(Me.lblSalary)
        Me.Controls.Add(Me.imgLogo)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmPersonalBudgetPlanner"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Monthly Budget Planner"
        Me.ResumeLayout(False)

    End Sub

End Class
