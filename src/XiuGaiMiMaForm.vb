Imports System.Data.OleDb

Public Class XiuGaiMiMaForm

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If (Find_cz("密码", "名称", "控制面板")) Then
            ' Compares the typed current password with column 1 of the first row in myDataTable,
            ' which is read only after Find_cz returns True.
            If (myDataTable.Rows(0).Item(1) = OldTextBox.Text) Then
                If NewTextBox1.Text = NewTextBox2.Text Then
                    ' The command builder generates the adapter's update command so the Update
                    ' call can write the edited row back.
                    Dim myCommandBuilder As New OleDbCommandBuilder(myDataAdapter)
                    myDataTable.Rows(0).Item(1) = NewTextBox1.Text
                    myDataAdapter.Update(myDataTable)
                    MessageBox.Show("修改成功！", "提示", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Else
                    MessageBox.Show("你两次输入的新密码不一致！", "提示", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If
            Else
                MessageBox.Show("现在的密码错误", "提示", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End If
    End Sub

    Private Sub XiuGaiMiMaForm_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Only direct child controls are visited, so text boxes inside containers keep their text.
        For i As Integer = 0 To Me.Controls.Count - 1
            If Controls.Item(i).GetType = GetType(TextBox) Then
                Controls.Item(i).Text = ""
            End If
        Next
    End Sub

    Private Sub XiuGaiMiMaForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Aligns this form's bottom-right corner with PassWordForm's; with PassWordForm at X=100,
        ' width 400, and this form 300 wide, X becomes 200. Only the location changes.
        Me.SetBounds(PassWordForm.Location.X + PassWordForm.Width - Me.Width, PassWordForm.Location.Y + PassWordForm.Height - Me.Height, Me.Width, Me.Height, BoundsSpecified.Location)
    End Sub
End Class
