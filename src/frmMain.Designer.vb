<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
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

    Friend WithEvents grpRegisters As System.Windows.Forms.GroupBox
    Friend WithEvents grpPlanners As System.Windows.Forms.GroupBox
    Friend WithEvents grpTools As System.Windows.Forms.GroupBox
    Friend WithEvents mnuFile As System.Windows.Forms.MenuItem
    Friend WithEvents mnuFileLogOff As System.Windows.Forms.MenuItem
    Friend WithEvents mnuFileExit As System.Windows.Forms.MenuItem
    Friend WithEvents mnuRegister As System.Windows.Forms.MenuItem
    Friend WithEvents mnuRegisterCheckReg As System.Windows.Forms.MenuItem
    Friend WithEvents mnuRegisterSaveReg As System.Windows.Forms.MenuItem
    Friend WithEvents mnuPlan As System.Windows.Forms.MenuItem
    Friend WithEvents mnuPlanSav As System.Windows.Forms.MenuItem
    Friend WithEvents mnuPlanBorrow As System.Windows.Forms.MenuItem
    Friend WithEvents mnuPlanPersonal As System.Windows.Forms.MenuItem
    Friend WithEvents mnuPlanLongTerm As System.Windows.Forms.MenuItem
    Friend WithEvents mnuTools As System.Windows.Forms.MenuItem
    Friend WithEvents mnuToolsNetWorth As System.Windows.Forms.MenuItem
    Friend WithEvents mnuToolsFinancial As System.Windows.Forms.MenuItem
    Friend WithEvents mnuToolsUsers As System.Windows.Forms.MenuItem
    Friend WithEvents mnuHelp As System.Windows.Forms.MenuItem
    Friend WithEvents mnuHelpAbout As System.Windows.Forms.MenuItem
    Friend WithEvents btnCheckRegister As GlassButton.GlassButton
    Friend WithEvents btnSavingRegister As GlassButton.GlassButton
    Friend WithEvents btnSavingPlanner As GlassButton.GlassButton
    Friend WithEvents btnBorrowingPlanner As GlassButton.GlassButton
    Friend WithEvents btnBudgetPlanner As GlassButton.GlassButton
    Friend WithEvents btnLongTerm As GlassButton.GlassButton
    Friend WithEvents btnNetWorth As GlassButton.GlassButton
    Friend WithEvents btnFinancialStatistics As GlassButton.GlassButton
    Friend WithEvents btnUsers As GlassButton.GlassButton
    Friend WithEvents btnLogOff As GlassButton.GlassButton
    Friend WithEvents btnExit As GlassButton.GlassButton
    Friend WithEvents mnuToolsAccount As System.Windows.Forms.MenuItem
    Friend WithEvents btnAccounts As GlassButton.GlassButton
    Friend WithEvents mnuMain As System.Windows.Forms.MainMenu
    Friend WithEvents lblSR As System.Windows.Forms.Label
    Friend WithEvents lblCR As System.Windows.Forms.Label
    Friend WithEvents lblLO As System.Windows.Forms.Label
    Friend WithEvents lblMP As System.Windows.Forms.Label
    Friend WithEvents lblBP As System.Windows.Forms.Label
    Friend WithEvents lblSP As System.Windows.Forms.Label
    Friend WithEvents lblAM As System.Windows.Forms.Label
    Friend WithEvents lblUM As System.Windows.Forms.Label
    Friend WithEvents lblFS As System.Windows.Forms.Label
    Friend WithEvents lblNW As System.Windows.Forms.Label
    Friend WithEvents imgLogo As System.Windows.Forms.PictureBox
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmMain))
        Me.mnuMain = New System.Windows.Forms.MainMenu()
        Me.mnuFile = New System.Windows.Forms.MenuItem()
        Me.mnuFileLogOff = New System.Windows.Forms.MenuItem()
        Me.mnuFileExit = New System.Windows.Forms.MenuItem()
        Me.mnuRegister = New System.Windows.Forms.MenuItem()
        Me.mnuRegisterCheckReg = New System.Windows.Forms.MenuItem()
        Me.mnuRegisterSaveReg = New System.Windows.Forms.MenuItem()
        Me.mnuPlan = New System.Windows.Forms.MenuItem()
        Me.mnuPlanSav = New System.Windows.Forms.MenuItem()
        Me.mnuPlanBorrow = New System.Windows.Forms.MenuItem()
        Me.mnuPlanPersonal = New System.Windows.Forms.MenuItem()
        Me.mnuPlanLongTerm = New System.Windows.Forms.MenuItem()
        Me.mnuTools = New System.Windows.Forms.MenuItem()
        Me.mnuToolsNetWorth = New System.Windows.Forms.MenuItem()
        Me.mnuToolsFinancial = New System.Windows.Forms.MenuItem()
        Me.mnuToolsUsers = New System.Windows.Forms.MenuItem()
        Me.mnuToolsAccount = New System.Windows.Forms.MenuItem()
        Me.mnuHelp = New System.Windows.Forms.MenuItem()
        Me.mnuHelpAbout = New System.Windows.Forms.MenuItem()
        Me.grpRegisters = New System.Windows.Forms.GroupBox()
        Me.lblSR = New System.Windows.Forms.Label()
        Me.lblCR = New System.Windows.Forms.Label()
        Me.btnCheckRegister = New GlassButton.GlassButton()
        Me.btnSavingRegister = New GlassButton.GlassButton()
        Me.grpPlanners = New System.Windows.Forms.GroupBox()
        Me.btnLongTerm = New GlassButton.GlassButton()
        Me.btnBudgetPlanner = New GlassButton.GlassButton()
        Me.btnBorrowingPlanner = New GlassButton.GlassButton()
        Me.btnSavingPlanner = New GlassButton.GlassButton()
        Me.lblLO = New System.Windows.Forms.Label()
        Me.lblMP = New System.Windows.Forms.Label()
        Me.lblBP = New System.Windows.Forms.Label()
        Me.lblSP = New System.Windows.Forms.Label()
        Me.grpTools = New System.Windows.Forms.GroupBox()
        Me.btnAccounts = New GlassButton.GlassButton()
        Me.lblAM = New System.Windows.Forms.Label()
        Me.btnUsers = New GlassButton.GlassButton()
        Me.btnFinancialStatistics = New GlassButton.GlassButton()
        Me.btnNetWorth = New GlassButton.GlassButton()
        Me.lblUM = New System.Windows.Forms.Label()
        Me.lblFS = New System.Windows.Forms.Label()
        Me.lblNW = New System.Windows.Forms.Label()
        Me.imgLogo = New System.Windows.Forms.PictureBox()
        Me.btnLogOff = New GlassButton.GlassButton()
        Me.btnExit = New GlassButton.GlassButton()
        Me.grpRegisters.SuspendLayout()
        Me.grpPlanners.SuspendLayout()
        Me.grpTools.SuspendLayout()
        Me.SuspendLayout()
        '
        'mnuMain
        '
        Me.mnuMain.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuFile, Me.mnuRegister, Me.mnuPlan, Me.mnuTools, Me.mnuHelp})
        '
        'mnuFile
        '
        Me.mnuFile.Index = 0
        Me.mnuFile.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuFileLogOff, Me.mnuFileExit})
        Me.mnuFile.Text = "File"
        '
        'mnuFileLogOff
        '
        Me.mnuFileLogOff.Index = 0
        Me.mnuFileLogOff.Text = "Log Off"
        '
        'mnuFileExit
        '
        Me.mnuFileExit.Index = 1
        Me.mnuFileExit.Text = "Exit"
        '
        'mnuRegister
        '
        Me.mnuRegister.Index = 1
        Me.mnuRegister.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuRegisterCheckReg, Me.mnuRegisterSaveReg})
        Me.mnuRegister.Text = "Registers"
        '
        'mnuRegisterCheckReg
        '
        Me.mnuRegisterCheckReg.Index = 0
        Me.mnuRegisterCheckReg.Text = "Check Register"
        '
        'mnuRegisterSaveReg
        '
        Me.mnuRegisterSaveReg.Index = 1
        Me.mnuRegisterSaveReg.Text = "Savings Register"
        '
        'mnuPlan
        '
        Me.mnuPlan.Index = 2
        Me.mnuPlan.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuPlanSav, Me.mnuPlanBorrow, Me.mnuPlanPersonal, Me.mnuPlanLongTerm})
        Me.mnuPlan.Text = "Planners"
        '
        'mnuPlanSav
        '
        Me.mnuPlanSav.Index = 0
        Me.mnuPlanSav.Text = "Savings Planner"
        '
        'mnuPlanBorrow
        '
        Me.mnuPlanBorrow.Index = 1
        Me.mnuPlanBorrow.Text = "Borrowing Planner"
        '
        'mnuPlanPersonal
        '
        Me.mnuPlanPersonal.Index = 2
        Me.mnuPlanPersonal.Text = "Personal Budget Planner"
        '
        'mnuPlanLongTerm
        '
        Me.mnuPlanLongTerm.Index = 3
        Me.mnuPlanLongTerm.Text = "Long-Term Obligations"
        '
        'mnuTools
        '
        Me.mnuTools.Index = 3
        Me.mnuTools.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuToolsNetWorth, Me.mnuToolsFinancial, Me.mnuToolsUsers, Me.mnuToolsAccount})
        Me.mnuTools.Text = "Tools"
        '
        'mnuToolsNetWorth
        '
        Me.mnuToolsNetWorth.Index = 0
        Me.mnuToolsNetWorth.Text = "Net Worth Calculator"
        '
        'mnuToolsFinancial
        '
        Me.mnuToolsFinancial.Index = 1
        Me.mnuToolsFinancial.Text = "Financial Statistics"
        '
        'mnuToolsUsers
        '
        Me.mnuToolsUsers.Index = 2
        Me.mnuToolsUsers.Text = "User Management"
        '
        'mnuToolsAccount
        '
        Me.mnuToolsAccount.Index = 3
        Me.mnuToolsAccount.Text = "Account Management"
        '
        'mnuHelp
        '
        Me.mnuHelp.Index = 4
        Me.mnuHelp.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuHelpAbout})
        Me.mnuHelp.Text = "Help"
        '
        'mnuHelpAbout
        '
        Me.mnuHelpAbout.Index = 0
        Me.mnuHelpAbout.Text = "About"
        '
        'grpRegisters
        '
        Me.grpRegisters.Controls.Add(Me.lblSR)
        Me.grpRegisters.Controls.Add(Me.lblCR)
        Me.grpRegisters.Controls.Add(Me.btnCheckRegister)
        Me.grpRegisters.Controls.Add(Me.btnSavingRegister)
        Me.grpRegisters.ForeColor = System.Drawing.Color.White
        Me.grpRegisters.Location = New System.Drawing.Point(8, 8)
        Me.grpRegisters.Name = "grpRegisters"
        Me.grpRegisters.Size = New System.Drawing.Size(200, 112)
        Me.grpRegisters.TabIndex = 0
        Me.grpRegisters.TabStop = False
        Me.grpRegisters.Text = "Registers"
        '
        'lblSR
        '
        Me.lblSR.ForeColor = System.Drawing.Color.White
        Me.lblSR.Location = New System.Drawing.Point(56, 64)
        Me.lblSR.Name = "lblSR"
        Me.lblSR.Size = New System.Drawing.Size(136, 32)
        Me.lblSR.TabIndex = 3
        Me.lblSR.Text = "Savings Register"
        Me.lblSR.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCR
        '
        Me.lblCR.ForeColor = System.Drawing.Color.White
        Me.lblCR.Location = New System.Drawing.Point(56, 24)
        Me.lblCR.Name = "lblCR"
        Me.lblCR.Size = New System.Drawing.Size(136, 32)
        Me.lblCR.TabIndex = 2
        Me.lblCR.Text = "Check Register"
        Me.lblCR.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnCheckRegister
        '
        Me.btnCheckRegister.BackColor = System.Drawing.Color.Transparent
        Me.btnCheckRegister.ButtonColor = System.Drawing.Color.Green
        Me.btnCheckRegister.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnCheckRegister.ButtonColorDown = System.Drawing.Color.DarkGreen
        Me.btnCheckRegister.ButtonColorHover = System.Drawing.Color.LimeGreen
        Me.btnCheckRegister.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.btnCheckRegister.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnCheckRegister.Location = New System.Drawing.Point(8, 16)
        Me.btnCheckRegister.Name = "btnCheckRegister"
        Me.btnCheckRegister.Size = New System.Drawing.Size(40, 40)
        Me.btnCheckRegister.TabIndex = 0
        Me.btnCheckRegister.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnCheckRegister.TextColor = System.Drawing.Color.Black
        Me.btnCheckRegister.TextColorDisabled = System.Drawing.Color.Black
        Me.btnCheckRegister.TextColorDown = System.Drawing.Color.Black
        Me.btnCheckRegister.TextColorHover = System.Drawing.Color.Black
        '
        'btnSavingRegister
        '
        Me.btnSavingRegister.BackColor = System.Drawing.Color.Transparent
        Me.btnSavingRegister.ButtonColor = System.Drawing.Color.Green
        Me.btnSavingRegister.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnSavingRegister.ButtonColorDown = System.Drawing.Color.DarkGreen
        Me.btnSavingRegister.ButtonColorHover = System.Drawing.Color.LimeGreen
        Me.btnSavingRegister.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.btnSavingRegister.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnSavingRegister.Location = New System.Drawing.Point(8, 64)
        Me.btnSavingRegister.Name = "btnSavingRegister"
        Me.btnSavingRegister.Size = New System.Drawing.Size(40, 40)
        Me.btnSavingRegister.TabIndex = 1
        Me.btnSavingRegister.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnSavingRegister.TextColor = System.Drawing.Color.Black
        Me.btnSavingRegister.TextColorDisabled = System.Drawing.Color.Black
        Me.btnSavingRegister.TextColorDown = System.Drawing.Color.Black
        Me.btnSavingRegister.TextColorHover = System.Drawing.Color.Black
        '
        'grpPlanners
        '
        Me.grpPlanners.Controls.Add(Me.btnLongTerm)
        Me.grpPlanners.Controls.Add(Me.btnBudgetPlanner)
        Me.grpPlanners.Controls.Add(Me.btnBorrowingPlanner)
        Me.grpPlanners.Controls.Add(Me.btnSavingPlanner)
        Me.grpPlanners.Controls.Add(Me.lblLO)
        Me.grpPlanners.Controls.Add(Me.lblMP)
        Me.grpPlanners.Controls.Add(Me.lblBP)
        Me.grpPlanners.Controls.Add(Me.lblSP)
        Me.grpPlanners.ForeColor = System.Drawing.Color.White
        Me.grpPlanners.Location = New System.Drawing.Point(8, 136)
        Me.grpPlanners.Name = "grpPlanners"
        Me.grpPlanners.Size = New System.Drawing.Size(200, 216)
        Me.grpPlanners.TabIndex = 1
        Me.grpPlanners.TabStop = False
        Me.grpPlanners.Text = "Planners"
        '
        'btnLongTerm
        '
        Me.btnLongTerm.BackColor = System.Drawing.Color.Transparent
        Me.btnLongTerm.ButtonColor = System.Drawing.Color.Green
        Me.btnLongTerm.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnLongTerm.ButtonColorDown = System.Drawing.Color.DarkGreen
        Me.btnLongTerm.ButtonColorHover = System.Drawing.Color.LimeGreen
        Me.btnLongTerm.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.btnLongTerm.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnLongTerm.Location = New System.Drawing.Point(8, 168)
        Me.btnLongTerm.Name = "btnLongTerm"
        Me.btnLongTerm.Size = New System.Drawing.Size(40, 40)
        Me.btnLongTerm.TabIndex = 5
        Me.btnLongTerm.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnLongTerm.TextColor = System.Drawing.Color.Black
        Me.btnLongTerm.TextColorDisabled = System.Drawing.Color.Black
        Me.btnLongTerm.TextColorDown = System.Drawing.Color.Black
        Me.btnLongTerm.TextColorHover = System.Drawing.Color.Black
        '
        'btnBudgetPlanner
        '
        Me.btnBudgetPlanner.BackColor = System.Drawing.Color.Transparent
        Me.btnBudgetPlanner.ButtonColor = System.Drawing.Color.Green
        Me.btnBudgetPlanner.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnBudgetPlanner.ButtonColorDown = System.Drawing.Color.DarkGreen
        Me.btnBudgetPlanner.ButtonColorHover = System.Drawing.Color.LimeGreen
        Me.btnBudgetPlanner.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.btnBudgetPlanner.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnBudgetPlanner.Location = New System.Drawing.Point(8, 120)
        Me.btnBudgetPlanner.Name = "btnBudgetPlanner"
        Me.btnBudgetPlanner.Size = New System.Drawing.Size(40, 40)
        Me.btnBudgetPlanner.TabIndex = 4
        Me.btnBudgetPlanner.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnBudgetPlanner.TextColor = System.Drawing.Color.Black
        Me.btnBudgetPlanner.TextColorDisabled = System.Drawing.Color.Black
        Me.btnBudgetPlanner.TextColorDown = System.Drawing.Color.Black
        Me.btnBudgetPlanner.TextColorHover = System.Drawing.Color.Black
        '
        'btnBorrowingPlanner
        '
        Me.btnBorrowingPlanner.BackColor = System.Drawing.Color.Transparent
        Me.btnBorrowingPlanner.ButtonColor = System.Drawing.Color.Green
        Me.btnBorrowingPlanner.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnBorrowingPlanner.ButtonColorDown = System.Drawing.Color.DarkGreen
        Me.btnBorrowingPlanner.ButtonColorHover = System.Drawing.Color.LimeGreen
        Me.btnBorrowingPlanner.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.btnBorrowingPlanner.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnBorrowingPlanner.Location = New System.Drawing.Point(8, 72)
        Me.btnBorrowingPlanner.Name = "btnBorrowingPlanner"
        Me.btnBorrowingPlanner.Size = New System.Drawing.Size(40, 40)
        Me.btnBorrowingPlanner.TabIndex = 3
        Me.btnBorrowingPlanner.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnBorrowingPlanner.TextColor = System.Drawing.Color.Black
        Me.btnBorrowingPlanner.TextColorDisabled = System.Drawing.Color.Black
        Me.btnBorrowingPlanner.TextColorDown = System.Drawing.Color.Black
        Me.btnBorrowingPlanner.TextColorHover = System.Drawing.Color.Black
        '
        'btnSavingPlanner
        '
        Me.btnSavingPlanner.BackColor = System.Drawing.Color.Transparent
        Me.btnSavingPlanner.ButtonColor = System.Drawing.Color.Green
        Me.btnSavingPlanner.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnSavingPlanner.ButtonColorDown = System.Drawing.Color.DarkGreen
        Me.btnSavingPlanner.ButtonColorHover = System.Drawing.Color.LimeGreen
        Me.btnSavingPlanner.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.btnSavingPlanner.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnSavingPlanner.Location = New System.Drawing.Point(8, 24)
        Me.btnSavingPlanner.Name = "btnSavingPlanner"
        Me.btnSavingPlanner.Size = New System.Drawing.Size(40, 40)
        Me.btnSavingPlanner.TabIndex = 2
        Me.btnSavingPlanner.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnSavingPlanner.TextColor = System.Drawing.Color.Black
        Me.btnSavingPlanner.TextColorDisabled = System.Drawing.Color.Black
        Me.btnSavingPlanner.TextColorDown = System.Drawing.Color.Black
        Me.btnSavingPlanner.TextColorHover = System.Drawing.Color.Black
        '
        'lblLO
        '
        Me.lblLO.ForeColor = System.Drawing.Color.White
        Me.lblLO.Location = New System.Drawing.Point(56, 168)
        Me.lblLO.Name = "lblLO"
        Me.lblLO.Size = New System.Drawing.Size(136, 32)
        Me.lblLO.TabIndex = 7
        Me.lblLO.Text = "Long-Term Obligations"
        Me.lblLO.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMP
        '
        Me.lblMP.ForeColor = System.Drawing.Color.White
        Me.lblMP.Location = New System.Drawing.Point(56, 120)
        Me.lblMP.Name = "lblMP"
        Me.lblMP.Size = New System.Drawing.Size(136, 32)
        Me.lblMP.TabIndex = 6
        Me.lblMP.Text = "Monthly Budget Planner"
        Me.lblMP.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblBP
        '
        Me.lblBP.ForeColor = System.Drawing.Color.White
        Me.lblBP.Location = New System.Drawing.Point(56, 72)
        Me.lblBP.Name = "lblBP"
        Me.lblBP.Size = New System.Drawing.Size(136, 32)
        Me.lblBP.TabIndex = 5
        Me.lblBP.Text = "Borrowing Planner"
        Me.lblBP.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblSP
        '
        Me.lblSP.ForeColor = System.Drawing.Color.White
        Me.lblSP.Location = New System.Drawing.Point(56, 24)
        Me.lblSP.Name = "lblSP"
        Me.lblSP.Size = New System.Drawing.Size(136, 32)
        Me.lblSP.TabIndex = 4
        Me.lblSP.Text = "Savings Planner"
        Me.lblSP.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'grpTools
        '
        Me.grpTools.Controls.Add(Me.btnAccounts)
        Me.grpTools.Controls.Add(Me.lblAM)
        Me.grpTools.Controls.Add(Me.btnUsers)
        Me.grpTools.Controls.Add(Me.btnFinancialStatistics)
        Me.grpTools.Controls.Add(Me.btnNetWorth)
        Me.grpTools.Controls.Add(Me.lblUM)
        Me.grpTools.Controls.Add(Me.lblFS)
        Me.grpTools.Controls.Add(Me.lblNW)
        Me.grpTools.ForeColor = System.Drawing.Color.White
        Me.grpTools.Location = New System.Drawing.Point(248, 8)
        Me.grpTools.Name = "grpTools"
        Me.grpTools.Size = New System.Drawing.Size(216, 208)
        Me.grpTools.TabIndex = 2
        Me.grpTools.TabStop = False
        Me.grpTools.Text = "Tools"
        '
        'btnAccounts
        '
        Me.btnAccounts.BackColor = System.Drawing.Color.Transparent
        Me.btnAccounts.ButtonColor = System.Drawing.Color.Green
        Me.btnAccounts.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnAccounts.ButtonColorDown = System.Drawing.Color.DarkGreen
        Me.btnAccounts.ButtonColorHover = System.Drawing.Color.LimeGreen
        Me.btnAccounts.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.btnAccounts.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnAccounts.Location = New System.Drawing.Point(8, 160)
        Me.btnAccounts.Name = "btnAccounts"
        Me.btnAccounts.Size = New System.Drawing.Size(40, 40)
        Me.btnAccounts.TabIndex = 11
        Me.btnAccounts.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnAccounts.TextColor = System.Drawing.Color.Black
        Me.btnAccounts.TextColorDisabled = System.Drawing.Color.Black
        Me.btnAccounts.TextColorDown = System.Drawing.Color.Black
        Me.btnAccounts.TextColorHover = System.Drawing.Color.Black
        '
        'lblAM
        '
        Me.lblAM.ForeColor = System.Drawing.Color.White
        Me.lblAM.Location = New System.Drawing.Point(56, 168)
        Me.lblAM.Name = "lblAM"
        Me.lblAM.Size = New System.Drawing.Size(152, 32)
        Me.lblAM.TabIndex = 10
        Me.lblAM.Text = "Account Management"
        Me.lblAM.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnUsers
        '
        Me.btnUsers.BackColor = System.Drawing.Color.Transparent
        Me.btnUsers.ButtonColor = System.Drawing.Color.Green
        Me.btnUsers.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnUsers.ButtonColorDown = System.Drawing.Color.DarkGreen
        Me.btnUsers.ButtonColorHover = System.Drawing.Color.LimeGreen
        Me.btnUsers.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.btnUsers.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnUsers.Location = New System.Drawing.Point(8, 112)
        Me.btnUsers.Name = "btnUsers"
        Me.btnUsers.Size = New System.Drawing.Size(40, 40)
        Me.btnUsers.TabIndex = 9
        Me.btnUsers.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnUsers.TextColor = System.Drawing.Color.Black
        Me.btnUsers.TextColorDisabled = System.Drawing.Color.Black
        Me.btnUsers.TextColorDown = System.Drawing.Color.Black
        Me.btnUsers.TextColorHover = System.Drawing.Color.Black
        '
        'btnFinancialStatistics
        '
        Me.btnFinancialStatistics.BackColor = System.Drawing.Color.Transparent
        Me.btnFinancialStatistics.ButtonColor = System.Drawing.Color.Green
        Me.btnFinancialStatistics.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnFinancialStatistics.ButtonColorDown = System.Drawing.Color.DarkGreen
        Me.btnFinancialStatistics.ButtonColorHover = System.Drawing.Color.LimeGreen
        Me.btnFinancialStatistics.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.btnFinancialStatistics.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnFinancialStatistics.Location = New System.Drawing.Point(8, 64)
        Me.btnFinancialStatistics.Name = "btnFinancialStatistics"
        Me.btnFinancialStatistics.Size = New System.Drawing.Size(40, 40)
        Me.btnFinancialStatistics.TabIndex = 7
        Me.btnFinancialStatistics.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnFinancialStatistics.TextColor = System.Drawing.Color.Black
        Me.btnFinancialStatistics.TextColorDisabled = System.Drawing.Color.Black
        Me.btnFinancialStatistics.TextColorDown = System.Drawing.Color.Black
        Me.btnFinancialStatistics.TextColorHover = System.Drawing.Color.Black
        '
        'btnNetWorth
        '
        Me.btnNetWorth.BackColor = System.Drawing.Color.Transparent
        Me.btnNetWorth.ButtonColor = System.Drawing.Color.Green
        Me.btnNetWorth.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnNetWorth.ButtonColorDown = System.Drawing.Color.DarkGreen
        Me.btnNetWorth.ButtonColorHover = System.Drawing.Color.LimeGreen
        Me.btnNetWorth.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.btnNetWorth.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnNetWorth.Location = New System.Drawing.Point(8, 16)
        Me.btnNetWorth.Name = "btnNetWorth"
        Me.btnNetWorth.Size = New System.Drawing.Size(40, 40)
        Me.btnNetWorth.TabIndex = 6
        Me.btnNetWorth.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnNetWorth.TextColor = System.Drawing.Color.Black
        Me.btnNetWorth.TextColorDisabled = System.Drawing.Color.Black
        Me.btnNetWorth.TextColorDown = System.Drawing.Color.Black
        Me.btnNetWorth.TextColorHover = System.Drawing.Color.Black
        '
        'lblUM
        '
        Me.lblUM.ForeColor = System.Drawing.Color.White
        Me.lblUM.Location = New System.Drawing.Point(56, 120)
        Me.lblUM.Name = "lblUM"
        Me.lblUM.Size = New System.Drawing.Size(152, 32)
        Me.lblUM.TabIndex = 7
        Me.lblUM.Text = "User Management"
        Me.lblUM.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblFS
        '
        Me.lblFS.ForeColor = System.Drawing.Color.White
        Me.lblFS.Location = New System.Drawing.Point(56, 72)
        Me.lblFS.Name = "lblFS"
        Me.lblFS.Size = New System.Drawing.Size(152, 32)
        Me.lblFS.TabIndex = 5
        Me.lblFS.Text = "Financial Statistics"
        Me.lblFS.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblNW
        '
        Me.lblNW.ForeColor = System.Drawing.Color.White
        Me.lblNW.Location = New System.Drawing.Point(56, 24)
        Me.lblNW.Name = "lblNW"
        Me.lblNW.Size = New System.Drawing.Size(152, 32)
        Me.lblNW.TabIndex = 4
        Me.lblNW.Text = "Net Worth Calculator"
        Me.lblNW.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'imgLogo
        '
        Me.imgLogo.Image = CType(resources.GetObject("imgLogo.Image"), System.Drawing.Image)
        Me.imgLogo.Location = New System.Drawing.Point(264, 224)
        Me.imgLogo.Name = "imgLogo"
        Me.imgLogo.Size = New System.Drawing.Size(200, 120)
        Me.imgLogo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgLogo.TabIndex = 3
        Me.imgLogo.TabStop = False
        '
        'btnLogOff
        '
        Me.btnLogOff.BackColor = System.Drawing.Color.Transparent
        Me.btnLogOff.ButtonColor = System.Drawing.Color.Green
        Me.btnLogOff.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnLogOff.ButtonColorDown = System.Drawing.Color.DarkGreen
        Me.btnLogOff.ButtonColorHover = System.Drawing.Color.LimeGreen
        Me.btnLogOff.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.btnLogOff.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnLogOff.Location = New System.Drawing.Point(360, 344)
        Me.btnLogOff.Name = "btnLogOff"
        Me.btnLogOff.Size = New System.Drawing.Size(80, 40)
        Me.btnLogOff.TabIndex = 4
        Me.btnLogOff.Text = "Log Off"
        Me.btnLogOff.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnLogOff.TextColor = System.Drawing.Color.White
        Me.btnLogOff.TextColorDisabled = System.Drawing.Color.Black
        Me.btnLogOff.TextColorDown = System.Drawing.Color.Black
        Me.btnLogOff.TextColorHover = System.Drawing.Color.Black
        '
        'btnExit
        '
        Me.btnExit.BackColor = System.Drawing.Color.Transparent
        Me.btnExit.ButtonColor = System.Drawing.Color.Green
        Me.btnExit.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnExit.ButtonColorDown = System.Drawing.Color.DarkGreen
        Me.btnExit.ButtonColorHover = System.Drawing.Color.LimeGreen
        Me.btnExit.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.btnExit.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnExit.Location = New System.Drawing.Point(448, 344)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(80, 40)
        Me.btnExit.TabIndex = 5
        Me.btnExit.Text = "Exit"
        Me.btnExit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnExit.TextColor = System.Drawing.Color.White
        Me.btnExit.TextColorDisabled = System.Drawing.Color.Black
        Me.btnExit.TextColorDown = System.Drawing.Color.Black
        Me.btnExit.TextColorHover = System.Drawing.Color.Black
        '
        'frmMain
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.Gray
        Me.ClientSize = New System.Drawing.Size(536, 393)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.btnLogOff)
        Me.Controls.Add(Me.grpTools)
        Me.Controls.Add(Me.grpPlanners)
        Me.Controls.Add(Me.grpRegisters)
        Me.Controls.Add(Me.imgLogo)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Menu = Me.mnuMain
        Me.Name = "frmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "WelleTor"
        Me.TopMost = True
        Me.grpRegisters.ResumeLayout(False)
        Me.grpPlanners.ResumeLayout(False)
        Me.grpTools.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
