<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Answers the MsgBox and InputBox dialogs that the forms open, finds and disposes forms, and gives
''' each test a fresh database.
''' </summary>
Public Module Dialogs

    ''' <summary>
    ''' Presses the button or menu item and answers each dialog that opens, in turn, with the next
    ''' answer: "Yes", "No" or "OK" for a message box (OK once they run out), the text to type for
    ''' an InputBox. Returns the texts of the message boxes.
    ''' </summary>
    Public Function Press(ByVal target As Object, ByVal ParamArray answers() As String) As List(Of String)
        Dim texts As New List(Of String)
        Dim pending As New Queue(Of String)(answers)
        Dim timer As New Timer With {.Interval = 20}
        AddHandler timer.Tick, Sub()
                                   For Each dialog As Form In Application.OpenForms
                                       If Not dialog.Modal OrElse dialog.DialogResult <> DialogResult.None Then Continue For
                                       Dim answer As String = If(pending.Count > 0, pending.Dequeue(), "OK")
                                       Dim text = dialog.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                                       If text IsNot Nothing Then
                                           texts.Add(CStr(text.GetValue(dialog)))
                                           dialog.DialogResult = CType([Enum].Parse(GetType(DialogResult), answer), DialogResult)
                                       Else
                                           dialog.Controls.OfType(Of TextBox)().First().Text = answer
                                           dialog.DialogResult = DialogResult.OK
                                       End If
                                       Exit For
                                   Next
                               End Sub
        timer.Start()
        target.PerformClick()
        timer.Dispose()
        Return texts
    End Function

    ''' <summary>
    ''' Makes a new working folder holding only the schema, so the program creates DB\Capstone.mdb
    ''' afresh there.
    ''' </summary>
    Public Sub FreshDatabase()
        Dim folder As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
        IO.Directory.CreateDirectory(IO.Path.Combine(folder, "DB"))
        IO.File.Copy(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "DB", "Capstone.sql"), IO.Path.Combine(folder, "DB", "Capstone.sql"))
        Environment.CurrentDirectory = folder
    End Sub

    ''' <summary>
    ''' Runs the steps in the given culture, as on a machine with those regional settings, then
    ''' goes back to the culture before.
    ''' </summary>
    Public Sub InCulture(ByVal name As String, ByVal steps As Action)
        Dim before As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentCulture
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo(name)
        Try
            steps()
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = before
        End Try
    End Sub

    ''' <summary>
    ''' The one visible form of type T.
    ''' </summary>
    Public Function Shown(Of T As Form)() As T
        Return Application.OpenForms.OfType(Of T)().Single(Function(f) f.Visible)
    End Function

    ''' <summary>
    ''' Disposes every open form, so that the next test starts with none.
    ''' </summary>
    Public Sub DisposeForms()
        For Each form As Form In Application.OpenForms.Cast(Of Form)().ToList()
            form.Dispose()
        Next
    End Sub
End Module
