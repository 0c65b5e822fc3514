''' <summary>
''' Login form that looks up the typed user name and password in tblUsers through clsDB and, on a
''' match, hands the UID to frmMain, shows it and hides itself. One frmAddUser and one frmMain are
''' created with the form and made owned forms on load, so they stay tied to it. Closing this form
''' ends the application.
''' </summary>
Public Class frmLogin

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private addUser As New frmAddUser
    Private master As New frmMain
    Private Sub frmLogin_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.AddOwnedForm(addUser)
        Me.AddOwnedForm(master)
    End Sub
    Private Sub btnLogin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLogin.Click
        Dim UName As String = txtUName.Text
        Dim Pwd As String = txtPwd.Text
        Dim StrMsg, StrSQL As String, DS As DataSet

        ' When both fields are empty, the combined message wins over the two single-field
        ' messages.
        If (UName = "" And Pwd = "") Then
            MsgBox("Please Enter ALL data", MsgBoxStyle.Exclamation, "Login")
        ElseIf (UName = "") Then
            MsgBox("Please Enter User Name", MsgBoxStyle.Exclamation, "Login")
        ElseIf (Pwd = "") Then
            MsgBox("Please Enter Password", MsgBoxStyle.Exclamation, "Login")
        Else
            Dim db As New clsDB
            ' Single quotes are doubled so that a value such as ab'c becomes ab''c and stays
            ' inside the SQL string literal.
            StrSQL = "SELECT UID FROM tblUsers WHERE UserName='" & UName.Replace("'", "''") & "' AND Password='" & Pwd.Replace("'", "''") & "'"
            DS = db.getDataSet(StrSQL)
            If DS.Tables(0).Rows.Count = 0 Then
                StrMsg = "User Name or Password was Incorrect"
                MsgBox(StrMsg, MsgBoxStyle.Critical, "Login")
                DS.Dispose()
                DS = Nothing
                db.close()
                db = Nothing
                Exit Sub
            End If
            StrMsg = "Successful Login"
            MsgBox(StrMsg, MsgBoxStyle.Information, "Login")
            ' If several rows match, only the first row's UID is used; it is set before Show so
            ' frmMain already has it.
            master.UserId = CInt(DS.Tables(0).Rows(0).Item("UID"))
            master.Show()
            ' The form is hidden rather than closed, because closing it runs frmLogin_Closed and
            ' ends the program.
            Me.Hide()
            txtUName.Clear()
            txtPwd.Clear()
            DS.Dispose()
            DS = Nothing
            db.close()
            db = Nothing
        End If
    End Sub
    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        Me.txtUName.Clear()
        Me.txtPwd.Clear()
        txtUName.Focus()
    End Sub
    Private Sub btnNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNew.Click
        addUser.Show()
        Me.Hide()
    End Sub
    ''' <summary>
    ''' End stops the whole process, including the hidden frmMain and frmAddUser.
    ''' </summary>
    Private Sub frmLogin_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Closed
        End
    End Sub
End Class
