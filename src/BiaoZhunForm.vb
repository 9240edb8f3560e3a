' Loads the pay-standard range tables and the social-insurance and base-pay figures into the
' form's grids and text boxes, and writes them back through OleDb on save. Every load and save
' step goes through the shared myDataTable and myDataAdapter. A Read_cz or Find_cz call comes
' first and the lines after it read or change myDataTable, so each call must sit directly before
' the code that uses its result. The five range grids are saved by deleting the stored rows with
' Del_cz and inserting one row per non-blank grid line, while the two social-insurance rows are
' updated in place. Cell and key handlers keep entered values numeric so that Val gives the
' intended numbers when saving.
Imports System.Data.OleDb
Public Class BiaoZhunForm
#Region "加载标准设置表"
    ''' <summary>
    ''' Sizes the grids first, then fills each from its table. Every grid gets one row more than the
    ''' data, so the user has an empty line for a new range, which the save routines later skip.
    ''' </summary>
    Private Sub BiaoZhunForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '设定窗体显示的位置，靠近主窗体并错开主窗体
        Me.SetBounds(GongZiForm.Location.X + 40, GongZiForm.Location.Y + 40, Me.Width, Me.Height, BoundsSpecified.Location)

        Me.TabControl1.SelectedTab = TabControl1.TabPages(3) '跳到基本工资及社保设置面板，便于加载社保等数值
        Me.TabControl1.SelectedTab = TabPage4

        With YiChuRenShuDataGridView
            .RowHeadersWidth = 25
            .Columns(0).Width = 80
            .Columns(1).Width = 80
        End With
        With VipDataGridView
            .RowHeadersWidth = 25
            .Columns(0).Width = 70
            .Columns(1).Width = 70
        End With
        With XiaoBanDataGridView
            .RowHeadersWidth = 25
            .Columns(0).Width = 50
            .Columns(1).Width = 50
        End With
        With DaoShiDataGridView
            .RowHeadersWidth = 25
            .Columns(0).Width = 50
            .Columns(1).Width = 50
        End With
        With VIP2DataGridView
            .RowHeadersWidth = 25
            .Columns(0).Width = 70
            .Columns(1).Width = 70
        End With

        Read_cz("溢出人数计算方法")
        '注意:这个应该放在设置列宽的后面。
        With YiChuRenShuDataGridView
            ' RowCount and the loop below read myDataTable right after Read_cz, so nothing may run
            ' between that call and these lines; the extra row stays empty for new entries.
            .RowCount = myDataTable.Rows.Count + 1
            ' 分别为第一列和第二列定义前景颜色：红色。
            .Columns(0).DefaultCellStyle.ForeColor = Color.Red
            .Columns(1).DefaultCellStyle.ForeColor = Color.Red

            Dim i As Integer
            For i = 0 To myDataTable.Rows.Count - 1
                .Rows(i).Cells(0).Value = myDataTable.Rows(i).Item(0)
                .Rows(i).Cells(1).Value = myDataTable.Rows(i).Item(1)
                .Rows(i).Cells(2).Value = myDataTable.Rows(i).Item(2)
            Next
        End With

        Read_cz("Vip人数换算方法")
        With VipDataGridView
            .RowCount = myDataTable.Rows.Count + 1
            ' 分别为第一列和第二列定义前景颜色：红色。
            .Columns(0).DefaultCellStyle.ForeColor = Color.Red
            .Columns(1).DefaultCellStyle.ForeColor = Color.Red

            Dim i As Integer
            For i = 0 To myDataTable.Rows.Count - 1
                .Rows(i).Cells(0).Value = myDataTable.Rows(i).Item(0)
                .Rows(i).Cells(1).Value = myDataTable.Rows(i).Item(1)
                .Rows(i).Cells(2).Value = myDataTable.Rows(i).Item(2)
            Next
        End With

        Read_cz("1对2人数换算方法")
        With VIP2DataGridView
            .RowCount = myDataTable.Rows.Count + 1
            ' 分别为第一列和第二列定义前景颜色：红色。
            .Columns(0).DefaultCellStyle.ForeColor = Color.Red
            .Columns(1).DefaultCellStyle.ForeColor = Color.Red

            Dim i As Integer
            For i = 0 To myDataTable.Rows.Count - 1
                .Rows(i).Cells(0).Value = myDataTable.Rows(i).Item(0)
                .Rows(i).Cells(1).Value = myDataTable.Rows(i).Item(1)
                .Rows(i).Cells(2).Value = myDataTable.Rows(i).Item(2)
            Next
        End With

        Read_cz("小班人数换算方法")
        ' The small-class grid and the tutor grid below carry a fourth column, so their loops copy
        ' Item(3) and SaveData2 writes four values back.
        With XiaoBanDataGridView
            .RowCount = myDataTable.Rows.Count + 1
            ' 分别为第一列和第二列定义前景颜色：红色。
            .Columns(0).DefaultCellStyle.ForeColor = Color.Red
            .Columns(1).DefaultCellStyle.ForeColor = Color.Red

            Dim i As Integer
            For i = 0 To myDataTable.Rows.Count - 1
                .Rows(i).Cells(0).Value = myDataTable.Rows(i).Item(0)
                .Rows(i).Cells(1).Value = myDataTable.Rows(i).Item(1)
                .Rows(i).Cells(2).Value = myDataTable.Rows(i).Item(2)
                .Rows(i).Cells(3).Value = myDataTable.Rows(i).Item(3)
            Next
        End With

        Read_cz("4人导师小班人数换算方法")
        With DaoShiDataGridView
            .RowCount = myDataTable.Rows.Count + 1
            ' 分别为第一列和第二列定义前景颜色：红色。
            .Columns(0).DefaultCellStyle.ForeColor = Color.Red
            .Columns(1).DefaultCellStyle.ForeColor = Color.Red

            Dim i As Integer
            For i = 0 To myDataTable.Rows.Count - 1
                .Rows(i).Cells(0).Value = myDataTable.Rows(i).Item(0)
                .Rows(i).Cells(1).Value = myDataTable.Rows(i).Item(1)
                .Rows(i).Cells(2).Value = myDataTable.Rows(i).Item(2)
                .Rows(i).Cells(3).Value = myDataTable.Rows(i).Item(3)
            Next
        End With

        ' The lookup is by the 名称 column; on True, row 0 of myDataTable holds items 1 to 8 for the
        ' text boxes in order. Item 7 is shown with a 元 suffix that SaveSheBao strips again.
        If Find_cz("社保比例设置", "名称", "个人") = True Then
            TextBox1.Text = myDataTable.Rows(0).Item(1)
            TextBox2.Text = myDataTable.Rows(0).Item(2)
            TextBox3.Text = myDataTable.Rows(0).Item(3)
            TextBox4.Text = myDataTable.Rows(0).Item(4)
            TextBox5.Text = myDataTable.Rows(0).Item(5)
            TextBox6.Text = myDataTable.Rows(0).Item(6)
            TextBox7.Text = myDataTable.Rows(0).Item(7) & "元"
            JSTextBox.Text = myDataTable.Rows(0).Item(8)
        End If

        If Find_cz("社保比例设置", "名称", "单位") = True Then
            DWTextBox1.Text = myDataTable.Rows(0).Item(1)
            DWTextBox2.Text = myDataTable.Rows(0).Item(2)
            DWTextBox3.Text = myDataTable.Rows(0).Item(3)
            DWTextBox4.Text = myDataTable.Rows(0).Item(4)
            DWTextBox5.Text = myDataTable.Rows(0).Item(5)
            DWTextBox6.Text = myDataTable.Rows(0).Item(6)
            ' A stored 0 is shown as / for the unit row; on save InStr finds no 元 in "/", so
            ' Val("/") gives 0 and the value round-trips unchanged.
            If myDataTable.Rows(0).Item(7) = 0 Then
                DWTextBox7.Text = "/"
            Else
                DWTextBox7.Text = myDataTable.Rows(0).Item(7) & "元"
            End If
        End If

        Read_cz("基本工资及绩效设置")
        ' Row 0 is read without a check, so the table is expected to hold a row; SaveJiBenGongZi
        ' keeps it at one row by deleting and inserting a single row.
        GZTextBox1.Text = myDataTable.Rows(0).Item(0)
        GZTextBox2.Text = myDataTable.Rows(0).Item(1)
        GZTextBox3.Text = myDataTable.Rows(0).Item(2)
        GZTextBox4.Text = myDataTable.Rows(0).Item(3)
    End Sub
