Partial Class frmEditAccount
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

    Friend WithEvents btnClear As GlassButton.GlassButton
    Friend WithEvents btnEdit As GlassButton.GlassButton
    Friend WithEvents btnReturn As GlassButton.GlassButton
    Friend WithEvents txtWithFee As System.Windows.Forms.TextBox
    Friend WithEvents txtInterest As System.Windows.Forms.TextBox
    Friend WithEvents chkHidden As System.Windows.Forms.CheckBox
    Friend WithEvents txtLocation As System.Windows.Forms.TextBox
    Friend WithEvents cmbAccountType As System.Windows.Forms.ComboBox
    Friend WithEvents txtAccountName As System.Windows.Forms.TextBox
    Friend WithEvents txtAccountNumber As System.Windows.Forms.TextBox
    Friend WithEvents lblAccountNumber As System.Windows.Forms.Label
    Friend WithEvents lblAccountName As System.Windows.Forms.Label
    Friend WithEvents lblWithFee As System.Windows.Forms.Label
    Friend WithEvents lblInterest As System.Windows.Forms.Label
    Friend WithEvents lblLocation As System.Windows.Forms.Label
    Friend WithEvents lblAccountType As System.Windows.Forms.Label

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer. 
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmEditAccount))
        Me.btnClear = New GlassButton.GlassButton
        Me.btnEdit = New GlassButton.GlassButton
        Me.btnReturn = New GlassButton.GlassButton
        Me.lblWithFee = New System.Windows.Forms.Label
        Me.lblInterest = New System.Windows.Forms.Label
        Me.lblLocation = New System.Windows.Forms.Label
        Me.lblAccountType = New System.Windows.Forms.Label
        Me.lblAccountName = New System.Windows.Forms.Label
        Me.lblAccountNumber = New System.Windows.Forms.Label
        Me.txtWithFee = New System.Windows.Forms.TextBox
        Me.txtInterest = New System.Windows.Forms.TextBox
        Me.chkHidden = New System.Windows.Forms.CheckBox
        Me.txtLocation = New System.Windows.Forms.TextBox
        Me.cmbAccountType = New System.Windows.Forms.ComboBox
        Me.txtAccountName = New System.Windows.Forms.TextBox
        Me.txtAccountNumber = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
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
        Me.btnClear.Location = New System.Drawing.Point(16, 272)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(88, 40)
        Me.btnClear.TabIndex = 23
        Me.btnClear.Text = "Clear All"
        Me.btnClear.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnClear.TextColor = System.Drawing.Color.White
        Me.btnClear.TextColorDisabled = System.Drawing.Color.Black
        Me.btnClear.TextColorDown = System.Drawing.Color.White
        Me.btnClear.TextColorHover = System.Drawing.Color.Black
        '
        'btnEdit
        '
        Me.btnEdit.BackColor = System.Drawing.Color.Transparent
        Me.btnEdit.ButtonColor = System.Drawing.Color.Green
        Me.btnEdit.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(64, Byte), CType(64, Byte), CType(64, Byte))
        Me.btnEdit.ButtonColorDown = System.Drawing.Color.DarkGreen
        Me.btnEdit.ButtonColorHover = System.Drawing.Color.LimeGreen
        Me.btnEdit.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.btnEdit.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnEdit.Location = New System.Drawing.Point(152, 272)
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.Size = New System.Drawing.Size(88, 40)
        Me.btnEdit.TabIndex = 24
        Me.btnEdit.Text = "Edit Account"
        Me.btnEdit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnEdit.TextColor = System.Drawing.Color.White
        Me.btnEdit.TextColorDisabled = System.Drawing.Color.Black
        Me.btnEdit.TextColorDown = System.Drawing.Color.White
        Me.btnEdit.TextColorHover = System.Drawing.Color.Black
        '
        'btnReturn
        '
        Me.btnReturn.BackColor = System.Drawing.Color.Transparent
        Me.btnReturn.ButtonColor = System.Drawing.Color.Green
        Me.btnReturn.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(64, Byte), CType(64, Byte), CType(64, Byte))
        Me.btnReturn.ButtonColorDown = System.Drawing.Color.DarkGreen
        Me.btnReturn.ButtonColorHover = System.Drawing.Color.LimeGreen
        Me.btnReturn.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.btnReturn.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.btnReturn.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnReturn.Location = New System.Drawing.Point(256, 272)
        Me.btnReturn.Name = "btnReturn"
        Me.btnReturn.Size = New System.Drawing.Size(88, 40)
        Me.btnReturn.TabIndex = 26
        Me.btnReturn.Text = "Cancel"
        Me.btnReturn.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnReturn.TextColor = System.Drawing.Color.White
        Me.btnReturn.TextColorDisabled = System.Drawing.Color.Black
        Me.btnReturn.TextColorDown = System.Drawing.Color.White
        Me.btnReturn.TextColorHover = System.Drawing.Color.Black
        '
        'lblWithFee
        '
        Me.lblWithFee.ForeColor = System.Drawing.Color.White
        Me.lblWithFee.Location = New System.Drawing.Point(56, 184)
        Me.lblWithFee.Name = "lblWithFee"
        Me.lblWithFee.Size = New System.Drawing.Size(88, 16)
        Me.lblWithFee.TabIndex = 45
        Me.lblWithFee.Text = "Withdrawal Fee:"
        Me.lblWithFee.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblInterest
        '
        Me.lblInterest.ForeColor = System.Drawing.Color.White
        Me.lblInterest.Location = New System.Drawing.Point(48, 152)
        Me.lblInterest.Name = "lblInterest"
        Me.lblInterest.Size = New System.Drawing.Size(96, 16)
        Me.lblInterest.TabIndex = 44
        Me.lblInterest.Text = "Interest Amount:"
        Me.lblInterest.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblLocation
        '
        Me.lblLocation.ForeColor = System.Drawing.Color.White
        Me.lblLocation.Location = New System.Drawing.Point(56, 120)
        Me.lblLocation.Name = "lblLocation"
        Me.lblLocation.Size = New System.Drawing.Size(88, 16)
        Me.lblLocation.TabIndex = 43
        Me.lblLocation.Text = "Location:"
        Me.lblLocation.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblAccountType
        '
        Me.lblAccountType.ForeColor = System.Drawing.Color.White
        Me.lblAccountType.Location = New System.Drawing.Point(56, 88)
        Me.lblAccountType.Name = "lblAccountType"
        Me.lblAccountType.Size = New System.Drawing.Size(88, 16)
        Me.lblAccountType.TabIndex = 42
        Me.lblAccountType.Text = "Account Type:"
        Me.lblAccountType.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblAccountName
        '
        Me.lblAccountName.ForeColor = System.Drawing.Color.White
        Me.lblAccountName.Location = New System.Drawing.Point(48, 56)
        Me.lblAccountName.Name = "lblAccountName"
        Me.lblAccountName.Size = New System.Drawing.Size(88, 16)
        Me.lblAccountName.TabIndex = 41
        Me.lblAccountName.Text = "Account Name:"
        Me.lblAccountName.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblAccountNumber
        '
        Me.lblAccountNumber.ForeColor = System.Drawing.Color.White
        Me.lblAccountNumber.Location = New System.Drawing.Point(48, 24)
        Me.lblAccountNumber.Name = "lblAccountNumber"
        Me.lblAccountNumber.Size = New System.Drawing.Size(96, 16)
        Me.lblAccountNumber.TabIndex = 40
        Me.lblAccountNumber.Text = "Account Number:"
        Me.lblAccountNumber.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtWithFee
        '
        Me.txtWithFee.Location = New System.Drawing.Point(152, 184)
        Me.txtWithFee.MaxLength = 10
        Me.txtWithFee.Name = "txtWithFee"
        Me.txtWithFee.Size = New System.Drawing.Size(120, 20)
        Me.txtWithFee.TabIndex = 5
        Me.txtWithFee.Text = ""
        '
        'txtInterest
        '
        Me.txtInterest.Location = New System.Drawing.Point(152, 152)
        Me.txtInterest.MaxLength = 6
        Me.txtInterest.Name = "txtInterest"
        Me.txtInterest.Size = New System.Drawing.Size(120, 20)
        Me.txtInterest.TabIndex = 4
        Me.txtInterest.Text = ""
        '
        'chkHidden
        '
        Me.chkHidden.ForeColor = System.Drawing.Color.White
        Me.chkHidden.Location = New System.Drawing.Point(96, 216)
        Me.chkHidden.Name = "chkHidden"
        Me.chkHidden.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkHidden.Size = New System.Drawing.Size(72, 16)
        Me.chkHidden.TabIndex = 6
        Me.chkHidden.Text = "?Hidden"
        Me.chkHidden.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtLocation
        '
        Me.txtLocation.Location = New System.Drawing.Point(152, 120)
        Me.txtLocation.MaxLength = 30
        Me.txtLocation.Name = "txtLocation"
        Me.txtLocation.Size = New System.Drawing.Size(120, 20)
        Me.txtLocation.TabIndex = 3
        Me.txtLocation.Text = ""
        '
        'cmbAccountType
        '
        Me.cmbAccountType.Items.AddRange(New Object() {"Checking", "Savings"})
        Me.cmbAccountType.Location = New System.Drawing.Point(152, 88)
        Me.cmbAccountType.Name = "cmbAccountType"
        Me.cmbAccountType.Size = New System.Drawing.Size(120, 21)
        Me.cmbAccountType.TabIndex = 2
        '
        'txtAccountName
        '
        Me.txtAccountName.Location = New System.Drawing.Point(152, 56)
        Me.txtAccountName.MaxLength = 30
        Me.txtAccountName.Name = "txtAccountName"
        Me.txtAccountName.Size = New System.Drawing.Size(120, 20)
        Me.txtAccountName.TabIndex = 1
        Me.txtAccountName.Text = ""
        '
        'txtAccountNumber
        '
        Me.txtAccountNumber.Location = New System.Drawing.Point(152, 24)
        Me.txtAccountNumber.MaxLength = 9
        Me.txtAccountNumber.Name = "txtAccountNumber"
        Me.txtAccountNumber.Size = New System.Drawing.Size(120, 20)
        Me.txtAccountNumber.TabIndex = 0
        Me.txtAccountNumber.Text = ""
        '
        'frmEditAccount
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.Gray
        Me.ClientSize = New System.Drawing.Size(360, 323)
        Me.ControlBox = False
        Me.Controls.Add(Me.lblWithFee)
        Me.Controls.Add(Me.lblInterest)
        Me.Controls.Add(Me.lblLocation)
        Me.Controls.Add(Me.lblAccountType)
        Me.Controls.Add(Me.lblAccountName)
        Me.Controls.Add(Me.lblAccountNumber)
        Me.Controls.Add(Me.txtWithFee)
        Me.Controls.Add(Me.txtInterest)
        Me.Controls.Add(Me.chkHidden)
        Me.Controls.Add(Me.txtLocation)
        Me.Controls.Add(Me.cmbAccountType)
        Me.Controls.Add(Me.txtAccountName)
        Me.Controls.Add(Me.txtAccountNumber)
        Me.Controls.Add(Me.btnReturn)
        Me.Controls.Add(Me.btnEdit)
        Me.Controls.Add(Me.btnClear)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmEditAccount"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Edit Account"
        Me.ResumeLayout(False)

    End Sub
End Class
