Namespace ICU质控软件
Public Module DBOperation
    Function DBOperate(ByVal SQLString As String) As DataTable
        Try
            Dim strConn As String = "Provider = Microsoft.Jet.OLEDB.4.0;Persist Security Info=False;Data Source=" + Application.StartupPath + "\database\ICU.mdb"
            Using dbConn As New OleDb.OleDbConnection(strConn)
                Dim dbCommand As New OleDb.OleDbCommand(SQLString, dbConn)
                dbCommand.CommandType = CommandType.Text
                With dbCommand

                    ' InStr returns the match position, and any nonzero position counts as True. A
                    ' statement is trimmed first so that leading spaces do not give an empty first
                    ' word, which InStr would also count as a match.
                    If InStr("INSERT,DELETE,UPDATE", SQLString.TrimStart().Split(" ")(0).ToUpper) Then
                        If dbConn.State <> ConnectionState.Open Then dbConn.Open()
                        .ExecuteNonQuery()
                        If dbConn.State Then dbConn.Close()
                        Return Nothing
                    Else
                        Dim dbSet As New DataSet
                        Dim dbAdapter As New OleDb.OleDbDataAdapter
                        ' Renames the adapter's default table so the result can be read back as TEMP.
                        dbAdapter.TableMappings.Add("Table", "TEMP")
                        dbAdapter.SelectCommand = dbCommand
                        If dbConn.State <> ConnectionState.Open Then dbConn.Open()
                        .ExecuteNonQuery()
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

    ''' <summary>The program's database file.</summary>
    Public ReadOnly ICUmdb As String = Application.StartupPath + "\database\ICU.mdb"

    ''' <summary>
    ''' Runs new SQL against an .mdb file, its values given as positional parameters (?). A SELECT
    ''' gives its rows; any other statement runs and gives Nothing.
    ''' </summary>
    Function DBOperate(ByVal file As String, ByVal SQLString As String, ByVal ParamArray values() As Object) As DataTable
        Dim dbConn As New OleDb.OleDbConnection("Provider = Microsoft.Jet.OLEDB.4.0;Persist Security Info=False;Data Source=" + file)
        Dim dbCommand As New OleDb.OleDbCommand(SQLString, dbConn)
        For Each v In values
            dbCommand.Parameters.AddWithValue("?", v)
        Next
        If SQLString.StartsWith("SELECT") Then
            Dim dbSet As New DataSet
            Dim dbAdapter As New OleDb.OleDbDataAdapter With {.SelectCommand = dbCommand}
            dbAdapter.Fill(dbSet)
            Return dbSet.Tables(0)
        End If
        dbConn.Open()
        Try
            dbCommand.ExecuteNonQuery()
        Finally
            dbConn.Close()
        End Try
        Return Nothing
    End Function
End Module
End Namespace
