''' <summary>
''' Account Management: lists the accounts of the user in UserID, and opens Add Account and Edit
''' Account for them.
''' </summary>
Public Class frmAccounts

    Private uid As Integer

    ''' <summary>
    ''' Setting it fills lstAccounts with the names of that user's accounts.
    ''' </summary>
    Public Property UserID() As Integer
        Get
            Return uid
        End Get
        Set(ByVal Value As Integer)
            uid = Value
            Dim db As New clsDB
            Dim ds As DataSet = db.getDataSet("SELECT AccountName FROM tblAccounts WHERE UID=?", uid)
            lstAccounts.Items.Clear()
            For Each row As DataRow In ds.Tables(0).Rows
                lstAccounts.Items.Add(row.Item("AccountName"))
            Next
            ds.Dispose()
            db.close()
        End Set
    End Property

    ''' <summary>
    ''' The add and edit forms hide this one, so the list is filled again when it comes back.
    ''' </summary>
    Private Sub frmAccounts_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.VisibleChanged
        If Visible Then
            UserID = uid
        End If
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Dim add As New frmAddAccount
        AddOwnedForm(add)
        add.UserID = uid
        add.Show()
        Hide()
    End Sub

    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        If lstAccounts.SelectedIndex = -1 Then
            MsgBox("Please select an account to edit", MsgBoxStyle.Exclamation, "Account Management")
            Exit Sub
        End If
        Dim db As New clsDB
        Dim ds As DataSet = db.getDataSet("SELECT AccountNumber FROM tblAccounts WHERE UID=? AND AccountName=?", uid, lstAccounts.SelectedItem)
        Dim edit As New frmEditAccount
        AddOwnedForm(edit)
        edit.OldAccount = ds.Tables(0).Rows(0).Item("AccountNumber")
        ds.Dispose()
        db.close()
        edit.Show()
        Hide()
    End Sub

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        Hide()
        Owner.Show()
    End Sub
End Class
