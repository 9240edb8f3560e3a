' Opens one shared OleDb connection to the Jet database Data.mdb in the program's startup folder
' and offers helpers that read, count, search, delete and append rows through it. Every query
' helper rebuilds myDataAdapter and myDataTable from a fresh SQL string and fills the table, so
' callers read results from myDataTable after the call, and each call replaces the previous call's
' results. Connect must run before any helper. Most helpers swallow database errors, and the
' search functions then return False. BaoCunName depends on Find_cz leaving its adapter and table
' in place so that it can append a row through them.
Imports System.Data.OleDb

Module DATAModule
    '-------------定义数据库连接-------------
    Public Conn As New OleDbConnection
    Public cmd As OleDbCommand
    '-------------定义方法语句-------------
    Public Biaoge As String            '用于存储表格名, 小程序中所有用到的表格名
    Public Ziduan As String            '用于存储字段名,数据表中的所有字段
    Public Neirong As String           '用于存储字段对应的文本
    '-------- DataCn是数据链接对象
    Public myDataAdapter As OleDbDataAdapter
    '-------- DataTn视图，数据处理方法较多
    Public myDataSet As DataSet
    '-------- DataTr表域，数据存储类
    Public myDataTable As DataTable
    '-------- 当前行的位置索引 
    Public myrowPosition As Integer = 0
    '====================================================================
    '                                数据库连接
    '====================================================================
    Public Sub Connect()                        '建立数据库连接
        Try
            ' Setting ConnectionString on a connection that is already open throws, so a second
            ' Connect without a Disconnect in between lands in the Catch and ends the program.
            Conn.ConnectionString = "Provider = Microsoft.Jet.OLEDB.4.0; Data Source = " & Application.StartupPath & "\Data.mdb;User ID=admin;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"
            Conn.Open()
        Catch
            ' End stops the whole process right after the message box, so no caller ever continues
            ' past a failed Connect.
            MsgBox("数据库丢失，不能运行程序", MsgBoxStyle.Critical, "数据库丢失")
            End
        End Try
    End Sub

    Public Sub Disconnect()                     '删除数据库连接
        ' Closing an OleDbConnection that is already closed does not throw, so Disconnect can run
        ' even if Connect never succeeded.
        Conn.Close()
        ' A new, unopened connection takes the closed one's place, so a later Connect opens it.
        Conn = New OleDbConnection
    End Sub
    '====================================================================
    '                                显示记录数
    '====================================================================
    Public Function JiLu_GS(ByVal Biaoge As String) As Long
        ' Counts rows by loading the whole table into the shared myDataTable, which the caller can
        ' then read. For example, a table with 12 rows returns 12. Unlike the other helpers it has
        ' no Try, so errors reach the caller.
        Dim SqlStr As String
        SqlStr = "select * from " & Biaoge
        myDataSet = New DataSet                         '声明lhDataSet
        myDataTable = New DataTable                         'myDataTable表视图
        myDataAdapter = New OleDbDataAdapter(SqlStr, Conn) 'cn表通道
        myDataAdapter.Fill(myDataTable)                     '表格与视图相连
        JiLu_GS = myDataTable.Rows.Count
    End Function
    '====================================================================
    '                                数据操作--查询
    '====================================================================
    Public Sub Read_cz(ByVal Biaoge As String)
        ' If the load fails, the error is swallowed and myDataTable may be left empty, so a failed
        ' load looks the same as an empty table.
        Try
            Dim SqlStr As String
            SqlStr = "select * from " & Biaoge
            myDataSet = New DataSet                         '声明lhDataSet
            myDataTable = New DataTable                         'myDataTable表视图
            myDataAdapter = New OleDbDataAdapter(SqlStr, Conn) 'cn表通道
            myDataAdapter.Fill(myDataTable)                     '表格与视图相连
        Catch
        End Try
    End Sub
    Public Sub SxRead_cz(ByVal Biaoge As String, ByVal Ziduan As String)
        Try
            Dim SqlStr As String
            ' Ziduan is inserted as raw text, so it can also carry "Name DESC" or a comma list of
            ' columns. Without a direction, the sort is ascending.
            SqlStr = "select * from " & Biaoge & " ORDER BY " & Ziduan
            myDataSet = New DataSet                         '声明lhDataSet
            myDataTable = New DataTable                         'myDataTable表视图
            myDataAdapter = New OleDbDataAdapter(SqlStr, Conn) 'cn表通道
            myDataAdapter.Fill(myDataTable)                     '表格与视图相连
        Catch
        End Try
    End Sub
    '====================================================================
    '                                数据操作--数据删除
    '====================================================================
    Public Sub Del_cz(ByVal Biaoge As String)
        Try
            Dim SqlStr As String
            ' When Fill runs this statement it removes every row of the table. No rows come back,
            ' so myDataTable stays empty.
            SqlStr = "delete * from " & Biaoge
            myDataSet = New DataSet                         '声明lhDataSet
            myDataTable = New DataTable                         'myDataTable表视图
            myDataAdapter = New OleDbDataAdapter(SqlStr, Conn) 'cn表通道
            myDataAdapter.Fill(myDataTable)                     '表格与视图相连
        Catch
        End Try
    End Sub
    '====================================================================
    '                                功能模块操作--深度查询
    '====================================================================
    Public Function Find_cz(ByVal Biaoge As String, ByVal Ziduan As String, ByVal Neirong As String) As Boolean
        Dim flag As Boolean = False
        Dim SqlStr As String
        Try
            ' OleDb binds "?" placeholders by position, so the name "@p1" is ignored. On True the
            ' matching rows stay in myDataTable, and the adapter keeps this SELECT for BaoCunName.
            SqlStr = "select * from " & Biaoge & " where " & Ziduan & "=?"
            myDataSet = New DataSet
            myDataTable = New DataTable
            myDataAdapter = New OleDbDataAdapter(SqlStr, Conn)
            myDataAdapter.SelectCommand.Parameters.AddWithValue("@p1", Neirong)
            myDataAdapter.Fill(myDataTable)
            If myDataTable.Rows.Count > 0 Then flag = True
        Catch

        End Try
        Return flag
    End Function
    Public Function KFind_cz(ByVal Biaoge As String, ByVal Ziduan As String) As Boolean
        Dim flag As Boolean = False
        Dim SqlStr As String
        Try
            ' True when at least one row has the field null or holding zero-length text. Both
            ' tests are needed because Access keeps the two apart.
            SqlStr = "select * from " & Biaoge & " where " & Ziduan & " is null or " & Ziduan & "=''"
            myDataSet = New DataSet
            myDataTable = New DataTable
            myDataAdapter = New OleDbDataAdapter(SqlStr, Conn)
            myDataAdapter.Fill(myDataTable)
            If myDataTable.Rows.Count > 0 Then flag = True
        Catch

        End Try
        Return flag
    End Function
    Public Function BDFind_cz(ByVal Biaoge As String, ByVal Ziduan As String, ByVal Neirong As String) As Boolean
        Dim flag As Boolean = False
        Dim SqlStr As String
        Try
            ' Under SQL comparison rules a null field is neither equal nor unequal to Neirong, so
            ' rows with null there never count.
            SqlStr = "select * from " & Biaoge & " where " & Ziduan & "<>?"
            myDataSet = New DataSet
            myDataTable = New DataTable
            myDataAdapter = New OleDbDataAdapter(SqlStr, Conn)
            myDataAdapter.SelectCommand.Parameters.AddWithValue("@p1", Neirong)
            myDataAdapter.Fill(myDataTable)
            If myDataTable.Rows.Count > 0 Then flag = True
        Catch

        End Try
        Return flag
    End Function
    Public Function FWFind_cz(ByVal Biaoge As String, ByVal Ziduan1 As String, ByVal Ziduan2 As String, ByVal Neirong As Single) As Boolean
        Dim flag As Boolean = False
        Dim SqlStr As String
        Try
            ' Looks for a row whose range Ziduan1..Ziduan2 contains Neirong, with both ends
            ' inclusive. The value is bound twice because each "?" takes one parameter in order.
            ' Only exactly one match gives True. For example, rows [0,10] and [10,20] with Neirong
            ' 10 both match, so the result is False.
            SqlStr = "select * from " & Biaoge & " where " & Ziduan1 & "<=? and ?<=" & Ziduan2
            myDataSet = New DataSet
            myDataTable = New DataTable
            myDataAdapter = New OleDbDataAdapter(SqlStr, Conn)
            ' Neirong goes in as a parameter, so a locale's decimal comma cannot break the SQL. CStr
            ' keeps the Single's own digits: 0.1 and not 0.100000001.
            myDataAdapter.SelectCommand.Parameters.AddWithValue("@p1", CDbl(CStr(Neirong)))
            ' This must be added second so that it binds to the second "?".
            myDataAdapter.SelectCommand.Parameters.AddWithValue("@p2", CDbl(CStr(Neirong)))
            myDataAdapter.Fill(myDataTable)
            If myDataTable.Rows.Count = 1 Then flag = True
        Catch

        End Try
        Return flag
    End Function
    Public Function FWFind_cz1(ByVal Biaoge As String, ByVal Ziduan1 As String, ByVal Ziduan2 As String, ByVal Neirong As Single) As Boolean
        Dim flag As Boolean = False
        Dim SqlStr As String
        Try
            ' Same as FWFind_cz except the lower bound is exclusive. For the rows [0,10] and
            ' [10,20] with Neirong 10, only [0,10] matches (10<10 fails for the second), so one
            ' row is found and the result is True.
            SqlStr = "select * from " & Biaoge & " where " & Ziduan1 & "<? and ?<=" & Ziduan2
            myDataSet = New DataSet
            myDataTable = New DataTable
            myDataAdapter = New OleDbDataAdapter(SqlStr, Conn)
            myDataAdapter.SelectCommand.Parameters.AddWithValue("@p1", CDbl(CStr(Neirong)))
            myDataAdapter.SelectCommand.Parameters.AddWithValue("@p2", CDbl(CStr(Neirong)))
            myDataAdapter.Fill(myDataTable)
            If myDataTable.Rows.Count = 1 Then flag = True
        Catch

        End Try
        Return flag
    End Function
    '====================================================================
    '                                功能模块操作--模糊查询
    '====================================================================
    Public Function Like_cz(ByVal Biaoge As String, ByVal Ziduan As String, ByVal Neirong As String) As Boolean
        Dim flag As Boolean = False
        Dim SqlStr As String
        Try
            ' A prefix match: "Zh" finds "Zhang". Through OleDb, Jet reads "%" and "_" as
            ' wildcards, so those characters inside Neirong act as wildcards too.
            SqlStr = "select * from " & Biaoge & " where " & Ziduan & " like ?"
            myDataSet = New DataSet
            myDataTable = New DataTable
            myDataAdapter = New OleDbDataAdapter(SqlStr, Conn)
            myDataAdapter.SelectCommand.Parameters.AddWithValue("@p1", Neirong & "%")
            myDataAdapter.Fill(myDataTable)
            If myDataTable.Rows.Count > 0 Then flag = True
        Catch

        End Try
        Return flag
    End Function
    Public Function Like_cz2(ByVal Biaoge As String, ByVal Ziduan As String, ByVal Neirong As String) As Boolean
        Dim flag As Boolean = False
        Dim SqlStr As String
        Try
            ' The three patterns are Neirong at the start, at the end, and anywhere, so "an"
            ' matches "Zhang", "Ann" and "Jan".
            SqlStr = "select * from " & Biaoge & " where " & Ziduan & " like ? or " & Ziduan & " like ? or " & Ziduan & " like ?"
            myDataSet = New DataSet
            myDataTable = New DataTable
            myDataAdapter = New OleDbDataAdapter(SqlStr, Conn)
            myDataAdapter.SelectCommand.Parameters.AddWithValue("@p1", Neirong & "%")
            myDataAdapter.SelectCommand.Parameters.AddWithValue("@p2", "%" & Neirong)
            myDataAdapter.SelectCommand.Parameters.AddWithValue("@p3", "%" & Neirong & "%")
            myDataAdapter.Fill(myDataTable)
            If myDataTable.Rows.Count > 0 Then flag = True
        Catch

        End Try
        Return flag
    End Function
    '====================================================================
    '                                数据库操作--保存
    '====================================================================
    Public Sub BaoCunName(ByVal Biaoge As String, ByVal Ziduan As String, ByVal Neirong As String) '名单保存操作
        Try
            ' An empty name is skipped without error. A name that Find_cz already finds is not
            ' added again, so repeated calls with the same text insert one row.
            If Neirong <> "" Then
                If Find_cz(Biaoge, Ziduan, Neirong) = False Then
                    ' The builder derives an INSERT from the SELECT that Find_cz left on
                    ' myDataAdapter, so it must be created after that call and before Update.
                    Dim myCommandBuilder As New OleDbCommandBuilder(myDataAdapter)
                    Dim dtNewRow As DataRow
                    dtNewRow = myDataTable.NewRow
                    ' The new value goes into the first column of "select *", so the duplicate
                    ' check matches the write only when Ziduan is that first column. All other
                    ' columns of the new row stay null.
                    dtNewRow(0) = Neirong
                    myDataTable.Rows.Add(dtNewRow)
                    '用DataAdapter中的Update方法来更新 
                    myDataAdapter.Update(myDataTable)
                End If
            End If
        Catch
            ' A name that could not be saved is the caller's to know of.
            Throw
        End Try
    End Sub
    '====================================================================
    '                                数据表格的操作
    '====================================================================
    Public Sub AddBiaoGe(ByVal BiaoGe As DataGridView)
        ' For example, with RowCount 10 the loop runs from 1 to 9 and freezes rows 4 and 8. With
        ' RowCount 0 or 1 the upper bound is at most 0, so nothing is frozen.
        With BiaoGe
            ' Freezes rows 4, 8, … up to 100, as far as the grid has rows.
            For i As Integer = 1 To Math.Min(100, .RowCount - 1)
                If (i Mod 4) = 0 Then
                    .Rows(i).Frozen = True
                End If
            Next
        End With
    End Sub
End Module
