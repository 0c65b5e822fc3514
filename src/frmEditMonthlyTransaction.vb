''' <summary>
''' Lets the user change one row of tblMonthlyTransactions, picked by TransactionNumber, which must
''' be set before the form loads. Load copies the row into the controls, and the edit button checks
''' the amount, writes the row back and returns to the owner form. Cancel returns without saving.
''' </summary>
Public Class frmEditMonthlyTransaction

    ''' <summary>
    ''' Key of the row being edited. It stays 0 unless TransactionNumber is set before Load.
    ''' </summary>
    Dim tid As Integer
    Dim db As clsDB

    Public Property TransactionNumber() As Integer

        Get
            Return tid
        End Get
        Set(ByVal Value As Integer)
            tid = Value
        End Set

    End Property

    Private Sub frmEditMonthlyTransaction_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'export the data from the database to these textboxes
        Dim ds As DataSet
        Dim sql As String

        sql = "SELECT * FROM tblMonthlyTransactions WHERE tid=" & tid
        db = New clsDB

        ds = db.getDataSet(sql)

        ' Rows(0) assumes tid matches a row; with no match this throws.
        cboTransactionType.SelectedItem = ds.Tables(0).Rows(0).Item("TransactionType")
        txtTransactionAmount.Text = FormatCurrency(ds.Tables(0).Rows(0).Item("TransactionAmount"))
        txtTransactionName.Text = ds.Tables(0).Rows(0).Item("TransactionName")

        ds.Dispose()
        ds = Nothing
        db.close()
        db = Nothing
    End Sub

    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click

        db = New clsDB
        If MsgBox("Are you sure you want to edit this Monthly Transaction?", MsgBoxStyle.YesNo, "Check Regster") = MsgBoxResult.Yes Then

            Dim transactionamount As Decimal

            Dim sql As String
            ' The amount must be numeric and above zero, so "abc", "0" and "-5" are all refused.
            ' Each refusal exits before the database is touched.
            If IsNumeric(txtTransactionAmount.Text) Then
                If CDbl(txtTransactionAmount.Text) > 0 Then
                    transactionamount = CDec(txtTransactionAmount.Text)
                Else
                    MsgBox("Please enter a positive number for the amount", MsgBoxStyle.Critical, "Error")
                    Exit Sub
                End If
            Else
                MsgBox("Please enter a number for the amount.", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If

            'update the monthly transaction in the database
            sql = "UPDATE tblMonthlyTransactions"
            sql &= " SET TransactionType='" & cboTransactionType.SelectedItem & "',"
            ' The amount goes in as a value, whatever the decimal separator.
            sql &= " TransactionAmount=?,"
            ' Doubling single quotes keeps a name such as Bob's from ending the string literal
            ' early.
            sql &= " TransactionName='" & txtTransactionName.Text.Replace("'", "''") & "'"
            sql &= " WHERE tid=" & tid

            ' Only after a successful update is the owner shown and this form disposed. Otherwise
            ' the form stays open for another try.
            If db.Execute(sql, transactionamount) Then
                MsgBox("Monthly Transaction Edited!", MsgBoxStyle.Information, "Check Register")
                Me.Owner.Show()
                Me.Dispose()
            End If

            db.close()
            db = Nothing

        End If

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Goes back to the owner form without saving.
        Me.Owner.Show()
        Me.Dispose()
    End Sub
End Class
