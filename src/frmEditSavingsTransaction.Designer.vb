<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEditSavingsTransaction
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
    Friend WithEvents cboCategory As System.Windows.Forms.ComboBox
    Friend WithEvents pkrTime As System.Windows.Forms.DateTimePicker
    Friend WithEvents pkrDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents cboTransactionType As System.Windows.Forms.ComboBox
    Friend WithEvents txtDescription As System.Windows.Forms.TextBox
    Friend WithEvents txtTransactionAmount As System.Windows.Forms.TextBox
    Friend WithEvents btnEdit As GlassButton.GlassButton
    Friend WithEvents btnReturn As GlassButton.GlassButton
    Friend WithEvents lblTime As System.Windows.Forms.Label
    Friend WithEvents lblDate As System.Windows.Forms.Label
    Friend WithEvents lblCategory As System.Windows.Forms.Label
    Friend WithEvents lblDescription As System.Windows.Forms.Label
    Friend WithEvents lblTransactionAmount As System.Windows.Forms.Label
    Friend WithEvents lblTransactionType As System.Windows.Forms.Label

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmEditSavingsTransaction))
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
        Me.btnEdit = New GlassButton.GlassButton
        Me.btnReturn = New GlassButton.GlassButton
        Me.SuspendLayout()
        '
        'cboCategory
        '
        Me.cboCategory.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCategory.Items.AddRange(New Object() {"Deposit", "Withdrawal", "Rent", "Mortgage", "Utilities", "food", "Business", "Transportation", "Medical/Insurance", "Charities", "Entertainment", "Other"})
        Me.cboCategory.Location = New System.Drawing.Point(120, 106)
        Me.cboCategory.Name = "cboCategory"
        Me.cboCategory.Size = New System.Drawing.Size(121, 21)
        Me.cboCategory.TabIndex = 3
        '
        'pkrTime
        '
        Me.pkrTime.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.pkrTime.Location = New System.Drawing.Point(120, 170)
        Me.pkrTime.Name = "pkrTime"
        Me.pkrTime.ShowUpDown = True
        Me.pkrTime.TabIndex = 5
        Me.pkrTime.Value = New Date(2007, 8, 7, 0, 0, 0, 0)
        '
        'pkrDate
        '
        Me.pkrDate.Location = New System.Drawing.Point(120, 138)
        Me.pkrDate.Name = "pkrDate"
        Me.pkrDate.TabIndex = 4
        '
        'lblTime
        '
        Me.lblTime.ForeColor = System.Drawing.Color.White
        Me.lblTime.Location = New System.Drawing.Point(8, 170)
        Me.lblTime.Name = "lblTime"
        Me.lblTime.TabIndex = 58
        Me.lblTime.Text = "Time:"
        Me.lblTime.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblDate
        '
        Me.lblDate.ForeColor = System.Drawing.Color.White
        Me.lblDate.Location = New System.Drawing.Point(8, 138)
        Me.lblDate.Name = "lblDate"
        Me.lblDate.TabIndex = 57
        Me.lblDate.Text = "Date:"
        Me.lblDate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboTransactionType
        '
        Me.cboTransactionType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTransactionType.Items.AddRange(New Object() {"Credit(+)", "Debit(-)"})
        Me.cboTransactionType.Location = New System.Drawing.Point(120, 10)
        Me.cboTransactionType.Name = "cboTransactionType"
        Me.cboTransactionType.Size = New System.Drawing.Size(121, 21)
        Me.cboTransactionType.TabIndex = 0
        '
        'lblCategory
        '
        Me.lblCategory.ForeColor = System.Drawing.Color.White
        Me.lblCategory.Location = New System.Drawing.Point(8, 106)
        Me.lblCategory.Name = "lblCategory"
        Me.lblCategory.Size = New System.Drawing.Size(112, 23)
        Me.lblCategory.TabIndex = 55
        Me.lblCategory.Text = "Category:"
        Me.lblCategory.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtDescription
        '
        Me.txtDescription.Location = New System.Drawing.Point(120, 74)
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.TabIndex = 2
        Me.txtDescription.Text = ""
        '
        'lblDescription
        '
        Me.lblDescription.ForeColor = System.Drawing.Color.White
        Me.lblDescription.Location = New System.Drawing.Point(8, 74)
        Me.lblDescription.Name = "lblDescription"
        Me.lblDescription.Size = New System.Drawing.Size(112, 23)
        Me.lblDescription.TabIndex = 53
        Me.lblDescription.Text = "Description:"
        Me.lblDescription.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtTransactionAmount
        '
        Me.txtTransactionAmount.Location = New System.Drawing.Point(120, 42)
        Me.txtTransactionAmount.Name = "txtTransactionAmount"
        Me.txtTransactionAmount.TabIndex = 1
        Me.txtTransactionAmount.Text = ""
        '
        'lblTransactionAmount
        '
        Me.lblTransactionAmount.ForeColor = System.Drawing.Color.White
        Me.lblTransactionAmount.Location = New System.Drawing.Point(8, 42)
        Me.lblTransactionAmount.Name = "lblTransactionAmount"
        Me.lblTransactionAmount.Size = New System.Drawing.Size(112, 23)
        Me.lblTransactionAmount.TabIndex = 51
        Me.lblTransactionAmount.Text = "Transaction Amount:"
        Me.lblTransactionAmount.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTransactionType
        '
        Me.lblTransactionType.ForeColor = System.Drawing.Color.White
        Me.lblTransactionType.Location = New System.Drawing.Point(8, 10)
        Me.lblTransactionType.Name = "lblTransactionType"
        Me.lblTransactionType.Size = New System.Drawing.Size(112, 23)
        Me.lblTransactionType.TabIndex = 50
        Me.lblTransactionType.Text = "Transaction Type:"
        Me.lblTransactionType.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        Me.btnEdit.Location = New System.Drawing.Point(72, 208)
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.Size = New System.Drawing.Size(80, 40)
        Me.btnEdit.TabIndex = 64
        Me.btnEdit.Text = "Edit"
        Me.btnEdit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnEdit.TextColor = System.Drawing.Color.White
        Me.btnEdit.TextColorDisabled = System.Drawing.Color.Black
        Me.btnEdit.TextColorDown = System.Drawing.Color.Black
        Me.btnEdit.TextColorHover = System.Drawing.Color.Black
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
        Me.btnReturn.Location = New System.Drawing.Point(168, 208)
        Me.btnReturn.Name = "btnReturn"
        Me.btnReturn.Size = New System.Drawing.Size(80, 40)
        Me.btnReturn.TabIndex = 65
        Me.btnReturn.Text = "Cancel"
        Me.btnReturn.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnReturn.TextColor = System.Drawing.Color.White
        Me.btnReturn.TextColorDisabled = System.Drawing.Color.Black
        Me.btnReturn.TextColorDown = System.Drawing.Color.Black
        Me.btnReturn.TextColorHover = System.Drawing.Color.Black
        '
        'frmEditSavingsTransaction
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.Gray
        Me.ClientSize = New System.Drawing.Size(328, 254)
        Me.ControlBox = False
        Me.Controls.Add(Me.btnReturn)
        Me.Controls.Add(Me.btnEdit)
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
        Me.Name = "frmEditSavingsTransaction"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Edit Savings Transaction"
        Me.ResumeLayout(False)

    End Sub

End Class
