''' <summary>
''' Shows one savings transaction in the form's controls, lets the user change it and writes the
''' changes back to tblTransactions. TransactionNumber must be set before the form loads, because
''' Load selects the row by it and the UPDATE's WHERE clause reuses it. Saving checks the amount,
''' asks for confirmation, then runs a parameterised UPDATE. Both a successful save and Return show
''' the owner form and dispose this one.
''' </summary>
Public Class frmEditSavingsTransaction

    Private intTransactionNumber As Integer
    ''' <summary>
    ''' Used only by Load; btnEdit_Click declares its own local db, which hides this field.
    ''' </summary>
    Private db As clsDB

    Public Property TransactionNumber() As Integer
        Get
            Return intTransactionNumber
        End Get
        Set(ByVal Value As Integer)
            intTransactionNumber = Value
        End Set
    End Property

    Private Sub frmEditSavingsTransaction_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim strCommand As String
        Dim rsTransaction As DataSet
        Dim TransactionDate As DateTime

        strCommand = "SELECT * FROM tblTransactions WHERE TransactionNumber=" & intTransactionNumber
        db = New clsDB()
        rsTransaction = db.getDataSet(strCommand)

        ' Only the first returned row is read; if no row matches the number, Rows(0) throws.
        cboTransactionType.SelectedItem = rsTransaction.Tables(0).Rows(0)("TransactionType")
        txtTransactionAmount.Text = FormatCurrency(rsTransaction.Tables(0).Rows(0)("TransactionAmount"))
        ' Description may be NULL, and the text box then keeps its current text.
        If Not rsTransaction.Tables(0).Rows(0)("Description") Is DBNull.Value Then
            txtDescription.Text = rsTransaction.Tables(0).Rows(0)("Description")
        End If
        cboCategory.SelectedItem = rsTransaction.Tables(0).Rows(0)("Category")
        TransactionDate = rsTransaction.Tables(0).Rows(0)("TransactionDate")
        ' The date picker and the time picker are both filled from the same stored DateTime, and
        ' btnEdit_Click joins them again when saving.
        pkrDate.Text = TransactionDate.ToLongDateString
        pkrTime.Text = TransactionDate.ToLongTimeString
        db.close()

    End Sub

    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click

        Dim db As New clsDB
        If MsgBox("Are you sure you want to edit this Transaction?", MsgBoxStyle.YesNo, "Check Regster") = MsgBoxResult.Yes Then

            Dim strCommand As String
            Dim decTransactionAmount As Decimal

            ' IsNumeric is checked first so the comparison and the Decimal conversion get a
            ' number; "0" passes this check but fails the next one.
            If IsNumeric(txtTransactionAmount.Text) Then
                If txtTransactionAmount.Text > 0 Then
                    decTransactionAmount = txtTransactionAmount.Text
                Else : MsgBox("Please enter a positive number for the amount", MsgBoxStyle.Critical, "Error")
                    Exit Sub
                End If
            Else
                MsgBox("Please enter a number for the amount.", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If

            strCommand = "UPDATE tblTransactions"
            strCommand += " SET TransactionType='" & cboTransactionType.SelectedItem & "',"
            strCommand += " TransactionAmount=?,"
            ' The date comes from pkrDate and the time from pkrTime; it and the amount go in as
            ' values, whatever the regional date and number formats.
            strCommand += " TransactionDate=?,"
            ' Doubling quotes keeps an apostrophe in the text, so Joe's is stored as 'Joe''s'.
            strCommand += " Description='" & Replace(Me.txtDescription.Text, "'", "''") & "',"
            strCommand += " Category='" & cboCategory.SelectedItem & "'"
            strCommand += " WHERE TransactionNumber=" & intTransactionNumber

            ' The two values fill the ? markers in the order they appear: the amount, then the
            ' date. If Execute returns False, the form stays open.
            If db.Execute(strCommand, decTransactionAmount, CDate(pkrDate.Value.ToShortDateString & " " & pkrTime.Value.ToLongTimeString)) Then
                MsgBox("Transaction Edited!", MsgBoxStyle.Information, "Check Register")
                Me.Owner.Show()
                Me.Dispose()
            End If

            ' Runs whether or not the update succeeded, including after the form has been
            ' disposed.
            db.close()
            db = Nothing

        End If

    End Sub

    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click

        Me.Owner.Show()
        Me.Dispose()

    End Sub
End Class
