<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFinancialStatistics
#Region " Windows Form Designer generated code "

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

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmFinancialStatistics))
        Me.tbfinancialstats = New System.Windows.Forms.TabControl
        Me.tbFinancialRatio = New System.Windows.Forms.TabPage
        Me.imgLogo2 = New System.Windows.Forms.PictureBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.lbltotalfin = New System.Windows.Forms.Label
        Me.btnclear = New GlassButton.GlassButton
        Me.btncalculate = New GlassButton.GlassButton
        Me.txtnetincome = New System.Windows.Forms.TextBox
        Me.txtmonthlyloanpayment = New System.Windows.Forms.TextBox
        Me.lblnetincome = New System.Windows.Forms.Label
        Me.lblloanpayment = New System.Windows.Forms.Label
        Me.tbCashFlowAnalysis = New System.Windows.Forms.TabPage
        Me.imgLogo = New System.Windows.Forms.PictureBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.lbltotalcashflow = New System.Windows.Forms.Label
        Me.btncfaclear = New GlassButton.GlassButton
        Me.btncfacalculate = New GlassButton.GlassButton
        Me.txtexpend = New System.Windows.Forms.TextBox
        Me.txtgrossincome = New System.Windows.Forms.TextBox
        Me.lblexpenditures = New System.Windows.Forms.Label
        Me.lblgrossincome = New System.Windows.Forms.Label
        Me.btnReturn = New GlassButton.GlassButton
        Me.tbfinancialstats.SuspendLayout()
        Me.tbFinancialRatio.SuspendLayout()
        Me.tbCashFlowAnalysis.SuspendLayout()
        Me.SuspendLayout()
        '
        'tbfinancialstats
        '
        Me.tbfinancialstats.Controls.Add(Me.tbFinancialRatio)
        Me.tbfinancialstats.Controls.Add(Me.tbCashFlowAnalysis)
        Me.tbfinancialstats.Location = New System.Drawing.Point(16, 16)
        Me.tbfinancialstats.Name = "tbfinancialstats"
        Me.tbfinancialstats.SelectedIndex = 0
        Me.tbfinancialstats.Size = New System.Drawing.Size(368, 240)
        Me.tbfinancialstats.TabIndex = 0
        '
        'tbFinancialRatio
        '
        Me.tbFinancialRatio.BackColor = System.Drawing.Color.Gray
        Me.tbFinancialRatio.Controls.Add(Me.imgLogo2)
        Me.tbFinancialRatio.Controls.Add(Me.Label1)
        Me.tbFinancialRatio.Controls.Add(Me.lbltotalfin)
        Me.tbFinancialRatio.Controls.Add(Me.btnclear)
        Me.tbFinancialRatio.Controls.Add(Me.btncalculate)
        Me.tbFinancialRatio.Controls.Add(Me.txtnetincome)
        Me.tbFinancialRatio.Controls.Add(Me.txtmonthlyloanpayment)
        Me.tbFinancialRatio.Controls.Add(Me.lblnetincome)
        Me.tbFinancialRatio.Controls.Add(Me.lblloanpayment)
        Me.tbFinancialRatio.Location = New System.Drawing.Point(4, 22)
        Me.tbFinancialRatio.Name = "tbFinancialRatio"
        Me.tbFinancialRatio.Size = New System.Drawing.Size(360, 214)
        Me.tbFinancialRatio.TabIndex = 0
        Me.tbFinancialRatio.Text = "Financial Ratio"
        '
        'imgLogo2
        '
        Me.imgLogo2.Image = CType(resources.GetObject("imgLogo2.Image"), System.Drawing.Image)
        Me.imgLogo2.Location = New System.Drawing.Point(8, 128)
        Me.imgLogo2.Name = "imgLogo2"
        Me.imgLogo2.Size = New System.Drawing.Size(120, 88)
        Me.imgLogo2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgLogo2.TabIndex = 13
        Me.imgLogo2.TabStop = False
        '
        'Label1
        '
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(16, 80)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 10
        Me.Label1.Text = "Financial Ratio"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbltotalfin
        '
        Me.lbltotalfin.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbltotalfin.ForeColor = System.Drawing.Color.White
        Me.lbltotalfin.Location = New System.Drawing.Point(144, 80)
        Me.lbltotalfin.Name = "lbltotalfin"
        Me.lbltotalfin.Size = New System.Drawing.Size(192, 24)
        Me.lbltotalfin.TabIndex = 9
        '
        'btnclear
        '
        Me.btnclear.BackColor = System.Drawing.Color.Transparent
        Me.btnclear.ButtonColor = System.Drawing.Color.Green
        Me.btnclear.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnclear.ButtonColorDown = System.Drawing.Color.DarkGreen
        Me.btnclear.ButtonColorHover = System.Drawing.Color.LimeGreen
        Me.btnclear.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.btnclear.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnclear.Location = New System.Drawing.Point(248, 152)
        Me.btnclear.Name = "btnclear"
        Me.btnclear.Size = New System.Drawing.Size(88, 40)
        Me.btnclear.TabIndex = 7
        Me.btnclear.Text = "Clear"
        Me.btnclear.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnclear.TextColor = System.Drawing.Color.White
        Me.btnclear.TextColorDisabled = System.Drawing.Color.Black
        Me.btnclear.TextColorDown = System.Drawing.Color.Black
        Me.btnclear.TextColorHover = System.Drawing.Color.Black
        '
        'btncalculate
        '
        Me.btncalculate.BackColor = System.Drawing.Color.Transparent
        Me.btncalculate.ButtonColor = System.Drawing.Color.Green
        Me.btncalculate.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btncalculate.ButtonColorDown = System.Drawing.Color.DarkGreen
        Me.btncalculate.ButtonColorHover = System.Drawing.Color.LimeGreen
        Me.btncalculate.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.btncalculate.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btncalculate.Location = New System.Drawing.Point(136, 152)
        Me.btncalculate.Name = "btncalculate"
        Me.btncalculate.Size = New System.Drawing.Size(88, 40)
        Me.btncalculate.TabIndex = 6
        Me.btncalculate.Text = "Calculate"
        Me.btncalculate.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btncalculate.TextColor = System.Drawing.Color.White
        Me.btncalculate.TextColorDisabled = System.Drawing.Color.Black
        Me.btncalculate.TextColorDown = System.Drawing.Color.Black
        Me.btncalculate.TextColorHover = System.Drawing.Color.Black
        '
        'txtnetincome
        '
        Me.txtnetincome.AutoSize = False
        Me.txtnetincome.Location = New System.Drawing.Point(144, 48)
        Me.txtnetincome.Name = "txtnetincome"
        Me.txtnetincome.Size = New System.Drawing.Size(152, 21)
        Me.txtnetincome.TabIndex = 1
        Me.txtnetincome.Text = ""
        '
        'txtmonthlyloanpayment
        '
        Me.txtmonthlyloanpayment.AutoSize = False
        Me.txtmonthlyloanpayment.Location = New System.Drawing.Point(144, 16)
        Me.txtmonthlyloanpayment.Name = "txtmonthlyloanpayment"
        Me.txtmonthlyloanpayment.Size = New System.Drawing.Size(152, 21)
        Me.txtmonthlyloanpayment.TabIndex = 0
        Me.txtmonthlyloanpayment.Text = ""
        '
        'lblnetincome
        '
        Me.lblnetincome.ForeColor = System.Drawing.Color.White
        Me.lblnetincome.Location = New System.Drawing.Point(16, 48)
        Me.lblnetincome.Name = "lblnetincome"
        Me.lblnetincome.Size = New System.Drawing.Size(120, 16)
        Me.lblnetincome.TabIndex = 3
        Me.lblnetincome.Text = "Net Income"
        Me.lblnetincome.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblloanpayment
        '
        Me.lblloanpayment.ForeColor = System.Drawing.Color.White
        Me.lblloanpayment.Location = New System.Drawing.Point(16, 16)
        Me.lblloanpayment.Name = "lblloanpayment"
        Me.lblloanpayment.Size = New System.Drawing.Size(120, 16)
        Me.lblloanpayment.TabIndex = 2
        Me.lblloanpayment.Text = "Monthly Loan Payment"
        Me.lblloanpayment.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbCashFlowAnalysis
        '
        Me.tbCashFlowAnalysis.BackColor = System.Drawing.Color.Gray
        Me.tbCashFlowAnalysis.Controls.Add(Me.imgLogo)
        Me.tbCashFlowAnalysis.Controls.Add(Me.Label2)
        Me.tbCashFlowAnalysis.Controls.Add(Me.lbltotalcashflow)
        Me.tbCashFlowAnalysis.Controls.Add(Me.btncfaclear)
        Me.tbCashFlowAnalysis.Controls.Add(Me.btncfacalculate)
        Me.tbCashFlowAnalysis.Controls.Add(Me.txtexpend)
        Me.tbCashFlowAnalysis.Controls.Add(Me.txtgrossincome)
        Me.tbCashFlowAnalysis.Controls.Add(Me.lblexpenditures)
        Me.tbCashFlowAnalysis.Controls.Add(Me.lblgrossincome)
        Me.tbCashFlowAnalysis.Location = New System.Drawing.Point(4, 22)
        Me.tbCashFlowAnalysis.Name = "tbCashFlowAnalysis"
        Me.tbCashFlowAnalysis.Size = New System.Drawing.Size(360, 214)
        Me.tbCashFlowAnalysis.TabIndex = 1
        Me.tbCashFlowAnalysis.Text = "Cash Flow Analysis"
        '
        'imgLogo
        '
        Me.imgLogo.Image = CType(resources.GetObject("imgLogo.Image"), System.Drawing.Image)
        Me.imgLogo.Location = New System.Drawing.Point(8, 128)
        Me.imgLogo.Name = "imgLogo"
        Me.imgLogo.Size = New System.Drawing.Size(120, 88)
        Me.imgLogo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.imgLogo.TabIndex = 12
        Me.imgLogo.TabStop = False
        '
        'Label2
        '
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(16, 80)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 16)
        Me.Label2.TabIndex = 11
        Me.Label2.Text = "Cash Flow"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbltotalcashflow
        '
        Me.lbltotalcashflow.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbltotalcashflow.ForeColor = System.Drawing.Color.White
        Me.lbltotalcashflow.Location = New System.Drawing.Point(144, 80)
        Me.lbltotalcashflow.Name = "lbltotalcashflow"
        Me.lbltotalcashflow.Size = New System.Drawing.Size(192, 24)
        Me.lbltotalcashflow.TabIndex = 10
        '
        'btncfaclear
        '
        Me.btncfaclear.BackColor = System.Drawing.Color.Transparent
        Me.btncfaclear.ButtonColor = System.Drawing.Color.Green
        Me.btncfaclear.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btncfaclear.ButtonColorDown = System.Drawing.Color.DarkGreen
        Me.btncfaclear.ButtonColorHover = System.Drawing.Color.LimeGreen
        Me.btncfaclear.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.btncfaclear.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btncfaclear.Location = New System.Drawing.Point(248, 152)
        Me.btncfaclear.Name = "btncfaclear"
        Me.btncfaclear.Size = New System.Drawing.Size(88, 40)
        Me.btncfaclear.TabIndex = 8
        Me.btncfaclear.Text = "Clear"
        Me.btncfaclear.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btncfaclear.TextColor = System.Drawing.Color.White
        Me.btncfaclear.TextColorDisabled = System.Drawing.Color.Black
        Me.btncfaclear.TextColorDown = System.Drawing.Color.Black
        Me.btncfaclear.TextColorHover = System.Drawing.Color.Black
        '
        'btncfacalculate
        '
        Me.btncfacalculate.BackColor = System.Drawing.Color.Transparent
        Me.btncfacalculate.ButtonColor = System.Drawing.Color.Green
        Me.btncfacalculate.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btncfacalculate.ButtonColorDown = System.Drawing.Color.DarkGreen
        Me.btncfacalculate.ButtonColorHover = System.Drawing.Color.LimeGreen
        Me.btncfacalculate.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.btncfacalculate.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btncfacalculate.Location = New System.Drawing.Point(136, 152)
        Me.btncfacalculate.Name = "btncfacalculate"
        Me.btncfacalculate.Size = New System.Drawing.Size(88, 40)
        Me.btncfacalculate.TabIndex = 7
        Me.btncfacalculate.Text = "Calculate"
        Me.btncfacalculate.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btncfacalculate.TextColor = System.Drawing.Color.White
        Me.btncfacalculate.TextColorDisabled = System.Drawing.Color.Black
        Me.btncfacalculate.TextColorDown = System.Drawing.Color.Black
        Me.btncfacalculate.TextColorHover = System.Drawing.Color.Black
        '
        'txtexpend
        '
        Me.txtexpend.AutoSize = False
        Me.txtexpend.Location = New System.Drawing.Point(144, 48)
        Me.txtexpend.Name = "txtexpend"
        Me.txtexpend.Size = New System.Drawing.Size(152, 21)
        Me.txtexpend.TabIndex = 3
        Me.txtexpend.Text = ""
        '
        'txtgrossincome
        '
        Me.txtgrossincome.AutoSize = False
        Me.txtgrossincome.Location = New System.Drawing.Point(144, 16)
        Me.txtgrossincome.Name = "txtgrossincome"
        Me.txtgrossincome.Size = New System.Drawing.Size(152, 21)
        Me.txtgrossincome.TabIndex = 2
        Me.txtgrossincome.Text = ""
        '
        'lblexpenditures
        '
        Me.lblexpenditures.ForeColor = System.Drawing.Color.White
        Me.lblexpenditures.Location = New System.Drawing.Point(16, 48)
        Me.lblexpenditures.Name = "lblexpenditures"
        Me.lblexpenditures.Size = New System.Drawing.Size(100, 16)
        Me.lblexpenditures.TabIndex = 1
        Me.lblexpenditures.Text = "Expenditures"
        Me.lblexpenditures.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblgrossincome
        '
        Me.lblgrossincome.ForeColor = System.Drawing.Color.White
        Me.lblgrossincome.Location = New System.Drawing.Point(16, 16)
        Me.lblgrossincome.Name = "lblgrossincome"
        Me.lblgrossincome.Size = New System.Drawing.Size(120, 16)
        Me.lblgrossincome.TabIndex = 0
        Me.lblgrossincome.Text = "Gross Income"
        Me.lblgrossincome.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        Me.btnReturn.Location = New System.Drawing.Point(288, 264)
        Me.btnReturn.Name = "btnReturn"
        Me.btnReturn.Size = New System.Drawing.Size(88, 40)
        Me.btnReturn.TabIndex = 8
        Me.btnReturn.Text = "Close"
        Me.btnReturn.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnReturn.TextColor = System.Drawing.Color.White
        Me.btnReturn.TextColorDisabled = System.Drawing.Color.Black
        Me.btnReturn.TextColorDown = System.Drawing.Color.Black
        Me.btnReturn.TextColorHover = System.Drawing.Color.Black
        '
        'frmFinancialStatistics
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.Gray
        Me.ClientSize = New System.Drawing.Size(408, 309)
        Me.ControlBox = False
        Me.Controls.Add(Me.tbfinancialstats)
        Me.Controls.Add(Me.btnReturn)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmFinancialStatistics"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Financial Statistics"
        Me.tbfinancialstats.ResumeLayout(False)
        Me.tbFinancialRatio.ResumeLayout(False)
        Me.tbCashFlowAnalysis.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region
    Friend WithEvents tbFinancialRatio As System.Windows.Forms.TabPage
    Friend WithEvents tbCashFlowAnalysis As System.Windows.Forms.TabPage
    Friend WithEvents txtmonthlyloanpayment As System.Windows.Forms.TextBox
    Friend WithEvents btncalculate As GlassButton.GlassButton
    Friend WithEvents btnclear As GlassButton.GlassButton
    Friend WithEvents lbltotalfin As System.Windows.Forms.Label
    Friend WithEvents lblgrossincome As System.Windows.Forms.Label
    Friend WithEvents lblexpenditures As System.Windows.Forms.Label
    Friend WithEvents txtgrossincome As System.Windows.Forms.TextBox
    Friend WithEvents btncfacalculate As GlassButton.GlassButton
    Friend WithEvents btncfaclear As GlassButton.GlassButton
    Friend WithEvents txtnetincome As System.Windows.Forms.TextBox
    Friend WithEvents lblnetincome As System.Windows.Forms.Label
    Friend WithEvents lblloanpayment As System.Windows.Forms.Label
    Friend WithEvents tbfinancialstats As System.Windows.Forms.TabControl
    Friend WithEvents lbltotalcashflow As System.Windows.Forms.Label
    Friend WithEvents txtexpend As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents imgLogo As System.Windows.Forms.PictureBox
    Friend WithEvents imgLogo2 As System.Windows.Forms.PictureBox
    Friend WithEvents btnReturn As GlassButton.GlassButton
End Class
