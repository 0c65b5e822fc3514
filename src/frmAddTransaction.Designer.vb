<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAddTransaction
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

    Friend WithEvents pkrDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents pkrTime As System.Windows.Forms.DateTimePicker
    Friend WithEvents cboTransactionType As System.Windows.Forms.ComboBox
    Friend WithEvents cboCategory As System.Windows.Forms.ComboBox
    Friend WithEvents txtTransactionAmount As System.Windows.Forms.TextBox
    Friend WithEvents txtDescription As System.Windows.Forms.TextBox
    Friend WithEvents txtCheckNumber As System.Windows.Forms.TextBox
    Friend WithEvents chkCleared As System.Windows.Forms.CheckBox
    Friend WithEvents btnAdd As GlassButton.GlassButton
    Friend WithEvents btnCancel As GlassButton.GlassButton
    Friend WithEvents lblTransactionType As System.Windows.Forms.Label
    Friend WithEvents lblTransactionAmount As System.Windows.Forms.Label
    Friend WithEvents lblDescription As System.Windows.Forms.Label
    Friend WithEvents lblCategory As System.Windows.Forms.Label
    Friend WithEvents lblDate As System.Windows.Forms.Label
    Friend WithEvents lblTime As System.Windows.Forms.Label
    Friend WithEvents lblCheckNumber As System.Windows.Forms.Label


    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmAddTransaction))
        Me.lblTransactionType = New System.Windows.Forms.Label()
        Me.txtTransactionAmount = New System.Windows.Forms.TextBox()
        Me.lblTransactionAmount = New System.Windows.Forms.Label()
        Me.txtDescription = New System.Windows.Forms.TextBox()
        Me.lblDescription = New System.Windows.Forms.Label()
        Me.lblCategory = New System.Windows.Forms.Label()
        Me.cboTransactionType = New System.Windows.Forms.ComboBox()
        Me.lblDate = New System.Windows.Forms.Label()
        Me.lblTime = New System.Windows.Forms.Label()
        Me.pkrDate = New System.Windows.Forms.DateTimePicker()
        Me.pkrTime = New System.Windows.Forms.DateTimePicker()
        Me.cboCategory = New System.Windows.Forms.ComboBox()
        Me.txtCheckNumber = New System.Windows.Forms.TextBox()
        Me.lblCheckNumber = New System.Windows.Forms.Label()
        Me.chkCleared = New System.Windows.Forms.CheckBox()
        Me.btnAdd = New GlassButton.GlassButton()
        Me.btnCancel = New GlassButton.GlassButton()
        Me.SuspendLayout()
        '
        'lblTransactionType
        '
        Me.lblTransactionType.ForeColor = System.Drawing.Color.White
        Me.lblTransactionType.Location = New System.Drawing.Point(8, 40)
        Me.lblTransactionType.Name = "lblTransactionType"
        Me.lblTransactionType.Size = New System.Drawing.Size(112, 23)
        Me.lblTransactionType.TabIndex = 0
        Me.lblTransactionType.Text = "Transaction Type:"
        Me.lblTransactionType.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtTransactionAmount
        '
        Me.txtTransactionAmount.Location = New System.Drawing.Point(128, 72)
        Me.txtTransactionAmount.Name = "txtTransactionAmount"
        Me.txtTransactionAmount.TabIndex = 2
        Me.txtTransactionAmount.Text = ""
        '
        'lblTransactionAmount
        '
        Me.lblTransactionAmount.ForeColor = System.Drawing.Color.White
        Me.lblTransactionAmount.Location = New System.Drawing.Point(8, 72)
        Me.lblTransactionAmount.Name = "lblTransactionAmount"
        Me.lblTransactionAmount.Size = New System.Drawing.Size(112, 23)
        Me.lblTransactionAmount.TabIndex = 2
        Me.lblTransactionAmount.Text = "Transaction Amount:"
        Me.lblTransactionAmount.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtDescription
        '
        Me.txtDescription.Location = New System.Drawing.Point(128, 104)
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.TabIndex = 3
        Me.txtDescription.Text = ""
        '
        'lblDescription
        '
        Me.lblDescription.ForeColor = System.Drawing.Color.White
        Me.lblDescription.Location = New System.Drawing.Point(8, 104)
        Me.lblDescription.Name = "lblDescription"
        Me.lblDescription.Size = New System.Drawing.Size(112, 23)
        Me.lblDescription.TabIndex = 4
        Me.lblDescription.Text = "Description:"
        Me.lblDescription.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCategory
        '
        Me.lblCategory.ForeColor = System.Drawing.Color.White
        Me.lblCategory.Location = New System.Drawing.Point(8, 136)
        Me.lblCategory.Name = "lblCategory"
        Me.lblCategory.Size = New System.Drawing.Size(112, 23)
        Me.lblCategory.TabIndex = 6
        Me.lblCategory.Text = "Category:"
        Me.lblCategory.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboTransactionType
        '
        Me.cboTransactionType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTransactionType.Items.AddRange(New Object() {"Credit(+)", "Debit(-)"})
        Me.cboTransactionType.Location = New System.Drawing.Point(128, 40)
        Me.cboTransactionType.Name = "cboTransactionType"
        Me.cboTransactionType.Size = New System.Drawing.Size(121, 21)
        Me.cboTransactionType.TabIndex = 1
        '
        'lblDate
        '
        Me.lblDate.ForeColor = System.Drawing.Color.White
        Me.lblDate.Location = New System.Drawing.Point(8, 168)
        Me.lblDate.Name = "lblDate"
        Me.lblDate.TabIndex = 13
        Me.lblDate.Text = "Date:"
        Me.lblDate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTime
        '
        Me.lblTime.ForeColor = System.Drawing.Color.White
        Me.lblTime.Location = New System.Drawing.Point(8, 200)
        Me.lblTime.Name = "lblTime"
        Me.lblTime.TabIndex = 14
        Me.lblTime.Text = "Time:"
        Me.lblTime.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pkrDate
        '
        Me.pkrDate.Location = New System.Drawing.Point(128, 168)
        Me.pkrDate.Name = "pkrDate"
        Me.pkrDate.TabIndex = 5
        '
        'pkrTime
        '
        Me.pkrTime.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.pkrTime.Location = New System.Drawing.Point(128, 200)
        Me.pkrTime.Name = "pkrTime"
        Me.pkrTime.ShowUpDown = True
        Me.pkrTime.TabIndex = 6
        Me.pkrTime.Value = New Date(2007, 8, 7, 0, 0, 0, 0)
        '
        'cboCategory
        '
        Me.cboCategory.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCategory.Items.AddRange(New Object() {"Deposit", "Withdrawal", "Income", "Transfer", "Rent", "Mortgage", "Utilities", "Food", "Business", "Transportation", "Medical/Insurance", "Charities", "Entertainment", "Other"})
        Me.cboCategory.Location = New System.Drawing.Point(128, 136)
        Me.cboCategory.Name = "cboCategory"
        Me.cboCategory.Size = New System.Drawing.Size(121, 21)
        Me.cboCategory.TabIndex = 4
        '
        'txtCheckNumber
        '
        Me.txtCheckNumber.Location = New System.Drawing.Point(128, 8)
        Me.txtCheckNumber.MaxLength = 5
        Me.txtCheckNumber.Name = "txtCheckNumber"
        Me.txtCheckNumber.TabIndex = 0
        Me.txtCheckNumber.Text = ""
        '
        'lblCheckNumber
        '
        Me.lblCheckNumber.ForeColor = System.Drawing.Color.White
        Me.lblCheckNumber.Location = New System.Drawing.Point(8, 8)
        Me.lblCheckNumber.Name = "lblCheckNumber"
        Me.lblCheckNumber.TabIndex = 21
        Me.lblCheckNumber.Text = "Check Number:"
        Me.lblCheckNumber.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkCleared
        '
        Me.chkCleared.ForeColor = System.Drawing.Color.White
        Me.chkCleared.Location = New System.Drawing.Point(0, 224)
        Me.chkCleared.Name = "chkCleared"
        Me.chkCleared.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkCleared.Size = New System.Drawing.Size(144, 24)
        Me.chkCleared.TabIndex = 7
        Me.chkCleared.Text = " : ?Cleared"
        Me.chkCleared.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnAdd
        '
        Me.btnAdd.BackColor = System.Drawing.Color.Transparent
        Me.btnAdd.ButtonColor = System.Drawing.Color.Green
        Me.btnAdd.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnAdd.ButtonColorDown = System.Drawing.Color.DarkGreen
        Me.btnAdd.ButtonColorHover = System.Drawing.Color.LimeGreen
        Me.btnAdd.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.btnAdd.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAdd.Location = New System.Drawing.Point(72, 256)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(80, 40)
        Me.btnAdd.TabIndex = 36
        Me.btnAdd.Text = "Add"
        Me.btnAdd.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnAdd.TextColor = System.Drawing.Color.White
        Me.btnAdd.TextColorDisabled = System.Drawing.Color.Black
        Me.btnAdd.TextColorDown = System.Drawing.Color.Black
        Me.btnAdd.TextColorHover = System.Drawing.Color.Black
        '
        'btnCancel
        '
        Me.btnCancel.BackColor = System.Drawing.Color.Transparent
        Me.btnCancel.ButtonColor = System.Drawing.Color.Green
        Me.btnCancel.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnCancel.ButtonColorDown = System.Drawing.Color.DarkGreen
        Me.btnCancel.ButtonColorHover = System.Drawing.Color.LimeGreen
        Me.btnCancel.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.btnCancel.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnCancel.Location = New System.Drawing.Point(184, 256)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(80, 40)
        Me.btnCancel.TabIndex = 37
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnCancel.TextColor = System.Drawing.Color.White
        Me.btnCancel.TextColorDisabled = System.Drawing.Color.Black
        Me.btnCancel.TextColorDown = System.Drawing.Color.Black
        Me.btnCancel.TextColorHover = System.Drawing.Color.Black
        '
        'frmAddTransaction
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.Gray
        Me.ClientSize = New System.Drawing.Size(336, 302)
        Me.ControlBox = False
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.chkCleared)
        Me.Controls.Add(Me.lblCheckNumber)
        Me.Controls.Add(Me.txtCheckNumber)
        Me.Controls.Add(Me.cboCategory)
        Me.Controls.Add(Me.pkrTime)
        Me.Controls.Add(Me.pkrDate)
        Me.Controls.Add(Me.lblTime)
        Me.Controls.Add(Me.lblDate)
        Me.Controls.Add(Me.cboTransactionType)
        Me.Controls.Add(Me.lblCategory)
        Me.Controls.Add(Me.txtDescription)
        Me.Controls.Add(Me.lblDescription)
        Me.Controls.Add(Me.txtTransactionAmount)
        Me.Controls.Add(Me.lblTransactionAmount)
        Me.Controls.Add(Me.lblTransactionType)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmAddTransaction"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Add New Transaction"
        Me.ResumeLayout(False)

    End Sub

End Class
