Public Class frmAbout
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

#Region "Events"

    Private Sub frmAbout_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Shows the assembly's product version.
        lblVersion.Text = Application.ProductVersion
    End Sub

#End Region

    ''' <summary>
    ''' Disposing closes the form; OnClosed does the same when the title-bar close is used.
    ''' </summary>
    Private Sub btnReturn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnReturn.Click
        Me.Dispose()
    End Sub

    Protected Overrides Sub OnClosed(ByVal e As System.EventArgs)
        Me.Dispose()
    End Sub
End Class
