Partial Class frmCheckRegister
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
    Friend WithEvents lstAccounts As System.Windows.Forms.ListBox
    Friend WithEvents dgCheckRegister As System.Windows.Forms.DataGrid
    Friend WithEvents lblTotalBalanceLabel As System.Windows.Forms.Label
    Friend WithEvents lblTotalBalance As System.Windows.Forms.Label
    Friend WithEvents grpTransfer As System.Windows.Forms.GroupBox
    Friend WithEvents lstOtherAccounts As System.Windows.Forms.ListBox
    Friend WithEvents lblAmtToTransferLabel As System.Windows.Forms.Label
    Friend WithEvents grpMonthlyTransactions As System.Windows.Forms.GroupBox
    Friend WithEvents grpReports As System.Windows.Forms.GroupBox
    Friend WithEvents dgMonthlyTransactions As System.Windows.Forms.DataGrid
    Friend WithEvents cboCategories As System.Windows.Forms.ComboBox
    Friend WithEvents lblBy As System.Windows.Forms.Label
    Friend WithEvents lblTotal As System.Windows.Forms.Label
    Friend WithEvents lblLastTotal As System.Windows.Forms.Label
    Friend WithEvents lblCurrentTotal As System.Windows.Forms.Label
    Friend WithEvents lbl6LastTotal As System.Windows.Forms.Label
    Friend WithEvents lbl5LastTotal As System.Windows.Forms.Label
    Friend WithEvents lbl4LastTotal As System.Windows.Forms.Label
    Friend WithEvents lbl3LastTotal As System.Windows.Forms.Label
    Friend WithEvents lbl2LastTotal As System.Windows.Forms.Label
    Friend WithEvents lbl6LastTotalLabel As System.Windows.Forms.Label
    Friend WithEvents lbl5LastTotalLabel As System.Windows.Forms.Label
    Friend WithEvents lbl4LastTotalLabel As System.Windows.Forms.Label
    Friend WithEvents lbl3LastTotalLabel As System.Windows.Forms.Label
    Friend WithEvents lbl2LastTotalLabel As System.Windows.Forms.Label
    Friend WithEvents lblLastTotalLabel As System.Windows.Forms.Label
    Friend WithEvents lblCurrentTotalLabel As System.Windows.Forms.Label
    Friend WithEvents txtAmountToTransfer As System.Windows.Forms.TextBox
    Friend WithEvents lblTransferReason As System.Windows.Forms.Label
    Friend WithEvents txtTransferReason As System.Windows.Forms.TextBox
    Friend WithEvents cboType As System.Windows.Forms.ComboBox
    Friend WithEvents btnAdd As GlassButton.GlassButton
    Friend WithEvents btnEdit As GlassButton.GlassButton
    Friend WithEvents btnDelete As GlassButton.GlassButton
    Friend WithEvents btnAddMonthly As GlassButton.GlassButton
    Friend WithEvents btnEditMonthly As GlassButton.GlassButton
    Friend WithEvents btnDeleteMonthly As GlassButton.GlassButton
    Friend WithEvents btnTransfer As GlassButton.GlassButton
    Friend WithEvents btnReport As GlassButton.GlassButton
    Friend WithEvents btnReturn As GlassButton.GlassButton
    Friend WithEvents imgLogo As System.Windows.Forms.PictureBox
    Friend WithEvents rdoYear As System.Windows.Forms.RadioButton
    Friend WithEvents rdoMonth As System.Windows.Forms.RadioButton
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmCheckRegister))
        Me.lstAccounts = New System.Windows.Forms.ListBox()
        Me.dgCheckRegister = New System.Windows.Forms.DataGrid()
        Me.lblTotalBalanceLabel = New System.Windows.Forms.Label()
        Me.lblTotalBalance = New System.Windows.Forms.Label()
        Me.grpTransfer = New System.Windows.Forms.GroupBox()
        Me.txtTransferReason = New System.Windows.Forms.TextBox()
        Me.lblTransferReason = New System.Windows.Forms.Label()
        Me.txtAmountToTransfer = New System.Windows.Forms.TextBox()
        Me.lblAmtToTransferLabel = New System.Windows.Forms.Label()
        Me.lstOtherAccounts = New System.Windows.Forms.ListBox()
        Me.cboType = New System.Windows.Forms.ComboBox()
        Me.btnTransfer = New GlassButton.GlassButton()
        Me.grpMonthlyTransactions = New System.Windows.Forms.GroupBox()
        Me.dgMonthlyTransactions = New System.Windows.Forms.DataGrid()
        Me.btnAddMonthly = New GlassButton.GlassButton()
        Me.btnEditMonthly = New GlassButton.GlassButton()
        Me.btnDeleteMonthly = New GlassButton.GlassButton()
        Me.grpReports = New System.Windows.Forms.GroupBox()
        Me.lbl6LastTotal = New System.Windows.Forms.Label()
        Me.lbl5LastTotal = New System.Windows.Forms.Label()
        Me.lbl4LastTotal = New System.Windows.Forms.Label()
        Me.lbl3LastTotal = New System.Windows.Forms.Label()
        Me.lbl2LastTotal = New System.Windows.Forms.Label()
        Me.lblLastTotal = New System.Windows.Forms.Label()
        Me.lblCurrentTotal = New System.Windows.Forms.Label()
        Me.lbl6LastTotalLabel = New System.Windows.Forms.Label()
        Me.lbl5LastTotalLabel = New System.Windows.Forms.Label()
        Me.lbl4LastTotalLabel = New System.Windows.Forms.Label()
        Me.lbl3LastTotalLabel = New System.Windows.Forms.Label()
        Me.lbl2LastTotalLabel = New System.Windows.Forms.Label()
        Me.lblLastTotalLabel = New System.Windows.Forms.Label()
        Me.lblCurrentTotalLabel = New System.Windows.Forms.Label()
        Me.lblTotal = New System.Windows.Forms.Label()
        Me.rdoYear = New System.Windows.Forms.RadioButton()
        Me.rdoMonth = New System.Windows.Forms.RadioButton()
        Me.lblBy = New System.Windows.Forms.Label()
        Me.cboCategories = New System.Windows.Forms.ComboBox()
        Me.btnReport = New GlassButton.GlassButton()
        Me.btnAdd = New GlassButton.GlassButton()
        Me.btnEdit = New GlassButton.GlassButton()
        Me.btnDelete = New GlassButton.GlassButton()
        Me.btnReturn = New GlassButton.GlassButton()
        Me.imgLogo = New System.Windows.Forms.PictureBox()
        CType(Me.dgCheckRegister, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpTransfer.SuspendLayout()
        Me.grpMonthlyTransactions.SuspendLayout()
        CType(Me.dgMonthlyTransactions, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpReports.SuspendLayout()
        Me.SuspendLayout()
        '
        'lstAccounts
        '
        Me.lstAccounts.Location = New System.Drawing.Point(0, 0)
        Me.lstAccounts.Name = "lstAccounts"
        Me.lstAccounts.Size = New System.Drawing.Size(112, 186)
        Me.lstAccounts.TabIndex = 0
        '
        'dgCheckRegister
        '
        Me.dgCheckRegister.AllowSorting = False
        Me.dgCheckRegister.BackgroundColor = System.Drawing.Color.Gray
        Me.dgCheckRegister.DataMember = ""
        Me.dgCheckRegister.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.dgCheckRegister.Location = New System.Drawing.Point(112, 0)
        Me.dgCheckRegister.Name = "dgCheckRegister"
        Me.dgCheckRegister.PreferredColumnWidth = 105
        Me.dgCheckRegister.ReadOnly = True
        Me.dgCheckRegister.RowHeadersVisible = False
        Me.dgCheckRegister.Size = New System.Drawing.Size(568, 152)
        Me.dgCheckRegister.TabIndex = 1
        '
        'lblTotalBalanceLabel
        '
        Me.lblTotalBalanceLabel.ForeColor = System.Drawing.Color.White
        Me.lblTotalBalanceLabel.Location = New System.Drawing.Point(464, 160)
        Me.lblTotalBalanceLabel.Name = "lblTotalBalanceLabel"
        Me.lblTotalBalanceLabel.TabIndex = 3
        Me.lblTotalBalanceLabel.Text = "Total Balance:"
        Me.lblTotalBalanceLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTotalBalance
        '
        Me.lblTotalBalance.ForeColor = System.Drawing.Color.White
        Me.lblTotalBalance.Location = New System.Drawing.Point(568, 160)
        Me.lblTotalBalance.Name = "lblTotalBalance"
        Me.lblTotalBalance.TabIndex = 4
        Me.lblTotalBalance.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        Me.grpTransfer.Size = New System.Drawing.Size(144, 296)
        Me.grpTransfer.TabIndex = 5
        Me.grpTransfer.TabStop = False
        Me.grpTransfer.Text = "Transfer Money"
        '
        'txtTransferReason
        '
        Me.txtTransferReason.Location = New System.Drawing.Point(72, 192)
        Me.txtTransferReason.Name = "txtTransferReason"
        Me.txtTransferReason.Size = New System.Drawing.Size(56, 20)
        Me.txtTransferReason.TabIndex = 6
        Me.txtTransferReason.Text = ""
        '
        'lblTransferReason
        '
        Me.lblTransferReason.ForeColor = System.Drawing.Color.White
        Me.lblTransferReason.Location = New System.Drawing.Point(8, 192)
        Me.lblTransferReason.Name = "lblTransferReason"
        Me.lblTransferReason.Size = New System.Drawing.Size(56, 23)
        Me.lblTransferReason.TabIndex = 5
        Me.lblTransferReason.Text = "Reason:"
        '
        'txtAmountToTransfer
        '
        Me.txtAmountToTransfer.Location = New System.Drawing.Point(72, 216)
        Me.txtAmountToTransfer.Name = "txtAmountToTransfer"
        Me.txtAmountToTransfer.Size = New System.Drawing.Size(56, 20)
        Me.txtAmountToTransfer.TabIndex = 4
        Me.txtAmountToTransfer.Text = "0"
        '
        'lblAmtToTransferLabel
        '
        Me.lblAmtToTransferLabel.ForeColor = System.Drawing.Color.White
        Me.lblAmtToTransferLabel.Location = New System.Drawing.Point(8, 216)
        Me.lblAmtToTransferLabel.Name = "lblAmtToTransferLabel"
        Me.lblAmtToTransferLabel.Size = New System.Drawing.Size(56, 32)
        Me.lblAmtToTransferLabel.TabIndex = 1
        Me.lblAmtToTransferLabel.Text = "Amount to Transfer:"
        '
        'lstOtherAccounts
        '
        Me.lstOtherAccounts.Location = New System.Drawing.Point(8, 48)
        Me.lstOtherAccounts.Name = "lstOtherAccounts"
        Me.lstOtherAccounts.Size = New System.Drawing.Size(128, 134)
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
        Me.btnTransfer.Location = New System.Drawing.Point(32, 248)
        Me.btnTransfer.Name = "btnTransfer"
        Me.btnTransfer.Size = New System.Drawing.Size(80, 40)
        Me.btnTransfer.TabIndex = 24
        Me.btnTransfer.Text = "Transfer"
        Me.btnTransfer.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnTransfer.TextColor = System.Drawing.Color.White
        Me.btnTransfer.TextColorDisabled = System.Drawing.Color.Black
        Me.btnTransfer.TextColorDown = System.Drawing.Color.Black
        Me.btnTransfer.TextColorHover = System.Drawing.Color.Black
        '
        'grpMonthlyTransactions
        '
        Me.grpMonthlyTransactions.Controls.Add(Me.dgMonthlyTransactions)
        Me.grpMonthlyTransactions.Controls.Add(Me.btnAddMonthly)
        Me.grpMonthlyTransactions.Controls.Add(Me.btnEditMonthly)
        Me.grpMonthlyTransactions.Controls.Add(Me.btnDeleteMonthly)
        Me.grpMonthlyTransactions.ForeColor = System.Drawing.Color.LimeGreen
        Me.grpMonthlyTransactions.Location = New System.Drawing.Point(160, 192)
        Me.grpMonthlyTransactions.Name = "grpMonthlyTransactions"
        Me.grpMonthlyTransactions.Size = New System.Drawing.Size(408, 168)
        Me.grpMonthlyTransactions.TabIndex = 6
        Me.grpMonthlyTransactions.TabStop = False
        Me.grpMonthlyTransactions.Text = "Monthly Transactions"
        '
        'dgMonthlyTransactions
        '
        Me.dgMonthlyTransactions.AllowSorting = False
        Me.dgMonthlyTransactions.BackgroundColor = System.Drawing.Color.Gray
        Me.dgMonthlyTransactions.DataMember = ""
        Me.dgMonthlyTransactions.ForeColor = System.Drawing.SystemColors.WindowText
        Me.dgMonthlyTransactions.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.dgMonthlyTransactions.Location = New System.Drawing.Point(8, 16)
        Me.dgMonthlyTransactions.Name = "dgMonthlyTransactions"
        Me.dgMonthlyTransactions.PreferredColumnWidth = 105
        Me.dgMonthlyTransactions.ReadOnly = True
        Me.dgMonthlyTransactions.Size = New System.Drawing.Size(392, 112)
        Me.dgMonthlyTransactions.TabIndex = 0
        '
        'btnAddMonthly
        '
        Me.btnAddMonthly.BackColor = System.Drawing.Color.Transparent
        Me.btnAddMonthly.ButtonColor = System.Drawing.Color.Green
        Me.btnAddMonthly.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnAddMonthly.ButtonColorDown = System.Drawing.Color.DarkGreen
        Me.btnAddMonthly.ButtonColorHover = System.Drawing.Color.LimeGreen
        Me.btnAddMonthly.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.btnAddMonthly.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnAddMonthly.Location = New System.Drawing.Point(16, 128)
        Me.btnAddMonthly.Name = "btnAddMonthly"
        Me.btnAddMonthly.Size = New System.Drawing.Size(80, 40)
        Me.btnAddMonthly.TabIndex = 22
        Me.btnAddMonthly.Text = "Add"
        Me.btnAddMonthly.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnAddMonthly.TextColor = System.Drawing.Color.White
        Me.btnAddMonthly.TextColorDisabled = System.Drawing.Color.Black
        Me.btnAddMonthly.TextColorDown = System.Drawing.Color.Black
        Me.btnAddMonthly.TextColorHover = System.Drawing.Color.Black
        '
        'btnEditMonthly
        '
        Me.btnEditMonthly.BackColor = System.Drawing.Color.Transparent
        Me.btnEditMonthly.ButtonColor = System.Drawing.Color.Green
        Me.btnEditMonthly.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnEditMonthly.ButtonColorDown = System.Drawing.Color.DarkGreen
        Me.btnEditMonthly.ButtonColorHover = System.Drawing.Color.LimeGreen
        Me.btnEditMonthly.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.btnEditMonthly.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnEditMonthly.Location = New System.Drawing.Point(112, 128)
        Me.btnEditMonthly.Name = "btnEditMonthly"
        Me.btnEditMonthly.Size = New System.Drawing.Size(80, 40)
        Me.btnEditMonthly.TabIndex = 22
        Me.btnEditMonthly.Text = "Edit"
        Me.btnEditMonthly.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnEditMonthly.TextColor = System.Drawing.Color.White
        Me.btnEditMonthly.TextColorDisabled = System.Drawing.Color.Black
        Me.btnEditMonthly.TextColorDown = System.Drawing.Color.Black
        Me.btnEditMonthly.TextColorHover = System.Drawing.Color.Black
        '
        'btnDeleteMonthly
        '
        Me.btnDeleteMonthly.BackColor = System.Drawing.Color.Transparent
        Me.btnDeleteMonthly.ButtonColor = System.Drawing.Color.Green
        Me.btnDeleteMonthly.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnDeleteMonthly.ButtonColorDown = System.Drawing.Color.DarkGreen
        Me.btnDeleteMonthly.ButtonColorHover = System.Drawing.Color.LimeGreen
        Me.btnDeleteMonthly.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.btnDeleteMonthly.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnDeleteMonthly.Location = New System.Drawing.Point(208, 128)
        Me.btnDeleteMonthly.Name = "btnDeleteMonthly"
        Me.btnDeleteMonthly.Size = New System.Drawing.Size(80, 40)
        Me.btnDeleteMonthly.TabIndex = 24
        Me.btnDeleteMonthly.Text = "Delete"
        Me.btnDeleteMonthly.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnDeleteMonthly.TextColor = System.Drawing.Color.White
        Me.btnDeleteMonthly.TextColorDisabled = System.Drawing.Color.Black
        Me.btnDeleteMonthly.TextColorDown = System.Drawing.Color.Black
        Me.btnDeleteMonthly.TextColorHover = System.Drawing.Color.Black
        '
        'grpReports
        '
        Me.grpReports.Controls.Add(Me.lbl6LastTotal)
        Me.grpReports.Controls.Add(Me.lbl5LastTotal)
        Me.grpReports.Controls.Add(Me.lbl4LastTotal)
        Me.grpReports.Controls.Add(Me.lbl3LastTotal)
        Me.grpReports.Controls.Add(Me.lbl2LastTotal)
        Me.grpReports.Controls.Add(Me.lblLastTotal)
        Me.grpReports.Controls.Add(Me.lblCurrentTotal)
        Me.grpReports.Controls.Add(Me.lbl6LastTotalLabel)
        Me.grpReports.Controls.Add(Me.lbl5LastTotalLabel)
        Me.grpReports.Controls.Add(Me.lbl4LastTotalLabel)
        Me.grpReports.Controls.Add(Me.lbl3LastTotalLabel)
        Me.grpReports.Controls.Add(Me.lbl2LastTotalLabel)
        Me.grpReports.Controls.Add(Me.lblLastTotalLabel)
        Me.grpReports.Controls.Add(Me.lblCurrentTotalLabel)
        Me.grpReports.Controls.Add(Me.lblTotal)
        Me.grpReports.Controls.Add(Me.lblBy)
        Me.grpReports.Controls.Add(Me.cboCategories)
        Me.grpReports.Controls.Add(Me.btnReport)
        Me.grpReports.Controls.Add(Me.rdoYear)
        Me.grpReports.Controls.Add(Me.rdoMonth)
        Me.grpReports.ForeColor = System.Drawing.Color.Lime
        Me.grpReports.Location = New System.Drawing.Point(160, 368)
        Me.grpReports.Name = "grpReports"
        Me.grpReports.Size = New System.Drawing.Size(408, 240)
        Me.grpReports.TabIndex = 7
        Me.grpReports.TabStop = False
        Me.grpReports.Text = "Reports"
        '
        'lbl6LastTotal
        '
        Me.lbl6LastTotal.ForeColor = System.Drawing.Color.White
        Me.lbl6LastTotal.Location = New System.Drawing.Point(336, 208)
        Me.lbl6LastTotal.Name = "lbl6LastTotal"
        Me.lbl6LastTotal.Size = New System.Drawing.Size(64, 24)
        Me.lbl6LastTotal.TabIndex = 19
        Me.lbl6LastTotal.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl5LastTotal
        '
        Me.lbl5LastTotal.ForeColor = System.Drawing.Color.White
        Me.lbl5LastTotal.Location = New System.Drawing.Point(336, 176)
        Me.lbl5LastTotal.Name = "lbl5LastTotal"
        Me.lbl5LastTotal.Size = New System.Drawing.Size(64, 24)
        Me.lbl5LastTotal.TabIndex = 18
        Me.lbl5LastTotal.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl4LastTotal
        '
        Me.lbl4LastTotal.ForeColor = System.Drawing.Color.White
        Me.lbl4LastTotal.Location = New System.Drawing.Point(336, 144)
        Me.lbl4LastTotal.Name = "lbl4LastTotal"
        Me.lbl4LastTotal.Size = New System.Drawing.Size(64, 24)
        Me.lbl4LastTotal.TabIndex = 17
        Me.lbl4LastTotal.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl3LastTotal
        '
        Me.lbl3LastTotal.ForeColor = System.Drawing.Color.White
        Me.lbl3LastTotal.Location = New System.Drawing.Point(336, 112)
        Me.lbl3LastTotal.Name = "lbl3LastTotal"
        Me.lbl3LastTotal.Size = New System.Drawing.Size(64, 24)
        Me.lbl3LastTotal.TabIndex = 16
        Me.lbl3LastTotal.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl2LastTotal
        '
        Me.lbl2LastTotal.ForeColor = System.Drawing.Color.White
        Me.lbl2LastTotal.Location = New System.Drawing.Point(336, 80)
        Me.lbl2LastTotal.Name = "lbl2LastTotal"
        Me.lbl2LastTotal.Size = New System.Drawing.Size(64, 24)
        Me.lbl2LastTotal.TabIndex = 15
        Me.lbl2LastTotal.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblLastTotal
        '
        Me.lblLastTotal.ForeColor = System.Drawing.Color.White
        Me.lblLastTotal.Location = New System.Drawing.Point(336, 48)
        Me.lblLastTotal.Name = "lblLastTotal"
        Me.lblLastTotal.Size = New System.Drawing.Size(64, 24)
        Me.lblLastTotal.TabIndex = 14
        Me.lblLastTotal.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCurrentTotal
        '
        Me.lblCurrentTotal.ForeColor = System.Drawing.Color.White
        Me.lblCurrentTotal.Location = New System.Drawing.Point(336, 16)
        Me.lblCurrentTotal.Name = "lblCurrentTotal"
        Me.lblCurrentTotal.Size = New System.Drawing.Size(64, 24)
        Me.lblCurrentTotal.TabIndex = 13
        Me.lblCurrentTotal.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl6LastTotalLabel
        '
        Me.lbl6LastTotalLabel.ForeColor = System.Drawing.Color.White
        Me.lbl6LastTotalLabel.Location = New System.Drawing.Point(128, 208)
        Me.lbl6LastTotalLabel.Name = "lbl6LastTotalLabel"
        Me.lbl6LastTotalLabel.Size = New System.Drawing.Size(192, 24)
        Me.lbl6LastTotalLabel.TabIndex = 12
        Me.lbl6LastTotalLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl5LastTotalLabel
        '
        Me.lbl5LastTotalLabel.ForeColor = System.Drawing.Color.White
        Me.lbl5LastTotalLabel.Location = New System.Drawing.Point(128, 176)
        Me.lbl5LastTotalLabel.Name = "lbl5LastTotalLabel"
        Me.lbl5LastTotalLabel.Size = New System.Drawing.Size(192, 24)
        Me.lbl5LastTotalLabel.TabIndex = 11
        Me.lbl5LastTotalLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl4LastTotalLabel
        '
        Me.lbl4LastTotalLabel.ForeColor = System.Drawing.Color.White
        Me.lbl4LastTotalLabel.Location = New System.Drawing.Point(128, 144)
        Me.lbl4LastTotalLabel.Name = "lbl4LastTotalLabel"
        Me.lbl4LastTotalLabel.Size = New System.Drawing.Size(192, 24)
        Me.lbl4LastTotalLabel.TabIndex = 10
        Me.lbl4LastTotalLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl3LastTotalLabel
        '
        Me.lbl3LastTotalLabel.ForeColor = System.Drawing.Color.White
        Me.lbl3LastTotalLabel.Location = New System.Drawing.Point(128, 112)
        Me.lbl3LastTotalLabel.Name = "lbl3LastTotalLabel"
        Me.lbl3LastTotalLabel.Size = New System.Drawing.Size(192, 24)
        Me.lbl3LastTotalLabel.TabIndex = 9
        Me.lbl3LastTotalLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl2LastTotalLabel
        '
        Me.lbl2LastTotalLabel.ForeColor = System.Drawing.Color.White
        Me.lbl2LastTotalLabel.Location = New System.Drawing.Point(128, 80)
        Me.lbl2LastTotalLabel.Name = "lbl2LastTotalLabel"
        Me.lbl2LastTotalLabel.Size = New System.Drawing.Size(192, 24)
        Me.lbl2LastTotalLabel.TabIndex = 8
        Me.lbl2LastTotalLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblLastTotalLabel
        '
        Me.lblLastTotalLabel.ForeColor = System.Drawing.Color.White
        Me.lblLastTotalLabel.Location = New System.Drawing.Point(128, 48)
        Me.lblLastTotalLabel.Name = "lblLastTotalLabel"
        Me.lblLastTotalLabel.Size = New System.Drawing.Size(192, 24)
        Me.lblLastTotalLabel.TabIndex = 7
        Me.lblLastTotalLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCurrentTotalLabel
        '
        Me.lblCurrentTotalLabel.ForeColor = System.Drawing.Color.White
        Me.lblCurrentTotalLabel.Location = New System.Drawing.Point(128, 16)
        Me.lblCurrentTotalLabel.Name = "lblCurrentTotalLabel"
        Me.lblCurrentTotalLabel.Size = New System.Drawing.Size(192, 24)
        Me.lblCurrentTotalLabel.TabIndex = 6
        Me.lblCurrentTotalLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTotal
        '
        Me.lblTotal.ForeColor = System.Drawing.Color.White
        Me.lblTotal.Location = New System.Drawing.Point(8, 16)
        Me.lblTotal.Name = "lblTotal"
        Me.lblTotal.Size = New System.Drawing.Size(40, 16)
        Me.lblTotal.TabIndex = 5
        Me.lblTotal.Text = "Total"
        '
        'rdoYear
        '
        Me.rdoYear.ForeColor = System.Drawing.Color.White
        Me.rdoYear.Location = New System.Drawing.Point(8, 112)
        Me.rdoYear.Name = "rdoYear"
        Me.rdoYear.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.rdoYear.Size = New System.Drawing.Size(56, 16)
        Me.rdoYear.TabIndex = 3
        Me.rdoYear.Text = "Year"
        Me.rdoYear.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'rdoMonth
        '
        Me.rdoMonth.Checked = True
        Me.rdoMonth.ForeColor = System.Drawing.Color.White
        Me.rdoMonth.Location = New System.Drawing.Point(8, 88)
        Me.rdoMonth.Name = "rdoMonth"
        Me.rdoMonth.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.rdoMonth.Size = New System.Drawing.Size(56, 16)
        Me.rdoMonth.TabIndex = 2
        Me.rdoMonth.TabStop = True
        Me.rdoMonth.Text = "Month"
        Me.rdoMonth.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblBy
        '
        Me.lblBy.ForeColor = System.Drawing.Color.White
        Me.lblBy.Location = New System.Drawing.Point(8, 64)
        Me.lblBy.Name = "lblBy"
        Me.lblBy.Size = New System.Drawing.Size(48, 16)
        Me.lblBy.TabIndex = 1
        Me.lblBy.Text = "by"
        '
        'cboCategories
        '
        Me.cboCategories.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCategories.ForeColor = System.Drawing.Color.Black
        Me.cboCategories.Items.AddRange(New Object() {"Deposit", "Withdrawal", "Income", "Transfer", "Rent", "Mortgage", "Utilities", "Food", "Business", "Transportation", "Medical/Insurance", "Charities", "Entertainment", "Other"})
        Me.cboCategories.Location = New System.Drawing.Point(8, 40)
        Me.cboCategories.Name = "cboCategories"
        Me.cboCategories.Size = New System.Drawing.Size(104, 21)
        Me.cboCategories.TabIndex = 0
        '
        'btnReport
        '
        Me.btnReport.BackColor = System.Drawing.Color.Transparent
        Me.btnReport.ButtonColor = System.Drawing.Color.Green
        Me.btnReport.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnReport.ButtonColorDown = System.Drawing.Color.DarkGreen
        Me.btnReport.ButtonColorHover = System.Drawing.Color.LimeGreen
        Me.btnReport.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnReport.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnReport.Location = New System.Drawing.Point(8, 176)
        Me.btnReport.Name = "btnReport"
        Me.btnReport.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.btnReport.Size = New System.Drawing.Size(88, 48)
        Me.btnReport.TabIndex = 24
        Me.btnReport.Text = "Generate Report"
        Me.btnReport.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnReport.TextColor = System.Drawing.Color.White
        Me.btnReport.TextColorDisabled = System.Drawing.Color.Black
        Me.btnReport.TextColorDown = System.Drawing.Color.Black
        Me.btnReport.TextColorHover = System.Drawing.Color.Black
        Me.btnReport.TextPadding_X = 6
        Me.btnReport.TextPadding_Y = 9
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
        Me.btnAdd.Location = New System.Drawing.Point(136, 152)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(80, 40)
        Me.btnAdd.TabIndex = 19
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
        Me.btnEdit.Location = New System.Drawing.Point(232, 152)
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.Size = New System.Drawing.Size(80, 40)
        Me.btnEdit.TabIndex = 20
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
        Me.btnDelete.Location = New System.Drawing.Point(328, 152)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(80, 40)
        Me.btnDelete.TabIndex = 21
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
        Me.btnReturn.Location = New System.Drawing.Point(584, 568)
        Me.btnReturn.Name = "btnReturn"
        Me.btnReturn.Size = New System.Drawing.Size(80, 40)
        Me.btnReturn.TabIndex = 24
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
        Me.imgLogo.Location = New System.Drawing.Point(0, 496)
        Me.imgLogo.Name = "imgLogo"
        Me.imgLogo.Size = New System.Drawing.Size(176, 120)
        Me.imgLogo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgLogo.TabIndex = 25
        Me.imgLogo.TabStop = False
        '
        'frmCheckRegister
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.Gray
        Me.ClientSize = New System.Drawing.Size(680, 613)
        Me.ControlBox = False
        Me.Controls.Add(Me.btnReturn)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.btnEdit)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.grpMonthlyTransactions)
        Me.Controls.Add(Me.grpTransfer)
        Me.Controls.Add(Me.lblTotalBalance)
        Me.Controls.Add(Me.lblTotalBalanceLabel)
        Me.Controls.Add(Me.dgCheckRegister)
        Me.Controls.Add(Me.lstAccounts)
        Me.Controls.Add(Me.grpReports)
        Me.Controls.Add(Me.imgLogo)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmCheckRegister"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Check Register"
        CType(Me.dgCheckRegister, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpTransfer.ResumeLayout(False)
        Me.grpMonthlyTransactions.ResumeLayout(False)
        CType(Me.dgMonthlyTransactions, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpReports.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
