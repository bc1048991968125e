' Runs SQL text against two Access databases through the Jet OLE DB provider, found under the
' database folder beside the executable: apache.mdb for DBOperation2 and sofa.mdb for
' DBOperation3. Every call builds, opens and closes its own connection, so no state is shared
' between calls. DBOperate sends INSERT, DELETE and UPDATE statements through ExecuteNonQuery,
' while other statements come back as a DataTable. statistics reads one scalar value.
Imports System.Data.OleDb

Public Class DBOperation2
    '数据库初始连接字符串
    Public Shared Function statistics(ByVal strSQL As String) As Single
        ' The database path comes from Application.StartupPath, so it depends on where the
        ' executable is launched from, not on the working directory.
        Dim strConn As String = "Provider = Microsoft.Jet.OLEDB.4.0;" + "Persist Security Info=False;" + "Data Source=" + Application.StartupPath + "\database\apache.mdb"
        '创建Access连接
        Dim ExcelCon As OleDbConnection = New OleDbConnection(strConn)
        Dim ExcelCmd As OleDbCommand = New OleDbCommand(strSQL, ExcelCon)
        ' The function name acts as the return variable, so if opening or executing fails it keeps
        ' this 0.
        Statistics = 0.0

        Try
            ExcelCon.Open()
            ' The Object from ExecuteScalar is converted implicitly to Single. A DBNull result
            ' throws here, and the catch leaves the value at 0.
            Statistics = ExcelCmd.ExecuteScalar()

        Catch ex As Exception
            ' Errors are shown in a message box and not rethrown, so callers cannot tell a failure
            ' from a real result of 0.
            MsgBox(ex.ToString)
        Finally
            ExcelCon.Close()
        End Try
    End Function

    '数据库操作
    Public Shared Function DBOperate(ByVal SQLString As String) As DataTable
        Dim SQLCon As OleDbConnection = Nothing
        Try
            Dim strConn As String = "Provider = Microsoft.Jet.OLEDB.4.0;" + "Persist Security Info=False;" + "Data Source=" + Application.StartupPath + "\database\apache.mdb"

            SQLCon = New OleDbConnection(strConn)
            '创建连接
            Dim SQLCom As OleDbCommand = New OleDbCommand(SQLString, SQLCon)
            '创建数据执行环境,执行数据库操作
            SQLCom.CommandType = CommandType.Text
            '设置语句的类型
            Dim InstRead As OleDbCommand = SQLCom
            ' InStr gives the position of the first word inside the keyword list. Any nonzero
            ' position counts as True, so "update" becomes UPDATE, matches at 15, and takes the
            ' change path.
            Dim words() As String = SQLString.Trim().Split(" "c)
            '对SQL语句进行分词，判断是否是查询语句
            If (InStr("INSERT,DELETE,UPDATE", words(0).ToUpper)) Then
                '判断数据操作
                If SQLCon.State <> ConnectionState.Open Then
                    SQLCon.Open()
                End If
                InstRead.ExecuteNonQuery()
                ' ConnectionState.Open is 1, so a nonzero State reads as True.
                If SQLCon.State Then
                    SQLCon.Close()
                End If
                ' Changes return Nothing; errors are passed on to the caller.
                Return Nothing
                '不是查询的数据库操作则跳出
            End If
            Dim ds As New DataSet
            '数据库查询
            Dim SqlAdapt As New OleDbDataAdapter
            ' Maps the adapter's default result name "Table" to "TEMP", which is the name used to
            ' pick the table after Fill.
            SqlAdapt.TableMappings.Add("Table", "TEMP")
            SqlAdapt.SelectCommand = InstRead
            '设置查询语句
            If (SQLCon.State <> ConnectionState.Open) Then
                SQLCon.Open()
            End If
            InstRead.ExecuteNonQuery()
            If SQLCon.State <> 0 Then
                SQLCon.Close()
            End If
            ' The connection is closed again by this point, so Fill opens it, runs the SELECT
            ' command and closes it once more.
            SqlAdapt.Fill(ds)
            Return ds.Tables("TEMP")
        Catch
            ' The connection is closed before the exception is rethrown, so a failed call leaves
            ' nothing open.
            If SQLCon IsNot Nothing Then
                SQLCon.Close()
            End If
            Throw
            '出现错误则关闭连接，把错误交给调用者
        End Try
    End Function
End Class

Public Class DBOperation3
    '数据库初始连接字符串

    '数据库操作
    Public Shared Function DBOperate(ByVal SQLString As String) As DataTable
        Dim SQLCon As OleDbConnection = Nothing
        Try
            ' Same logic as DBOperation2.DBOperate, but this method points at sofa.mdb.
            Dim strConn As String = "Provider = Microsoft.Jet.OLEDB.4.0;" + "Persist Security Info=False;" + "Data Source=" + Application.StartupPath + "\database\sofa.mdb"

            SQLCon = New OleDbConnection(strConn)
            '创建连接
            Dim SQLCom As OleDbCommand = New OleDbCommand(SQLString, SQLCon)
            '创建数据执行环境,执行数据库操作
            SQLCom.CommandType = CommandType.Text
            '设置语句的类型
            Dim InstRead As OleDbCommand = SQLCom
            Dim words() As String = SQLString.Trim().Split(" "c)
            '对SQL语句进行分词，判断是否是查询语句
            If (InStr("INSERT,DELETE,UPDATE", words(0).ToUpper)) Then
                '判断数据操作
                If SQLCon.State <> ConnectionState.Open Then
                    SQLCon.Open()
                End If
                InstRead.ExecuteNonQuery()
                If SQLCon.State Then
                    SQLCon.Close()
                End If
                Return Nothing
                '不是查询的数据库操作则跳出
            End If
            Dim ds As New DataSet
            '数据库查询
            Dim SqlAdapt As New OleDbDataAdapter
            SqlAdapt.TableMappings.Add("Table", "TEMP")
            SqlAdapt.SelectCommand = InstRead
            '设置查询语句
            If (SQLCon.State <> ConnectionState.Open) Then
                SQLCon.Open()
            End If
            InstRead.ExecuteNonQuery()
            If SQLCon.State <> 0 Then
                SQLCon.Close()
            End If
            SqlAdapt.Fill(ds)
            Return ds.Tables("TEMP")
        Catch
            If SQLCon IsNot Nothing Then
                SQLCon.Close()
            End If
            Throw
            '出现错误则关闭连接，把错误交给调用者
        End Try
    End Function
End Class
