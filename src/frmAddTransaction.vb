''' <summary>
''' Collects one transaction from the form's controls, validates it, and inserts it as a row in
''' tblTransactions through clsDB for the account held in intAct. The AccountNumber property must be
''' set before Add is clicked, because intAct goes straight into the statement. Cancel, or a
''' successful insert, shows the Owner form again and disposes this one. A failed insert leaves the
''' form open for another try.
''' </summary>
Public Class frmAddTransaction
    ''' <summary>
    ''' Account the new row belongs to; it stays 0 if AccountNumber is never set.
    ''' </summary>
    Private intAct As Integer

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Owner.Show()

        Dispose()
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click

        Dim db As New clsDB()

        Dim strQuery As String
        Dim checkNumber As String

        Dim amount As Decimal
        Dim category As String
        Dim date1 As String
        Dim time1 As String
        Dim time As Date
        Dim description As String
        Dim transactionDate As String
        Dim transactionType As String
        Dim isCleared As Boolean

        ' Verify the input
        If IsNumeric(txtTransactionAmount.Text) Then
            ' The text is compared to 0 by implicit conversion, so "0" and "-5" are rejected while
            ' "12.50" is accepted.
            If (txtTransactionAmount.Text > 0) Then
                amount = txtTransactionAmount.Text
            Else
                MsgBox("Please enter a positive number for the amount", MsgBoxStyle.Critical, "Error")
                Return
            End If
        Else
            MsgBox("Please enter a number for the amount.", MsgBoxStyle.Critical, "Error")
            Return
        End If

        ' Verify the input
        If (txtCheckNumber.Text <> "") Then
            If IsNumeric(txtCheckNumber.Text) Then
                ' Only negatives are refused, so "0" passes; an empty box skips this block and
                ' leaves checkNumber Nothing, which concatenates as ''.
                If (txtCheckNumber.Text < 0) Then
                    MsgBox("Please enter a positive number for the check number", MsgBoxStyle.Critical, "Error")
                    Return
                Else
                    checkNumber = txtCheckNumber.Text
                End If
            Else
                MsgBox("Please enter a numeric value for the check number", MsgBoxStyle.Critical, "Error")
                Return
            End If
        End If

        ' The type tells a credit from a debit, so one must be chosen
        If cboTransactionType.SelectedIndex = -1 Then
            MsgBox("Please select a transaction type", MsgBoxStyle.Critical, "Error")
            Return
        End If

        transactionType = cboTransactionType.Text
        ' With no category selected, SelectedItem is Nothing and the category literal ends up
        ' empty.
        category = cboCategory.SelectedItem

        ' Handle conversion of date and time
        time = pkrDate.Value
        date1 = time.ToShortDateString
        time = pkrTime.Value
        time1 = time.ToLongTimeString

        ' Doubling single quotes keeps the description inside its quoted literal.
        description = txtDescription.Text.Replace("'", "''")

        ' Date and time come from separate pickers and are joined with a space; CDate later parses
        ' this text back into one Date.
        transactionDate = date1 + " " + time1
        isCleared = chkCleared.Checked

        ' Build a query; the type, amount and date go in as values, so neither quotes nor the
        ' regional number and date formats can change the statement
        strQuery = "INSERT INTO tblTransactions (AccountNumber, TransactionType, CheckNumber, TransactionAmount, TransactionDate, Description, IsCleared, Category)"
        strQuery += " VALUES"
        strQuery += "(" & intAct & ", ?, '" & checkNumber & "', ?, ?, '" & description & "', " & isCleared.ToString() & " , '" & category & "')"

        ' The three values are passed in the order of the ? placeholders: type, amount, date.
        If db.Execute(strQuery, transactionType, amount, CDate(transactionDate)) Then
            MsgBox("Transaction Added!", MsgBoxStyle.Information, "Check Register")
            Owner.Show()
            Dispose()
        End If

        ' The connection is closed on success and on failure.
        db.close()
        db = Nothing

    End Sub

    ''' <summary>
    ''' Read and written by the caller before the form is shown.
    ''' </summary>
    Public Property AccountNumber() As Integer
        Get
            Return intAct
        End Get
        Set(ByVal Value As Integer)
            intAct = Value
        End Set
    End Property
End Class
