Partial Class frmEditTransaction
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

    Friend WithEvents cboCategory As System.Windows.Forms.ComboBox
    Friend WithEvents pkrTime As System.Windows.Forms.DateTimePicker
    Friend WithEvents pkrDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents cboTransactionType As System.Windows.Forms.ComboBox
    Friend WithEvents txtDescription As System.Windows.Forms.TextBox
    Friend WithEvents txtTransactionAmount As System.Windows.Forms.TextBox
    Friend WithEvents chkCleared As System.Windows.Forms.CheckBox
    Friend WithEvents txtCheckNumber As System.Windows.Forms.TextBox
    Friend WithEvents btnEdit As GlassButton.GlassButton
    Friend WithEvents btnCancel As GlassButton.GlassButton
    Friend WithEvents lblTime As System.Windows.Forms.Label
    Friend WithEvents lblDate As System.Windows.Forms.Label
    Friend WithEvents lblCategory As System.Windows.Forms.Label
    Friend WithEvents lblDescription As System.Windows.Forms.Label
    Friend WithEvents lblTransactionAmount As System.Windows.Forms.Label
    Friend WithEvents lblTransactionType As System.Windows.Forms.Label
    Friend WithEvents lblCheckNumber As System.Windows.Forms.Label
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmEditTransaction))
        Me.cboCategory = New System.Windows.Forms.ComboBox
        Me.pkrTime = New System.Windows.Forms.DateTimePicker
        Me.pkrDate = New System.Windows.Forms.DateTimePicker
        Me.lblTime = New System.Windows.Forms.Label
        Me.lblDate = New System.Windows.Forms.Label
        Me.cboTransactionType = New System.Windows.Forms.ComboBox
        Me.lblCategory = New System.Windows.Forms.Label
        Me.txtDescription = New System.Windows.Forms.TextBox
        Me.lblDescription = New System.Windows.Forms.Label
        Me.txtTransactionAmount = New System.Windows.Forms.TextBox
        Me.lblTransactionAmount = New System.Windows.Forms.Label
        Me.lblTransactionType = New System.Windows.Forms.Label
        Me.chkCleared = New System.Windows.Forms.CheckBox
        Me.lblCheckNumber = New System.Windows.Forms.Label
        Me.txtCheckNumber = New System.Windows.Forms.TextBox
        Me.btnEdit = New GlassButton.GlassButton
        Me.btnCancel = New GlassButton.GlassButton
        Me.SuspendLayout()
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
        'pkrTime
        '
        Me.pkrTime.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.pkrTime.Location = New System.Drawing.Point(128, 200)
        Me.pkrTime.Name = "pkrTime"
        Me.pkrTime.ShowUpDown = True
        Me.pkrTime.TabIndex = 6
        Me.pkrTime.Value = New Date(2007, 8, 7, 0, 0, 0, 0)
        '
        'pkrDate
        '
        Me.pkrDate.Location = New System.Drawing.Point(128, 168)
        Me.pkrDate.Name = "pkrDate"
        Me.pkrDate.TabIndex = 5
        '
        'lblTime
        '
        Me.lblTime.ForeColor = System.Drawing.Color.White
        Me.lblTime.Location = New System.Drawing.Point(8, 200)
        Me.lblTime.Name = "lblTime"
        Me.lblTime.TabIndex = 28
        Me.lblTime.Text = "Time:"
        Me.lblTime.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblDate
        '
        Me.lblDate.ForeColor = System.Drawing.Color.White
        Me.lblDate.Location = New System.Drawing.Point(8, 168)
        Me.lblDate.Name = "lblDate"
        Me.lblDate.TabIndex = 27
        Me.lblDate.Text = "Date:"
        Me.lblDate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        'lblCategory
        '
        Me.lblCategory.ForeColor = System.Drawing.Color.White
        Me.lblCategory.Location = New System.Drawing.Point(8, 136)
        Me.lblCategory.Name = "lblCategory"
        Me.lblCategory.Size = New System.Drawing.Size(112, 23)
        Me.lblCategory.TabIndex = 25
        Me.lblCategory.Text = "Category:"
        Me.lblCategory.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        Me.lblDescription.TabIndex = 23
        Me.lblDescription.Text = "Description:"
        Me.lblDescription.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        Me.lblTransactionAmount.TabIndex = 21
        Me.lblTransactionAmount.Text = "Transaction Amount:"
        Me.lblTransactionAmount.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTransactionType
        '
        Me.lblTransactionType.ForeColor = System.Drawing.Color.White
        Me.lblTransactionType.Location = New System.Drawing.Point(8, 40)
        Me.lblTransactionType.Name = "lblTransactionType"
        Me.lblTransactionType.Size = New System.Drawing.Size(112, 23)
        Me.lblTransactionType.TabIndex = 20
        Me.lblTransactionType.Text = "Transaction Type:"
        Me.lblTransactionType.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        'lblCheckNumber
        '
        Me.lblCheckNumber.ForeColor = System.Drawing.Color.White
        Me.lblCheckNumber.Location = New System.Drawing.Point(8, 8)
        Me.lblCheckNumber.Name = "lblCheckNumber"
        Me.lblCheckNumber.TabIndex = 35
        Me.lblCheckNumber.Text = "Check Number:"
        Me.lblCheckNumber.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtCheckNumber
        '
        Me.txtCheckNumber.Location = New System.Drawing.Point(128, 8)
        Me.txtCheckNumber.MaxLength = 5
        Me.txtCheckNumber.Name = "txtCheckNumber"
        Me.txtCheckNumber.TabIndex = 0
        Me.txtCheckNumber.Text = ""
        '
        'btnEdit
        '
        Me.btnEdit.BackColor = System.Drawing.Color.Transparent
        Me.btnEdit.ButtonColor = System.Drawing.Color.Green
        Me.btnEdit.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnEdit.ButtonColorDown = System.Drawing.Color.DarkGreen
        Me.btnEdit.ButtonColorHover = System.Drawing.Color.LimeGreen
        Me.btnEdit.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.btnEdit.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnEdit.Location = New System.Drawing.Point(72, 256)
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.Size = New System.Drawing.Size(80, 40)
        Me.btnEdit.TabIndex = 37
        Me.btnEdit.Text = "Edit"
        Me.btnEdit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnEdit.TextColor = System.Drawing.Color.White
        Me.btnEdit.TextColorDisabled = System.Drawing.Color.Black
        Me.btnEdit.TextColorDown = System.Drawing.Color.Black
        Me.btnEdit.TextColorHover = System.Drawing.Color.Black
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
        Me.btnCancel.TabIndex = 38
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnCancel.TextColor = System.Drawing.Color.White
        Me.btnCancel.TextColorDisabled = System.Drawing.Color.Black
        Me.btnCancel.TextColorDown = System.Drawing.Color.Black
        Me.btnCancel.TextColorHover = System.Drawing.Color.Black
        '
        'frmEditTransaction
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.Gray
        Me.ClientSize = New System.Drawing.Size(336, 302)
        Me.ControlBox = False
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnEdit)
        Me.Controls.Add(Me.txtCheckNumber)
        Me.Controls.Add(Me.lblCheckNumber)
        Me.Controls.Add(Me.chkCleared)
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
        Me.Name = "frmEditTransaction"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Edit Transaction"
        Me.ResumeLayout(False)

    End Sub

End Class
