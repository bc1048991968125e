Imports ICU质控软件

''' <summary>
''' The Jet SQL that the program holds, run through DBOperate on database\icu.mdb as the build makes
''' it from the schema, gives Jet's results. Each test adds two stays of 2001 and removes them.
''' </summary>
Public Class DataTests
    Implements IDisposable

    Public Sub New()
        DBOperate("INSERT INTO 基本信息(姓名,医疗组,入科日期,出科日期,APACHEII评分,R,唯一值) VALUES('数据测试甲','测试一组','2001-03-05','2001-03-10','20','0.3','DataTests-1')")
        DBOperate("INSERT INTO 基本信息(姓名,医疗组,入科日期,出科日期,APACHEII评分,R,唯一值) VALUES('数据测试乙','测试二组','2001-12-31','2002-01-02','10','0.1','DataTests-2')")
        DBOperate("INSERT INTO 感染(诊断名称,唯一值) VALUES('肺炎','DataTests-1')")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        DBOperate("delete FROM 基本信息 WHERE 唯一值 like 'DataTests-%'")
        DBOperate("delete FROM 感染 WHERE 唯一值 like 'DataTests-%'")
        DBOperate("delete FROM 结构数据 WHERE 项目 = '数据测试床位数'")
    End Sub

    Private Shared Function Column(sql As String, name As String) As String()
        Return DBOperate(sql).Rows.Cast(Of DataRow)().Select(Function(r) r(name).ToString()).ToArray()
    End Function

    <Fact>
    Public Sub TopTakesTheFirstRowOfTheOrder()
        DBOperate("INSERT INTO 结构数据(项目,值,开始日期,结束日期) VALUES('数据测试床位数','20','2023-01-01','2023-12-31')")
        DBOperate("INSERT INTO 结构数据(项目,值,开始日期,结束日期) VALUES('数据测试床位数','24','2024-01-01','2024-12-31')")
        Assert.Equal({"24"}, Column("SELECT TOP 1 值 FROM 结构数据 WHERE 项目 = '数据测试床位数' ORDER BY 结束日期 DESC", "值"))
    End Sub

    <Fact>
    Public Sub YearAndMonthEqualQuotedNumbers()
        Assert.Equal({"数据测试甲"}, Column("select * from 基本信息 where year(入科日期) = '2001' and Month(入科日期) = '3'", "姓名"))
    End Sub

    <Fact>
    Public Sub CDateAndBracketedNamesGiveTheMonthlyFigures()
        Dim rows = DBOperate("SELECT Year(CDate([出科日期])) AS [Year], Month(CDate([出科日期])) AS [Month], COUNT(*) AS [Count], ROUND(AVG([APACHEII评分]), 2) AS [Score], ROUND(AVG([R]), 2) AS [MortalityRate] " &
                             "FROM [基本信息] WHERE Year(CDate([出科日期])) = 2001 GROUP BY Year(CDate([出科日期])), Month(CDate([出科日期]))").Rows
        Assert.Equal({2001, 3, 1, 20, 0.3}, {CInt(rows(0)("Year")), CInt(rows(0)("Month")), CInt(rows(0)("Count")), CDbl(rows(0)("Score")), CDbl(rows(0)("MortalityRate"))})
        Assert.Equal(1, rows.Count)
    End Sub

    <Fact>
    Public Sub NamesBeginningWithADigitNeedNoBrackets()
        DBOperate("UPDATE 基本信息 SET 1hBundle='是',48h内EN='否' WHERE 唯一值='DataTests-1'")
        Dim row = DBOperate("select 1hBundle,48h内EN from 基本信息 where 唯一值='DataTests-1'").Rows(0)
        Assert.Equal({"是", "否"}, {CStr(row("1hBundle")), CStr(row("48h内EN"))})
    End Sub

    <Fact>
    Public Sub LikeMatchesAnywhereInTheText()
        Assert.Equal({"数据测试甲"}, Column("select * from 基本信息 where 医疗组 like '%测试一%' order by 入科日期 desc", "姓名"))
    End Sub

    <Fact>
    Public Sub BetweenTakesBothEndsOfTheDates()
        Assert.Equal({"数据测试乙", "数据测试甲"}, Column("select * from 基本信息  Where 入科日期 between  '2001-03-05' and '2001-12-31' order by 入科日期 desc", "姓名"))
    End Sub

    <Fact>
    Public Sub CommaJoinPairsTheRowsOfAStay()
        Assert.Equal({"肺炎"}, Column("select t1.* from 感染 as t1 , 基本信息 as t2 where t1.唯一值=t2.唯一值 and t2.入科日期 between  '2001-01-01' and '2001-12-31' ", "诊断名称"))
    End Sub

    <Fact>
    Public Sub StatementsRunOverSeveralLines()
        DBOperate("INSERT INTO 感染(诊断名称," & vbCrLf & "                         唯一值) VALUES('脓毒症'," & vbCrLf & "                         'DataTests-2')")
        Assert.Equal({"脓毒症"}, Column("select 诊断名称" & vbCrLf & "from 感染 where 唯一值='DataTests-2'", "诊断名称"))
    End Sub

    <Fact>
    Public Sub AFailingStatementGivesNothing()
        Assert.Null(DBOperate("SELECT * FROM 没有这个表"))
    End Sub
End Class
