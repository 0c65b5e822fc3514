''' <summary>
''' An account-editing form: the caller sets OldAccount to the account number of an existing row,
''' and on load the form fills its boxes from that row of tblAccounts. The Edit button checks the
''' inputs, then builds an UPDATE statement that matches the row by the stored old number, so the
''' account number itself can be changed. Rate and fee are written only when the type is Savings;
''' for any other type those columns are left as they were. The type combo turns the interest and
''' fee boxes on or off, and closing the form or pressing Return shows the owner form again and
''' disposes this one.
''' </summary>
Public Class frmEditAccount
    ''' <summary>
    ''' Account number of the row being edited, set through OldAccount before the form loads; later
    ''' edits to the number box do not change it until they are saved.
    ''' </summary>
    Private oldacnt As Integer
    ''' <summary>
    ''' Holds the last SQL text built, and is shared by the Load and Edit handlers.
    ''' </summary>
    Dim sql As String

    Public Sub New()
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    ''' <summary>
    ''' Checks each input in a fixed order (number, name, then interest and fee for Savings),
    ''' stopping at the first bad one with a message and the focus on that box. Otherwise it runs
    ''' one UPDATE through clsDB.
    ''' </summary>
    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        Dim dba As clsDB = New clsDB
        Dim wf As String
        Dim rate As String
        Dim acnum As Long
        Dim acname As String
        If txtAccountNumber.Text = "" Then
            MsgBox("Please Enter an Account Number", MsgBoxStyle.Exclamation + MsgBoxStyle.OKOnly, "Edit Account")
            txtAccountNumber.Clear()
            txtAccountNumber.Focus()
            Exit Sub
        Else
            If IsNumeric(txtAccountNumber.Text) = True Then
                ' The text converts implicitly to Long, so "42" becomes 42; IsNumeric above has
                ' already rejected text that would not convert.
                acnum = txtAccountNumber.Text
                If acnum < 0 Then
                    MsgBox("Please Enter a Non-Negative Value for Account Number", MsgBoxStyle.Exclamation + MsgBoxStyle.OKOnly, "Edit Account")
                    txtAccountNumber.Clear()
                    txtAccountNumber.Focus()
                    Exit Sub
                End If
            Else
                MsgBox("Please Enter a Numeric Value for Account Number", MsgBoxStyle.Exclamation + MsgBoxStyle.OKOnly, "Edit Account")
                txtAccountNumber.Clear()
                txtAccountNumber.Focus()
                Exit Sub
            End If
            If txtAccountName.Text = "" Then
                MsgBox("Please Enter an Account Name", MsgBoxStyle.Exclamation + MsgBoxStyle.OKOnly, "Edit Account")
                txtAccountName.Focus()
                Exit Sub
            Else
                acname = txtAccountName.Text
                ' Only the Savings branch validates and writes interest and fee; the Else branch
                ' below builds a shorter statement without them.
                If cmbAccountType.SelectedItem = "Savings" Then
                    If txtInterest.Text = "" Then
                        MsgBox("Please Enter an Interst Amount for your Savings Account", MsgBoxStyle.Exclamation + MsgBoxStyle.OKOnly, "Edit Account")
                        txtInterest.Clear()
                        txtInterest.Focus()
                        Exit Sub
                    Else
                        If IsNumeric(txtInterest.Text) = True Then
                            rate = txtInterest.Text
                            If rate < 0 Then
                                MsgBox("Please Enter a Non-Negative Value for Interest", MsgBoxStyle.Exclamation + MsgBoxStyle.OKOnly, "Edit Account")
                                txtInterest.Clear()
                                txtInterest.Focus()
                                Exit Sub
                            End If
                        Else
                            MsgBox("Please Enter Numeric Value for an Interest Amount", MsgBoxStyle.Exclamation + MsgBoxStyle.OKOnly, "Edit Account")
                            txtInterest.Clear()
                            txtInterest.Focus()
                            Exit Sub
                        End If
                        ' A blank fee is stored as 0 rather than rejected, so CDbl(wf) later gives
                        ' 0.
                        If txtWithFee.Text = "" Then
                            wf = 0
                        Else
                            If IsNumeric(txtWithFee.Text) = True Then
                                wf = txtWithFee.Text
                                If txtWithFee.Text < 0 Then
                                    MsgBox("Please Enter a Non-Negative Value for The Withdrawal Fee", MsgBoxStyle.Exclamation + MsgBoxStyle.OKOnly, "Edit Account")
                                    txtWithFee.Clear()
                                    txtWithFee.Focus()
                                    Exit Sub
                                End If
                            Else
                                MsgBox("Please Enter a Numeric Value for The Withdrawal Fee", MsgBoxStyle.Exclamation + MsgBoxStyle.OKOnly, "Edit Account")
                                txtWithFee.Clear()
                                txtWithFee.Focus()
                                Exit Sub
                            End If
                        End If
                        sql = "UPDATE tblAccounts "
                        ' Quotes in the name and location are doubled; rate and fee go in as the
                        ' numbers typed, and the Hidden flag is written as True or False.
                        sql = sql & "SET AccountNumber=" & acnum & ", AccountName='" & Replace(acname, "'", "''") & "', AccountType='" & cmbAccountType.SelectedItem & "', Location='" & Replace(txtLocation.Text, "'", "''") & "', IntrestRate=?, WithdrawalFee=?, Hidden=" & chkHidden.Checked
                        ' The row is matched by the number the form was loaded with, not the one
                        ' typed. For example, editing account 100 to 150 sends SET
                        ' AccountNumber=150 ... WHERE AccountNumber=100.
                        sql = sql & " WHERE AccountNumber=" & oldacnt
                        ' The rate and fee go to Execute as separate values for the two ? markers,
                        ' after CDbl converts the already-checked strings.
                        If dba.Execute(sql, CDbl(rate), CDbl(wf)) = True Then
                            MsgBox("Account " & acname & " was Succesfully Edited!", MsgBoxStyle.Information + MsgBoxStyle.OKOnly, "Account Edited!")
                            ' After a successful save the new number becomes the match key, so a
                            ' second Edit press targets the renumbered row (150 in the example
                            ' above).
                            oldacnt = acnum
                        End If
                        If Not dba Is Nothing Then
                            dba.close()
                            dba = Nothing
                        End If
                    End If
                Else
                    ' For non-Savings types IntrestRate and WithdrawalFee are not in the SET list,
                    ' so their stored values stay untouched.
                    sql = "UPDATE tblAccounts "
                    sql = sql & "SET AccountNumber=" & acnum & ", AccountName='" & Replace(acname, "'", "''") & "', AccountType='" & cmbAccountType.SelectedItem & "', Location='" & Replace(txtLocation.Text, "'", "''") & "', Hidden=" & chkHidden.Checked
                    sql = sql & " WHERE AccountNumber=" & oldacnt
                    If dba.Execute(sql) = True Then
                        MsgBox("Account " & acname & " was Succesfully Edited!", MsgBoxStyle.Information + MsgBoxStyle.OKOnly, "Account Edited!")
                        oldacnt = acnum
                    End If
                    If Not dba Is Nothing Then
                        dba.close()
                        dba = Nothing
                    End If
                End If
            End If
        End If

    End Sub

    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        txtAccountNumber.Clear()
        txtAccountName.Clear()
        ' Index 0 is the item Load uses for "Checking". Changing to it raises
        ' SelectedIndexChanged, which disables the interest and fee boxes.
        cmbAccountType.SelectedIndex = 0
        txtLocation.Clear()
        txtInterest.Clear()
        txtWithFee.Clear()
        chkHidden.Checked = False
        txtAccountNumber.Focus()
    End Sub

    ''' <summary>
    ''' Owner must be set when this form is shown, since it is shown again here before this form is
    ''' disposed.
    ''' </summary>
    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        Owner.Show()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Must be set before the form loads, because Load reads the row for this number.
    ''' </summary>
    Public Property OldAccount() As Integer
        Get
            Return oldacnt
        End Get
        Set(ByVal Value As Integer)
            oldacnt = Value
        End Set
    End Property

    ''' <summary>
    ''' OldAccount must name an existing row, since Rows(0) is read without checking the row count.
    ''' Setting SelectedIndex here also runs the combo handler, which enables or disables the
    ''' Savings boxes.
    ''' </summary>
    Private Sub frmEditAccount_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim dba As clsDB = New clsDB
        Dim table As DataSet
        sql = "SELECT AccountName, AccountType, Location, IntrestRate, WithdrawalFee, Hidden FROM tblAccounts WHERE AccountNumber=" & oldacnt
        table = dba.getDataSet(sql)
        txtAccountNumber.Text = oldacnt
        txtAccountName.Text = table.Tables(0).Rows(0).Item("AccountName")
        ' Any stored type other than "Checking" maps to index 1.
        If table.Tables(0).Rows(0).Item("AccountType") = "Checking" Then
            cmbAccountType.SelectedIndex = 0
        Else
            cmbAccountType.SelectedIndex = 1
        End If
        txtLocation.Text = table.Tables(0).Rows(0).Item("Location")
        ' Null rate or fee columns leave their boxes as they were instead of assigning DBNull to
        ' Text.
        If table.Tables(0).Rows(0).Item("IntrestRate") IsNot System.DBNull.Value Then
            txtInterest.Text = table.Tables(0).Rows(0).Item("IntrestRate")
        End If
        If table.Tables(0).Rows(0).Item("WithdrawalFee") IsNot System.DBNull.Value Then
            txtWithFee.Text = table.Tables(0).Rows(0).Item("WithdrawalFee")
        End If
        ' The Hidden value is converted implicitly to Boolean for the check box.
        chkHidden.Checked = table.Tables(0).Rows(0).Item("Hidden")

    End Sub

    ''' <summary>
    ''' Enables the interest and fee boxes only when "Savings" is selected, matching the columns the
    ''' Edit handler writes.
    ''' </summary>
    Private Sub cmbAccountType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbAccountType.SelectedIndexChanged
        If cmbAccountType.SelectedItem = "Savings" Then
            txtInterest.Enabled = True
            txtWithFee.Enabled = True
        Else
            txtInterest.Enabled = False
            txtWithFee.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Runs after the base close logic, giving closing by the window frame the same result as the
    ''' Return button: the owner is shown and this form is disposed.
    ''' </summary>
    Protected Overrides Sub OnClosed(ByVal e As System.EventArgs)
        MyBase.OnClosed(e)
        Owner.Show()
        Me.Dispose()
    End Sub
End Class
