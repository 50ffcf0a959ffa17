' Stand-in for the Jet OLE DB provider (System.Data.OleDb), which Mono does not implement: only the
' members that PriraLio calls. The .mdb files are SQLite files. The Jet SQL that the code sends is
' turned into SQLite's and handed on to Mono.Data.Sqlite; its errors come back as OleDbException.
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbException
        Inherits Global.System.Data.Common.DbException

        Friend Sub New(ByVal message As String, ByVal inner As Exception)
            MyBase.New(message, inner)
        End Sub
    End Class

    Public Class OleDbConnection
        Implements IDisposable

        Friend ReadOnly Sqlite As SqliteConnection
        Private ReadOnly mFile As String = ""

        Public Sub New(ByVal connectionString As String)
            For Each sPart As String In connectionString.Split(";"c)
                Dim pos As Integer = sPart.IndexOf("="c)
                If pos > 0 AndAlso sPart.Substring(0, pos).Trim.ToUpper = "DATA SOURCE" Then
                    mFile = sPart.Substring(pos + 1).Trim.Replace("\"c, IO.Path.DirectorySeparatorChar)
                End If
            Next
            Sqlite = New SqliteConnection("Data Source=" & mFile)
        End Sub

        ' As Jet does, a missing database file is an error and is never created empty.
        Public Sub Open()
            If Not IO.File.Exists(mFile) Then
                Throw New OleDbException("Could not find file '" & mFile & "'.", Nothing)
            End If
            Sqlite.Open()
        End Sub

        Public Sub Close()
            Sqlite.Close()
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            Sqlite.Dispose()
        End Sub
    End Class

    Public Class OleDbParameter
        Public Property ParameterName As String
        Public Property OleDbType As OleDbType
        Public Property Size As Integer
        Public Property Value As Object
    End Class

    ' Jet binds each ? by position, whatever the parameter's name.
    Public Class OleDbParameterCollection
        Friend ReadOnly Items As New Collections.Generic.List(Of OleDbParameter)

        Public Function AddWithValue(ByVal name As String, ByVal value As Object) As OleDbParameter
            Dim p As New OleDbParameter With {.ParameterName = name, .Value = value}
            Items.Add(p)
            Return p
        End Function

        Public Function Add(ByVal name As String, ByVal type As OleDbType, ByVal size As Integer) As OleDbParameter
            Dim p As New OleDbParameter With {.ParameterName = name, .OleDbType = type, .Size = size}
            Items.Add(p)
            Return p
        End Function
    End Class

    Public Class OleDbCommand
        Implements IDisposable

        Public Property CommandText As String
        Public Property Connection As OleDbConnection
        Public Property CommandType As CommandType = CommandType.Text
        Public ReadOnly Property Parameters As New OleDbParameterCollection

        Public Sub New(ByVal sql As String, ByVal connection As OleDbConnection)
            CommandText = sql
            Me.Connection = connection
        End Sub

        Public Function ExecuteNonQuery() As Integer
            Return Run(Function(cmd) cmd.ExecuteNonQuery())
        End Function

        Friend Function Run(Of T)(ByVal work As Func(Of SqliteCommand, T)) As T
            Using cmd As New SqliteCommand(JetSql.Translate(CommandText), Connection.Sqlite)
                For Each p As OleDbParameter In Parameters.Items
                    cmd.Parameters.Add(New SqliteParameter With {.Value = If(p.Value, DBNull.Value)})
                Next
                Try
                    Return work(cmd)
                Catch ex As SqliteException
                    Throw New OleDbException(ex.Message, ex)
                End Try
            End Using
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

    Public Class OleDbDataAdapter
        Implements IDisposable

        Public Property SelectCommand As OleDbCommand

        Public Function Fill(ByVal table As DataTable) As Integer
            Return SelectCommand.Run(Function(cmd) New SqliteDataAdapter(cmd).Fill(table))
        End Function

        Public Function Fill(ByVal dataSet As DataSet, ByVal srcTable As String) As Integer
            Return SelectCommand.Run(Function(cmd) New SqliteDataAdapter(cmd).Fill(dataSet, srcTable))
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

    ' WDABase keeps a field of this type and closes it; nothing in PriraLio opens a reader.
    Public Class OleDbDataReader
        Public Sub Close()
        End Sub
    End Class

    ' Jet SQL as the code writes it, in SQLite's terms: "DELETE * FROM" loses its *, and a
    ' double-quoted string (a name in SQLite) becomes a single-quoted one. Single-quoted strings
    ' and [bracketed names] pass as they stand; ? and True/False are SQLite's too.
    Friend Module JetSql
        Friend Function Translate(ByVal sql As String) As String
            Dim sOut As New Text.StringBuilder
            Dim i As Integer = 0
            sql = Text.RegularExpressions.Regex.Replace(sql, "^\s*DELETE\s+\*\s+FROM\b", "DELETE FROM", Text.RegularExpressions.RegexOptions.IgnoreCase)
            Do While i < sql.Length
                Dim c As Char = sql(i)
                Dim iEnd As Integer
                If c = "'"c OrElse c = "["c Then
                    iEnd = sql.IndexOf(If(c = "["c, "]"c, "'"c), i + 1)
                    If iEnd < 0 Then iEnd = sql.Length - 1
                    sOut.Append(sql, i, iEnd - i + 1)
                ElseIf c = """"c Then
                    iEnd = i + 1
                    Do While iEnd < sql.Length AndAlso Not (sql(iEnd) = """"c AndAlso Not (iEnd + 1 < sql.Length AndAlso sql(iEnd + 1) = """"c))
                        iEnd += If(sql(iEnd) = """"c, 2, 1)
                    Loop
                    Dim sText As String = sql.Substring(i + 1, Math.Min(iEnd, sql.Length) - i - 1)
                    sOut.Append("'" & sText.Replace("""""", """").Replace("'", "''") & "'")
                Else
                    sOut.Append(c)
                    iEnd = i
                End If
                i = iEnd + 1
            Loop
            Return sOut.ToString
        End Function
    End Module

End Namespace
