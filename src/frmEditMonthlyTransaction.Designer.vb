<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEditMonthlyTransaction
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents cboTransactionType As System.Windows.Forms.ComboBox
    Friend WithEvents txtTransactionAmount As System.Windows.Forms.TextBox
    Friend WithEvents txtTransactionName As System.Windows.Forms.TextBox
    Friend WithEvents btnEdit As GlassButton.GlassButton
    Friend WithEvents btnCancel As GlassButton.GlassButton
    Friend WithEvents lblTransactionType As System.Windows.Forms.Label
    Friend WithEvents lblTransactionAmount As System.Windows.Forms.Label
    Friend WithEvents lblTransactionName As System.Windows.Forms.Label

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmEditMonthlyTransaction))
        Me.cboTransactionType = New System.Windows.Forms.ComboBox
        Me.txtTransactionAmount = New System.Windows.Forms.TextBox
        Me.txtTransactionName = New System.Windows.Forms.TextBox
        Me.lblTransactionType = New System.Windows.Forms.Label
        Me.lblTransactionAmount = New System.Windows.Forms.Label
        Me.lblTransactionName = New System.Windows.Forms.Label
        Me.btnEdit = New GlassButton.GlassButton
        Me.btnCancel = New GlassButton.GlassButton
        Me.SuspendLayout()
        '
        'cboTransactionType
        '
        Me.cboTransactionType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTransactionType.Items.AddRange(New Object() {"Credit(+)", "Debit(-)"})
        Me.cboTransactionType.Location = New System.Drawing.Point(136, 80)
        Me.cboTransactionType.Name = "cboTransactionType"
        Me.cboTransactionType.Size = New System.Drawing.Size(121, 21)
        Me.cboTransactionType.TabIndex = 2
        '
        'txtTransactionAmount
        '
        Me.txtTransactionAmount.Location = New System.Drawing.Point(136, 48)
        Me.txtTransactionAmount.Name = "txtTransactionAmount"
        Me.txtTransactionAmount.TabIndex = 1
        Me.txtTransactionAmount.Text = ""
        '
        'txtTransactionName
        '
        Me.txtTransactionName.Location = New System.Drawing.Point(136, 16)
        Me.txtTransactionName.Name = "txtTransactionName"
        Me.txtTransactionName.TabIndex = 0
        Me.txtTransactionName.Text = ""
        '
        'lblTransactionType
        '
        Me.lblTransactionType.ForeColor = System.Drawing.Color.White
        Me.lblTransactionType.Location = New System.Drawing.Point(16, 80)
        Me.lblTransactionType.Name = "lblTransactionType"
        Me.lblTransactionType.Size = New System.Drawing.Size(112, 23)
        Me.lblTransactionType.TabIndex = 12
        Me.lblTransactionType.Text = "Transaction Type:"
        '
        'lblTransactionAmount
        '
        Me.lblTransactionAmount.ForeColor = System.Drawing.Color.White
        Me.lblTransactionAmount.Location = New System.Drawing.Point(16, 48)
        Me.lblTransactionAmount.Name = "lblTransactionAmount"
        Me.lblTransactionAmount.Size = New System.Drawing.Size(112, 23)
        Me.lblTransactionAmount.TabIndex = 11
        Me.lblTransactionAmount.Text = "Transaction Amount:"
        '
        'lblTransactionName
        '
        Me.lblTransactionName.ForeColor = System.Drawing.Color.White
        Me.lblTransactionName.Location = New System.Drawing.Point(16, 16)
        Me.lblTransactionName.Name = "lblTransactionName"
        Me.lblTransactionName.Size = New System.Drawing.Size(112, 23)
        Me.lblTransactionName.TabIndex = 10
        Me.lblTransactionName.Text = "Transaction Name:"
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
        Me.btnEdit.Location = New System.Drawing.Point(48, 104)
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
        Me.btnCancel.TabIndex = 21
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnCancel.TextColor = System.Drawing.Color.White
        Me.btnCancel.TextColorDisabled = System.Drawing.Color.Black
        Me.btnCancel.TextColorDown = System.Drawing.Color.Black
        Me.btnCancel.TextColorHover = System.Drawing.Color.Black
        '
        'frmEditMonthlyTransaction
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.Gray
        Me.ClientSize = New System.Drawing.Size(280, 147)
        Me.ControlBox = False
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnEdit)
        Me.Controls.Add(Me.cboTransactionType)
        Me.Controls.Add(Me.txtTransactionAmount)
        Me.Controls.Add(Me.txtTransactionName)
        Me.Controls.Add(Me.lblTransactionType)
        Me.Controls.Add(Me.lblTransactionAmount)
        Me.Controls.Add(Me.lblTransactionName)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmEditMonthlyTransaction"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Edit Monthly Transaction"
        Me.ResumeLayout(False)

    End Sub

End Class
