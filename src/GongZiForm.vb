Imports System.Data.OleDb
Public Class GongZiForm
    ''' <summary>
    ''' Disconnect pairs with the Connect call in the Load handler, so it runs however the form is
    ''' closed.
    ''' </summary>
    Private Sub GongZiForm_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Disconnect()
    End Sub
    Private Sub GongZiForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        '设置部分属性
        ComboBox1.SelectedIndex = 1
        ToolStripStatusLabel1.Text = Now
        RenShuTextBox.Select()
        '读取数据表中的部分名称'
        Connect()
        Read_cz("VIP（一对一）")
        ' The row count is one more than the number of stored rows, so a table with no rows still
        ' leaves one row. Only column 0 is filled, with the first field of each stored row. The
        ' CellValueChanged handlers act only on column 1, so loading these names does not start
        ' any head-count work.
        DataGridView1.RowCount = myDataTable.Rows.Count + 1
        For i As Integer = 0 To myDataTable.Rows.Count - 1
            DataGridView1.Rows(i).Cells(0).Value = myDataTable.Rows(i).Item(0)
        Next
        Read_cz("VIP（一对二）")
        DataGridView2.RowCount = myDataTable.Rows.Count + 1
        For i As Integer = 0 To myDataTable.Rows.Count - 1
            DataGridView2.Rows(i).Cells(0).Value = myDataTable.Rows(i).Item(0)
        Next
        Read_cz("小班（小学及初中）")
        DataGridView3.RowCount = myDataTable.Rows.Count + 1
        For i As Integer = 0 To myDataTable.Rows.Count - 1
            DataGridView3.Rows(i).Cells(0).Value = myDataTable.Rows(i).Item(0)
        Next
        Read_cz("小班（高中及口语）")
        DataGridView4.RowCount = myDataTable.Rows.Count + 1
        For i As Integer = 0 To myDataTable.Rows.Count - 1
            DataGridView4.Rows(i).Cells(0).Value = myDataTable.Rows(i).Item(0)
        Next
        Read_cz("4人导师小班（小学及初中）")
        DataGridView5.RowCount = myDataTable.Rows.Count + 1
        For i As Integer = 0 To myDataTable.Rows.Count - 1
            DataGridView5.Rows(i).Cells(0).Value = myDataTable.Rows(i).Item(0)
        Next
        Read_cz("4人导师小班（高中）")
        DataGridView6.RowCount = myDataTable.Rows.Count + 1
        For i As Integer = 0 To myDataTable.Rows.Count - 1
            DataGridView6.Rows(i).Cells(0).Value = myDataTable.Rows(i).Item(0)
        Next
        '设置行数，给明细表标明班级'
        With DataGridView3
            For i As Integer = 1 To 44 Step 1
                .Rows.Add()
            Next
            ' Writing the heading text into column 1 raises CellValueChanged. That handler then
            ' treats the row as an hours entry: Val of the heading text is 0, and a count is
            ' looked up for 0 hours.
            .Rows(0).Cells(1).Value = "一班"
            .Rows(9).Cells(1).Value = "二班"
            .Rows(18).Cells(1).Value = "三班"
            .Rows(27).Cells(1).Value = "四班"
            .Rows(36).Cells(1).Value = "五班"
            .Rows(0).DefaultCellStyle.BackColor = System.Drawing.Color.White
            .Rows(9).DefaultCellStyle.BackColor = System.Drawing.Color.White
            .Rows(18).DefaultCellStyle.BackColor = System.Drawing.Color.White
            .Rows(27).DefaultCellStyle.BackColor = System.Drawing.Color.White
            .Rows(36).DefaultCellStyle.BackColor = System.Drawing.Color.White
            ' The ReadOnly flag also marks the heading rows for Button2_Click, which skips
            ' read-only rows when clearing, so the class labels survive a reset.
            .Rows(0).ReadOnly = True
            .Rows(9).ReadOnly = True
            .Rows(18).ReadOnly = True
            .Rows(27).ReadOnly = True
            .Rows(36).ReadOnly = True
        End With
        ' Grid 4 gets the same 44 extra rows and the same heading positions as grid 3. Both grids
        ' share this layout, so any change to the row indices must be made in both blocks.
        With DataGridView4
            For i As Integer = 1 To 44 Step 1
                .Rows.Add()
            Next
            .Rows(0).Cells(1).Value = "一班"
            .Rows(9).Cells(1).Value = "二班"
            .Rows(18).Cells(1).Value = "三班"
            .Rows(27).Cells(1).Value = "四班"
            .Rows(36).Cells(1).Value = "五班"
            .Rows(0).DefaultCellStyle.BackColor = System.Drawing.Color.White
            .Rows(9).DefaultCellStyle.BackColor = System.Drawing.Color.White
            .Rows(18).DefaultCellStyle.BackColor = System.Drawing.Color.White
            .Rows(27).DefaultCellStyle.BackColor = System.Drawing.Color.White
            .Rows(36).DefaultCellStyle.BackColor = System.Drawing.Color.White
            .Rows(0).ReadOnly = True
            .Rows(9).ReadOnly = True
            .Rows(18).ReadOnly = True
            .Rows(27).ReadOnly = True
            .Rows(36).ReadOnly = True
        End With
    End Sub
    ''' <summary>
    ''' The flow runs in this order: save the names in four grids, round the total head count up,
    ''' read the base and performance pay, add overflow pay tier by tier, compute both
    ''' social-security amounts, then show the total and its breakdown.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim yichugongzi As Single
        Dim shebao1 As Single
        Dim shebao2 As Single        'yichugongzi为溢出人数的工资，shebao1为单位缴纳，shebao2为个人缴纳'
        Dim Renshu As Single
        yichugongzi = 0
        ' Only grids 1, 2, 5 and 6 are written back. The names in grids 3 and 4 are not saved by
        ' this button.
        SaveData(DataGridView1, "VIP（一对一）")
        SaveData(DataGridView2, "VIP（一对二）")
        SaveData(DataGridView5, "4人导师小班（小学及初中）")
        SaveData(DataGridView6, "4人导师小班（高中）")

        ' Val reads only the leading number, and any fraction is then rounded up to a whole
        ' person. For example, 12.3 gives Int 12, which is below 12.3, so the count becomes 13,
        ' while 12 stays 12. For -2.5, Int gives -3, so the count becomes -2.
        Renshu = Val(RenShuTextBox.Text)
        If Int(Renshu) < Renshu Then
            Renshu = Int(Renshu) + 1
        End If
        Dim jibengongzi As Single
        Dim jixiao As Single
        ' Only row 0 of the settings table is used, so the table needs at least one row with four
        ' fields.
        Read_cz("基本工资及绩效设置")
        If ComboBox1.Text = "试用期" Then
            ' Column 0 or 1 is read as the base pay and column 2 or 3 as the performance amount.
            ' Which pair is read depends on the probation choice.
            jibengongzi = myDataTable.Rows(0).Item(0)
            jixiao = myDataTable.Rows(0).Item(2)
        Else
            jibengongzi = myDataTable.Rows(0).Item(1)
            jixiao = myDataTable.Rows(0).Item(3)
        End If
        ' Each returned row is a tier: fields 0 and 1 are its bounds and field 2 is the pay per
        ' person. The tiers are used in the order the rows arrive, and each tier takes as many of
        ' the remaining people as it holds.
        SxRead_cz("溢出人数计算方法", "溢出工资")
        For i As Integer = 0 To myDataTable.Rows.Count - 1 Step 1
            Dim shuliang As Integer
            ' The tier width is upper minus lower when the lower bound is 0, and otherwise the
            ' inclusive width, upper minus lower plus one. For example, both 0–10 and 11–20 give
            ' 10 people.
            If myDataTable.Rows(i).Item(0) = 0 Then
                shuliang = Math.Abs(myDataTable.Rows(i).Item(1) - myDataTable.Rows(i).Item(0))
            Else
                shuliang = Math.Abs(myDataTable.Rows(i).Item(1) - myDataTable.Rows(i).Item(0)) + 1
            End If
            ' If the people left fit in this tier, they are paid at its rate and the loop stops.
            ' Otherwise the whole tier is paid and the rest carries on. For example, 25 people
            ' over tiers 0–10 at a, 11–20 at b and 21–30 at c gives 10a + 10b + 5c. People beyond
            ' the last tier add nothing, and a count of 0 adds 0.
            If Renshu <= shuliang Then
                yichugongzi = yichugongzi + (Renshu * myDataTable.Rows(i).Item(2))
                Exit For
            Else
                yichugongzi = yichugongzi + (shuliang * myDataTable.Rows(i).Item(2))
                Renshu = Renshu - shuliang
            End If
        Next
        '计算社保的对应项目'
        If Find_cz("社保比例设置", "名称", "个人") Then
            With myDataTable
                shebao2 = Math.Round((.Rows(0).Item(8) * (.Rows(0).Item(1) + .Rows(0).Item(2) + .Rows(0).Item(3) + .Rows(0).Item(4) + .Rows(0).Item(5) + .Rows(0).Item(6))) / 100, 1) + .Rows(0).Item(7)
            End With
        End If
        ' The employer amount uses the same formula on its own row. It is only displayed and is
        ' never subtracted from the pay.
        If Find_cz("社保比例设置", "名称", "单位") Then
            With myDataTable
                shebao1 = Math.Round((.Rows(0).Item(8) * (.Rows(0).Item(1) + .Rows(0).Item(2) + .Rows(0).Item(3) + .Rows(0).Item(4) + .Rows(0).Item(5) + .Rows(0).Item(6))) / 100, 1) + .Rows(0).Item(7)
            End With
        End If
        ' On probation nothing is deducted and the breakdown shows "-0". Otherwise the personal
        ' amount is deducted, for example 3000 + 500 + 200 - 250 = 3450, and the employer amount
        ' appears separately in GSLabel.
        If ComboBox1.Text = "试用期" Then
            GongZiTextBox.Text = "￥" & (jibengongzi + jixiao + yichugongzi)
            MingXiLabel.Text = "=" & jibengongzi & " +" & jixiao & " +" & yichugongzi & " -0"
            GSLabel.Text = ""
        Else
            GongZiTextBox.Text = "￥" & (jibengongzi + jixiao + yichugongzi - shebao2)
            MingXiLabel.Text = "=" & jibengongzi & " +" & jixiao & " +" & yichugongzi & " -" & shebao2
            GSLabel.Text = "/+" & shebao1 & " RMB"
        End If
    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Clearing happens only after the user confirms. Columns 1 and 2 are blanked while column
        ' 0 (the names) is kept. Each blank written to column 1 raises that grid's
        ' CellValueChanged, so the subtotals and grand total are recomputed as the rows are
        ' emptied.
        If MessageBox.Show("确定要清零吗？", "提示", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
            With DataGridView1
                For i As Integer = 0 To .RowCount - 1
                    .Rows(i).Cells(1).Value = ""
                    .Rows(i).Cells(2).Value = ""
                Next
            End With
            With DataGridView2
                For i As Integer = 0 To .RowCount - 1
                    .Rows(i).Cells(1).Value = ""
                    .Rows(i).Cells(2).Value = ""
                Next
            End With
            ' In grids 3 and 4 the read-only heading rows are skipped, so their class labels in
            ' column 1 stay in place.
            With DataGridView3
                For i As Integer = 0 To .RowCount - 1
                    If .Rows(i).ReadOnly = False Then
                        .Rows(i).Cells(1).Value = ""
                        .Rows(i).Cells(2).Value = ""
                    End If
                Next
            End With
            With DataGridView4
                For i As Integer = 0 To .RowCount - 1
                    If .Rows(i).ReadOnly = False Then
                        .Rows(i).Cells(1).Value = ""
                        .Rows(i).Cells(2).Value = ""
                    End If
                Next
            End With
            With DataGridView5
                For i As Integer = 0 To .RowCount - 1
                    .Rows(i).Cells(1).Value = ""
                    .Rows(i).Cells(2).Value = ""
                Next
            End With
            With DataGridView6
                For i As Integer = 0 To .RowCount - 1
                    .Rows(i).Cells(1).Value = ""
                    .Rows(i).Cells(2).Value = ""
                Next
            End With
            MingXiLabel.Text = ""
            GSLabel.Text = ""
            ' Only TextBoxes placed directly in each panel are cleared. TextBoxes inside nested
            ' containers are not reached, and the exact type comparison also skips any control
            ' derived from TextBox.
            For i As Integer = 0 To (SplitContainer1.Panel1.Controls.Count - 1)
                If SplitContainer1.Panel1.Controls(i).GetType = GetType(TextBox) Then
                    SplitContainer1.Panel1.Controls(i).Text = ""
                End If
            Next
            For i As Integer = 0 To (SplitContainer1.Panel2.Controls.Count - 1)
                If SplitContainer1.Panel2.Controls(i).GetType = GetType(TextBox) Then
                    SplitContainer1.Panel2.Controls(i).Text = ""
                End If
            Next
        End If
    End Sub
    ''' <summary>
    ''' This overload adds the four subtotal boxes and rounds with Math.Round, which rounds halves
    ''' to even: 2.5 becomes 2 and 3.5 becomes 4.
    ''' </summary>
    Private Sub JiSuanRenShu()
        Dim renshu As Single
        renshu = Math.Round(Val(RenShuTextBox1.Text) + Val(RenShuTextBox2.Text) + Val(RenShuTextBox3.Text) + Val(RenShuTextBox4.Text))
        RenShuTextBox.Text = renshu
    End Sub
    ''' <summary>
    ''' Val is summed over column 2 of every row, including heading rows, where column 2 is never
    ''' set. Blank cells add 0, so the result is the grid's head count.
    ''' </summary>
    Private Function JiSuanRenShu1(ByVal DataGridView As DataGridView) As Single
        Dim renshu As Single
        With DataGridView
            For i As Integer = 0 To .RowCount - 1 Step 1
                renshu = renshu + Val(.Rows(i).Cells(2).Value)
            Next
            JiSuanRenShu1 = renshu
        End With
    End Function
    ''' <summary>
    ''' A subtotal of zero or less shows as an empty box rather than 0. The grid is summed a second
    ''' time to fill the box.
    ''' </summary>
    Private Sub JiSuanRenShu(ByVal renshutext As TextBox, ByVal DataGridView As DataGridView)
        If JiSuanRenShu1(DataGridView) <= 0 Then
            renshutext.Text = ""
        Else
            renshutext.Text = JiSuanRenShu1(DataGridView)
        End If
    End Sub
    ''' <summary>
    ''' The 1-based row number is drawn right-aligned in the row header, inset by 2 pixels, using
    ''' the row's font when it has one and otherwise the grid's default font and colour. Nothing is
    ''' drawn when headers are hidden.
    ''' </summary>
    Private Sub DataGridView1_RowPostPaint(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowPostPaintEventArgs) Handles DataGridView1.RowPostPaint
        Dim dgv_This As System.Windows.Forms.DataGridView = DirectCast(sender, DataGridView)
        If dgv_This.RowHeadersVisible Then
            Dim localRect As New System.Drawing.Rectangle(e.RowBounds.Left, e.RowBounds.Top, dgv_This.RowHeadersWidth, e.RowBounds.Height)
            localRect.Inflate(-2, -2)
            TextRenderer.DrawText(e.Graphics, (e.RowIndex + 1).ToString, If(e.InheritedRowStyle.Font, dgv_This.DefaultCellStyle.Font), localRect, If(e.InheritedRowStyle.ForeColor.IsEmpty, dgv_This.DefaultCellStyle.ForeColor, e.InheritedRowStyle.ForeColor), TextFormatFlags.Right Or TextFormatFlags.VerticalCenter)
        End If
    End Sub
    Private Sub DataGridView2_RowPostPaint(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowPostPaintEventArgs) Handles DataGridView2.RowPostPaint
        Dim dgv_This As System.Windows.Forms.DataGridView = DirectCast(sender, DataGridView)
        If dgv_This.RowHeadersVisible Then
            Dim localRect As New System.Drawing.Rectangle(e.RowBounds.Left, e.RowBounds.Top, dgv_This.RowHeadersWidth, e.RowBounds.Height)
            localRect.Inflate(-2, -2)
            TextRenderer.DrawText(e.Graphics, (e.RowIndex + 1).ToString, If(e.InheritedRowStyle.Font, dgv_This.DefaultCellStyle.Font), localRect, If(e.InheritedRowStyle.ForeColor.IsEmpty, dgv_This.DefaultCellStyle.ForeColor, e.InheritedRowStyle.ForeColor), TextFormatFlags.Right Or TextFormatFlags.VerticalCenter)
        End If
    End Sub
    Private Sub DataGridView1_CellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellValueChanged
        With DataGridView1
            If e.RowIndex >= 0 Then
                ' Only edits to the hours column are handled. This handler writes to column 2
                ' itself, which raises the event again with ColumnIndex 2, and that event is
                ' ignored, so no loop occurs.
                If e.ColumnIndex = 1 Then
                    ' Non-numeric hours are wiped; the wipe raises this event again, and the blank
                    ' then clears the count and the totals like any hours in no range. Mono's
                    ' DataGridView reads Nothing from its new row while a value is set there; that
                    ' too is left as it is, as wiping it would erase the value.
                    If Not IsNumeric(.Rows(e.RowIndex).Cells(1).Value) AndAlso Convert.ToString(.Rows(e.RowIndex).Cells(1).Value) <> "" Then
                        .Rows(e.RowIndex).Cells(1).Value = ""
                        Exit Sub
                    End If
                    Dim hour As Single
                    Dim renshu As Single
                    hour = Val(.Rows(e.RowIndex).Cells(1).Value)
                    ' FWFind_cz1 looks up the conversion row whose lower and upper bounds take in
                    ' these hours, and field 2 of that row is the head count. If no row matches,
                    ' renshu stays 0 and the count cell is blanked.
                    If FWFind_cz1("Vip人数换算方法", "时间下限", "时间上限", hour) Then
                        renshu = myDataTable.Rows(0).Item(2)
                    End If
                    If renshu = 0 Then
                        .Rows(e.RowIndex).Cells(2).Value = ""
                    Else
                        .Rows(e.RowIndex).Cells(2).Value = renshu
                    End If
                    JiSuanRenShu(RenShuTextBox1, DataGridView1)
                    ' The grand total covers all six grids. The string check then finds the first
                    ' decimal digit. When that digit is 5, 0.1 is added before rounding, so halves
                    ' round up instead of to even: 2.5 becomes 2.6 and then 3, while 2.4 gives 2
                    ' and 2.7 gives 3.
                    Dim zongRenShu As Single = JiSuanRenShu1(DataGridView1) + JiSuanRenShu1(DataGridView2) + JiSuanRenShu1(DataGridView3) + JiSuanRenShu1(DataGridView4) + JiSuanRenShu1(DataGridView5) + JiSuanRenShu1(DataGridView6)
                    If InStr(zongRenShu, ".") = 0 Then
                        RenShuTextBox.Text = zongRenShu
                    Else
                        Dim XiaoShuDianIndex As Integer = InStr(zongRenShu, ".")
                        If Val(Mid(zongRenShu, XiaoShuDianIndex + 1, 1)) = 5 Then
                            RenShuTextBox.Text = Math.Round(zongRenShu + 0.1)
                        Else
                            RenShuTextBox.Text = Math.Round(zongRenShu)
                        End If
                    End If
                End If
            End If
        End With
    End Sub
    ''' <summary>
    ''' Grid 2 follows the grid-1 flow but uses its own conversion table, and writes its subtotal to
    ''' RenShuTextBox2.
    ''' </summary>
    Private Sub DataGridView2_CellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView2.CellValueChanged
        With DataGridView2
            If e.RowIndex >= 0 Then
                If e.ColumnIndex = 1 Then
                    If Not IsNumeric(.Rows(e.RowIndex).Cells(1).Value) AndAlso Convert.ToString(.Rows(e.RowIndex).Cells(1).Value) <> "" Then
                        .Rows(e.RowIndex).Cells(1).Value = ""
                        Exit Sub
                    End If
                    Dim hour As Single
                    Dim renshu As Single

                    hour = Val(.Rows(e.RowIndex).Cells(1).Value)
                    If FWFind_cz1("1对2人数换算方法", "时间下限", "时间上限", hour) Then
                        renshu = myDataTable.Rows(0).Item(2)
                    End If
                    If renshu = 0 Then
                        .Rows(e.RowIndex).Cells(2).Value = ""
                    Else
                        .Rows(e.RowIndex).Cells(2).Value = renshu
                    End If
                    JiSuanRenShu(RenShuTextBox2, DataGridView2)
                    Dim zongRenShu As Single = JiSuanRenShu1(DataGridView1) + JiSuanRenShu1(DataGridView2) + JiSuanRenShu1(DataGridView3) + JiSuanRenShu1(DataGridView4) + JiSuanRenShu1(DataGridView5) + JiSuanRenShu1(DataGridView6)
                    If InStr(zongRenShu, ".") = 0 Then
                        RenShuTextBox.Text = zongRenShu
                    Else
                        Dim XiaoShuDianIndex As Integer = InStr(zongRenShu, ".")
                        If Val(Mid(zongRenShu, XiaoShuDianIndex + 1, 1)) = 5 Then
                            RenShuTextBox.Text = Math.Round(zongRenShu + 0.1)
                        Else
                            RenShuTextBox.Text = Math.Round(zongRenShu)
                        End If
                    End If
                End If
            End If
        End With
    End Sub
    ''' <summary>
    ''' Grid 3 has no non-numeric wipe. Val reads leading digits, so "3h" counts as 3 hours, and
    ''' text such as a heading counts as 0.
    ''' </summary>
    Private Sub DataGridView3_CellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView3.CellValueChanged
        With DataGridView3
            If e.RowIndex >= 0 Then
                '如果改变的行的第2个单元格'
                If e.ColumnIndex = 1 Then
                    Dim hour As Single
                    Dim renshu As Single
                    '将第2个单元格的内容（小时数）转化为数值'
                    hour = Val(.Rows(e.RowIndex).Cells(1).Value)
                    ' Grids 3 and 4 share one conversion table. Grid 3 takes field 2 and grid 4
                    ' takes field 3, so each class type has its own count column.
                    If FWFind_cz1("小班人数换算方法", "时间下限", "时间上限", hour) Then
                        renshu = myDataTable.Rows(0).Item(2)
                    End If
                    If renshu = 0 Then
                        .Rows(e.RowIndex).Cells(2).Value = ""
                    Else
                        .Rows(e.RowIndex).Cells(2).Value = renshu
                    End If
                    JiSuanRenShu(RenShuTextBox3, DataGridView3)
                    Dim zongRenShu As Single = JiSuanRenShu1(DataGridView1) + JiSuanRenShu1(DataGridView2) + JiSuanRenShu1(DataGridView3) + JiSuanRenShu1(DataGridView4) + JiSuanRenShu1(DataGridView5) + JiSuanRenShu1(DataGridView6)
                    If InStr(zongRenShu, ".") = 0 Then
                        RenShuTextBox.Text = zongRenShu
                    Else
                        Dim XiaoShuDianIndex As Integer = InStr(zongRenShu, ".")
                        If Val(Mid(zongRenShu, XiaoShuDianIndex + 1, 1)) = 5 Then
                            RenShuTextBox.Text = Math.Round(zongRenShu + 0.1)
                        Else
                            RenShuTextBox.Text = Math.Round(zongRenShu)
                        End If
                    End If
                End If
            End If
        End With
    End Sub
    Private Sub DataGridView4_CellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView4.CellValueChanged
        With DataGridView4
            If e.RowIndex >= 0 Then
                '如果改变的行的第2个单元格'
                If e.ColumnIndex = 1 Then
                    Dim hour As Single
                    Dim renshu As Single
                    '将第2个单元格的内容（小时数）转化为数值'
                    hour = Val(.Rows(e.RowIndex).Cells(1).Value)
                    If FWFind_cz1("小班人数换算方法", "时间下限", "时间上限", hour) Then
                        ' Field 3 is used here, not field 2, so the same hours can give grid 4 a
                        ' different count than grid 3.
                        renshu = myDataTable.Rows(0).Item(3)
                    End If
                    If renshu = 0 Then
                        .Rows(e.RowIndex).Cells(2).Value = ""
                    Else
                        .Rows(e.RowIndex).Cells(2).Value = renshu
                    End If
                    JiSuanRenShu(RenShuTextBox4, DataGridView4)
                    Dim zongRenShu As Single = JiSuanRenShu1(DataGridView1) + JiSuanRenShu1(DataGridView2) + JiSuanRenShu1(DataGridView3) + JiSuanRenShu1(DataGridView4) + JiSuanRenShu1(DataGridView5) + JiSuanRenShu1(DataGridView6)
                    If InStr(zongRenShu, ".") = 0 Then
                        RenShuTextBox.Text = zongRenShu
                    Else
                        Dim XiaoShuDianIndex As Integer = InStr(zongRenShu, ".")
                        If Val(Mid(zongRenShu, XiaoShuDianIndex + 1, 1)) = 5 Then
                            RenShuTextBox.Text = Math.Round(zongRenShu + 0.1)
                        Else
                            RenShuTextBox.Text = Math.Round(zongRenShu)
                        End If
                    End If
                End If
            End If
        End With
    End Sub
    Private Sub DataGridView1_UserDeletedRow(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1.UserDeletedRow, DataGridView1.RowsRemoved
        ' Mono's DataGridView raises no UserDeletedRow when the user deletes a row; RowsRemoved
        ' follows every removal there and on Windows.
        JiSuanRenShu(RenShuTextBox1, DataGridView1)
        ' After a removal the grand total is shown unrounded, unlike after a cell edit. For
        ' example, a total of 2.5 shows as 2.5 here but as 3 after an edit.
        RenShuTextBox.Text = JiSuanRenShu1(DataGridView1) + JiSuanRenShu1(DataGridView2) + JiSuanRenShu1(DataGridView3) + JiSuanRenShu1(DataGridView4) + JiSuanRenShu1(DataGridView5) + JiSuanRenShu1(DataGridView6)
    End Sub
    Private Sub DataGridView2_UserDeletedRow(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView2.UserDeletedRow, DataGridView2.RowsRemoved
        JiSuanRenShu(RenShuTextBox2, DataGridView2)
        RenShuTextBox.Text = JiSuanRenShu1(DataGridView1) + JiSuanRenShu1(DataGridView2) + JiSuanRenShu1(DataGridView3) + JiSuanRenShu1(DataGridView4) + JiSuanRenShu1(DataGridView5) + JiSuanRenShu1(DataGridView6)
    End Sub
    Private Sub DataGridView3_UserDeletedRow(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView3.UserDeletedRow, DataGridView3.RowsRemoved
        JiSuanRenShu(RenShuTextBox3, DataGridView3)
        RenShuTextBox.Text = JiSuanRenShu1(DataGridView1) + JiSuanRenShu1(DataGridView2) + JiSuanRenShu1(DataGridView3) + JiSuanRenShu1(DataGridView4) + JiSuanRenShu1(DataGridView5) + JiSuanRenShu1(DataGridView6)
    End Sub
    Private Sub DataGridView4_UserDeletedRow(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView4.UserDeletedRow, DataGridView4.RowsRemoved
        JiSuanRenShu(RenShuTextBox4, DataGridView4)
        RenShuTextBox.Text = JiSuanRenShu1(DataGridView1) + JiSuanRenShu1(DataGridView2) + JiSuanRenShu1(DataGridView3) + JiSuanRenShu1(DataGridView4) + JiSuanRenShu1(DataGridView5) + JiSuanRenShu1(DataGridView6)
    End Sub
    Private Sub DataGridView5_UserDeletedRow(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView5.UserDeletedRow, DataGridView5.RowsRemoved
        JiSuanRenShu(RenShuTextBox5, DataGridView5)
        RenShuTextBox.Text = JiSuanRenShu1(DataGridView1) + JiSuanRenShu1(DataGridView2) + JiSuanRenShu1(DataGridView3) + JiSuanRenShu1(DataGridView4) + JiSuanRenShu1(DataGridView5) + JiSuanRenShu1(DataGridView6)
    End Sub
    Private Sub DataGridView6_UserDeletedRow(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView6.UserDeletedRow, DataGridView6.RowsRemoved
        JiSuanRenShu(RenShuTextBox6, DataGridView6)
        RenShuTextBox.Text = JiSuanRenShu1(DataGridView1) + JiSuanRenShu1(DataGridView2) + JiSuanRenShu1(DataGridView3) + JiSuanRenShu1(DataGridView4) + JiSuanRenShu1(DataGridView5) + JiSuanRenShu1(DataGridView6)
    End Sub
    ''' <summary>
    ''' SaveData writes the names in column 0 of a grid into the named table. Del_cz runs before
    ''' Read_cz, so the rows read back reflect the table after that call, and each non-blank name is
    ''' then added as a new row.
    ''' </summary>
    Sub SaveData(ByVal datagridview As DataGridView, ByVal BiaoGe As String)
        Dim IntNumber As Integer = 0
        With datagridview
            Del_cz(BiaoGe)
            Read_cz(BiaoGe)
            For IntNumber = 0 To (.RowCount - 1)
                ' Trim returns an empty string for Nothing, so the grid's new row and any empty
                ' rows are skipped.
                If Trim(.Rows(IntNumber).Cells(0).Value) <> "" Then
                    ' The command builder is tied to myDataAdapter so that Update has an insert
                    ' command for the added row. Update runs once for each name, so every row is
                    ' sent as soon as it is added.
                    Dim myCommandBuilder As New OleDbCommandBuilder(myDataAdapter)
                    Dim DRow As DataRow
                    DRow = myDataTable.NewRow
                    DRow(0) = .Rows(IntNumber).Cells(0).Value
                    myDataTable.Rows.Add(DRow)
                    myDataAdapter.Update(myDataTable)
                End If
            Next
        End With
    End Sub
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Each tick refreshes the status-bar clock that the Load handler first set.
        ToolStripStatusLabel1.Text = Now
    End Sub
    Private Sub 控制面板ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 控制面板ToolStripMenuItem.Click
        PassWordForm.ShowDialog()
    End Sub
    Private Sub RenShuTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles RenShuTextBox.KeyPress
        ' The allowed keys are digits, backspace, minus and decimal point.
        If Char.IsDigit(e.KeyChar) Or (e.KeyChar = ControlChars.Back) Or (e.KeyChar = "-") Or (e.KeyChar = ".") Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub 关于ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 关于ToolStripMenuItem.Click
        AboutForm.ShowDialog()
    End Sub
    Private Sub 计算器ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 计算器ToolStripMenuItem.Click
        System.Diagnostics.Process.Start("C:\Windows\System32\calc.exe")
    End Sub
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        ' Each tick moves to the next of three fixed messages. Any other text, including the text
        ' set at startup, resets the label to the first message.
        If LinkLabel1.Text = "人生就像卫生纸，没事尽量少扯。" Then
            LinkLabel1.Text = "思念犹如大海里的鱼，在万水之内都是皈依"
        ElseIf LinkLabel1.Text = "思念犹如大海里的鱼，在万水之内都是皈依" Then
            LinkLabel1.Text = "钝到极点的刀才最具杀伤力，因为它是锤子！"
        Else
            LinkLabel1.Text = "人生就像卫生纸，没事尽量少扯。"
        End If
    End Sub
    Private Sub 使用说明书ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 使用说明书ToolStripMenuItem.Click
        ' The manual is opened from the program's startup folder. Any exception from
        ' Process.Start, whatever its cause, shows the missing-file message.
        Try
            System.Diagnostics.Process.Start(Application.StartupPath & "\使用说明书.doc")
        Catch
            MsgBox("说明文件丢失！", vbCritical, "")
        End Try
    End Sub
    Private Sub RenShuTextBox1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles RenShuTextBox1.LostFocus, RenShuTextBox2.LostFocus, RenShuTextBox3.LostFocus, RenShuTextBox4.LostFocus
        ' All six subtotal boxes are summed here, unrounded. The result overwrites the
        ' grid-based grand total.
        RenShuTextBox.Text = Val(RenShuTextBox1.Text) + Val(RenShuTextBox2.Text) + Val(RenShuTextBox3.Text) + Val(RenShuTextBox4.Text) + Val(RenShuTextBox5.Text) + Val(RenShuTextBox6.Text)
    End Sub
    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub
    Private Sub DataGridView3_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView3.CellContentClick

    End Sub
    Private Sub DataGridView5_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView5.CellContentClick

    End Sub
    Private Sub DataGridView5_CellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView5.CellValueChanged
        With DataGridView5
            If e.RowIndex >= 0 Then
                '如果改变的行的第2个单元格'
                If e.ColumnIndex = 1 Then
                    Dim hour As Single
                    Dim renshu As Single
                    '将第2个单元格的内容（小时数）转化为数值'
                    hour = Val(.Rows(e.RowIndex).Cells(1).Value)
                    ' Grids 5 and 6 share one conversion table. Grid 5 takes field 2 and grid 6
                    ' takes field 3, and like grids 3 and 4 they have no non-numeric wipe.
                    If FWFind_cz1("4人导师小班人数换算方法", "时间下限", "时间上限", hour) Then
                        renshu = myDataTable.Rows(0).Item(2)
                    End If
                    If renshu = 0 Then
                        .Rows(e.RowIndex).Cells(2).Value = ""
                    Else
                        .Rows(e.RowIndex).Cells(2).Value = renshu
                    End If
                    JiSuanRenShu(RenShuTextBox5, DataGridView5)
                    Dim zongRenShu As Single = JiSuanRenShu1(DataGridView1) + JiSuanRenShu1(DataGridView2) + JiSuanRenShu1(DataGridView3) + JiSuanRenShu1(DataGridView4) + JiSuanRenShu1(DataGridView5) + JiSuanRenShu1(DataGridView6)
                    If InStr(zongRenShu, ".") = 0 Then
                        RenShuTextBox.Text = zongRenShu
                    Else
                        Dim XiaoShuDianIndex As Integer = InStr(zongRenShu, ".")
                        If Val(Mid(zongRenShu, XiaoShuDianIndex + 1, 1)) = 5 Then
                            RenShuTextBox.Text = Math.Round(zongRenShu + 0.1)
                        Else
                            RenShuTextBox.Text = Math.Round(zongRenShu)
                        End If
                    End If
                End If
            End If
        End With
    End Sub
    Private Sub DataGridView6_CellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView6.CellValueChanged
        With DataGridView6
            If e.RowIndex >= 0 Then
                '如果改变的行的第2个单元格'
                If e.ColumnIndex = 1 Then
                    Dim hour As Single
                    Dim renshu As Single
                    '将第2个单元格的内容（小时数）转化为数值'
                    hour = Val(.Rows(e.RowIndex).Cells(1).Value)
                    If FWFind_cz1("4人导师小班人数换算方法", "时间下限", "时间上限", hour) Then
                        renshu = myDataTable.Rows(0).Item(3)
                    End If
                    If renshu = 0 Then
                        .Rows(e.RowIndex).Cells(2).Value = ""
                    Else
                        .Rows(e.RowIndex).Cells(2).Value = renshu
                    End If
                    JiSuanRenShu(RenShuTextBox6, DataGridView6)
                    Dim zongRenShu As Single = JiSuanRenShu1(DataGridView1) + JiSuanRenShu1(DataGridView2) + JiSuanRenShu1(DataGridView3) + JiSuanRenShu1(DataGridView4) + JiSuanRenShu1(DataGridView5) + JiSuanRenShu1(DataGridView6)
                    If InStr(zongRenShu, ".") = 0 Then
                        RenShuTextBox.Text = zongRenShu
                    Else
                        Dim XiaoShuDianIndex As Integer = InStr(zongRenShu, ".")
                        If Val(Mid(zongRenShu, XiaoShuDianIndex + 1, 1)) = 5 Then
                            RenShuTextBox.Text = Math.Round(zongRenShu + 0.1)
                        Else
                            RenShuTextBox.Text = Math.Round(zongRenShu)
                        End If
                    End If
                End If
            End If
        End With
    End Sub
    ''' <summary>
    ''' This handler is also wired to PictureBox1.Click, so clicking the picture runs both this
    ''' launcher and the empty PictureBox1_Click handler.
    ''' </summary>
    Private Sub 游戏ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 游戏ToolStripMenuItem.Click, PictureBox1.Click
        Try
            System.Diagnostics.Process.Start(Application.StartupPath & "\game\吃豆子小游戏.exe")
        Catch
            MsgBox("游戏文件丢失！", vbCritical, "")
        End Try
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click

    End Sub
End Class
