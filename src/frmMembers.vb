''' <summary>
''' Lists the users stored in tblUsers and shows the selected user's name and visible accounts, and
''' lets the user be added, edited or deleted. Each time the form becomes visible the list is
''' refilled, and selecting the first entry triggers the selection handler, which queries that
''' user's details. The add and edit forms are created once, become owned by this form on load, and
''' are shown while this form hides. Every handler opens its own clsDB, shares the ds field for each
''' query's result and disposes it afterwards. Deleting asks for confirmation and the user's stored
''' password, then removes transactions, accounts and finally the user row.
''' </summary>
Public Class frmMembers
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Holds only the result of the query currently being read; each handler disposes it and sets
    ''' it to Nothing when done.
    ''' </summary>
    Dim ds As DataSet

    Dim addUser As New frmAddUser
    Dim editUser As New frmEditUser

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        ' The form is hidden rather than closed so it can be shown again, and its Owner must
        ' already be set by whoever opened it.
        Me.Hide()
        Me.Owner.Show()
    End Sub

    Protected Overrides Sub OnLoad(ByVal e As System.EventArgs)
        ' Makes this form the Owner of the reused add and edit forms.
        AddOwnedForm(addUser)
        AddOwnedForm(editUser)
    End Sub

    ''' <summary>
    ''' This form is reused, so the list is filled again each time it is shown, with the users
    ''' created since.
    ''' </summary>
    Private Sub frmMembers_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.VisibleChanged
        If Not Visible Then
            Exit Sub
        End If
        Dim query As String
        Dim db As New clsDB

        query = "SELECT UserName FROM tblUsers"
        ds = db.getDataSet(query)

        lstMembers.Items.Clear()
        Dim i As Integer
        For i = 0 To ds.Tables(0).Rows.Count - 1
            lstMembers.Items.Add(ds.Tables(0).Rows(i).Item("UserName"))
        Next

        ds.Dispose()
        ds = Nothing

        db.close()
        db = Nothing

        If lstMembers.Items.Count > 0 Then
            ' Setting the index fires lstMembers_SelectedIndexChanged, which fills the grid and
            ' name labels for the first user.
            lstMembers.SelectedIndex = 0
        End If
    End Sub
    Private Sub lstMembers_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstMembers.SelectedIndexChanged
        Dim query As String
        Dim db As New clsDB
        ' Apostrophes are doubled so a name such as O'Neil stays inside the quoted SQL literal as
        ' O''Neil.
        Dim safeName As String = Replace(CStr(lstMembers.SelectedItem()), "'", "''")

        'Accounts
        query = "SELECT tblAccounts.AccountName, tblAccounts.AccountType, tblAccounts.CreationDate" + _
        " FROM tblAccounts INNER JOIN tblUsers ON tblAccounts.UID = tblUsers.UID" + _
        " WHERE tblUsers.UserName='" & safeName & "' AND tblAccounts.Hidden=FALSE"
        ds = db.getDataSet(query)

        ' Only accounts whose Hidden flag is FALSE reach the grid.
        dgAccountInfo.DataSource = ds.Tables(0)
        ds.Dispose()
        ds = Nothing

        'Names
        query = "SELECT FName, LName FROM tblUsers WHERE UserName ='" & safeName & "'"

        ds = db.getDataSet(query)
        ' A nonzero row count counts as True; with no matching row the labels keep the previous
        ' user's names.
        If ds.Tables(0).Rows.Count Then
            lblFirstName.Text = ds.Tables(0).Rows(0).Item("FName")
            lblLastName.Text = ds.Tables(0).Rows(0).Item("LName")
        End If

        ds.Dispose()
        ds = Nothing

        db.close()
        db = Nothing
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        addUser.Show()
        Me.Hide()
    End Sub

    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        Dim uName As String = lstMembers.SelectedItem
        ' The names come from the labels filled by the selection handler, not from a fresh query.
        Dim fName As String = lblFirstName.Text
        Dim lName As String = lblLastName.Text

        editUser.setUser(uName, fName, lName)

        editUser.Show()
        Me.Hide()
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Dim query As String
        Dim uName As String = lstMembers.SelectedItem

        If (MsgBox("Are you sure you want to delete " + uName + " and all associated data?", MsgBoxStyle.YesNo, "Delete User?") = MsgBoxResult.Yes) Then
            Dim db As New clsDB
            Dim safeName As String = Replace(uName, "'", "''")

            query = "SELECT Password FROM tblUsers WHERE UserName='" + safeName + "'"
            ds = db.getDataSet(query)

            ' The typed text must equal the stored Password value; otherwise nothing is deleted.
            If (InputBox("Enter " + uName + "'s Password", "Delete User?") = ds.Tables(0).Rows(0).Item(0)) Then
                Dim i As Integer

                'Purge Any accounts
                query = "SELECT tblAccounts.AccountNumber FROM tblAccounts INNER JOIN tblUsers ON tblAccounts.UID = tblUsers.UID"
                query += " WHERE tblUsers.UserName = '" + safeName + "'"
                ds = db.getDataSet(query)

                If (ds.Tables(0).Rows.Count) Then
                    For i = 0 To ds.Tables(0).Rows.Count - 1

                        ' Delete Transactions
                        query = "DELETE * FROM tblTransactions WHERE AccountNumber=" & ds.Tables(0).Rows(i).Item("AccountNumber")
                        db.Execute(query)

                    Next

                    'Delete Account
                    query = "DELETE * FROM tblAccounts WHERE UID=(SELECT UID FROM tblUsers WHERE UserName='" + safeName + "')"
                    db.Execute(query)
                End If

                'Delete the user
                query = "DELETE * FROM tblUsers WHERE UserName='" + safeName + "'"
                If db.Execute(query) Then
                    MsgBox("User " + uName + " Successfully Deleted!", MsgBoxStyle.Information, "User Deleted!")


                    ' Removing the item avoids reloading the whole list, and reselecting index 0
                    ' refreshes the details shown.
                    lstMembers.Items.RemoveAt(lstMembers.SelectedIndex)
                    If lstMembers.Items.Count > 0 Then
                        lstMembers.SelectedIndex = 0
                    End If
                End If
            Else
                MsgBox("Incorrect Password!", MsgBoxStyle.Critical, "Delete User")
            End If

            If Not ds Is Nothing Then
                ds.Dispose()
                ds = Nothing
            End If
            db.close()
            db = Nothing
        End If

    End Sub

    Private Sub frmMembers_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Closed
        Me.Hide()
        ' Closing also brings the owner form back, as btnExit does.
        Me.Owner.Show()
    End Sub
End Class
