' Runs one SQL text statement against sofa.mdb, in the database folder under the startup path,
' through the Jet OLE DB provider. A change statement is executed and gives Nothing. Any other
' statement is executed and then filled into a table named TEMP, which is returned.
Namespace ICU质控软件
Public Class DBOperation3
    Shared Function DBOperate(ByVal SQLString As String) As DataTable
        Try
            Dim strConn As String = "Provider = Microsoft.Jet.OLEDB.4.0;Persist Security Info=False;Data Source=" + Application.StartupPath + "\database\sofa.mdb"
            Using dbConn As New OleDb.OleDbConnection(strConn)
                Dim dbCommand As New OleDb.OleDbCommand(SQLString, dbConn)
                dbCommand.CommandType = CommandType.Text
                With dbCommand

                    ' For example, " update t set x=1" trims and upper-cases to UPDATE, which is
                    ' found at position 15, so the change branch runs; SELECT gives 0 and takes
                    ' the read branch.
                    If InStr("INSERT,DELETE,UPDATE", SQLString.TrimStart().Split(" ")(0).ToUpper) Then
                        If dbConn.State <> ConnectionState.Open Then dbConn.Open()
                        .ExecuteNonQuery()
                        If dbConn.State Then dbConn.Close()
                        Return Nothing
                    Else
                        Dim dbSet As New DataSet
                        Dim dbAdapter As New OleDb.OleDbDataAdapter
                        dbAdapter.TableMappings.Add("Table", "TEMP")
                        dbAdapter.SelectCommand = dbCommand
                        If dbConn.State <> ConnectionState.Open Then dbConn.Open()
                        .ExecuteNonQuery()
                        If dbConn.State Then dbConn.Close()
                        ' Fill opens the closed connection itself and closes it again afterwards,
                        ' so no open connection is needed at this point.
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
