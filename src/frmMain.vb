''' <summary>
''' Main menu window that sends the user to the other screens. The members, accounts, check register
''' and savings register forms are built once with this form and reused, so their state persists
''' between visits. The planner and calculator forms are built new on each click. Each navigation
''' makes the target owned by this form where needed, shows it, then hides this window. The current
''' user id in uid is copied into targets that expose UserID before they appear. Log off hides this
''' form and shows its owner, while closing or exiting ends the whole program.
''' </summary>
Public Class frmMain
    Inherits System.Windows.Forms.Form


    Dim members As New frmMembers
    Dim accounts As New frmAccounts
    Dim check As New frmCheckRegister
    Dim sav As New frmSavingsRegister
    ''' <summary>
    ''' Starts at 0 and changes only through the UserId property, so callers should set it before
    ''' this form first loads.
    ''' </summary>
    Dim uid As Integer = 0

    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Owning these forms ties them to this window when it minimizes or closes, and gives them
        ' an Owner reference back to it.
        Me.AddOwnedForm(members)
        Me.AddOwnedForm(accounts)
        Me.AddOwnedForm(check)
        Me.AddOwnedForm(sav)
        accounts.UserID = uid
        check.UserID = uid
        sav.UserID = uid
        ' Showing and immediately hiding each reused form makes its Load handler run now, at
        ' startup, rather than on the user's first click.
        accounts.Show()
        accounts.Hide()
        members.Show()
        members.Hide()
        check.Show()
        check.Hide()
        sav.Show()
        sav.Hide()
    End Sub


    ''' <summary>
    ''' End stops the process at once, so hidden owned forms and the log-in owner are not left
    ''' running. Finally blocks and Dispose calls elsewhere do not run.
    ''' </summary>
    Private Sub frmMain_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        End

    End Sub

    Private Sub mnuFileExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFileExit.Click
        End
    End Sub
    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        End
    End Sub
    ''' <summary>
    ''' Hiding instead of closing keeps the Closed handler, and its End, from firing. Owner must
    ''' have been set by whoever opened this form, or the next line throws.
    ''' </summary>
    Private Sub btnLogOff_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLogOff.Click
        Me.Hide()

        Me.Owner.Show()
    End Sub
    Private Sub mnuFileLogOff_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFileLogOff.Click
        Me.Hide()
        Me.Owner.Show()
    End Sub
    ''' <summary>
    ''' The id is copied again on each visit because UserId may have changed since Load, for example
    ''' after a log-off and a new log-in.
    ''' </summary>
    Private Sub btnCheckRegister_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCheckRegister.Click
        check.UserID = uid
        check.Show()
        Me.Hide()


    End Sub
    Private Sub mnuRegisterCheckReg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuRegisterCheckReg.Click
        check.UserID = uid
        check.Show()
        Me.Hide()

    End Sub
    ''' <summary>
    ''' Same pattern as the check register, using the shared savings register instance.
    ''' </summary>
    Private Sub btnSavingRegister_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSavingRegister.Click
        sav.UserID = uid
        sav.Show()
        Me.Hide()

    End Sub
    Private Sub mnuRegisterSaveReg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuRegisterSaveReg.Click
        sav.UserID = uid
        sav.Show()
        Me.Hide()
    End Sub

    ''' <summary>
    ''' A new planner on each click means nothing carries over from an earlier visit. No user id is
    ''' passed to it.
    ''' </summary>
    Private Sub btnSavingPlanner_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSavingPlanner.Click
        Dim planner As New frmSavingsPlanner
        Me.AddOwnedForm(planner)
        planner.Show()
        Me.Hide()

    End Sub
    Private Sub mnuPlanSav_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuPlanSav.Click
        Dim planner As New frmSavingsPlanner
        Me.AddOwnedForm(planner)
        planner.Show()
        Me.Hide()

    End Sub

    Private Sub btnBorrowingPlanner_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBorrowingPlanner.Click
        Dim planner As New frmBorrowingPlanner
        Me.AddOwnedForm(planner)
        planner.Show()
        Me.Hide()
    End Sub
    Private Sub mnuPlanBorrow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuPlanBorrow.Click
        Dim planner As New frmBorrowingPlanner
        Me.AddOwnedForm(planner)
        planner.Show()
        Me.Hide()
    End Sub

    ''' <summary>
    ''' UserID is assigned before Show, so the calculator's Load already sees the current user.
    ''' </summary>
    Private Sub btnNetWorth_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNetWorth.Click
        Dim calculator As New frmNetWorthCalc()
        Me.AddOwnedForm(calculator)
        calculator.UserID = uid
        calculator.Show()
        Me.Hide()
    End Sub
    Private Sub mnuToolsNetWorth_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuToolsNetWorth.Click
        Dim calculator As New frmNetWorthCalc()
        Me.AddOwnedForm(calculator)
        calculator.UserID = uid
        calculator.Show()
        Me.Hide()

    End Sub

    ''' <summary>
    ''' Unlike the net worth calculator, this form gets no user id.
    ''' </summary>
    Private Sub btnFinancialStatistics_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFinancialStatistics.Click
        Dim calculator As New frmFinancialStatistics
        Me.AddOwnedForm(calculator)
        calculator.Show()
        Me.Hide()
    End Sub
    Private Sub mnuToolsFinancial_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuToolsFinancial.Click
        Dim calculator As New frmFinancialStatistics
        Me.AddOwnedForm(calculator)
        calculator.Show()
        Me.Hide()

    End Sub
    ''' <summary>
    ''' The members form is reused but never receives a user id.
    ''' </summary>
    Private Sub btnUsers_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUsers.Click
        members.Show()
        Me.Hide()
    End Sub
    Private Sub mnuToolsUsers_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuToolsUsers.Click
        members.Show()
        Me.Hide()

    End Sub
    ''' <summary>
    ''' Same pattern as the register handlers, using the shared accounts instance.
    ''' </summary>
    Private Sub btnAccounts_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAccounts.Click
        accounts.UserID = uid
        accounts.Show()
        Me.Hide()
    End Sub
    Private Sub mnuToolsAccount_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuToolsAccount.Click
        accounts.UserID = uid
        accounts.Show()
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Like the other planners, a new instance each time, with no user id.
    ''' </summary>
    Private Sub btnLongTerm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLongTerm.Click
        Dim planner As New frmLongTermObligation
        Me.AddOwnedForm(planner)
        planner.Show()
        Me.Hide()
    End Sub
    Private Sub mnuPlanLongTerm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuPlanLongTerm.Click
        Dim planner As New frmLongTermObligation
        Me.AddOwnedForm(planner)
        planner.Show()
        Me.Hide()
    End Sub
    Private Sub btnBudgetPlanner_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBudgetPlanner.Click
        Dim planner As New frmPersonalBudgetPlanner
        Me.AddOwnedForm(planner)
        planner.Show()
        Me.Hide()
    End Sub
    Private Sub mnuPlanPersonal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuPlanPersonal.Click
        Dim planner As New frmPersonalBudgetPlanner
        Me.AddOwnedForm(planner)
        planner.Show()
        Me.Hide()
    End Sub


    ''' <summary>
    ''' Not owned and this window stays visible, so About opens beside the menu instead of replacing
    ''' it.
    ''' </summary>
    Private Sub mnuHelpAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuHelpAbout.Click
        Dim about As New frmAbout
        about.Show()
    End Sub

    ''' <summary>
    ''' Setting this does not reach the child forms at once. They pick up the new value on the next
    ''' navigation click.
    ''' </summary>
    Public Property UserId() As Integer
        Get
            Return uid
        End Get
        Set(ByVal value As Integer)
            uid = value
        End Set
    End Property
End Class
