''' <summary>
''' Lets the user edit an existing user's user name, first and last name and password in tblUsers.
''' setUser must be called first: it fills the boxes and stores the current name in oldUser.
''' btnEdit_Click checks the fields and rejects a new name that is already taken. It then checks the
''' current password against the stored one, runs an UPDATE and renames the matching entry in the
''' owning frmMembers list. Return and close both show the owner form again and hide this one.
''' </summary>
Public Class frmEditUser

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    ''' <summary>
    ''' Holds the name the user had when setUser loaded them, or after the last saved edit. The
    ''' UPDATE finds its row by this value, so it must not change until a save succeeds.
    ''' </summary>
    Dim oldUser As String
    Dim sql As String

    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click

        If txtUserName.Text = "" Then
            MsgBox("Please Enter a User Name", MsgBoxStyle.Exclamation, "Edit User")
        ElseIf txtFname.Text = "" Then
            MsgBox("Please Enter a First Name", MsgBoxStyle.Exclamation, "Edit User")
        ElseIf txtLName.Text = "" Then
            MsgBox("Please Enter a Last Name", MsgBoxStyle.Exclamation, "Edit User")
        ElseIf txtPWD.Text = "" Then
            MsgBox("Please Enter a New Password", MsgBoxStyle.Exclamation, "Edit User")
        ElseIf txtPWDConf.Text = "" Then
            MsgBox("Please Re-Enter your New Password", MsgBoxStyle.Exclamation, "Edit User")
        ElseIf txtPWD.Text <> txtPWDConf.Text Then
            ' Both password boxes are cleared so the new password has to be typed twice again.
            MsgBox("The Passwords you entered do not match. Please re-enter your password")
            txtPWD.Clear()
            txtPWDConf.Clear()
            txtPWD.Focus()
        Else


            Dim user As String = txtUserName.Text
            Dim fn As String = txtFname.Text
            Dim ln As String = txtLName.Text
            Dim pwd As String = txtPWD.Text
            Dim DB As clsDB
            Dim ds As DataSet
            DB = New clsDB

            ' Only a changed name is checked, since keeping the same name would always match the
            ' user's own row.
            If oldUser <> user Then
                ' Single quotes are doubled so the value stays inside the SQL literal, so O'Neil
                ' becomes O''Neil.
                sql = "SELECT UserName FROM tblUsers WHERE UserName='" & Replace(user, "'", "''") & "'"
                ds = DB.getDataSet(sql)
                If ds.Tables(0).Rows.Count <> 0 Then
                    MsgBox("The UserName """ & user & """ Already Exists. Please select another name", MsgBoxStyle.Information, "Add User")
                    txtUserName.Clear()
                    txtUserName.Focus()
                    ds.Dispose()
                    ds = Nothing
                    DB.close()
                    DB = Nothing
                    Return
                End If
            End If
            ' Even when every new value is valid, nothing is saved until the current password is
            ' typed.
            If txtOldPWD.Text = "" Then
                MsgBox("Cannot Save Changes to Profile Without Password Confirmation", MsgBoxStyle.Exclamation, "Edit User")
                txtOldPWD.Focus()
                DB.close()
                DB = Nothing
            Else

                sql = "SELECT Password FROM tblUsers WHERE UserName='" & Replace(oldUser, "'", "''") & "'"
                ds = DB.getDataSet(sql)
                ds.Tables(0).CaseSensitive = True
                Dim i As Integer
                ' Each row found under the old name must match the typed password. If no row is
                ' found, the loop does not run and the update goes ahead.
                For i = 0 To ds.Tables(0).Rows.Count - 1
                    If Not ds.Tables(0).Rows(i).Item("Password") = txtOldPWD.Text Then
                        MsgBox("Incorrect Password", MsgBoxStyle.Critical, "Edit User")
                        txtOldPWD.Focus()
                        ds.Dispose()
                        ds = Nothing
                        DB.close()
                        DB = Nothing
                        Return
                    End If
                Next
                sql = "UPDATE tblUsers "
                ' All four columns are written with the form's values, and the user name is set to
                ' the new name.
                sql = sql & "SET [Password]='" & Replace(pwd, "'", "''") & "', [FName]='" & Replace(fn, "'", "''") & "', [LName]='" & Replace(ln, "'", "''") & "', [UserName]='" & Replace(user, "'", "''") & "'"
                sql = sql & " WHERE [UserName]='" & Replace(oldUser, "'", "''") & "'"
                If DB.Execute(sql) Then
                    MsgBox("User " & fn & " " & ln & " was Succesfully Edited!", MsgBoxStyle.Information, "User Edited!")
                    ' Only a saved edit renames the user in the list and in the next edit
                    Dim j As Integer
                    ' The owner is cast to frmMembers, and each list item equal to the old name is
                    ' replaced by the new one.
                    Dim m As frmMembers = CType(Me.Owner, frmMembers)
                    For j = 0 To m.lstMembers.Items.Count - 1
                        If m.lstMembers.Items(j) = oldUser Then
                            m.lstMembers.Items(j) = user
                        End If
                    Next
                    oldUser = user
                End If
                If Not ds Is Nothing Then
                    ds.Dispose()
                    ds = Nothing
                End If
                If Not DB Is Nothing Then
                    DB.close()
                    DB = Nothing
                End If

            End If

        End If
    End Sub
    ''' <summary>
    ''' Fills the edit boxes from the caller's values and empties all three password boxes, so no
    ''' earlier password carries over.
    ''' </summary>
    Public Sub setUser(ByVal user As String, ByVal fname As String, ByVal lname As String)
        oldUser = user
        txtUserName.Text = user
        txtFname.Text = fname
        txtLName.Text = lname
        txtOldPWD.Clear()
        txtPWD.Clear()
        txtPWDConf.Clear()
    End Sub

    ''' <summary>
    ''' oldUser is kept, so a save after clearing still targets the user loaded by setUser.
    ''' </summary>
    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        txtUserName.Clear()
        txtFname.Clear()
        txtLName.Clear()
        txtOldPWD.Clear()
        txtPWD.Clear()
        txtPWDConf.Clear()
        txtUserName.Focus()
    End Sub

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        Me.Owner.Show()
        Me.Hide()
    End Sub
    ''' <summary>
    ''' Closing the form shows the owner again, just as the Return button does.
    ''' </summary>
    Private Sub frmEditUser_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        Me.Owner.Show()
        Me.Hide()
    End Sub
End Class
