Public Class frmAddMonthlyTransaction
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

#End Region

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Owner is not checked for Nothing, so this form must be shown with an owner.
        Owner.Show()
        Dispose()
    End Sub

    'variable for account number
    Private intAct As Integer
    Public Property AccountNumber() As Integer
        Get
            Return intAct
        End Get
        Set(ByVal Value As Integer)
            intAct = Value
        End Set
    End Property

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Dim DB As New clsDB
        Dim decAmount As Decimal, strTrans As String, strTransName As String, strTransType As String

        ' IsNumeric runs first so the comparison and assignment below cannot fail on text that
        ' will not convert.
        If IsNumeric(txtTransactionAmount.Text) Then
            If txtTransactionAmount.Text > 0 Then
                decAmount = txtTransactionAmount.Text
            Else
                MsgBox("Please enter a positive number for the amount", MsgBoxStyle.Critical, "Error")
                Return
            End If
        Else
            MsgBox("Please enter a number for the amount.", MsgBoxStyle.Critical, "Error")
            Return
        End If

        ' The type tells a credit from a debit, so one must be chosen
        If cboTransactionType.SelectedIndex = -1 Then
            MsgBox("Please select a transaction type", MsgBoxStyle.Critical, "Error")
            Return
        End If

        'if we get past the error checking, assign the variables collected from text controls to variables 
        strTransType = cboTransactionType.Text
        strTransName = txtTransactionName.Text

        'insert transaction into db
        strTrans = "INSERT INTO tblMonthlyTransactions (AccountNumber, TransactionName, TransactionAmount, TransactionType)"
        strTrans = strTrans & " VALUES"
        ' Single quotes are doubled so they stay inside the SQL string literals, for example
        ' O'Neil becomes O''Neil. The amount goes in as a value, whatever the decimal separator.
        strTrans = strTrans & "(" & intAct & ", '" & Replace(strTransName, "'", "''") & "', ?, '" & Replace(strTransType, "'", "''") & "')"
        ' When Execute fails, the form stays open for another try.
        If DB.Execute(strTrans, decAmount) Then
            MsgBox("Transaction Added!", MsgBoxStyle.Information, "Check Register")
            Owner.Show()
            Dispose()
        End If

        DB.close()
        DB = Nothing

    End Sub

End Class
