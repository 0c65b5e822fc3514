''' <summary>
''' Edits one stored transaction chosen by its number. On load, the form reads that row, fills the
''' controls and closes its connection. When the user confirms an edit, the form checks the amount
''' and check number, writes every field back with one UPDATE, and then returns to the owner form.
''' The number must be set through TransactionNumber before the form loads, because both the read
''' and the write are keyed on it.
''' </summary>
Public Class frmEditTransaction

    'This call is required by the Windows Form Designer.
    Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    ''' <summary>
    ''' The SELECT in Load and the WHERE clause of the UPDATE both use this value, so it must be set
    ''' before Show.
    ''' </summary>
    Private intTransactionNumber As Integer
    Private db As clsDB

    Property TransactionNumber() As Integer
        Get
            Return intTransactionNumber
        End Get

        Set(ByVal value As Integer)
            intTransactionNumber = value
        End Set
    End Property

    Private Sub frmEditTransaction_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim strSQL As String
        Dim ds As DataSet
        Dim dateTransactionDate As Date

        ' This expects a row with this number to exist, and only the first row, Rows(0), is used.
        strSQL = "SELECT * FROM tblTransactions WHERE TransactionNumber=" & intTransactionNumber
        db = New clsDB
        ds = db.getDataSet(strSQL)
        cboTransactionType.SelectedItem = ds.Tables(0).Rows(0)("TransactionType")
        txtTransactionAmount.Text = FormatCurrency(ds.Tables(0).Rows(0)("TransactionAmount"))

        ' CheckNumber and Description may be null, so the assignment is skipped and the box keeps
        ' its designer text.
        If Not (ds.Tables(0).Rows(0)("CheckNumber") Is DBNull.Value) Then
            txtCheckNumber.Text = ds.Tables(0).Rows(0)("CheckNumber")
        End If

        If Not (ds.Tables(0).Rows(0)("Description") Is DBNull.Value) Then
            txtDescription.Text = ds.Tables(0).Rows(0)("Description")
        End If

        cboCategory.SelectedItem = ds.Tables(0).Rows(0)("Category")
        ' The one stored value is split into two parts: the date goes to pkrDate and the time to
        ' pkrTime.
        dateTransactionDate = ds.Tables(0).Rows(0)("TransactionDate")
        pkrDate.Text = dateTransactionDate.ToLongDateString
        pkrTime.Text = dateTransactionDate.ToLongTimeString
        chkCleared.Checked = ds.Tables(0).Rows(0)("IsCleared")
        db.close()
    End Sub

    Private Sub btnEdit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        Dim db As New clsDB
        Dim decAmount As Decimal
        Dim strCheckNumber As String
        Dim strSQL As String

        If MsgBox("Are you sure you want to edit this Transaction?", MsgBoxStyle.YesNo, "Check Regster") = MsgBoxResult.Yes Then
            ' The amount must be numeric and greater than zero. For example, "0" is rejected and
            ' "12.50" is kept as the Decimal 12.50.
            If IsNumeric(txtTransactionAmount.Text) Then
                If CDbl(txtTransactionAmount.Text) > 0 Then
                    decAmount = CDec(txtTransactionAmount.Text)
                Else
                    MsgBox("Please enter a positive number for the amount", MsgBoxStyle.Critical, "Error")
                    Exit Sub
                End If
            Else
                MsgBox("Please enter a number for the amount.", MsgBoxStyle.Critical, "Error")
                Exit Sub
            End If

            ' The check number is optional. If the box is empty, an empty string is written rather
            ' than null.
            If txtCheckNumber.Text <> "" Then
                If IsNumeric(txtCheckNumber.Text) Then
                    If CDbl(txtCheckNumber.Text) > 0 Then
                        strCheckNumber = txtCheckNumber.Text
                    Else
                        MsgBox("Please enter a positive number for the check number", MsgBoxStyle.Critical, "Error")
                        Exit Sub
                    End If
                Else
                    MsgBox("Please enter a numeric value for the check number", MsgBoxStyle.Critical, "Error")
                    Exit Sub
                End If
            Else
                strCheckNumber = ""
            End If

            strSQL = "UPDATE tblTransactions"
            strSQL = strSQL & " SET TransactionType='" & cboTransactionType.SelectedItem & "',"
            strSQL = strSQL & " TransactionAmount=?,"
            strSQL = strSQL & " CheckNumber='" & strCheckNumber & "',"
            ' The date comes from pkrDate and the time from pkrTime, joined into one value. It and
            ' the amount go in as values, whatever the regional date and number formats.
            strSQL = strSQL & " TransactionDate=?,"
            ' Single quotes are doubled so the text stays inside its literal. For example, O'Neil
            ' becomes O''Neil.
            strSQL = strSQL & " Description='" & txtDescription.Text.Replace("'", "''") & "',"
            ' Boolean.ToString gives True or False, which is written without quotes.
            strSQL = strSQL & " IsCleared=" & chkCleared.Checked.ToString & ","
            strSQL = strSQL & " Category='" & cboCategory.SelectedItem & "'"
            strSQL = strSQL & " WHERE TransactionNumber=" & intTransactionNumber

            ' The ? markers are filled by position, so the amount must come before the date. The
            ' date part comes from pkrDate and the long time from pkrTime.
            If db.Execute(strSQL, decAmount, CDate(pkrDate.Value.ToShortDateString & " " & pkrTime.Value.ToLongTimeString)) Then
                MsgBox("Transaction Edited!", MsgBoxStyle.Information, "Check Register")
                ' The owner is shown only on success. If Execute fails, the form stays open for
                ' another try.
                Owner.Show()
                Me.Dispose()
            End If

            db.close()
            db = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Cancelling writes nothing and returns to the owner form.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Owner.Show()
        Me.Dispose()
    End Sub
End Class
