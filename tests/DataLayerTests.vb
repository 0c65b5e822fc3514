Imports WelleTor

''' <summary>
''' clsDB's public calls through the OleDb stand-in, each on a fresh database.
''' </summary>
Public Class DataLayerTests

    ''' <summary>
    ''' xUnit builds a new instance for each test, so every test works in its own folder. There the
    ''' database is created from the copied schema when it is first opened.
    ''' </summary>
    Public Sub New()
        FreshDatabase()
    End Sub

    ''' <summary>
    ''' Each read opens a new clsDB, and the values are bound to the "?" markers in the order given.
    ''' </summary>
    Private Shared Function Rows(ByVal sql As String, ByVal ParamArray values() As Object) As DataRowCollection
        Return New clsDB().getDataSet(sql, values).Tables(0).Rows
    End Function

    <Fact>
    Public Sub ExecuteStoresWhatGetDataSetReadsBack()
        Dim db As New clsDB
        ' The literal is read month-first, day 4 of month 3, and comes back as a Date. IsCleared
        ' is not inserted, so the expected True has to come from the schema's default.
        Assert.True(db.Execute("INSERT INTO tblTransactions (AccountNumber, TransactionAmount, TransactionDate, Description) VALUES (7, 12.5, #03/04/2026 15:30:00#, 'rent')"))
        Dim row As DataRow = Rows("SELECT * FROM tblTransactions").Item(0)
        Assert.Equal(New Date(2026, 3, 4, 15, 30, 0), row("TransactionDate"))
        Assert.Equal(12.5D, row("TransactionAmount"))
        Assert.Equal(True, row("IsCleared"))
    End Sub

    <Fact>
    Public Sub GetDataReaderReadsTheRows()
        Dim db As New clsDB
        db.Execute("INSERT INTO tblUsers (UserName) VALUES ('ann')")
        db.Execute("INSERT INTO tblUsers (UserName) VALUES ('bob')")
        Dim reader = db.getDataReader("SELECT UserName FROM tblUsers ORDER BY UID")
        Dim names As New List(Of String)
        Do While reader.Read()
            names.Add(reader("UserName"))
        Loop
        reader.Close()
        Assert.Equal({"ann", "bob"}, names)
    End Sub

    ''' <summary>
    ''' The edited row reaches the table only through UpdateDataSet. The check reads it back through
    ''' a separate clsDB.
    ''' </summary>
    <Fact>
    Public Sub UpdateDataSetSavesAChangedRow()
        Dim db As New clsDB
        db.Execute("INSERT INTO tblUsers (UserName, FName) VALUES ('ann', 'Ann')")
        Dim ds As DataSet = db.getDataSet("SELECT * FROM tblUsers")
        ds.Tables(0).Rows(0)("FName") = "Anne"
        db.UpdateDataSet(ds)
        Assert.Equal("Anne", Rows("SELECT FName FROM tblUsers").Item(0)(0))
    End Sub

    ''' <summary>
    ''' Both rows are named Main, so only the UID bound first tells them apart: UID 2 with Main
    ''' finds account 2. SQLite returns the integer as a Long.
    ''' </summary>
    <Fact>
    Public Sub GetDataSetBindsItsValuesInOrder()
        Dim db As New clsDB
        db.Execute("INSERT INTO tblAccounts (AccountNumber, UID, AccountName) VALUES (1, 1, 'Main')")
        db.Execute("INSERT INTO tblAccounts (AccountNumber, UID, AccountName) VALUES (2, 2, 'Main')")
        Assert.Equal(2L, Rows("SELECT AccountNumber FROM tblAccounts WHERE UID=? AND AccountName=?", 2, "Main").Item(0)(0))
    End Sub

    ''' <summary>
    ''' Rows are written at 10:00 on days 1, 15 and 28. The bounds carry no time, so they mean
    ''' midnight: day 28 at 10:00 lies past the upper bound and day 1 before the lower. Only the 15
    ''' is found.
    ''' </summary>
    <Fact>
    Public Sub DateRangeSelectsTheRowsBetween()
        Dim db As New clsDB
        For Each day As Integer In {1, 15, 28}
            db.Execute("INSERT INTO tblTransactions (TransactionAmount, TransactionDate) VALUES (" & day & ", #2/" & day & "/2026 10:00:00#)")
        Next
        Dim found = Rows("SELECT TransactionAmount FROM tblTransactions WHERE TransactionDate >= #2/2/2026# AND TransactionDate <= #2/28/2026#")
        Assert.Equal(1, found.Count)
        Assert.Equal(15D, found(0)(0))
    End Sub

    ''' <summary>
    ''' Quoted strings are matched before #...# dates, so the date-like text inside the quotes is
    ''' stored exactly as typed.
    ''' </summary>
    <Fact>
    Public Sub HashInsideAStringStaysAsTyped()
        Dim db As New clsDB
        Assert.True(db.Execute("INSERT INTO tblTransactions (Description) VALUES ('check #12, paid #1/2/2026#')"))
        Assert.Equal("check #12, paid #1/2/2026#", Rows("SELECT Description FROM tblTransactions").Item(0)(0))
    End Sub

    ''' <summary>
    ''' Runs inside a button click so that Press can answer the error box Execute shows. "DELETE *"
    ''' is rewritten first, then the statement fails on tblNothing, whose name the message carries.
    ''' </summary>
    <Fact>
    Public Sub FailingStatementMakesExecuteReturnFalse()
        Dim result As Boolean = True
        Dim button As New Button
        AddHandler button.Click, Sub() result = New clsDB().Execute("DELETE * FROM tblNothing")
        Dim texts = Press(button)
        Assert.False(result)
        Assert.Single(texts)
        Assert.Contains("tblNothing", texts(0))
    End Sub
End Class
