<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAddMonthlyTransaction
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

    Friend WithEvents txtTransactionName As System.Windows.Forms.TextBox
    Friend WithEvents txtTransactionAmount As System.Windows.Forms.TextBox
    Friend WithEvents cboTransactionType As System.Windows.Forms.ComboBox
    Friend WithEvents btnAdd As GlassButton.GlassButton
    Friend WithEvents btnCancel As GlassButton.GlassButton
    Friend WithEvents lblTransactionName As System.Windows.Forms.Label
    Friend WithEvents lblTransactionAmount As System.Windows.Forms.Label
    Friend WithEvents lblTransactionType As System.Windows.Forms.Label
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmAddMonthlyTransaction))
        Me.lblTransactionName = New System.Windows.Forms.Label
        Me.lblTransactionAmount = New System.Windows.Forms.Label
        Me.lblTransactionType = New System.Windows.Forms.Label
        Me.txtTransactionName = New System.Windows.Forms.TextBox
        Me.txtTransactionAmount = New System.Windows.Forms.TextBox
        Me.cboTransactionType = New System.Windows.Forms.ComboBox
        Me.btnAdd = New GlassButton.GlassButton
        Me.btnCancel = New GlassButton.GlassButton
        Me.SuspendLayout()
        '
        'lblTransactionName
        '
        Me.lblTransactionName.ForeColor = System.Drawing.Color.White
        Me.lblTransactionName.Location = New System.Drawing.Point(16, 16)
        Me.lblTransactionName.Name = "lblTransactionName"
        Me.lblTransactionName.Size = New System.Drawing.Size(112, 23)
        Me.lblTransactionName.TabIndex = 0
        Me.lblTransactionName.Text = "Transaction Name:"
        '
        'lblTransactionAmount
        '
        Me.lblTransactionAmount.ForeColor = System.Drawing.Color.White
        Me.lblTransactionAmount.Location = New System.Drawing.Point(16, 48)
        Me.lblTransactionAmount.Name = "lblTransactionAmount"
        Me.lblTransactionAmount.Size = New System.Drawing.Size(112, 23)
        Me.lblTransactionAmount.TabIndex = 0
        Me.lblTransactionAmount.Text = "Transaction Amount:"
        '
        'lblTransactionType
        '
        Me.lblTransactionType.ForeColor = System.Drawing.Color.White
        Me.lblTransactionType.Location = New System.Drawing.Point(16, 80)
        Me.lblTransactionType.Name = "lblTransactionType"
        Me.lblTransactionType.Size = New System.Drawing.Size(112, 23)
        Me.lblTransactionType.TabIndex = 0
        Me.lblTransactionType.Text = "Transaction Type:"
        '
        'txtTransactionName
        '
        Me.txtTransactionName.Location = New System.Drawing.Point(136, 16)
        Me.txtTransactionName.Name = "txtTransactionName"
        Me.txtTransactionName.TabIndex = 1
        Me.txtTransactionName.Text = ""
        '
        'txtTransactionAmount
        '
        Me.txtTransactionAmount.Location = New System.Drawing.Point(136, 48)
        Me.txtTransactionAmount.Name = "txtTransactionAmount"
        Me.txtTransactionAmount.TabIndex = 2
        Me.txtTransactionAmount.Text = ""
        '
        'cboTransactionType
        '
        Me.cboTransactionType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTransactionType.Items.AddRange(New Object() {"Credit(+)", "Debit(-)"})
        Me.cboTransactionType.Location = New System.Drawing.Point(136, 80)
        Me.cboTransactionType.Name = "cboTransactionType"
        Me.cboTransactionType.Size = New System.Drawing.Size(121, 21)
        Me.cboTransactionType.TabIndex = 3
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
        Me.btnAdd.Location = New System.Drawing.Point(48, 104)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(80, 40)
        Me.btnAdd.TabIndex = 0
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
        Me.btnCancel.Location = New System.Drawing.Point(144, 104)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(80, 40)
        Me.btnCancel.TabIndex = 0
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnCancel.TextColor = System.Drawing.Color.White
        Me.btnCancel.TextColorDisabled = System.Drawing.Color.Black
        Me.btnCancel.TextColorDown = System.Drawing.Color.Black
        Me.btnCancel.TextColorHover = System.Drawing.Color.Black
        '
        'frmAddMonthlyTransaction
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.Gray
        Me.ClientSize = New System.Drawing.Size(280, 147)
        Me.ControlBox = False
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.cboTransactionType)
        Me.Controls.Add(Me.txtTransactionAmount)
        Me.Controls.Add(Me.txtTransactionName)
        Me.Controls.Add(Me.lblTransactionType)
        Me.Controls.Add(Me.lblTransactionAmount)
        Me.Controls.Add(Me.lblTransactionName)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmAddMonthlyTransaction"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Add Monthly Transaction"
        Me.ResumeLayout(False)

    End Sub

End Class