#End Region

#Region "保存标准设置表数据"
    ''' <summary>
    ''' Saves each section in turn: the grids first, then social insurance, then base pay; the
    ''' success box appears once, after all calls return.
    ''' </summary>
    Private Sub SaveButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveButton1.Click
        SaveData1(YiChuRenShuDataGridView, "溢出人数计算方法")

        SaveData3(VipDataGridView, "Vip人数换算方法")

        SaveData3(VIP2DataGridView, "1对2人数换算方法")

        SaveData2(XiaoBanDataGridView, "小班人数换算方法")

        SaveData2(DaoShiDataGridView, "4人导师小班人数换算方法")

        SaveSheBao("社保比例设置")

        SaveJiBenGongZi("基本工资及绩效设置")
        MsgBox("保存成功！", vbInformation, "提示")
    End Sub

    '保存1的表格
    Private Sub SaveData1(ByVal datagridview As DataGridView, ByVal BiaoGe As String)
        ' Deletes the stored rows with Del_cz and reloads with Read_cz so that NewRow has the
        ' table's columns, then inserts one row per grid line whose first cell is non-blank.
        Dim i As Integer = 0
        With datagridview
            Del_cz(BiaoGe)
            Read_cz(BiaoGe)
            For i = 0 To .RowCount - 1 '注意：表格最后有一行空行，这个不能保存进去。
                If Trim(.Rows(i).Cells(0).Value) <> "" Then
                    ' The command builder attached to myDataAdapter generates the INSERT that
                    ' Update needs for the added row; Update sends only rows still in the Added
                    ' state, so calling it per row writes each new row once.
                    Dim myCommandBuilder As New OleDbCommandBuilder(myDataAdapter)
                    Dim myNewRow As DataRow = myDataTable.NewRow
                    ' Val turns the cell text into a number; a cell cleared to an empty string
                    ' gives 0, while lines with a blank first cell are skipped entirely.
                    myNewRow.Item(0) = Val(.Rows(i).Cells(0).Value)
                    myNewRow.Item(1) = Val(.Rows(i).Cells(1).Value)
                    myNewRow.Item(2) = Val(.Rows(i).Cells(2).Value)
                    myDataTable.Rows.Add(myNewRow)
                    myDataAdapter.Update(myDataTable)
                End If
            Next
        End With
    End Sub

    '保存2的表格
    Private Sub SaveData2(ByVal datagridview As DataGridView, ByVal BiaoGe As String)
        ' Same delete, reload and insert sequence as SaveData1, but writing four columns to match
        ' the grids that the loader fills with Item(3).
        Dim i As Integer = 0
        With datagridview
            Del_cz(BiaoGe)
            Read_cz(BiaoGe)
            For i = 0 To .RowCount - 1 '注意：表格最后有一行空行，这个不能保存进去。
                If Trim(.Rows(i).Cells(0).Value) <> "" Then
                    Dim myCommandBuilder As New OleDbCommandBuilder(myDataAdapter)
                    Dim myNewRow As DataRow = myDataTable.NewRow
                    myNewRow.Item(0) = Val(.Rows(i).Cells(0).Value)
                    myNewRow.Item(1) = Val(.Rows(i).Cells(1).Value)
                    myNewRow.Item(2) = Val(.Rows(i).Cells(2).Value)
                    myNewRow.Item(3) = Val(.Rows(i).Cells(3).Value)
                    myDataTable.Rows.Add(myNewRow)
                    myDataAdapter.Update(myDataTable)
                End If
            Next
        End With
    End Sub

    '保存3的表格
    Private Sub SaveData3(ByVal datagridview As DataGridView, ByVal BiaoGe As String)
        ' Same sequence as SaveData1 with three columns; it is used for the Vip and 1对2 grids.
        Dim i As Integer = 0
        With datagridview
            Del_cz(BiaoGe)
            Read_cz(BiaoGe)
            For i = 0 To .RowCount - 1 '注意：表格最后有一行空行，这个不能保存进去。
                If Trim(.Rows(i).Cells(0).Value) <> "" Then
                    Dim myCommandBuilder As New OleDbCommandBuilder(myDataAdapter)
                    Dim myNewRow As DataRow = myDataTable.NewRow
                    myNewRow.Item(0) = Val(.Rows(i).Cells(0).Value)
                    myNewRow.Item(1) = Val(.Rows(i).Cells(1).Value)
                    myNewRow.Item(2) = Val(.Rows(i).Cells(2).Value)
                    myDataTable.Rows.Add(myNewRow)
                    myDataAdapter.Update(myDataTable)
                End If
            Next
        End With
    End Sub

    ''' <summary>
    ''' Replaces the whole table with a single row built from the four GZ text boxes, which the
    ''' loader then reads back as Rows(0).
    ''' </summary>
    Private Sub SaveJiBenGongZi(ByVal BiaoGe As String)
        Del_cz(BiaoGe)
        Read_cz(BiaoGe)
        Dim myCommandBuilder As New OleDbCommandBuilder(myDataAdapter)
        Dim myNewRow As DataRow = myDataTable.NewRow
        myNewRow.Item(0) = Val(GZTextBox1.Text)
        myNewRow.Item(1) = Val(GZTextBox2.Text)
        myNewRow.Item(2) = Val(GZTextBox3.Text)
        myNewRow.Item(3) = Val(GZTextBox4.Text)
        myDataTable.Rows.Add(myNewRow)
        myDataAdapter.Update(myDataTable)
    End Sub

    ''' <summary>
    ''' Updates the existing 个人 and 单位 rows in place rather than deleting them, so each row is saved
    ''' only when its Find_cz returns True; a missing row is skipped without a message.
    ''' </summary>
    Private Sub SaveSheBao(ByVal BiaoGe As String)
        Dim i As Integer
        If Find_cz(BiaoGe, "名称", "个人") = True Then
            Dim myCommandBuilder As New OleDbCommandBuilder(myDataAdapter)
            myDataTable.Rows(0).Item(1) = Val(TextBox1.Text)
            myDataTable.Rows(0).Item(2) = Val(TextBox2.Text)
            myDataTable.Rows(0).Item(3) = Val(TextBox3.Text)
            myDataTable.Rows(0).Item(4) = Val(TextBox4.Text)
            myDataTable.Rows(0).Item(5) = Val(TextBox5.Text)
            myDataTable.Rows(0).Item(6) = Val(TextBox6.Text)
            ' InStr is 1-based: for "300元" it returns 4, Left keeps the first 3 characters and Val
            ' gives 300; with no 元 (i = 0), the whole text goes to Val.
            i = InStr(TextBox7.Text, "元")
            If i = 0 Then
                myDataTable.Rows(0).Item(7) = Val(TextBox7.Text)
            Else
                myDataTable.Rows(0).Item(7) = Val(Microsoft.VisualBasic.Left(TextBox7.Text, i - 1))
            End If
            myDataTable.Rows(0).Item(8) = Val(JSTextBox.Text)
            myDataAdapter.Update(myDataTable)
        End If

        If Find_cz(BiaoGe, "名称", "单位") = True Then
            Dim myCommandBuilder As New OleDbCommandBuilder(myDataAdapter)
            myDataTable.Rows(0).Item(1) = Val(DWTextBox1.Text)
            myDataTable.Rows(0).Item(2) = Val(DWTextBox2.Text)
            myDataTable.Rows(0).Item(3) = Val(DWTextBox3.Text)
            myDataTable.Rows(0).Item(4) = Val(DWTextBox4.Text)
            myDataTable.Rows(0).Item(5) = Val(DWTextBox5.Text)
            myDataTable.Rows(0).Item(6) = Val(DWTextBox6.Text)
            i = InStr(DWTextBox7.Text, "元")
            If i = 0 Then
                myDataTable.Rows(0).Item(7) = Val(DWTextBox7.Text)
            Else
                myDataTable.Rows(0).Item(7) = Val(Microsoft.VisualBasic.Left(DWTextBox7.Text, i - 1))
            End If
            ' The 单位 row takes its Item(8) from the same JSTextBox as the 个人 row, so both rows
            ' store one value there.
            myDataTable.Rows(0).Item(8) = Val(JSTextBox.Text)
            myDataAdapter.Update(myDataTable)
        End If
    End Sub

    '链接
    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' Process.Start hands the label's text to the shell, which opens it with the program
        ' registered for it.
        System.Diagnostics.Process.Start(LinkLabel1.Text)
    End Sub
