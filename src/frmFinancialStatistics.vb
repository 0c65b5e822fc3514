Public Class frmFinancialStatistics
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

#Region "Event Procedures"
    Private Sub btnCalculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btncalculate.Click
        Dim lp As Double
        Dim ni As Double
        Dim ratio As Double
        If Not IsNumeric(txtmonthlyloanpayment.Text) Then 'validate user input
            MsgBox("Please Enter a number for The Loan Payment")
            Exit Sub
        Else
            lp = CType(txtmonthlyloanpayment.Text, Double)
            If lp < 0 Then
                MsgBox("Please enter a positive number for The Loan Payment")
                Exit Sub
            End If
        End If
        If Not IsNumeric(txtnetincome.Text) Then
            MsgBox("Please Enter a number for The Net Income")
            Exit Sub
        Else
            ni = CType(txtnetincome.Text, Double)
            If ni <= 0 Then
                MsgBox("Please enter a positive number for The Net Income")
                Exit Sub
            End If
        End If

        ' Net income is above zero, so the division always gives a number. Example: 500 / 2000 =
        ' 0.25, shown as 25.00%.
        ratio = lp / ni

        ' A zero payment gives a ratio of zero, shown as 0.00%.
        If ratio >= 0 Then
            lbltotalfin.Text = FormatPercent(ratio) & " is Your Debt to Income Ratio"
        Else
            lbltotalfin.ForeColor = Color.Red
            lbltotalfin.Text = "-" & FormatPercent(ratio)
            lbltotalfin.ForeColor = Color.White
            lbltotalfin.Text &= " is Your Debt to Income Ratio"
        End If

    End Sub

    Private Sub btnclear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnclear.Click
        txtmonthlyloanpayment.Clear()
        txtnetincome.Clear()
        lbltotalfin.Text = ""
        txtmonthlyloanpayment.Focus()
    End Sub

    ''' <summary>
    ''' The opener must set Owner, or Owner.Show throws and this form stays open.
    ''' </summary>
    Private Sub btnReturn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReturn.Click

        'back to parent form
        Me.Owner.Show()
        Me.Dispose()
    End Sub

    Private Sub btncfacalculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btncfacalculate.Click
        Dim gi As Double
        Dim expenditures As Double
        Dim cf As Double

        If Not IsNumeric(txtgrossincome.Text) Then 'validate user input
            MsgBox("Please Enter a number for The Gross Income")
            Exit Sub
        Else
            gi = CType(txtgrossincome.Text, Double)
            If gi < 0 Then
                MsgBox("Please enter a positive number for The Gross Income")
                Exit Sub
            End If
        End If

        If Not IsNumeric(txtexpend.Text) Then 'validate user input
            MsgBox("Please Enter a number for The Expenditures")
            Exit Sub
        Else
            expenditures = CType(txtexpend.Text, Double)
            If expenditures < 0 Then
                MsgBox("Please enter a positive number for The Expenditures")
                Exit Sub
            End If
        End If

        cf = gi - expenditures
        ' Zero cash flow counts as a shortfall and shows in red. White is set again here because
        ' an earlier shortfall leaves the label red.
        If cf > 0 Then
            lbltotalcashflow.ForeColor = Color.White
            lbltotalcashflow.Text = FormatCurrency(cf, 2)
        Else
            lbltotalcashflow.ForeColor = Color.Red
            ' The fourth argument, 0 (False), shows a negative with a minus sign instead of
            ' parentheses. Example: 3000 - 3500 gives -$500.00 in US culture.
            lbltotalcashflow.Text = FormatCurrency(cf, 2, , 0)
        End If
    End Sub

    Private Sub btncfaclear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btncfaclear.Click
        txtgrossincome.Clear()
        txtexpend.Clear()
        lbltotalcashflow.Text = ""
        txtgrossincome.Focus()
    End Sub
#End Region
End Class
