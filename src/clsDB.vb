Imports System.Data.OleDb

Public Class clsDB
    ''' <summary>
    ''' Relative path, resolved from the process's current directory.
    ''' </summary>
    Dim connectionString As String = "Provider=Microsoft.Jet.OLEDB.4.0; " & _
                                     "Data Source=DB\Capstone.mdb"

#Region "Methods" '----- Methods -----

    ' Purpose:  Gets a DataSet based on the provided SQL string
    ' Parameters: sql(String)
    ' Returns:  ds(DataSet) 

    Dim conn As OleDbConnection
    ''' <summary>
    ''' Shared between getDataSet and UpdateDataSet, so a save reuses the adapter and SELECT from
    ''' the most recent getDataSet call.
    ''' </summary>
    Dim adapter As OleDbDataAdapter


    ''' <summary>
    ''' Leaves the connection open in conn until close is called. Returns Nothing after showing the
    ''' error box.
    ''' </summary>
    Public Function getDataSet(ByVal sql As String, ByVal ParamArray values() As Object) As DataSet

        Try
            conn = New OleDbConnection(connectionString)
            conn.Open()
            adapter = New OleDbDataAdapter(sql, conn)
            ' Each value fills the next "?" in sql.
            For Each value As Object In values
                adapter.SelectCommand.Parameters.AddWithValue("?", value)
            Next

            Dim ds As DataSet = New DataSet
            adapter.Fill(ds)

            Return ds

        Catch ex As Exception
            MsgBox("Error Message: " & ex.Message & _
                   vbCrLf & "Stack Trace: " & ex.StackTrace, _
                   MsgBoxStyle.Critical, _
                   "Database Error getDataSet")
        End Try

    End Function


    Public Function Execute(ByVal sql As String, ByVal ParamArray values() As Object) As Boolean

        Try

            conn = New OleDbConnection(connectionString)
            conn.Open()

            Dim objCmd As OleDbCommand = New OleDbCommand(sql, conn)
            ' Each value fills the next "?" in sql.
            For Each value As Object In values
                objCmd.Parameters.AddWithValue("?", value)
            Next
            objCmd.ExecuteNonQuery()
            objCmd.Dispose()
            conn.Close()
            conn = Nothing
            Return True

        Catch ex As Exception

            MsgBox("Error Message: " & ex.Message & _
                    vbCrLf & "Stack Trace: " & ex.StackTrace, _
                    MsgBoxStyle.Critical, _
                    "Database Error Execute")
            close()
            Return False

        End Try

    End Function

    ''' <summary>
    ''' Call only after getDataSet, and only the first table is saved. The command builder derives
    ''' INSERT, UPDATE and DELETE from the adapter's SELECT, which needs a primary key. Returns
    ''' False after showing the error box.
    ''' </summary>
    Public Function UpdateDataSet(ByRef ds As DataSet)

        Try

            Dim cb As OleDbCommandBuilder = New OleDbCommandBuilder(adapter)
            adapter.Update(ds.Tables(0))
            Return True

        Catch ex As Exception
            MsgBox("Error Message: " & ex.Message & _
                   vbCrLf & "Stack Trace: " & ex.StackTrace, _
                   MsgBoxStyle.Critical, _
                   "Database Error UpdateDataSet")
            Return False
        End Try

    End Function

    Function getDataReader(ByVal sql As String)

        Try
            conn = New OleDbConnection(connectionString)
            conn.Open()
            Dim Cmd As OleDbCommand = New OleDbCommand(sql, conn)
            ' CloseConnection makes closing the reader also close conn, so the caller owns the
            ' reader. Returns Nothing on failure.
            Dim dr As OleDbDataReader = _
                Cmd.ExecuteReader(CommandBehavior.CloseConnection)
            Cmd.Dispose()
            Cmd = Nothing

            Return dr
            'close the Data Reader as soon as 
            'you are finished using it
            ' not doing so will result in locks on your database tables
            'That is bad. Very bad

        Catch ex As Exception
            MsgBox("Error Message: " & ex.Message & _
                   vbCrLf & "Stack Trace: " & ex.StackTrace & _
                   vbCrLf & "Target Site: " & ex.TargetSite.Name & _
                   vbCrLf & "Source: " & ex.Source.ToString, _
                   MsgBoxStyle.Critical, _
                   "Database Error getDataReader")
            close()
        End Try

    End Function


    Sub close()
        If conn IsNot Nothing Then
            conn.Close()
            conn = Nothing
        End If
    End Sub

#End Region
End Class