#End Region

    '当单元格不是数字的时候就清空
    Private Sub DataGridView_CellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles XiaoBanDataGridView.CellValueChanged, VipDataGridView.CellValueChanged, YiChuRenShuDataGridView.CellValueChanged, VIP2DataGridView.CellValueChanged, DaoShiDataGridView.CellValueChanged
        ' A negative RowIndex means a header cell, which holds no data to check.
        If e.RowIndex >= 0 Then
            ' Non-numeric input is cleared, so only numbers or blanks reach Val when saving. Mono's
            ' DataGridView reads Nothing from its new row while a value is set there; clearing that
            ' would erase the value and raise this event again.
            If Not IsNumeric(sender.Rows(e.RowIndex).Cells(e.ColumnIndex).Value) AndAlso sender.Rows(e.RowIndex).Cells(e.ColumnIndex).Value IsNot Nothing Then
                sender.Rows(e.RowIndex).Cells(e.ColumnIndex).Value = ""
                Exit Sub
            End If
            ' Column 1 is the upper bound and column 0 the lower: entering 5 as upper when the
            ' lower is 10 shows the error and clears the upper cell. Only edits to column 1 are
            ' compared, so a lower bound changed later is not checked against it.
            If e.ColumnIndex = 1 Then
                If Val(sender.Rows(e.RowIndex).Cells(e.ColumnIndex).Value) < Val(sender.Rows(e.RowIndex).Cells(0).Value) Then
                    MsgBox("上限小于下限！", vbCritical, "错误")
                    sender.Rows(e.RowIndex).Cells(e.ColumnIndex).Value = ""
                    Exit Sub
                End If
            End If
        End If
    End Sub

#Region "基本工资及社保设置"
    ''' <summary>
    ''' Filters keystrokes to digits, backspace, "-" and "."; it does not limit how many of the last
    ''' two are typed, so Val on save reads the leading number, e.g. "1.2.3" gives 1.2. TextBox7 and
    ''' the DW boxes are not hooked here.
    ''' </summary>
    Private Sub GZTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1.KeyPress, TextBox2.KeyPress, TextBox3.KeyPress, TextBox4.KeyPress, TextBox5.KeyPress, TextBox6.KeyPress, GZTextBox1.KeyPress, GZTextBox2.KeyPress, GZTextBox3.KeyPress, GZTextBox4.KeyPress, JSTextBox.KeyPress
        If Char.IsDigit(e.KeyChar) Or e.KeyChar = ControlChars.Back Or e.KeyChar = "-" Or e.KeyChar = "." Then  '只能输入数字、小数点、负号
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub
#End Region

    Private Sub VipDataGridView_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles VipDataGridView.CellContentClick

    End Sub
End Class
