Partial Public Class frmAddUser

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private Sub btnReturn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        txtUserName.Clear()
        txtFname.Clear()
        txtLName.Clear()
        txtPWD.Clear()
        txtPWDConf.Clear()
        Me.Owner.Show()
        Me.Hide()
    End Sub

    Private Sub btnClear_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClear.Click
        ' Reset the textboxes on this form
        txtUserName.Clear()
        txtFname.Clear()
        txtLName.Clear()
        txtPWD.Clear()
        txtPWDConf.Clear()

        ' Set Focus to the UserName text box
        txtUserName.Focus()
    End Sub

    Private Sub btnCreate_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCreate.Click
        Dim DB As clsDB 'DataBase connection
        Dim SQLStr As String
        Dim strPWD As String 'Password for the New User
        Dim strFirst As String 'First name
        Dim strLast As String ' Last Name
        Dim strUserName As String 'UserName to Sign-On with

        Dim myDS As DataSet 'Used to populate Data into
        Dim bResult As Boolean 'True/False result of the Execute Statement

        Dim frm As frmAddAccount 'Add Account Form
        Dim members As frmMembers 'Members Form

        ' Is the UserName field blank
        If txtUserName.Text = "" Then
            MsgBox("Please Enter a User Name", MsgBoxStyle.Exclamation, "Error")
            Exit Sub
        Else
            strUserName = txtUserName.Text
        End If

        ' Is the First Name field blank
        If txtFname.Text = "" Then
            MsgBox("Please Enter a First Name", MsgBoxStyle.Exclamation, "Error")
            Exit Sub
        Else
            strFirst = txtFname.Text
        End If

        ' Is the Last name blank
        If txtLName.Text = "" Then
            MsgBox("Please Enter a Last Name", MsgBoxStyle.Exclamation, "Error")
            Exit Sub
        Else
            strLast = txtLName.Text
        End If

        ' Is the password blank
        If txtPWD.Text = "" Then
            MsgBox("Please Enter a Password", MsgBoxStyle.Exclamation, "Error")
            Exit Sub
        End If

        ' Was the password re-entered
        If txtPWDConf.Text = "" Then
            MsgBox("Please Re-Enter your Password", MsgBoxStyle.Exclamation, "Error")
            Exit Sub
        End If

        ' Do the two Passwords Match?
        If Not (txtPWD.Text = txtPWDConf.Text) Then
            MsgBox("The Passwords you entered do not match. Please re-enter your password", MsgBoxStyle.Exclamation, "Error")
            txtPWD.Clear()
            txtPWDConf.Clear()
            txtPWD.Focus()
            Exit Sub
        Else
            strPWD = txtPWD.Text
        End If

        ' Open the DataBase
        DB = New clsDB

        'Build the Sql String to check for that username
        SQLStr = "SELECT UserName FROM tblUsers WHERE UserName='" & strUserName.Replace("'", "''") & "'"
        ' Populate the DataSet
        myDS = DB.getDataSet(SQLStr)

        'Check to see if a record was returned
        If Not (myDS.Tables(0).Rows.Count = 0) Then
            'Username already exists, so simply inform and reset controls
            MsgBox("The UserName """ & strUserName & """ Already Exists. Please select another name", MsgBoxStyle.Information, "Error")
            txtUserName.Clear()
            txtUserName.Focus()
            ' Cleanup
            myDS.Dispose()
            myDS = Nothing
            DB.close()
            DB = Nothing
            Exit Sub
        End If

        ' Build the SQL Insert String
        ' With Required fields
        SQLStr = "INSERT INTO tblUsers"
        SQLStr &= "([Password], [FName], [LName], [UserName])"
        SQLStr &= "VALUES" 'Necessary for all Inserts
        SQLStr &= "('" & strPWD.Replace("'", "''") & "','" & strFirst.Replace("'", "''") & "','" & strLast.Replace("'", "''") & "','" & strUserName.Replace("'", "''") & "')"

        'Execute the Query and add the record
        bResult = DB.Execute(SQLStr)

        ' Was the Execute Successful
        If bResult Then
            If MsgBox("User " & strFirst & " " & strLast & " was Successfully Created!" & vbCrLf & "Would you Like to add a New Account?", MsgBoxStyle.YesNo, "User Added!") = MsgBoxResult.Yes Then
                ' Create a new AddAccount form and get the new UserID to add to tblMemberAccount

                frm = New frmAddAccount
                Me.AddOwnedForm(frm)

                SQLStr = "SELECT UID FROM tblUsers WHERE UserName='" & strUserName.Replace("'", "''") & "' AND FName='" & strFirst.Replace("'", "''") & "';"
                myDS = DB.getDataSet(SQLStr)

                'Set the UserID
                frm.UserID = CInt(myDS.Tables(0).Rows(0).Item("UID"))

                ' Show it, empty this form for the next user and hide it
                frm.Show()
                btnClear_Click(sender, e)
                Me.Hide()
            End If
        End If

        ' Cleanup
        myDS.Dispose()
        myDS = Nothing
        DB.close()
        DB = Nothing

        ' If the Members form opened this one, add the new user to its list
        If Me.Owner.Name Is "frmMembers" Then
            members = CType(Me.Owner, frmMembers)
            members.lstMembers.Items.Add(strUserName)
        End If
    End Sub

    Private Sub frmAddUser_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        Me.Owner.Show()
        Me.Hide()
    End Sub
End Class
