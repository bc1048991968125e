Imports ICU质控软件

''' <summary>DBOperate, the program's one way to its data, on database\icu.mdb as the build makes it from the schema.</summary>
Public Class DataTests
    <Fact>
    Public Sub AFailingStatementGivesNothing()
        Assert.Null(DBOperate("SELECT * FROM 没有这个表"))
    End Sub
End Class
