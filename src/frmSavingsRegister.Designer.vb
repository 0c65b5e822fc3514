Partial Class frmSavingsRegister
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
    Friend WithEvents grpTransfer As System.Windows.Forms.GroupBox
    Friend WithEvents txtTransferReason As System.Windows.Forms.TextBox
    Friend WithEvents lblTransferReason As System.Windows.Forms.Label
    Friend WithEvents txtAmountToTransfer As System.Windows.Forms.TextBox
    Friend WithEvents lblAmtToTransferLabel As System.Windows.Forms.Label
    Friend WithEvents lstOtherAccounts As System.Windows.Forms.ListBox
    Friend WithEvents cboType As System.Windows.Forms.ComboBox
    Friend WithEvents lblTotalBalance As System.Windows.Forms.Label
    Friend WithEvents lblTotalBalanceLabel As System.Windows.Forms.Label
    Friend WithEvents dgSavingsRegister As System.Windows.Forms.DataGrid
    Friend WithEvents lstAccounts As System.Windows.Forms.ListBox
    Friend WithEvents btnAdd As GlassButton.GlassButton
    Friend WithEvents btnEdit As GlassButton.GlassButton
    Friend WithEvents btnDelete As GlassButton.GlassButton
    Friend WithEvents btnTransfer As GlassButton.GlassButton
    Friend WithEvents btnReturn As GlassButton.GlassButton
    Friend WithEvents imgLogo As System.Windows.Forms.PictureBox
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmSavingsRegister))
        Me.grpTransfer = New System.Windows.Forms.GroupBox()
        Me.txtTransferReason = New System.Windows.Forms.TextBox()
        Me.lblTransferReason = New System.Windows.Forms.Label()
        Me.txtAmountToTransfer = New System.Windows.Forms.TextBox()
        Me.lblAmtToTransferLabel = New System.Windows.Forms.Label()
        Me.lstOtherAccounts = New System.Windows.Forms.ListBox()
        Me.cboType = New System.Windows.Forms.ComboBox()
        Me.btnTransfer = New GlassButton.GlassButton()
        Me.lblTotalBalance = New System.Windows.Forms.Label()
        Me.lblTotalBalanceLabel = New System.Windows.Forms.Label()
        Me.dgSavingsRegister = New System.Windows.Forms.DataGrid()
        Me.lstAccounts = New System.Windows.Forms.ListBox()
        Me.btnAdd = New GlassButton.GlassButton()
        Me.btnEdit = New GlassButton.GlassButton()
        Me.btnDelete = New GlassButton.GlassButton()
        Me.btnReturn = New GlassButton.GlassButton()
        Me.imgLogo = New System.Windows.Forms.PictureBox()
        Me.grpTransfer.SuspendLayout()
        CType(Me.dgSavingsRegister, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grpTransfer
        '
        Me.grpTransfer.Controls.Add(Me.txtTransferReason)
        Me.grpTransfer.Controls.Add(Me.lblTransferReason)
        Me.grpTransfer.Controls.Add(Me.txtAmountToTransfer)
        Me.grpTransfer.Controls.Add(Me.lblAmtToTransferLabel)
        Me.grpTransfer.Controls.Add(Me.lstOtherAccounts)
        Me.grpTransfer.Controls.Add(Me.cboType)
        Me.grpTransfer.Controls.Add(Me.btnTransfer)
        Me.grpTransfer.ForeColor = System.Drawing.Color.LimeGreen
        Me.grpTransfer.Location = New System.Drawing.Point(8, 192)
        Me.grpTransfer.Name = "grpTransfer"
        Me.grpTransfer.Size = New System.Drawing.Size(304, 152)
        Me.grpTransfer.TabIndex = 17
        Me.grpTransfer.TabStop = False
        Me.grpTransfer.Text = "Transfer Money"
        '
        'txtTransferReason
        '
        Me.txtTransferReason.Location = New System.Drawing.Point(208, 24)
        Me.txtTransferReason.Name = "txtTransferReason"
        Me.txtTransferReason.Size = New System.Drawing.Size(56, 20)
        Me.txtTransferReason.TabIndex = 6
        Me.txtTransferReason.Text = ""
        '
        'lblTransferReason
        '
        Me.lblTransferReason.ForeColor = System.Drawing.Color.White
        Me.lblTransferReason.Location = New System.Drawing.Point(144, 24)
        Me.lblTransferReason.Name = "lblTransferReason"
        Me.lblTransferReason.Size = New System.Drawing.Size(56, 23)
        Me.lblTransferReason.TabIndex = 5
        Me.lblTransferReason.Text = "Reason:"
        '
        'txtAmountToTransfer
        '
        Me.txtAmountToTransfer.Location = New System.Drawing.Point(208, 48)
        Me.txtAmountToTransfer.Name = "txtAmountToTransfer"
        Me.txtAmountToTransfer.Size = New System.Drawing.Size(56, 20)
        Me.txtAmountToTransfer.TabIndex = 4
        Me.txtAmountToTransfer.Text = "0"
        '
        'lblAmtToTransferLabel
        '
        Me.lblAmtToTransferLabel.ForeColor = System.Drawing.Color.White
        Me.lblAmtToTransferLabel.Location = New System.Drawing.Point(144, 48)
        Me.lblAmtToTransferLabel.Name = "lblAmtToTransferLabel"
        Me.lblAmtToTransferLabel.Size = New System.Drawing.Size(56, 32)
        Me.lblAmtToTransferLabel.TabIndex = 1
        Me.lblAmtToTransferLabel.Text = "Amount to Transfer:"
        '
        'lstOtherAccounts
        '
        Me.lstOtherAccounts.Location = New System.Drawing.Point(8, 48)
        Me.lstOtherAccounts.Name = "lstOtherAccounts"
        Me.lstOtherAccounts.Size = New System.Drawing.Size(128, 95)
        Me.lstOtherAccounts.TabIndex = 0
        '
        'cboType
        '
        Me.cboType.Items.AddRange(New Object() {"To", "From"})
        Me.cboType.Location = New System.Drawing.Point(8, 16)
        Me.cboType.Name = "cboType"
        Me.cboType.Size = New System.Drawing.Size(128, 21)
        Me.cboType.TabIndex = 13
        Me.cboType.Text = "To"
        '
        'btnTransfer
        '
        Me.btnTransfer.BackColor = System.Drawing.Color.Transparent
        Me.btnTransfer.ButtonColor = System.Drawing.Color.Green
        Me.btnTransfer.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnTransfer.ButtonColorDown = System.Drawing.Color.DarkGreen
        Me.btnTransfer.ButtonColorHover = System.Drawing.Color.LimeGreen
        Me.btnTransfer.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.btnTransfer.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnTransfer.Location = New System.Drawing.Point(200, 104)
        Me.btnTransfer.Name = "btnTransfer"
        Me.btnTransfer.Size = New System.Drawing.Size(80, 40)
        Me.btnTransfer.TabIndex = 25
        Me.btnTransfer.Text = "Transfer"
        Me.btnTransfer.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnTransfer.TextColor = System.Drawing.Color.White
        Me.btnTransfer.TextColorDisabled = System.Drawing.Color.Black
        Me.btnTransfer.TextColorDown = System.Drawing.Color.Black
        Me.btnTransfer.TextColorHover = System.Drawing.Color.Black
        '
        'lblTotalBalance
        '
        Me.lblTotalBalance.ForeColor = System.Drawing.Color.White
        Me.lblTotalBalance.Location = New System.Drawing.Point(480, 155)
        Me.lblTotalBalance.Name = "lblTotalBalance"
        Me.lblTotalBalance.Size = New System.Drawing.Size(96, 23)
        Me.lblTotalBalance.TabIndex = 16
        Me.lblTotalBalance.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTotalBalanceLabel
        '
        Me.lblTotalBalanceLabel.ForeColor = System.Drawing.Color.White
        Me.lblTotalBalanceLabel.Location = New System.Drawing.Point(400, 155)
        Me.lblTotalBalanceLabel.Name = "lblTotalBalanceLabel"
        Me.lblTotalBalanceLabel.Size = New System.Drawing.Size(80, 23)
        Me.lblTotalBalanceLabel.TabIndex = 15
        Me.lblTotalBalanceLabel.Text = "Total Balance:"
        Me.lblTotalBalanceLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'dgSavingsRegister
        '
        Me.dgSavingsRegister.AllowSorting = False
        Me.dgSavingsRegister.DataMember = ""
        Me.dgSavingsRegister.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.dgSavingsRegister.Location = New System.Drawing.Point(112, 0)
        Me.dgSavingsRegister.Name = "dgSavingsRegister"
        Me.dgSavingsRegister.PreferredColumnWidth = 105
        Me.dgSavingsRegister.ReadOnly = True
        Me.dgSavingsRegister.RowHeadersVisible = False
        Me.dgSavingsRegister.Size = New System.Drawing.Size(464, 152)
        Me.dgSavingsRegister.TabIndex = 14
        '
        'lstAccounts
        '
        Me.lstAccounts.Location = New System.Drawing.Point(0, 0)
        Me.lstAccounts.Name = "lstAccounts"
        Me.lstAccounts.Size = New System.Drawing.Size(112, 173)
        Me.lstAccounts.TabIndex = 13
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
        Me.btnAdd.Location = New System.Drawing.Point(120, 152)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(80, 40)
        Me.btnAdd.TabIndex = 22
        Me.btnAdd.Text = "Add"
        Me.btnAdd.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnAdd.TextColor = System.Drawing.Color.White
        Me.btnAdd.TextColorDisabled = System.Drawing.Color.Black
        Me.btnAdd.TextColorDown = System.Drawing.Color.Black
        Me.btnAdd.TextColorHover = System.Drawing.Color.Black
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
        Me.btnEdit.Location = New System.Drawing.Point(216, 152)
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.Size = New System.Drawing.Size(80, 40)
        Me.btnEdit.TabIndex = 23
        Me.btnEdit.Text = "Edit"
        Me.btnEdit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnEdit.TextColor = System.Drawing.Color.White
        Me.btnEdit.TextColorDisabled = System.Drawing.Color.Black
        Me.btnEdit.TextColorDown = System.Drawing.Color.Black
        Me.btnEdit.TextColorHover = System.Drawing.Color.Black
        '
        'btnDelete
        '
        Me.btnDelete.BackColor = System.Drawing.Color.Transparent
        Me.btnDelete.ButtonColor = System.Drawing.Color.Green
        Me.btnDelete.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnDelete.ButtonColorDown = System.Drawing.Color.DarkGreen
        Me.btnDelete.ButtonColorHover = System.Drawing.Color.LimeGreen
        Me.btnDelete.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.btnDelete.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnDelete.Location = New System.Drawing.Point(312, 152)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(80, 40)
        Me.btnDelete.TabIndex = 24
        Me.btnDelete.Text = "Delete"
        Me.btnDelete.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnDelete.TextColor = System.Drawing.Color.White
        Me.btnDelete.TextColorDisabled = System.Drawing.Color.Black
        Me.btnDelete.TextColorDown = System.Drawing.Color.Black
        Me.btnDelete.TextColorHover = System.Drawing.Color.Black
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
        Me.btnReturn.Location = New System.Drawing.Point(480, 312)
        Me.btnReturn.Name = "btnReturn"
        Me.btnReturn.Size = New System.Drawing.Size(80, 40)
        Me.btnReturn.TabIndex = 25
        Me.btnReturn.Text = "Close"
        Me.btnReturn.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnReturn.TextColor = System.Drawing.Color.White
        Me.btnReturn.TextColorDisabled = System.Drawing.Color.Black
        Me.btnReturn.TextColorDown = System.Drawing.Color.Black
        Me.btnReturn.TextColorHover = System.Drawing.Color.Black
        '
        'imgLogo
        '
        Me.imgLogo.Image = CType(resources.GetObject("imgLogo.Image"), System.Drawing.Image)
        Me.imgLogo.Location = New System.Drawing.Point(328, 192)
        Me.imgLogo.Name = "imgLogo"
        Me.imgLogo.Size = New System.Drawing.Size(216, 136)
        Me.imgLogo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgLogo.TabIndex = 26
        Me.imgLogo.TabStop = False
        '
        'frmSavingsRegister
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.Gray
        Me.ClientSize = New System.Drawing.Size(576, 357)
        Me.ControlBox = False
        Me.Controls.Add(Me.btnReturn)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.btnEdit)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.grpTransfer)
        Me.Controls.Add(Me.lblTotalBalance)
        Me.Controls.Add(Me.lblTotalBalanceLabel)
        Me.Controls.Add(Me.dgSavingsRegister)
        Me.Controls.Add(Me.lstAccounts)
        Me.Controls.Add(Me.imgLogo)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmSavingsRegister"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Savings Register"
        Me.grpTransfer.ResumeLayout(False)
        CType(Me.dgSavingsRegister, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
