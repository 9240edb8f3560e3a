''' <summary>The dialogs that the main window's menu opens.</summary>
Public Class DialogTests
    Inherits ProgramTest

    ''' <summary>
    ''' Types the password and clicks, as a user would. It is called from OnShown steps, so it runs
    ''' inside the password form's modal loop.
    ''' </summary>
    Private Sub Enter(ByVal password As String)
        With Program.Forms.PassWordForm
            .PassWordTextBox.Text = password
            .GoButton.PerformClick()
        End With
    End Sub

    <Fact>
    Sub RightPasswordOpensTheStandardsBesideTheMainWindow()
        Dim main As GongZiForm = MainWindow()
        Dim passwordRight As Integer, standards As Boolean
        Run(Sub() main.控制面板ToolStripMenuItem.PerformClick(),
            OnShown(Program.Forms.PassWordForm, Sub()
                                                    ' Read while the form is up, because Enter closes
                                                    ' it.
                                                    passwordRight = Program.Forms.PassWordForm.Right
                                                    Enter("123456")
                                                End Sub),
            OnShown(Program.Forms.BiaoZhunForm, Sub()
                                                    standards = True
                                                    ' Closing the standards form ends its modal loop, so
                                                    ' PerformClick can return and Run can check that no
                                                    ' steps are left.
                                                    Program.Forms.BiaoZhunForm.Close()
                                                End Sub))
        ' The password window is placed so that its right edge lines up with the main window's.
        Assert.Equal(main.Right, passwordRight)
        Assert.True(standards)
    End Sub

    <Fact>
    Sub WrongPasswordIsClearedWithAMessage()
        Dim main As GongZiForm = MainWindow()
        Dim left As String = Nothing
        ' Steps: type a wrong password, answer the error box, then find the password form on top
        ' again with its box emptied, and close it.
        Run(Sub() main.控制面板ToolStripMenuItem.PerformClick(),
            OnShown(Program.Forms.PassWordForm, Sub() Enter("654321")),
            Answer(DialogResult.OK),
            OnShown(Program.Forms.PassWordForm, Sub()
                                                    ' The password form is the same window as before,
                                                    ' still open under the message box, so this step
                                                    ' finds it again once the box is gone.
                                                    left = Program.Forms.PassWordForm.PassWordTextBox.Text
                                                    Program.Forms.PassWordForm.Close()
                                                End Sub))
        Assert.Equal({"密码错误，请重新输入"}, Shown)
        Assert.Equal("", left)
        ' The standards form never opened, because the wrong password stopped the flow.
        Assert.False(Program.Forms.BiaoZhunForm.Visible)
    End Sub

    <Fact>
    Sub ChangedPasswordOpensTheStandardsFromThenOn()
        Dim main As GongZiForm = MainWindow()
        Dim standards As Boolean
        ' Fills in the starting password as the old one and the same new password twice.
        Dim change As Action = Sub()
                                   With Program.Forms.XiuGaiMiMaForm
                                       .OldTextBox.Text = "123456"
                                       .NewTextBox1.Text = "新密码"
                                       .NewTextBox2.Text = "新密码"
                                       .Button1.PerformClick()
                                   End With
                               End Sub
        ' Order: the link opens the change form, the change succeeds and is confirmed, the change
        ' form is closed, the old password is then refused back on the password form, and the new
        ' one opens the standards.
        Run(Sub() main.控制面板ToolStripMenuItem.PerformClick(),
            OnShown(Program.Forms.PassWordForm, Sub() Raise(Program.Forms.PassWordForm.LinkLabel1, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(Program.Forms.PassWordForm.LinkLabel1.Links(0)))),
            OnShown(Program.Forms.XiuGaiMiMaForm, change),
            Answer(DialogResult.OK),
            OnShown(Program.Forms.XiuGaiMiMaForm, Sub() Program.Forms.XiuGaiMiMaForm.Close()),
            OnShown(Program.Forms.PassWordForm, Sub() Enter("123456")),
            Answer(DialogResult.OK),
            OnShown(Program.Forms.PassWordForm, Sub() Enter("新密码")),
            OnShown(Program.Forms.BiaoZhunForm, Sub()
                                                    standards = True
                                                    Program.Forms.BiaoZhunForm.Close()
                                                End Sub))
        ' The second message shows that the old password no longer works once the change is saved.
        Assert.Equal({"修改成功！", "密码错误，请重新输入"}, Shown)
        Assert.True(standards)
        ' A successful change empties the old-password box, so the next opening starts blank.
        Assert.Equal("", Program.Forms.XiuGaiMiMaForm.OldTextBox.Text)
    End Sub

    <Fact>
    Sub PasswordChangeRefusesAWrongOldPasswordAndTwoDifferentNewOnes()
        ' Showing the main window also sets the window that Dispose closes.
        MainWindow()
        Dim change As Action(Of String, String) = Sub(old, second)
                                                      With Program.Forms.XiuGaiMiMaForm
                                                          .OldTextBox.Text = old
                                                          .NewTextBox1.Text = "甲"
                                                          .NewTextBox2.Text = second
                                                          .Button1.PerformClick()
                                                      End With
                                                  End Sub
        ' The change form is opened on its own, without going through the password form.
        Run(Sub() Program.Forms.XiuGaiMiMaForm.ShowDialog(),
            OnShown(Program.Forms.XiuGaiMiMaForm, Sub() change("000000", "甲")),
            Answer(DialogResult.OK),
            OnShown(Program.Forms.XiuGaiMiMaForm, Sub() change("123456", "乙")),
            Answer(DialogResult.OK),
            OnShown(Program.Forms.XiuGaiMiMaForm, Sub() Program.Forms.XiuGaiMiMaForm.Close()))
        Assert.Equal({"现在的密码错误", "你两次输入的新密码不一致！"}, Shown)
        ' Neither refused attempt touched the stored password, which is still the starting one.
        Assert.True(Find_cz("密码", "名称", "控制面板"))
        Assert.Equal("123456", myDataTable.Rows(0).Item(1))
    End Sub

    <Fact>
    Sub StandardsShowEveryTableAndSaveWhatTheMainWindowComputesWith()
        ' One row per table gives every grid and box on the standards form a value to show.
        Given("INSERT INTO 溢出人数计算方法 VALUES (0, 10, 10); INSERT INTO Vip人数换算方法 VALUES (0, 1, 0.5);" &
              "INSERT INTO [1对2人数换算方法] VALUES (0, 2, 2); INSERT INTO 小班人数换算方法 VALUES (0, 2, 3, 4);" &
              "INSERT INTO [4人导师小班人数换算方法] VALUES (0, 2, 5, 6);" &
              "UPDATE 社保比例设置 SET 养老 = 8, 大病统筹 = 5, 每月缴费基数 = 3000 WHERE 名称 = '个人';" &
              "UPDATE 基本工资及绩效设置 SET 转正后基本工资 = 2000; INSERT INTO [VIP（一对一）] VALUES ('甲')")
        Dim main As GongZiForm = MainWindow()
        Dim standards As BiaoZhunForm = Program.Forms.BiaoZhunForm
        Dim seen As New List(Of Object)
        Run(Sub() standards.ShowDialog(),
            OnShown(standards, Sub()
                                   With standards
                                       seen.AddRange({.YiChuRenShuDataGridView.Rows(0).Cells(2).Value, .VipDataGridView.Rows(0).Cells(2).Value,
                                                      .VIP2DataGridView.Rows(0).Cells(2).Value, .XiaoBanDataGridView.Rows(0).Cells(3).Value,
                                                      .DaoShiDataGridView.Rows(0).Cells(3).Value, .TextBox1.Text, .TextBox7.Text, .DWTextBox7.Text,
                                                      .JSTextBox.Text, .GZTextBox2.Text})
                                       .VipDataGridView.Rows(0).Cells(2).Value = "1.5"
                                       .GZTextBox2.Text = "2500"
                                       ' The unit is typed along with the number, and the save
                                       ' strips it back to 12.5.
                                       .TextBox7.Text = "12.5元"
                                       .SaveButton1.PerformClick()
                                   End With
                               End Sub),
            Answer(DialogResult.OK),
            OnShown(standards, Sub() standards.Close()))
        ' The percentage box shows the bare number and the amount box shows the 元 unit. The
        ' employer's amount shows "/", because no value is set for the employer.
        Assert.Equal(New Object() {10.0, 0.5, 2.0, 4.0, 6.0, "8", "5元", "/", "3000", "2000"}, seen)
        Assert.Equal({"保存成功！"}, Shown)
        Assert.True(Find_cz("社保比例设置", "名称", "个人"))
        ' Column 7 of the person row now holds the amount saved from TextBox7.
        Assert.Equal(12.5, myDataTable.Rows(0).Item(7))
        main.DataGridView1.Rows(0).Cells(1).Value = "1"
        ' The main window uses the 1.5 factor saved a moment ago: 1 hour falls in range (0, 1].
        Assert.Equal(1.5!, main.DataGridView1.Rows(0).Cells(2).Value)
        main.RenShuTextBox.Text = "0"
        main.Button1.PerformClick()
        ' The base pay is the saved 2500, and 0 heads add nothing. The deduction is 3000 × 8% =
        ' 240 plus the saved 12.5, which gives 252.5.
        Assert.Equal("=2500 +0 +0 -252.5", main.MingXiLabel.Text)
    End Sub

    <Fact>
    Sub StandardsClearANonNumberAndAnUpperBoundUnderTheLower()
        Given("INSERT INTO Vip人数换算方法 VALUES (2, 3, 1)")
        MainWindow()
        Dim cells As New List(Of Object)
        Dim grid As DataGridView = Program.Forms.BiaoZhunForm.VipDataGridView
        Run(Sub() Program.Forms.BiaoZhunForm.ShowDialog(),
            OnShown(Program.Forms.BiaoZhunForm, Sub()
                                                    ' Text in a number cell is cleared with no message.
                                                    grid.Rows(0).Cells(2).Value = "一个"
                                                    cells.Add(grid.Rows(0).Cells(2).FormattedValue)
                                                    ' An upper bound of 1 is under the lower bound of 2,
                                                    ' so it is cleared and the one message is shown.
                                                    grid.Rows(0).Cells(1).Value = "1"
                                                    cells.Add(grid.Rows(0).Cells(1).FormattedValue)
                                                    ' An upper bound equal to the lower bound is
                                                    ' accepted.
                                                    grid.Rows(0).Cells(1).Value = "2"
                                                    cells.Add(grid.Rows(0).Cells(1).FormattedValue)
                                                    grid.CurrentCell = grid.Rows(grid.NewRowIndex).Cells(0)
                                                    ' Typing through the editor into the new row commits
                                                    ' it as row 1.
                                                    grid.BeginEdit(True)
                                                    grid.EditingControl.Text = "4"
                                                    grid.EndEdit()
                                                    cells.Add(grid.Rows(1).Cells(0).Value)
                                                    Program.Forms.BiaoZhunForm.Close()
                                                End Sub),
            Answer(DialogResult.OK))
        Assert.Equal(New Object() {"", "", "2", "4"}, cells)
        Assert.Equal({"上限小于下限！"}, Shown)
    End Sub

    <Fact>
    Sub AboutShowsTheAboutDialog()
        Dim main As GongZiForm = MainWindow()
        Dim caption As String = Nothing
        Run(Sub() main.关于ToolStripMenuItem.PerformClick(),
            OnShown(Program.Forms.AboutForm, Sub()
                                                 caption = Program.Forms.AboutForm.Text
                                                 Program.Forms.AboutForm.Close()
                                             End Sub))
        Assert.Equal("关于", caption)
    End Sub

    <Fact>
    Sub MissingManualAndGameAreReported()
        Dim main As GongZiForm = MainWindow()
        ' Neither the manual nor the game file sits beside the test host, so each click reports
        ' its file missing.
        Run(Sub() main.使用说明书ToolStripMenuItem.PerformClick(), Answer(DialogResult.OK))
        Run(Sub() main.游戏ToolStripMenuItem.PerformClick(), Answer(DialogResult.OK))
        ' Clicking the picture starts the game as well, and fails the same way.
        Run(Sub() Raise(main.PictureBox1, "OnClick", EventArgs.Empty), Answer(DialogResult.OK))
        Assert.Equal({"说明文件丢失！", "游戏文件丢失！", "游戏文件丢失！"}, Shown)
    End Sub
End Class
