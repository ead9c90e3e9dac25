' Stand-in for SQL Server Express, not a rebuild of it: the database is an in-memory SQLite database,
' loaded from a T-SQL script at start. Tables named dbo.X live in a database attached as dbo, so both
' dbo.X and X name them. Every result is computed by SQLite from the script and the statements sent.
Public Class Database

    Private ReadOnly connection As New SqliteConnection("Data Source=:memory:")

    Public Sub New(scriptPath As String)
        connection.Open()
        Execute("ATTACH DATABASE ':memory:' AS dbo", Nothing)
        For Each batch In Regex.Split(File.ReadAllText(scriptPath), "^\s*GO\s*$", RegexOptions.Multiline Or RegexOptions.IgnoreCase)
            Dim failed = Execute(batch, Nothing).Find(Function(result) result.ErrorMessage IsNot Nothing)
            If failed IsNot Nothing Then Throw New InvalidDataException(scriptPath & ": " & failed.ErrorMessage)
        Next
    End Sub

    ' Runs the statements of a batch one after another, as SQL Server does, and stops at the first error.
    Public Function Execute(batch As String, parameters As List(Of KeyValuePair(Of String, Object))) As List(Of StatementResult)
        Dim results As New List(Of StatementResult)
        SyncLock connection
            For Each statement In Statements(batch)
                Dim result As New StatementResult With {.Keyword = Regex.Match(statement, "^\s*(\w*)").Groups(1).Value.ToUpperInvariant()}
                results.Add(result)
                Try
                    Using command = connection.CreateCommand()
                        command.CommandText = statement
                        For Each parameter In If(parameters, New List(Of KeyValuePair(Of String, Object)))
                            command.Parameters.AddWithValue(parameter.Key, parameter.Value)
                        Next
                        Using reader = command.ExecuteReader()
                            result.Read(reader)
                        End Using
                    End Using
                Catch ex As SqliteException
                    result.ErrorMessage = ex.Message
                    Exit For
                End Try
            Next
        End SyncLock
        Return results
    End Function

    ' Splits a batch at the semicolons that stand outside '…', […] and "…".
    Private Shared Iterator Function Statements(batch As String) As IEnumerable(Of String)
        Dim start = 0
        Dim closing As Char = Nothing
        For i = 0 To batch.Length - 1
            Dim c = batch(i)
            If closing <> Nothing Then
                If c = closing Then closing = Nothing
            ElseIf c = "'"c OrElse c = """"c Then
                closing = c
            ElseIf c = "["c Then
                closing = "]"c
            ElseIf c = ";"c Then
                If batch.Substring(start, i - start).Trim() <> "" Then Yield batch.Substring(start, i - start)
                start = i + 1
            End If
        Next
        If batch.Substring(start).Trim() <> "" Then Yield batch.Substring(start)
    End Function

End Class

' What one statement gave: a result set (Columns and Rows), a count of changed rows, or an error.
Public Class StatementResult

    Public Keyword As String
    Public Columns As New List(Of (Name As String, DeclaredType As String))
    Public Rows As New List(Of Object())
    Public Count As Integer = -1
    Public ErrorMessage As String

    Public Sub Read(reader As SqliteDataReader)
        For i = 0 To reader.FieldCount - 1
            Columns.Add((reader.GetName(i), reader.GetDataTypeName(i).ToLowerInvariant()))
        Next
        While reader.Read()
            Dim row(reader.FieldCount - 1) As Object
            For i = 0 To reader.FieldCount - 1
                If reader.IsDBNull(i) Then
                    row(i) = DBNull.Value
                ElseIf Columns(i).DeclaredType = "datetime" Then
                    row(i) = reader.GetDateTime(i)
                Else
                    row(i) = reader.GetValue(i)
                End If
            Next
            Rows.Add(row)
        End While
        Count = If(reader.FieldCount > 0, Rows.Count, reader.RecordsAffected)
    End Sub

End Class
