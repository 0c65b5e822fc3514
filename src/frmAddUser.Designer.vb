Partial Public Class frmAddUser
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
    Friend WithEvents txtUserName As System.Windows.Forms.TextBox
    Friend WithEvents txtFname As System.Windows.Forms.TextBox
    Friend WithEvents txtLName As System.Windows.Forms.TextBox
    Friend WithEvents txtPWD As System.Windows.Forms.TextBox
    Friend WithEvents txtPWDConf As System.Windows.Forms.TextBox
    Friend WithEvents lblUserName As System.Windows.Forms.Label
    Friend WithEvents lblFName As System.Windows.Forms.Label
    Friend WithEvents lblLName As System.Windows.Forms.Label
    Friend WithEvents lblPWD As System.Windows.Forms.Label
    Friend WithEvents lblPWDConf As System.Windows.Forms.Label
    Friend WithEvents btnClear As GlassButton.GlassButton
    Friend WithEvents btnCreate As GlassButton.GlassButton
    Friend WithEvents btnReturn As GlassButton.GlassButton
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmAddUser))
        Me.txtUserName = New System.Windows.Forms.TextBox
        Me.txtFname = New System.Windows.Forms.TextBox
        Me.txtLName = New System.Windows.Forms.TextBox
        Me.txtPWD = New System.Windows.Forms.TextBox
        Me.txtPWDConf = New System.Windows.Forms.TextBox
        Me.lblUserName = New System.Windows.Forms.Label
        Me.lblFName = New System.Windows.Forms.Label
        Me.lblLName = New System.Windows.Forms.Label
        Me.lblPWD = New System.Windows.Forms.Label
        Me.lblPWDConf = New System.Windows.Forms.Label
        Me.btnClear = New GlassButton.GlassButton
        Me.btnCreate = New GlassButton.GlassButton
        Me.btnReturn = New GlassButton.GlassButton
        Me.SuspendLayout()
        '
        'txtUserName
        '
        Me.txtUserName.Location = New System.Drawing.Point(152, 40)
        Me.txtUserName.MaxLength = 15
        Me.txtUserName.Name = "txtUserName"
        Me.txtUserName.Size = New System.Drawing.Size(120, 20)
        Me.txtUserName.TabIndex = 0
        Me.txtUserName.Text = ""
        '
        'txtFname
        '
        Me.txtFname.Location = New System.Drawing.Point(152, 72)
        Me.txtFname.MaxLength = 20
        Me.txtFname.Name = "txtFname"
        Me.txtFname.Size = New System.Drawing.Size(120, 20)
        Me.txtFname.TabIndex = 1
        Me.txtFname.Text = ""
        '
        'txtLName
        '
        Me.txtLName.Location = New System.Drawing.Point(152, 104)
        Me.txtLName.MaxLength = 25
        Me.txtLName.Name = "txtLName"
        Me.txtLName.Size = New System.Drawing.Size(120, 20)
        Me.txtLName.TabIndex = 2
        Me.txtLName.Text = ""
        '
        'txtPWD
        '
        Me.txtPWD.Location = New System.Drawing.Point(152, 136)
        Me.txtPWD.MaxLength = 15
        Me.txtPWD.Name = "txtPWD"
        Me.txtPWD.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtPWD.Size = New System.Drawing.Size(120, 20)
        Me.txtPWD.TabIndex = 3
        Me.txtPWD.Text = ""
        '
        'txtPWDConf
        '
        Me.txtPWDConf.Location = New System.Drawing.Point(152, 168)
        Me.txtPWDConf.MaxLength = 15
        Me.txtPWDConf.Name = "txtPWDConf"
        Me.txtPWDConf.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtPWDConf.Size = New System.Drawing.Size(120, 20)
        Me.txtPWDConf.TabIndex = 4
        Me.txtPWDConf.Text = ""
        '
        'lblUserName
        '
        Me.lblUserName.ForeColor = System.Drawing.Color.White
        Me.lblUserName.Location = New System.Drawing.Point(48, 40)
        Me.lblUserName.Name = "lblUserName"
        Me.lblUserName.TabIndex = 6
        Me.lblUserName.Text = "User Name:"
        Me.lblUserName.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblFName
        '
        Me.lblFName.ForeColor = System.Drawing.Color.White
        Me.lblFName.Location = New System.Drawing.Point(48, 72)
        Me.lblFName.Name = "lblFName"
        Me.lblFName.TabIndex = 7
        Me.lblFName.Text = "First Name:"
        Me.lblFName.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblLName
        '
        Me.lblLName.ForeColor = System.Drawing.Color.White
        Me.lblLName.Location = New System.Drawing.Point(48, 104)
        Me.lblLName.Name = "lblLName"
        Me.lblLName.TabIndex = 8
        Me.lblLName.Text = "Last Name:"
        Me.lblLName.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPWD
        '
        Me.lblPWD.ForeColor = System.Drawing.Color.White
        Me.lblPWD.Location = New System.Drawing.Point(48, 136)
        Me.lblPWD.Name = "lblPWD"
        Me.lblPWD.TabIndex = 9
        Me.lblPWD.Text = "Enter Password:"
        Me.lblPWD.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPWDConf
        '
        Me.lblPWDConf.ForeColor = System.Drawing.Color.White
        Me.lblPWDConf.Location = New System.Drawing.Point(40, 168)
        Me.lblPWDConf.Name = "lblPWDConf"
        Me.lblPWDConf.Size = New System.Drawing.Size(112, 23)
        Me.lblPWDConf.TabIndex = 10
        Me.lblPWDConf.Text = "Re-Enter Password:"
        Me.lblPWDConf.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnClear
        '
        Me.btnClear.BackColor = System.Drawing.Color.Transparent
        Me.btnClear.ButtonColor = System.Drawing.Color.Green
        Me.btnClear.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnClear.ButtonColorDown = System.Drawing.Color.DarkGreen
        Me.btnClear.ButtonColorHover = System.Drawing.Color.LimeGreen
        Me.btnClear.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.btnClear.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.btnClear.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnClear.Location = New System.Drawing.Point(16, 256)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(88, 40)
        Me.btnClear.TabIndex = 7
        Me.btnClear.Text = "Clear All"
        Me.btnClear.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnClear.TextColor = System.Drawing.Color.White
        Me.btnClear.TextColorDisabled = System.Drawing.Color.Black
        Me.btnClear.TextColorDown = System.Drawing.Color.White
        Me.btnClear.TextColorHover = System.Drawing.Color.Black
        '
        'btnCreate
        '
        Me.btnCreate.BackColor = System.Drawing.Color.Transparent
        Me.btnCreate.ButtonColor = System.Drawing.Color.Green
        Me.btnCreate.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnCreate.ButtonColorDown = System.Drawing.Color.DarkGreen
        Me.btnCreate.ButtonColorHover = System.Drawing.Color.LimeGreen
        Me.btnCreate.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.btnCreate.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCreate.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnCreate.Location = New System.Drawing.Point(160, 256)
        Me.btnCreate.Name = "btnCreate"
        Me.btnCreate.Size = New System.Drawing.Size(88, 40)
        Me.btnCreate.TabIndex = 6
        Me.btnCreate.Text = "Create User"
        Me.btnCreate.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnCreate.TextColor = System.Drawing.Color.White
        Me.btnCreate.TextColorDisabled = System.Drawing.Color.Black
        Me.btnCreate.TextColorDown = System.Drawing.Color.White
        Me.btnCreate.TextColorHover = System.Drawing.Color.Black
        '
        'btnReturn
        '
        Me.btnReturn.BackColor = System.Drawing.Color.Transparent
        Me.btnReturn.ButtonColor = System.Drawing.Color.Green
        Me.btnReturn.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnReturn.ButtonColorDown = System.Drawing.Color.DarkGreen
        Me.btnReturn.ButtonColorHover = System.Drawing.Color.LimeGreen
        Me.btnReturn.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.btnReturn.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.btnReturn.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnReturn.Location = New System.Drawing.Point(264, 256)
        Me.btnReturn.Name = "btnReturn"
        Me.btnReturn.Size = New System.Drawing.Size(88, 40)
        Me.btnReturn.TabIndex = 8
        Me.btnReturn.Text = "Cancel"
        Me.btnReturn.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnReturn.TextColor = System.Drawing.Color.White
        Me.btnReturn.TextColorDisabled = System.Drawing.Color.Black
        Me.btnReturn.TextColorDown = System.Drawing.Color.White
        Me.btnReturn.TextColorHover = System.Drawing.Color.Black
        '
        'frmAddUser
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.Gray
        Me.ClientSize = New System.Drawing.Size(360, 302)
        Me.ControlBox = False
        Me.Controls.Add(Me.btnReturn)
        Me.Controls.Add(Me.btnCreate)
        Me.Controls.Add(Me.btnClear)
        Me.Controls.Add(Me.lblPWDConf)
        Me.Controls.Add(Me.lblPWD)
        Me.Controls.Add(Me.lblLName)
        Me.Controls.Add(Me.lblFName)
        Me.Controls.Add(Me.lblUserName)
        Me.Controls.Add(Me.txtPWDConf)
        Me.Controls.Add(Me.txtPWD)
        Me.Controls.Add(Me.txtLName)
        Me.Controls.Add(Me.txtFname)
        Me.Controls.Add(Me.txtUserName)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmAddUser"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Add a New User"
        Me.ResumeLayout(False)

    End Sub

End Class
