Imports ICU质控软件

''' <summary>DBOperate, the program's one way to its data, on database\icu.mdb as the build makes it from the schema,
''' and its twins DBOperation2 and DBOperation3 on apache.mdb and sofa.mdb.</summary>
Public Class DataTests
    <Fact>
    Public Sub AFailingStatementIsPassedOnToTheCaller()
        Assert.ThrowsAny(Of Exception)(Function() DBOperate("SELECT * FROM 没有这个表"))
        Assert.ThrowsAny(Of Exception)(Function() DBOperate("INSERT INTO 没有这个表 VALUES('1')"))
        Assert.ThrowsAny(Of Exception)(Function() DBOperation2.DBOperate("DELETE FROM 没有这个表"))
        Assert.ThrowsAny(Of Exception)(Function() DBOperation3.DBOperate("SELECT * FROM 没有这个表"))
    End Sub
End Class
