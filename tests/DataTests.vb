''' <summary>The data rules that the program rests on, through DATAModule.</summary>
Public Class DataTests
    Inherits ProgramTest

    ''' <summary>
    ''' The base constructor has already rebuilt Data.mdb from Data.sql, so every test here starts
    ''' connected to fresh data.
    ''' </summary>
    Public Sub New()
        Connect()
    End Sub

    <Fact>
    Sub ConnectOpensTheDatabaseAgainAfterDisconnect()
        Disconnect()
        ' A "数据库丢失" box here is closed at Run's deadline, and the program then ends.
        Run(Sub() Connect())
        Assert.True(Find_cz("密码", "名称", "控制面板"))
    End Sub

    <Fact>
    Sub FindBindsItsValueToTheQuestionMark()
        ' The match lands in myDataTable, so a caller reads the found row from there, not from the
        ' return value.
        Assert.True(Find_cz("社保比例设置", "名称", "单位"))
        Assert.Equal("单位", myDataTable.Rows(0).Item(0))
        Assert.False(Find_cz("社保比例设置", "名称", "没有"))
    End Sub

    <Fact>
    Sub RangeFindLeavesTheLowerBoundOutAndTakesOnlyASingleMatch()
        ' Trace for 1: row (0, 1] holds it, but row (1, 2] does not, because 1 is its lower bound.
        ' 0 lies in no range. 4.5 lies in both (3, 5] and (4, 6], and two matches count as none.
        Given("INSERT INTO [1对2人数换算方法] VALUES (0, 1, 0.5); INSERT INTO [1对2人数换算方法] VALUES (1, 2, 1); INSERT INTO [1对2人数换算方法] VALUES (3, 5, 2); INSERT INTO [1对2人数换算方法] VALUES (4, 6, 3)")
        Assert.True(FWFind_cz1("1对2人数换算方法", "时间下限", "时间上限", 1))
        Assert.Equal(0.5, myDataTable.Rows(0).Item(2))
        Assert.False(FWFind_cz1("1对2人数换算方法", "时间下限", "时间上限", 0))
        Assert.False(FWFind_cz1("1对2人数换算方法", "时间下限", "时间上限", 4.5))
    End Sub

    <Fact>
    Sub SortedReadOrdersByTheField()
        ' The rows go in out of order, so the ascending read must put the 10 to 20 row first.
        Given("INSERT INTO 溢出人数计算方法 VALUES (11, 20, 30); INSERT INTO 溢出人数计算方法 VALUES (0, 10, 20)")
        SxRead_cz("溢出人数计算方法", "溢出工资")
        Assert.Equal(20.0, myDataTable.Rows(0).Item(2))
        Assert.Equal(30.0, myDataTable.Rows(1).Item(2))
    End Sub

    <Fact>
    Sub DeleteEmptiesATableThatTheCommandBuilderThenFills()
        Given("INSERT INTO [4人导师小班（高中）] VALUES ('张三')")
        Del_cz("4人导师小班（高中）")
        ' Saving the same name twice still leaves one row, so BaoCunName adds no duplicate.
        BaoCunName("4人导师小班（高中）", "姓名", "李四")
        BaoCunName("4人导师小班（高中）", "姓名", "李四")
        Read_cz("4人导师小班（高中）")
        Assert.Equal({"李四"}, From row As DataRow In myDataTable.Rows Select row.Item(0))
    End Sub

    <Fact>
    Sub ANameThatTheTableRefusesIsReportedToTheCaller()
        ' 编号 is NOT NULL and BaoCunName gives it no value, so the insert fails.
        Given("CREATE TABLE 名单 (姓名 TEXT, 编号 INTEGER NOT NULL)")
        Assert.ThrowsAny(Of Exception)(Sub() BaoCunName("名单", "姓名", "李四"))
    End Sub

    <Fact>
    Sub FreezingRowsStopsAtTheGridsLastRow()
        Using grid As New DataGridView With {.ColumnCount = 1, .RowCount = 10}
            AddBiaoGe(grid)
            ' Ten rows end at index 9, so index 8 is the last one checked for freezing here.
            Assert.True(grid.Rows(8).Frozen)
        End Using
    End Sub
End Class
