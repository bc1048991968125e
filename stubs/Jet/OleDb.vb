' Stands in for the Jet 4.0 OLE DB provider (System.Data.OleDb with Microsoft.Jet.OLEDB.4.0), which
' can't be had here, and for its .mdb files: each Data Source is kept as an SQLite file through
' Mono.Data.Sqlite, and the Jet SQL that the program holds is turned into SQLite's so that it gives
' Jet's results. Compiled into App, where it wins over System.Data's classes of these names.
Imports System.Collections.Generic
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace System.Data.OleDb

    Public Class OleDbConnection
        Implements IDisposable
        Friend ReadOnly Sqlite As SqliteConnection

        Public Sub New(connectionString As String)
            Dim jet As New Common.DbConnectionStringBuilder With {.ConnectionString = connectionString}
            ' A missing file fails on Open, as with Jet, instead of making an empty database.
            Sqlite = New SqliteConnection("Data Source=" & FindFile(CStr(jet("Data Source"))) & ";FailIfMissing=True")
        End Sub

        ' Jet takes Windows paths and ignores the letter case of the file name (ICU.mdb is icu.mdb).
        Private Shared Function FindFile(path As String) As String
            path = path.Replace("\"c, "/"c)
            Dim folder = IO.Path.GetDirectoryName(path)
            If IO.Directory.Exists(folder) Then
                For Each file In IO.Directory.GetFiles(folder)
                    If String.Equals(IO.Path.GetFileName(file), IO.Path.GetFileName(path), StringComparison.OrdinalIgnoreCase) Then Return file
                Next
            End If
            Return path
        End Function

        Public ReadOnly Property State As ConnectionState
            Get
                Return Sqlite.State
            End Get
        End Property

        Public Sub Open()
            Sqlite.Open()
        End Sub

        Public Sub Close()
            Sqlite.Close()
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            Sqlite.Dispose()
        End Sub
    End Class

    Public Class OleDbCommand
        Private ReadOnly sql As String
        Friend ReadOnly Connection As OleDbConnection

        Public Property CommandType As CommandType = CommandType.Text
        Public ReadOnly Property Parameters As New OleDbParameterCollection

        Public Sub New(commandText As String, connection As OleDbConnection)
            sql = ToSqlite(commandText)
            Me.Connection = connection
        End Sub

        Public Function ExecuteNonQuery() As Integer
            Return Run(Function(c) c.ExecuteNonQuery())
        End Function

        Public Function ExecuteScalar() As Object
            Return Run(Function(c) c.ExecuteScalar())
        End Function

        ' Runs the statement as one SQLite command, with the parameter values in order.
        Friend Function Run(Of T)(work As Func(Of SqliteCommand, T)) As T
            Using c As New SqliteCommand(sql, Connection.Sqlite)
                For Each value In Parameters.Values
                    c.Parameters.Add(New SqliteParameter With {.Value = value})
                Next
                Return work(c)
            End Using
        End Function

        ' The Jet SQL that the files hold, in SQLite's words.
        Friend Shared Function ToSqlite(jet As String) As String
            ' Names beginning with a digit (1hBundle, 48h再插管) are bracketed. Quoted texts and
            ' bracketed names are passed over; SQLite reads [names] as Jet does.
            Dim sql = Regex.Replace(jet, "'(?:[^']|'')*'|\[[^\]]*\]|\b\d+[^\W\d]\w*",
                                    Function(m) If(m.Value.StartsWith("'") OrElse m.Value.StartsWith("["), m.Value, "[" & m.Value & "]"))
            ' The dates are 'yyyy-MM-dd' texts. CDate keeps them; Year and Month give integers, which
            ' meet a quoted number as numbers, as in Jet (Month(入科日期) = '3').
            sql = Regex.Replace(sql, "\bCDate\s*\(", "(", RegexOptions.IgnoreCase)
            sql = Regex.Replace(sql, "\b(Year|Month)\s*(\((?>[^()]+|\((?<d>)|\)(?<-d>))*(?(d)(?!))\))",
                                Function(m) "CAST(strftime('" & If(m.Groups(1).Value.ToUpper() = "YEAR", "%Y", "%m") & "', " & m.Groups(2).Value & ") AS INTEGER)",
                                RegexOptions.IgnoreCase)
            ' SELECT TOP n … is SELECT … LIMIT n.
            Dim top = Regex.Match(sql, "^\s*SELECT\s+TOP\s+(\d+)\s", RegexOptions.IgnoreCase)
            If top.Success Then sql = "SELECT " & sql.Substring(top.Length) & " LIMIT " & top.Groups(1).Value
            Return sql
        End Function
    End Class

    Public Class OleDbParameterCollection
        Friend ReadOnly Values As New List(Of Object)

        ' Jet's parameters are positional: each value fills the next ? of the statement, whatever
        ' its name.
        Public Sub AddWithValue(parameterName As String, value As Object)
            Values.Add(value)
        End Sub
    End Class

    Public Class OleDbDataAdapter
        Inherits Common.DataAdapter

        Public Property SelectCommand As OleDbCommand

        ' Fills the table "Table" (renamed by TableMappings). Like the real adapter, it opens a
        ' closed connection for the fill and closes it again.
        Public Overrides Function Fill(dataSet As DataSet) As Integer
            Dim connection = SelectCommand.Connection
            Dim wasClosed = connection.State = ConnectionState.Closed
            If wasClosed Then connection.Open()
            Try
                Return SelectCommand.Run(Function(c)
                                             Using reader = c.ExecuteReader()
                                                 Return Fill(dataSet, "Table", reader, 0, 0)
                                             End Using
                                         End Function)
            Finally
                If wasClosed Then connection.Close()
            End Try
        End Function
    End Class

End Namespace
