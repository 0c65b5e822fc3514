<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmNetWorthCalc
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

    Friend WithEvents lblassets As System.Windows.Forms.Label
    Friend WithEvents txtOtherAssets As System.Windows.Forms.TextBox
    Friend WithEvents lblliabilities As System.Windows.Forms.Label
    Friend WithEvents txtLiabilities As System.Windows.Forms.TextBox
    Friend WithEvents lblbalances As System.Windows.Forms.Label
    Friend WithEvents lblAccountBalances As System.Windows.Forms.Label
    Friend WithEvents lblnetworthlabel As System.Windows.Forms.Label
    Friend WithEvents lblNetWorth As System.Windows.Forms.Label
    Friend WithEvents btnCalculate As GlassButton.GlassButton
    Friend WithEvents btnClear As GlassButton.GlassButton
    Friend WithEvents btnReturn As GlassButton.GlassButton

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblassets = New System.Windows.Forms.Label
        Me.txtOtherAssets = New System.Windows.Forms.TextBox
        Me.lblliabilities = New System.Windows.Forms.Label
        Me.txtLiabilities = New System.Windows.Forms.TextBox
        Me.lblbalances = New System.Windows.Forms.Label
        Me.lblAccountBalances = New System.Windows.Forms.Label
        Me.lblnetworthlabel = New System.Windows.Forms.Label
        Me.lblNetWorth = New System.Windows.Forms.Label
        Me.btnCalculate = New GlassButton.GlassButton
        Me.btnClear = New GlassButton.GlassButton
        Me.btnReturn = New GlassButton.GlassButton
        Me.SuspendLayout()
        '
        'lblassets
        '
        Me.lblassets.ForeColor = System.Drawing.Color.White
        Me.lblassets.Location = New System.Drawing.Point(48, 24)
        Me.lblassets.Name = "lblassets"
        Me.lblassets.Size = New System.Drawing.Size(120, 24)
        Me.lblassets.Text = "Other Assets"
        Me.lblassets.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtOtherAssets
        '
        Me.txtOtherAssets.AutoSize = False
        Me.txtOtherAssets.Location = New System.Drawing.Point(184, 24)
        Me.txtOtherAssets.Name = "txtOtherAssets"
        Me.txtOtherAssets.Size = New System.Drawing.Size(120, 24)
        Me.txtOtherAssets.TabIndex = 0
        Me.txtOtherAssets.Text = ""
        '
        'lblliabilities
        '
        Me.lblliabilities.ForeColor = System.Drawing.Color.White
        Me.lblliabilities.Location = New System.Drawing.Point(48, 56)
        Me.lblliabilities.Name = "lblliabilities"
        Me.lblliabilities.Size = New System.Drawing.Size(120, 24)
        Me.lblliabilities.Text = "Liabilities"
        Me.lblliabilities.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtLiabilities
        '
        Me.txtLiabilities.AutoSize = False
        Me.txtLiabilities.Location = New System.Drawing.Point(184, 56)
        Me.txtLiabilities.Name = "txtLiabilities"
        Me.txtLiabilities.Size = New System.Drawing.Size(120, 24)
        Me.txtLiabilities.TabIndex = 1
        Me.txtLiabilities.Text = ""
        '
        'lblbalances
        '
        Me.lblbalances.ForeColor = System.Drawing.Color.White
        Me.lblbalances.Location = New System.Drawing.Point(48, 88)
        Me.lblbalances.Name = "lblbalances"
        Me.lblbalances.Size = New System.Drawing.Size(120, 24)
        Me.lblbalances.Text = "Account Balances"
        Me.lblbalances.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblAccountBalances
        '
        Me.lblAccountBalances.BackColor = System.Drawing.Color.DarkGray
        Me.lblAccountBalances.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAccountBalances.Location = New System.Drawing.Point(184, 88)
        Me.lblAccountBalances.Name = "lblAccountBalances"
        Me.lblAccountBalances.Size = New System.Drawing.Size(120, 24)
        '
        'lblnetworthlabel
        '
        Me.lblnetworthlabel.ForeColor = System.Drawing.Color.White
        Me.lblnetworthlabel.Location = New System.Drawing.Point(48, 120)
        Me.lblnetworthlabel.Name = "lblnetworthlabel"
        Me.lblnetworthlabel.Size = New System.Drawing.Size(120, 24)
        Me.lblnetworthlabel.Text = "Net Worth"
        Me.lblnetworthlabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblNetWorth
        '
        Me.lblNetWorth.BackColor = System.Drawing.Color.DarkGray
        Me.lblNetWorth.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNetWorth.Location = New System.Drawing.Point(184, 120)
        Me.lblNetWorth.Name = "lblNetWorth"
        Me.lblNetWorth.Size = New System.Drawing.Size(120, 24)
        '
        'btnCalculate
        '
        Me.btnCalculate.BackColor = System.Drawing.Color.Transparent
        Me.btnCalculate.ButtonColor = System.Drawing.Color.Green
        Me.btnCalculate.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnCalculate.ButtonColorDown = System.Drawing.Color.DarkGreen
        Me.btnCalculate.ButtonColorHover = System.Drawing.Color.LimeGreen
        Me.btnCalculate.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.btnCalculate.Location = New System.Drawing.Point(128, 160)
        Me.btnCalculate.Name = "btnCalculate"
        Me.btnCalculate.Size = New System.Drawing.Size(80, 40)
        Me.btnCalculate.TabIndex = 2
        Me.btnCalculate.Text = "Calculate"
        Me.btnCalculate.TextColor = System.Drawing.Color.White
        Me.btnCalculate.TextColorDisabled = System.Drawing.Color.Black
        Me.btnCalculate.TextColorDown = System.Drawing.Color.Black
        Me.btnCalculate.TextColorHover = System.Drawing.Color.Black
        '
        'btnClear
        '
        Me.btnClear.BackColor = System.Drawing.Color.Transparent
        Me.btnClear.ButtonColor = System.Drawing.Color.Green
        Me.btnClear.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnClear.ButtonColorDown = System.Drawing.Color.DarkGreen
        Me.btnClear.ButtonColorHover = System.Drawing.Color.LimeGreen
        Me.btnClear.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.btnClear.Location = New System.Drawing.Point(216, 160)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(80, 40)
        Me.btnClear.TabIndex = 3
        Me.btnClear.Text = "Clear"
        Me.btnClear.TextColor = System.Drawing.Color.White
        Me.btnClear.TextColorDisabled = System.Drawing.Color.Black
        Me.btnClear.TextColorDown = System.Drawing.Color.Black
        Me.btnClear.TextColorHover = System.Drawing.Color.Black
        '
        'btnReturn
        '
        Me.btnReturn.BackColor = System.Drawing.Color.Transparent
        Me.btnReturn.ButtonColor = System.Drawing.Color.Green
        Me.btnReturn.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnReturn.ButtonColorDown = System.Drawing.Color.DarkGreen
        Me.btnReturn.ButtonColorHover = System.Drawing.Color.LimeGreen
        Me.btnReturn.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.btnReturn.Location = New System.Drawing.Point(304, 160)
        Me.btnReturn.Name = "btnReturn"
        Me.btnReturn.Size = New System.Drawing.Size(80, 40)
        Me.btnReturn.TabIndex = 4
        Me.btnReturn.Text = "Close"
        Me.btnReturn.TextColor = System.Drawing.Color.White
        Me.btnReturn.TextColorDisabled = System.Drawing.Color.Black
        Me.btnReturn.TextColorDown = System.Drawing.Color.Black
        Me.btnReturn.TextColorHover = System.Drawing.Color.Black
        '
        'frmNetWorthCalc
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.Gray
        Me.ClientSize = New System.Drawing.Size(400, 216)
        Me.ControlBox = False
        Me.Controls.Add(Me.btnCalculate)
        Me.Controls.Add(Me.btnClear)
        Me.Controls.Add(Me.btnReturn)
        Me.Controls.Add(Me.txtOtherAssets)
        Me.Controls.Add(Me.lblassets)
        Me.Controls.Add(Me.txtLiabilities)
        Me.Controls.Add(Me.lblliabilities)
        Me.Controls.Add(Me.lblAccountBalances)
        Me.Controls.Add(Me.lblbalances)
        Me.Controls.Add(Me.lblNetWorth)
        Me.Controls.Add(Me.lblnetworthlabel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "frmNetWorthCalc"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Net Worth Calculator"
        Me.ResumeLayout(False)

    End Sub

End Class
