Imports WelleTor

''' <summary>
''' The check register and the savings register, opened from the main window of a user with two
''' checking accounts and one savings account, on a fresh database.
''' </summary>
Public Class RegisterTests
    Implements IDisposable

    Private ReadOnly db As New clsDB
    Private ReadOnly login As New frmLogin
    Private main As frmMain

    Public Sub New()
        FreshDatabase()
        db.Execute("INSERT INTO tblUsers (UserName, Password, FName, LName) VALUES ('bob', 'b', 'Bob', 'Lee')")
        db.Execute("INSERT INTO tblUsers (UserName, Password, FName, LName) VALUES ('ann', 'a', 'Ann', 'Lee')")
        db.Execute("INSERT INTO tblAccounts (AccountNumber, UID, AccountName, AccountType) VALUES (10, 1, 'Checking', 'Checking')")
        db.Execute("INSERT INTO tblAccounts (AccountNumber, UID, AccountName, AccountType) VALUES (11, 2, 'Checking', 'Checking')")
        db.Execute("INSERT INTO tblAccounts (AccountNumber, UID, AccountName, AccountType) VALUES (12, 2, 'Bills', 'Checking')")
        db.Execute("INSERT INTO tblAccounts (AccountNumber, UID, AccountName, AccountType) VALUES (13, 2, 'Rainy Day', 'Savings')")
        Add(10, "Credit(+)", 900, Today.AddDays(-9))
        Add(11, "Credit(+)", 100, Today.AddDays(-9))
        Add(11, "Debit(-)", 30.25, Today.AddDays(-3))
        Add(11, "Debit(-)", 500, Today.AddDays(-2), False)
        Add(12, "Credit(+)", 50, Today.AddDays(-9))
        Add(13, "Credit(+)", 1000, Today.AddDays(-9))
        login.Show()
        login.txtUName.Text = "ann"
        login.txtPwd.Text = "a"
        Press(login.btnLogin)
        main = Shown(Of frmMain)()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each form As Form In Application.OpenForms.Cast(Of Form)().ToList()
            form.Dispose()
        Next
    End Sub

    Private Sub Add(ByVal account As Integer, ByVal type As String, ByVal amount As Decimal, ByVal day As Date, Optional ByVal cleared As Boolean = True, Optional ByVal category As String = "Deposit")
        db.Execute("INSERT INTO tblTransactions (AccountNumber, TransactionType, TransactionAmount, TransactionDate, IsCleared, Category) VALUES (" & account & ", '" & type & "', " & amount & ", #" & day & "#, " & cleared & ", '" & category & "')")
    End Sub

    Private Shared Function Shown(Of T As Form)() As T
        Return Application.OpenForms.OfType(Of T)().Single(Function(f) f.Visible)
    End Function

    Private Shared Function Amounts(ByVal grid As DataGrid) As Decimal()
        Return CType(grid.DataSource, DataTable).Rows.Cast(Of DataRow)().Select(Function(r) CDec(r("TransactionAmount"))).ToArray()
    End Function

    Private Function CheckRegister() As frmCheckRegister
        Press(main.btnCheckRegister)
        Return Shown(Of frmCheckRegister)()
    End Function

    <Fact>
    Public Sub CheckRegisterShowsTheAccountAndItsClearedBalance()
        Dim check As frmCheckRegister = CheckRegister()
        Assert.Equal({"Checking", "Bills"}, check.lstAccounts.Items.Cast(Of String)())
        Assert.Equal({"Checking", "Bills", "Rainy Day"}, check.lstOtherAccounts.Items.Cast(Of String)())
        Assert.Equal({100D, 30.25D, 500D}, Amounts(check.dgCheckRegister))
        Assert.Equal(FormatCurrency(69.75, 2), check.lblTotalBalance.Text)
        Assert.Equal(Color.White, check.lblTotalBalance.ForeColor)
        Add(12, "Debit(-)", 80, Today)
        check.lstAccounts.SelectedItem = "Bills"
        Assert.Equal({50D, 80D}, Amounts(check.dgCheckRegister))
        Assert.Equal("-" & FormatCurrency(30, 2), check.lblTotalBalance.Text)
        Assert.Equal(Color.Red, check.lblTotalBalance.ForeColor)
    End Sub
End Class
