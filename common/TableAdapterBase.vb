Imports Mono.Data.Sqlite

''' <summary>
''' The plumbing of every part's TableAdapters, over SQLite: the connection from the part's connection-string
''' setting (|DataDirectory| is the program's folder), fills, scalar queries, commands and the Update of changed rows.
''' Values always go in as parameters @p0, @p1, ... in the order given.
''' </summary>
<Global.System.ComponentModel.DesignerCategoryAttribute("code")> _
Public MustInherit Class TableAdapterBase
    Inherits Global.System.ComponentModel.Component

    ''' <summary>
    ''' Kept as given, not opened. Each method below resolves it through OpenConnection and closes
    ''' its own connection in a Using block.
    ''' </summary>
    Private ReadOnly connectionString As String

    ''' <summary>
    ''' When True, FillTable empties the target table before reading, so a fill replaces its rows.
    ''' Set it to False to add rows to those already there.
    ''' </summary>
    Public Property ClearBeforeFill As Boolean = True

    Protected Sub New(ByVal connectionString As String)
        Me.connectionString = connectionString
    End Sub

    ''' <summary>Turns the designer's connection string into a SQLite file path under the program's folder.</summary>
    Public Shared Function OpenConnection(ByVal connection_string As String) As SqliteConnection
        ' The whole string is the fallback source when no part starts with "Data Source"; if
        ' several parts do, the last one wins.
        Dim source As String = connection_string
        For Each part As String In connection_string.Split(";"c)
            If part.Trim.StartsWith("Data Source", StringComparison.OrdinalIgnoreCase) Then source = part.Substring(part.IndexOf("="c) + 1).Trim
        Next
        ' Example: "|DataDirectory|\db\x.db" with the program in C:\app becomes C:/app/db/x.db.
        ' Backslashes turn into forward slashes, and a doubled slash, as from a startup path
        ' ending in a backslash, is collapsed.
        source = source.Replace("|DataDirectory|", Application.StartupPath).Replace("\", "/").Replace("//", "/")
        Dim cn As New SqliteConnection("Data Source=" & source & ";Version=3")
        ' The connection is returned open, and the caller owns it and must dispose it, as every
        ' method here does with Using.
        cn.Open()
        Return cn
    End Function

    Protected Function NewCommand(ByVal cn As SqliteConnection, ByVal sql As String, ByVal values() As Object) As SqliteCommand
        Dim cmd As New SqliteCommand(sql, cn)
        ' Value i becomes @pi, so the SQL must name its parameters @p0, @p1, ... in argument
        ' order. Nothing is sent as DBNull, that is, as SQL NULL.
        For i As Integer = 0 To values.Length - 1
            cmd.Parameters.AddWithValue("@p" & i, If(values(i) Is Nothing, DBNull.Value, values(i)))
        Next
        Return cmd
    End Function

    Protected Function FillTable(ByVal table As DataTable, ByVal sql As String, ByVal ParamArray values() As Object) As Integer
        ' The table is cleared before the connection opens, so a failing query still leaves it
        ' empty.
        If ClearBeforeFill Then table.Clear()
        Using cn As SqliteConnection = OpenConnection(connectionString)
            Using da As New SqliteDataAdapter(NewCommand(cn, sql, values))
                Return da.Fill(table)
            End Using
        End Using
    End Function

    Protected Function Scalar(ByVal sql As String, ByVal ParamArray values() As Object) As Object
        Using cn As SqliteConnection = OpenConnection(connectionString)
            ' ExecuteScalar gives Nothing when there are no rows, and a NULL column arrives as
            ' DBNull, which the next line also maps to Nothing.
            Dim v As Object = NewCommand(cn, sql, values).ExecuteScalar()
            Return If(v Is DBNull.Value, Nothing, v)
        End Using
    End Function

    Protected Function ScalarInteger(ByVal sql As String, ByVal ParamArray values() As Object) As Integer?
        ' The array is handed on as the ParamArray itself, so its values keep their @p0, @p1
        ' numbering.
        Dim v As Object = Scalar(sql, values)
        If v Is Nothing Then Return Nothing
        ' Convert.ToInt32 accepts whatever numeric type the provider returns, and it throws if the
        ' value is outside Int32's range.
        Return Convert.ToInt32(v)
    End Function

    Protected Function Execute(ByVal sql As String, ByVal ParamArray values() As Object) As Integer
        Using cn As SqliteConnection = OpenConnection(connectionString)
            Return NewCommand(cn, sql, values).ExecuteNonQuery()
        End Using
    End Function

    ''' <summary>Writes the table's added, changed and deleted rows to the same-named table, keyed by keyColumn.</summary>
    Protected Function UpdateTable(ByVal table As DataTable, ByVal keyColumn As String) As Integer
        Dim n As Integer = 0
        Dim cols As New List(Of String)
        For Each c As DataColumn In table.Columns
            cols.Add(c.ColumnName)
        Next
        Using cn As SqliteConnection = OpenConnection(connectionString)
            ' The row-state filter leaves unchanged rows out, so only pending edits are written.
            For Each r As DataRow In table.Select("", "", DataViewRowState.Added Or DataViewRowState.ModifiedCurrent Or DataViewRowState.Deleted)
                Select Case r.RowState
                    Case DataRowState.Added
                        ' Every column is inserted from ItemArray in column order. For columns A,
                        ' B, C the SQL is INSERT INTO [t] ([A], [B], [C]) VALUES (@p0, @p1, @p2).
                        n += NewCommand(cn, "INSERT INTO [" & table.TableName & "] ([" & String.Join("], [", cols) & "]) VALUES (" & String.Join(", ", cols.Select(Function(c, i) "@p" & i)) & ")", r.ItemArray).ExecuteNonQuery()
                    Case DataRowState.Modified
                        Dim values As New List(Of Object)(r.ItemArray)
                        ' The key's original value goes after the current values, so with three
                        ' columns it binds to @p3, as the WHERE below expects. A row whose key was
                        ' edited is still found by its old key.
                        values.Add(r(keyColumn, DataRowVersion.Original))
                        n += NewCommand(cn, "UPDATE [" & table.TableName & "] SET " & String.Join(", ", cols.Select(Function(c, i) "[" & c & "] = @p" & i)) & " WHERE [" & keyColumn & "] = @p" & cols.Count, values.ToArray).ExecuteNonQuery()
                    Case DataRowState.Deleted
                        ' A deleted row's current values can no longer be read, so only its
                        ' original key is used.
                        n += NewCommand(cn, "DELETE FROM [" & table.TableName & "] WHERE [" & keyColumn & "] = @p0", New Object() {r(keyColumn, DataRowVersion.Original)}).ExecuteNonQuery()
                End Select
            Next
        End Using
        ' Reached only when every command succeeded: rows become Unchanged and deleted rows leave
        ' the table. If a command throws, rows keep their pending states.
        table.AcceptChanges()
        ' n sums the affected-row counts, so it can differ from the rows processed when a key
        ' matches none or several rows.
        Return n
    End Function
End Class
