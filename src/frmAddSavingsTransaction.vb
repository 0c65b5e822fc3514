Public Class frmAddSavingsTransaction
    Private intAct As Integer
    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click

        Me.Owner.Show() ' show the window that opened this one
        Me.Dispose() ' close the window


    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Dim objDB As New clsDB
        Dim decAmount As Decimal
        Dim strSQL As String
        Dim strCategory As String
        Dim strDate As String
        Dim strTime As String
        Dim strDesc As String
        Dim strDateTime As String
        Dim strTran As String
        Dim blnResult As Boolean
        If IsNumeric(Me.txtTransactionAmount.Text) Then
            If Me.txtTransactionAmount.Text > 0 Then
                decAmount = txtTransactionAmount.Text
            Else
                MsgBox("Please enter a positive number for the amount", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If
        Else
            MsgBox("Please enter a number for the amount.", MsgBoxStyle.Critical, "Error")
            Exit Sub
        End If
        ' The type tells a credit from a debit, so one must be chosen
        If cboTransactionType.SelectedIndex = -1 Then
            MsgBox("Please select a transaction type", MsgBoxStyle.Critical, "Error")
            Exit Sub
        End If
        strTran = cboTransactionType.Text
        strCategory = cboCategory.SelectedItem
        strDate = pkrDate.Value.ToShortDateString
        strTime = pkrTime.Value.ToLongTimeString
        strDesc = txtDescription.Text.Replace("'", "''")
        strDateTime = strDate & " " & strTime
        strSQL = "INSERT INTO tblTransactions (AccountNumber, TransactionType, TransactionAmount, TransactionDate, Description, Category)"
        strSQL &= " VALUES"
        ' The amount and date go in as values, whatever the regional number and date formats.
        strSQL &= "(" & intAct & ", '" & strTran & "', ?, ?, '" & strDesc & "', '" & strCategory & "')"
        blnResult = objDB.Execute(strSQL, decAmount, CDate(strDateTime))

        If blnResult = True Then
            'if so, message telling them good job
            MsgBox("Transaction Added!", MsgBoxStyle.Information, "Check Register")
            Me.Owner.Show() ' show the window that opened this one
            Me.Dispose() ' close the window
        End If
        objDB.close()
        objDB = Nothing

    End Sub
    Property AccountNumber() As Integer
        Get
            Return intAct
        End Get
        Set(ByVal Value As Integer)
            intAct = Value
        End Set
    End Property
End Class
