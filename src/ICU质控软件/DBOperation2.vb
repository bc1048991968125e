' Runs one SQL text statement against apache.mdb, in the database folder under the startup path,
' through the Jet OLE DB provider, with a fresh connection for each call. A statement whose first
' word is INSERT, DELETE or UPDATE is executed and gives Nothing. Any other statement is executed,
' then read through a data adapter into a table named TEMP, which is returned.
Namespace ICU质控软件
Public Class DBOperation2
    Shared Function DBOperate(ByVal SQLString As String) As DataTable
        Try
            Dim strConn As String = "Provider = Microsoft.Jet.OLEDB.4.0;Persist Security Info=False;Data Source=" + Application.StartupPath + "\database\apache.mdb"
            Using dbConn As New OleDb.OleDbConnection(strConn)
                Dim dbCommand As New OleDb.OleDbCommand(SQLString, dbConn)
                dbCommand.CommandType = CommandType.Text
                With dbCommand

                    ' Only the first word is compared; leading spaces are trimmed first.
                    If InStr("INSERT,DELETE,UPDATE", SQLString.TrimStart().Split(" ")(0).ToUpper) Then
                        If dbConn.State <> ConnectionState.Open Then dbConn.Open()
                        .ExecuteNonQuery()
                        If dbConn.State Then dbConn.Close()
                        Return Nothing
                    Else
                        Dim dbSet As New DataSet
                        Dim dbAdapter As New OleDb.OleDbDataAdapter
                        ' Mapping the adapter's default source name "Table" to "TEMP" lets the
                        ' filled table be looked up by that name after Fill.
                        dbAdapter.TableMappings.Add("Table", "TEMP")
                        dbAdapter.SelectCommand = dbCommand
                        If dbConn.State <> ConnectionState.Open Then dbConn.Open()
                        .ExecuteNonQuery()
                        ' State is read as a number here: Closed is 0 and counts as False, while
                        ' Open is 1, so Close runs only on an open connection.
                        If dbConn.State Then dbConn.Close()
                        dbAdapter.Fill(dbSet)
                        Return dbSet.Tables("TEMP")
                    End If

                End With
            End Using

        Catch
            ' A failure is passed on to the caller; only a change statement returns Nothing.
            Throw
        End Try
    End Function
End Class
End Namespace
