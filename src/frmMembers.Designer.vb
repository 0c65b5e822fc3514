<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMembers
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents lblFirstName As System.Windows.Forms.Label
    Friend WithEvents lblLastName As System.Windows.Forms.Label
    Friend WithEvents lstMembers As System.Windows.Forms.ListBox
    Friend WithEvents lblFirstNameLabel As System.Windows.Forms.Label
    Friend WithEvents lblLastNameLabel As System.Windows.Forms.Label
    Friend WithEvents lblAccounts As System.Windows.Forms.Label
    Friend WithEvents dgAccountInfo As System.Windows.Forms.DataGrid
    Friend WithEvents btnAdd As GlassButton.GlassButton
    Friend WithEvents btnEdit As GlassButton.GlassButton
    Friend WithEvents btnDelete As GlassButton.GlassButton
    Friend WithEvents btnExit As GlassButton.GlassButton
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmMembers))
        Me.lstMembers = New System.Windows.Forms.ListBox
        Me.lblFirstName = New System.Windows.Forms.Label
        Me.lblLastName = New System.Windows.Forms.Label
        Me.lblFirstNameLabel = New System.Windows.Forms.Label
        Me.lblLastNameLabel = New System.Windows.Forms.Label
        Me.dgAccountInfo = New System.Windows.Forms.DataGrid
        Me.lblAccounts = New System.Windows.Forms.Label
        Me.btnAdd = New GlassButton.GlassButton
        Me.btnEdit = New GlassButton.GlassButton
        Me.btnDelete = New GlassButton.GlassButton
        Me.btnExit = New GlassButton.GlassButton
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        CType(Me.dgAccountInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lstMembers
        '
        Me.lstMembers.ForeColor = System.Drawing.Color.Green
        Me.lstMembers.Location = New System.Drawing.Point(16, 32)
        Me.lstMembers.Name = "lstMembers"
        Me.lstMembers.Size = New System.Drawing.Size(120, 121)
        Me.lstMembers.TabIndex = 5
        '
        'lblFirstName
        '
        Me.lblFirstName.BackColor = System.Drawing.Color.Transparent
        Me.lblFirstName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFirstName.ForeColor = System.Drawing.Color.LimeGreen
        Me.lblFirstName.Location = New System.Drawing.Point(224, 32)
        Me.lblFirstName.Name = "lblFirstName"
        Me.lblFirstName.Size = New System.Drawing.Size(104, 16)
        Me.lblFirstName.TabIndex = 2
        '
        'lblLastName
        '
        Me.lblLastName.BackColor = System.Drawing.Color.Transparent
        Me.lblLastName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLastName.ForeColor = System.Drawing.Color.LimeGreen
        Me.lblLastName.Location = New System.Drawing.Point(224, 56)
        Me.lblLastName.Name = "lblLastName"
        Me.lblLastName.Size = New System.Drawing.Size(104, 16)
        Me.lblLastName.TabIndex = 3
        '
        'lblFirstNameLabel
        '
        Me.lblFirstNameLabel.BackColor = System.Drawing.Color.Transparent
        Me.lblFirstNameLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFirstNameLabel.ForeColor = System.Drawing.Color.White
        Me.lblFirstNameLabel.Location = New System.Drawing.Point(152, 32)
        Me.lblFirstNameLabel.Name = "lblFirstNameLabel"
        Me.lblFirstNameLabel.Size = New System.Drawing.Size(72, 16)
        Me.lblFirstNameLabel.TabIndex = 4
        Me.lblFirstNameLabel.Text = "First Name:"
        '
        'lblLastNameLabel
        '
        Me.lblLastNameLabel.BackColor = System.Drawing.Color.Transparent
        Me.lblLastNameLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLastNameLabel.ForeColor = System.Drawing.Color.White
        Me.lblLastNameLabel.Location = New System.Drawing.Point(152, 56)
        Me.lblLastNameLabel.Name = "lblLastNameLabel"
        Me.lblLastNameLabel.Size = New System.Drawing.Size(64, 16)
        Me.lblLastNameLabel.TabIndex = 5
        Me.lblLastNameLabel.Text = "Last Name:"
        '
        'dgAccountInfo
        '
        Me.dgAccountInfo.BackgroundColor = System.Drawing.Color.DarkGreen
        Me.dgAccountInfo.CaptionVisible = False
        Me.dgAccountInfo.DataMember = ""
        Me.dgAccountInfo.ForeColor = System.Drawing.Color.Black
        Me.dgAccountInfo.HeaderBackColor = System.Drawing.Color.Green
        Me.dgAccountInfo.HeaderForeColor = System.Drawing.Color.White
        Me.dgAccountInfo.Location = New System.Drawing.Point(160, 112)
        Me.dgAccountInfo.Name = "dgAccountInfo"
        Me.dgAccountInfo.ParentRowsVisible = False
        Me.dgAccountInfo.ReadOnly = True
        Me.dgAccountInfo.RowHeadersVisible = False
        Me.dgAccountInfo.SelectionBackColor = System.Drawing.Color.ForestGreen
        Me.dgAccountInfo.Size = New System.Drawing.Size(184, 120)
        Me.dgAccountInfo.TabIndex = 6
        '
        'lblAccounts
        '
        Me.lblAccounts.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAccounts.ForeColor = System.Drawing.Color.White
        Me.lblAccounts.Location = New System.Drawing.Point(160, 88)
        Me.lblAccounts.Name = "lblAccounts"
        Me.lblAccounts.Size = New System.Drawing.Size(136, 23)
        Me.lblAccounts.TabIndex = 7
        Me.lblAccounts.Text = "Accounts:"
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
        Me.btnAdd.Location = New System.Drawing.Point(16, 256)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(72, 32)
        Me.btnAdd.TabIndex = 8
        Me.btnAdd.Text = "Add User"
        Me.btnAdd.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnAdd.TextColor = System.Drawing.Color.White
        Me.btnAdd.TextColorDisabled = System.Drawing.Color.Black
        Me.btnAdd.TextColorDown = System.Drawing.Color.White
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
        Me.btnEdit.Location = New System.Drawing.Point(96, 256)
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.Size = New System.Drawing.Size(72, 32)
        Me.btnEdit.TabIndex = 9
        Me.btnEdit.Text = "Edit User"
        Me.btnEdit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnEdit.TextColor = System.Drawing.Color.White
        Me.btnEdit.TextColorDisabled = System.Drawing.Color.Black
        Me.btnEdit.TextColorDown = System.Drawing.Color.White
        Me.btnEdit.TextColorHover = System.Drawing.Color.Black
        '
        'btnDelete
        '
        Me.btnDelete.BackColor = System.Drawing.Color.Transparent
        Me.btnDelete.ButtonColor = System.Drawing.Color.Green
        Me.btnDelete.ButtonColorDisabled = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnDelete.ButtonColorDown = System.Drawing.Color.DarkGreen
        Me.btnDelete.ButtonColorHover = System.Drawing.Color.LimeGreen
        Me.btnDelete.Font = New System.Drawing.Font("Arial", 9.0!)
        Me.btnDelete.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnDelete.Location = New System.Drawing.Point(176, 256)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(80, 32)
        Me.btnDelete.TabIndex = 10
        Me.btnDelete.Text = "Delete User"
        Me.btnDelete.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnDelete.TextColor = System.Drawing.Color.White
        Me.btnDelete.TextColorDisabled = System.Drawing.Color.Black
        Me.btnDelete.TextColorDown = System.Drawing.Color.White
        Me.btnDelete.TextColorHover = System.Drawing.Color.Black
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
        Me.btnExit.Location = New System.Drawing.Point(264, 256)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(75, 32)
        Me.btnExit.TabIndex = 11
        Me.btnExit.Text = "Exit"
        Me.btnExit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnExit.TextColor = System.Drawing.Color.White
        Me.btnExit.TextColorDisabled = System.Drawing.Color.Black
        Me.btnExit.TextColorDown = System.Drawing.Color.White
        Me.btnExit.TextColorHover = System.Drawing.Color.Black
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(8, 152)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(152, 104)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 12
        Me.PictureBox1.TabStop = False
        '
        'frmMembers
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.Gray
        Me.ClientSize = New System.Drawing.Size(360, 302)
        Me.ControlBox = False
        Me.Controls.Add(Me.btnEdit)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.lblAccounts)
        Me.Controls.Add(Me.dgAccountInfo)
        Me.Controls.Add(Me.lblLastNameLabel)
        Me.Controls.Add(Me.lblFirstNameLabel)
        Me.Controls.Add(Me.lblLastName)
        Me.Controls.Add(Me.lblFirstName)
        Me.Controls.Add(Me.lstMembers)
        Me.Controls.Add(Me.PictureBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmMembers"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "User Managment"
        CType(Me.dgAccountInfo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
