' A stand-in for the Jet OLE DB provider (Microsoft.Jet.OLEDB.4.0), which Mono does not implement.
' Every call is handed on to SQLite through Mono.Data.Sqlite. The database named by "Data Source="
' is an SQLite file; when it is missing it is created from the .sql file of the same name beside it.
' Parameters bind by position as in OLE DB: each ? or @name marker takes the next AddWithValue value.
Imports System.Collections.Generic
Imports System.Data
Imports System.Data.Common
Imports System.IO
Imports System.Text
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Implements IDisposable
        Public Property ConnectionString As String = ""
        Friend Inner As SqliteConnection
        Public Sub New()
        End Sub
        Public Sub New(connectionString As String)
            Me.ConnectionString = connectionString
        End Sub
        Public ReadOnly Property State As ConnectionState
            Get
                Return If(Inner Is Nothing, ConnectionState.Closed, Inner.State)
            End Get
        End Property
        Public Sub Open()
            Dim m = RegularExpressions.Regex.Match(ConnectionString, "Data Source\s*=\s*([^;]*)", RegularExpressions.RegexOptions.IgnoreCase)
            If Not m.Success Then Throw New InvalidOperationException("No Data Source in connection string")
            Dim file As String = m.Groups(1).Value.Trim().Replace("\"c, "/"c)
            Dim isNew As Boolean = Not IO.File.Exists(file)
            Inner = New SqliteConnection("Data Source=" & file)
            Inner.Open()
            Dim schema As String = Path.ChangeExtension(file, ".sql")
            If isNew AndAlso IO.File.Exists(schema) Then
                Try
                    Using c As New SqliteCommand(IO.File.ReadAllText(schema, Encoding.UTF8), Inner)
                        c.ExecuteNonQuery()
                    End Using
                Catch
                    Close()
                    IO.File.Delete(file) ' so the next Open tries the schema again
                    Throw
                End Try
            End If
        End Sub
        Public Sub Close()
            Inner?.Dispose()
            Inner = Nothing
        End Sub
        Public Sub Dispose() Implements IDisposable.Dispose
            Close()
        End Sub
    End Class

    Public Class OleDbParameterCollection
        Friend Items As New List(Of SqliteParameter)
        Public Function AddWithValue(name As String, value As Object) As DbParameter
            Dim p As New SqliteParameter With {.Value = value}
            Items.Add(p)
            Return p
        End Function
    End Class

    Public Class OleDbCommand
        Public Property CommandText As String
        Public Property Connection As OleDbConnection
        Public ReadOnly Property Parameters As New OleDbParameterCollection
        Public Sub New(sql As String, conn As OleDbConnection)
            CommandText = sql : Connection = conn
        End Sub
        Public Function ExecuteNonQuery() As Integer
            Using c = Build()
                Return c.ExecuteNonQuery()
            End Using
        End Function
        Public Function ExecuteScalar() As Object
            Using c = Build()
                Return c.ExecuteScalar()
            End Using
        End Function
        ' Rewrites every ? and @name outside quotes to ?, @@IDENTITY to last_insert_rowid(),
        ' and binds the values in the order they were added.
        Friend Function Build() As SqliteCommand
            Dim sql As String = CommandText, sb As New StringBuilder, i As Integer = 0
            While i < sql.Length
                Dim ch As Char = sql(i)
                If ch = "'"c OrElse ch = """"c OrElse ch = "["c Then
                    Dim j As Integer = sql.IndexOf(If(ch = "["c, "]"c, ch), i + 1)
                    If j < 0 Then j = sql.Length - 1
                    sb.Append(sql, i, j - i + 1) : i = j + 1
                ElseIf String.Compare(sql, i, "@@IDENTITY", 0, 10, StringComparison.OrdinalIgnoreCase) = 0 Then
                    sb.Append("last_insert_rowid()") : i += 10
                ElseIf ch = "?"c OrElse (ch = "@"c AndAlso i + 1 < sql.Length AndAlso IsNameChar(sql(i + 1))) Then
                    sb.Append("?"c) : i += 1
                    If ch = "@"c Then
                        While i < sql.Length AndAlso IsNameChar(sql(i)) : i += 1 : End While
                    End If
                Else
                    sb.Append(ch) : i += 1
                End If
            End While
            Dim c As New SqliteCommand(sb.ToString(), Connection.Inner)
            For Each p In Parameters.Items
                Dim v As Object = p.Value
                If v Is Nothing Then v = DBNull.Value
                If TypeOf v Is Boolean Then v = If(CBool(v), 1, 0)
                c.Parameters.Add(New SqliteParameter With {.Value = v})
            Next
            Return c
        End Function
        Private Shared Function IsNameChar(ch As Char) As Boolean
            Return Char.IsLetterOrDigit(ch) OrElse ch = "_"c OrElse Char.IsSurrogate(ch)
        End Function
    End Class

    Public Class OleDbDataAdapter
        Private ReadOnly cmd As OleDbCommand
        Public Sub New(sql As String, conn As OleDbConnection)
            cmd = New OleDbCommand(sql, conn)
        End Sub
        Public Function Fill(table As DataTable) As Integer
            Return Run(Function(a) a.Fill(table))
        End Function
        Private Function Run(fill As Func(Of SqliteDataAdapter, Integer)) As Integer
            Dim wasClosed As Boolean = cmd.Connection.State = ConnectionState.Closed
            If wasClosed Then cmd.Connection.Open()
            Try
                Using a As New SqliteDataAdapter(cmd.Build())
                    Return fill(a)
                End Using
            Finally
                If wasClosed Then cmd.Connection.Close()
            End Try
        End Function
    End Class

End Namespace