''' <summary>
''' The connection to one meet file. Values always go in as parameters named @p0, @p1, ... in the
''' order they are passed. A transaction begun here is used by every later command until Commit.
''' </summary>
Public Class Database
    Public Connection As SqliteConnection
    Public Transaction As SqliteTransaction

    Public Sub New(ByVal FileName As String)
        Connection = New SqliteConnection("Data Source=" & FileName & ";Version=3")
        Connection.Open()
    End Sub

    Public Function BeginTransaction() As SqliteTransaction
        Transaction = Connection.BeginTransaction()
        Return Transaction
    End Function

    Public Sub Commit()
        If Transaction IsNot Nothing Then
            Transaction.Commit()
            Transaction = Nothing
        End If
    End Sub

    Public Sub Close()
        Commit()
        Connection.Close()
    End Sub

    Private Function Command(ByVal Sql As String, ByVal Values() As Object) As SqliteCommand
        Dim cmd As New SqliteCommand(Sql, Connection)
        cmd.Transaction = Transaction
        For i As Integer = 0 To Values.Length - 1
            cmd.Parameters.AddWithValue("@p" & i, Values(i))
        Next
        Return cmd
    End Function

    Public Function Execute(ByVal Sql As String, ByVal ParamArray Values() As Object) As Integer
        Using cmd As SqliteCommand = Command(Sql, Values)
            Return cmd.ExecuteNonQuery()
        End Using
    End Function

    ''' <summary>
    ''' Nothing when the query returns no row or a null.
    ''' </summary>
    Public Function GetValue(ByVal Sql As String, ByVal ParamArray Values() As Object) As Object
        Using cmd As SqliteCommand = Command(Sql, Values)
            Dim Result As Object = cmd.ExecuteScalar()
            If IsDBNull(Result) Then Return Nothing
            Return Result
        End Using
    End Function

    Public Function GetTable(ByVal Sql As String, ByVal ParamArray Values() As Object) As DataTable
        Dim dt As New DataTable
        Using cmd As SqliteCommand = Command(Sql, Values)
            Using Adapter As New SqliteDataAdapter(cmd)
                Adapter.Fill(dt)
            End Using
        End Using
        Return dt
    End Function

    ''' <summary>
    ''' Inserts a row and returns its new id.
    ''' </summary>
    Public Function Insert(ByVal Sql As String, ByVal ParamArray Values() As Object) As Integer
        Execute(Sql, Values)
        Return CInt(GetValue("SELECT last_insert_rowid()"))
    End Function

    ''' <summary>
    ''' Adds a row when Id is 0, else updates row Id; returns the row's id. Columns is a comma list of
    ''' column names, one for each value.
    ''' </summary>
    Public Function Row_Save(ByVal Table As String, ByVal Id As Integer, ByVal Columns As String, ByVal ParamArray Values() As Object) As Integer
        Dim Names() As String = Columns.Split(","c)
        Dim Params(Names.Length - 1) As String
        For i As Integer = 0 To Names.Length - 1
            Params(i) = "@p" & i
            Names(i) = Names(i).Trim & " = @p" & i
        Next
        If Id = 0 Then Return Insert("INSERT INTO " & Table & " (" & Columns & ") VALUES (" & String.Join(", ", Params) & ")", Values)
        Dim WithId As New List(Of Object)(Values)
        WithId.Add(Id)
        Execute("UPDATE " & Table & " SET " & String.Join(", ", Names) & " WHERE id = @p" & Values.Length, WithId.ToArray)
        Return Id
    End Function
End Class
