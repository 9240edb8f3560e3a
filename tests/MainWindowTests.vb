''' <summary>The main window, through GongZiForm as the program loads it.</summary>
Public Class MainWindowTests
    Inherits ProgramTest

    Public Sub New()
        ' Seeds a name in each class table, a range in each head-count table, pay, overflow tiers
        ' and insurance rates for the person and the employer.
        Given("INSERT INTO [VIP（一对一）] VALUES ('甲'); INSERT INTO [VIP（一对一）] VALUES ('乙');" &
              "INSERT INTO [VIP（一对二）] VALUES ('丙'); INSERT INTO [4人导师小班（小学及初中）] VALUES ('丁');" &
              "INSERT INTO [4人导师小班（高中）] VALUES ('戊');" &
              "INSERT INTO Vip人数换算方法 VALUES (0, 1, 0.5); INSERT INTO Vip人数换算方法 VALUES (1, 3, 1);" &
              "INSERT INTO [1对2人数换算方法] VALUES (0, 2, 2);" &
              "INSERT INTO 小班人数换算方法 VALUES (0, 2, 3, 4); INSERT INTO [4人导师小班人数换算方法] VALUES (0, 2, 5, 6);" &
              "UPDATE 基本工资及绩效设置 SET 试用期基本工资 = 1000, 转正后基本工资 = 2000, 试用期绩效工资 = 100, 转正后绩效工资 = 300;" &
              "INSERT INTO 溢出人数计算方法 VALUES (11, 20, 20); INSERT INTO 溢出人数计算方法 VALUES (0, 10, 10);" &
              "UPDATE 社保比例设置 SET 养老 = 8, 医疗 = 2, 失业 = 0.5, 大病统筹 = 5, 每月缴费基数 = 3000 WHERE 名称 = '个人';" &
              "UPDATE 社保比例设置 SET 养老 = 20, 医疗 = 10, 工伤 = 0.5, 每月缴费基数 = 3000 WHERE 名称 = '单位'")
    End Sub

    <Fact>
    Sub HoursBecomeHeadCountsThroughEachTabsTable()
        With MainWindow()
            ' Trace: 2 hours falls in the (1, 3] Vip range, giving 1. For 1 hour in the (0, 2]
            ' ranges, grids 3 and 4 take the 小班 columns 3 and 4, and grids 5 and 6 take 5 and 6.
            ' The total is 1 + 3 + 4 + 5 + 6 = 19.
            .DataGridView1.Rows(0).Cells(1).Value = "2"
            .DataGridView3.Rows(1).Cells(1).Value = "1"
            .DataGridView4.Rows(1).Cells(1).Value = "1"
            .DataGridView5.Rows(0).Cells(1).Value = "1"
            .DataGridView6.Rows(0).Cells(1).Value = "1"
            Assert.Equal(1.0!, .DataGridView1.Rows(0).Cells(2).Value)
            Assert.Equal(3.0!, .DataGridView3.Rows(1).Cells(2).Value)
            Assert.Equal(4.0!, .DataGridView4.Rows(1).Cells(2).Value)
            Assert.Equal(5.0!, .DataGridView5.Rows(0).Cells(2).Value)
            Assert.Equal(6.0!, .DataGridView6.Rows(0).Cells(2).Value)
            Assert.Equal("4", .RenShuTextBox4.Text)
            Assert.Equal("19", .RenShuTextBox.Text)
        End With
    End Sub

    <Fact>
    Sub GrandTotalRoundsHalvesUp()
        With MainWindow()
            ' One hour counts 0.5 from the Vip table and 2 from the 1对2 table. The total of 2.5
            ' shows as 3.
            .DataGridView1.Rows(0).Cells(1).Value = "1"
            .DataGridView2.Rows(0).Cells(1).Value = "1"
            Assert.Equal("0.5", .RenShuTextBox1.Text)
            Assert.Equal("3", .RenShuTextBox.Text)
        End With
    End Sub

    <Fact>
    Sub HoursInNoRangeLeaveTheCountBlankAndTextIsWiped()
        With MainWindow()
            ' Nine hours lies beyond every Vip range.
            .DataGridView1.Rows(0).Cells(1).Value = "9"
            Assert.Equal("", .DataGridView1.Rows(0).Cells(2).Value)
            ' Hours replaced by text or by a blank take their count and totals with them.
            .DataGridView2.Rows(0).Cells(1).Value = "1"
            .DataGridView2.Rows(0).Cells(1).Value = "两小时"
            Assert.Equal("", .DataGridView2.Rows(0).Cells(1).FormattedValue)
            Assert.Equal("", .DataGridView2.Rows(0).Cells(2).FormattedValue)
            Assert.Equal("", .RenShuTextBox2.Text)
            .DataGridView1.Rows(1).Cells(1).Value = "2"
            .DataGridView1.Rows(1).Cells(1).Value = ""
            Assert.Equal("", .DataGridView1.Rows(1).Cells(2).FormattedValue)
            ' With every count gone, the total becomes 0 rather than blank.
            Assert.Equal("0", .RenShuTextBox.Text)
        End With
    End Sub

    <Fact>
    Sub DeletingARowRecomputesTheTotalsUnrounded()
        With MainWindow()
            ' Before the delete: 0.5 + 0.5 + 2 = 3.
            .DataGridView1.Rows(0).Cells(1).Value = "1"
            .DataGridView1.Rows(1).Cells(1).Value = "1"
            .DataGridView2.Rows(0).Cells(1).Value = "1"
            .DataGridView1.Rows(1).Selected = True
            ' The new row stays, so two names and the new row become one name and the new row.
            Raise(.DataGridView1, "ProcessDeleteKey", Keys.Delete)
            Assert.Equal(2, .DataGridView1.RowCount)
            Assert.Equal("0.5", .RenShuTextBox1.Text)
            ' The total after a delete is 0.5 + 2 = 2.5, left unrounded, unlike after an edit.
            Assert.Equal("2.5", .RenShuTextBox.Text)
        End With
    End Sub

    <Fact>
    Sub LeavingASubtotalBoxSumsAllSix()
        With MainWindow()
            .RenShuTextBox1.Text = "1.5"
            .RenShuTextBox4.Text = "2"
            .RenShuTextBox5.Text = "7"
            .RenShuTextBox6.Text = "1"
            ' Leaving any one subtotal box adds all six: 1.5 + 2 + 7 + 1 = 11.5, with blank boxes
            ' adding nothing.
            Raise(.RenShuTextBox1, "OnLostFocus", EventArgs.Empty)
            Assert.Equal("11.5", .RenShuTextBox.Text)
        End With
    End Sub

    <Fact>
    Sub GrandTotalTakesOnlyDigitsBackspaceMinusAndPoint()
        With MainWindow()
            For Each key As Char In "7.-" & ControlChars.Back
                Dim press As New KeyPressEventArgs(key)
                Raise(.RenShuTextBox, "OnKeyPress", press)
                ' Handled stays False, so the key reaches the box.
                Assert.False(press.Handled)
            Next
            Dim letter As New KeyPressEventArgs("a"c)
            Raise(.RenShuTextBox, "OnKeyPress", letter)
            ' Handled is True, so the letter is swallowed.
            Assert.True(letter.Handled)
        End With
    End Sub

    <Fact>
    Sub CalculateSavesTheNamesAndShowsRegularPay()
        With MainWindow()
            ' Replaces the second name in place of the one already saved.
            .DataGridView1.Rows(1).Cells(0).Value = "己"
            ' Blanking the only name of this class empties its table on save.
            .DataGridView6.Rows(0).Cells(0).Value = ""
            .RenShuTextBox.Text = "15"
            .Button1.PerformClick()
            ' 2000 + 300 + 10 × 10 + 5 × 20, less 3000 × 10.5% + 5 for the person; the employer
            ' pays 3000 × 30.5%.
            Assert.Equal("￥2180", .GongZiTextBox.Text)
            Assert.Equal("=2000 +300 +200 -320", .MingXiLabel.Text)
            Assert.Equal("/+915 RMB", .GSLabel.Text)
        End With
        ' The calculation wrote every grid's names back to their tables.
        Read_cz("VIP（一对一）")
        Assert.Equal({"甲", "己"}, From row As DataRow In myDataTable.Rows Select row.Item(0))
        Read_cz("4人导师小班（高中）")
        Assert.Empty(myDataTable.Rows)
    End Sub

    <Fact>
    Sub ProbationPaysNoSocialInsurance()
        With MainWindow()
            ' Index 0 is probation.
            .ComboBox1.SelectedIndex = 0
            .RenShuTextBox.Text = "5"
            .Button1.PerformClick()
            ' The pay is 1000 + 100, and 5 heads in the 0 to 10 tier add 5 × 10 = 50.
            Assert.Equal("￥1150", .GongZiTextBox.Text)
            Assert.Equal("=1000 +100 +50 -0", .MingXiLabel.Text)
            Assert.Equal("", .GSLabel.Text)
        End With
    End Sub

    <Fact>
    Sub OverflowFillsTiersInTurnAndRoundsAFractionUp()
        With MainWindow()
            ' Probation keeps the deduction at 0, so only the overflow amount changes.
            .ComboBox1.SelectedIndex = 0
            ' 10.2 heads count as 11: the tier from 0 to 10 holds 10 of them, the next tier 1.
            .RenShuTextBox.Text = "10.2"
            .Button1.PerformClick()
            ' The pay is 10 × 10 + 1 × 20 = 120.
            Assert.Equal("=1000 +100 +120 -0", .MingXiLabel.Text)
            ' 25 heads fill both tiers; the 5 beyond the last add nothing.
            .RenShuTextBox.Text = "25"
            .Button1.PerformClick()
            ' The pay is 10 × 10 + 10 × 20 = 300.
            Assert.Equal("=1000 +100 +300 -0", .MingXiLabel.Text)
        End With
    End Sub

    <Fact>
    Sub ClearingAfterYesEmptiesAllButTheClassHeaders()
        With MainWindow()
            .DataGridView1.Rows(0).Cells(1).Value = "2"
            .DataGridView3.Rows(1).Cells(1).Value = "1"
            .MingXiLabel.Text = "=1"
            ' Answering No keeps every value: the total is still 1 + 3.
            Run(Sub() .Button2.PerformClick(), Answer(DialogResult.No))
            Assert.Equal("4", .RenShuTextBox.Text)
            Run(Sub() .Button2.PerformClick(), Answer(DialogResult.Yes))
            Assert.Equal({"确定要清零吗？", "确定要清零吗？"}, Shown)
            Assert.Equal("", .DataGridView1.Rows(0).Cells(1).FormattedValue)
            Assert.Equal("", .DataGridView3.Rows(1).Cells(2).FormattedValue)
            ' The class rows hold class names, not hours, and survive clearing.
            Assert.Equal("一班", .DataGridView3.Rows(0).Cells(1).Value)
            Assert.Equal("五班", .DataGridView4.Rows(36).Cells(1).Value)
            Assert.Equal("", .RenShuTextBox.Text)
            Assert.Equal("", .RenShuTextBox3.Text)
            Assert.Equal("", .MingXiLabel.Text)
        End With
    End Sub
End Class
