''' <summary>
''' Checks that startup creates its main form as the shared GongZiForm instance, through a subclass
''' that can reach the protected OnCreateMainForm. The form must then show the seeded name, the
''' class rows in the class grids, and one of those rows read-only.
''' </summary>
Public Class StartTests
    Inherits ProgramTest

    Private Class Start
        Inherits Program.MyApplication

        Function MainFormMade() As Form
            OnCreateMainForm()
            Return MainForm
        End Function
    End Class

    <Fact>
    Sub StartOpensTheMainWindowOnTheDatabase()
        Given("INSERT INTO [VIP（一对一）] VALUES ('张三')")
        Assert.Same(Program.Forms.GongZiForm, New Start().MainFormMade())
        With MainWindow()
            Assert.Equal("张三", .DataGridView1.Rows(0).Cells(0).Value)
            Assert.Equal(2, .DataGridView1.RowCount)
            Assert.Equal("三班", .DataGridView3.Rows(18).Cells(1).Value)
            Assert.True(.DataGridView4.Rows(36).ReadOnly)
        End With
    End Sub
End Class
