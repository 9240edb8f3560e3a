''' <summary>
''' Guards the opening of BiaoZhunForm behind a password check. When Find_cz returns True, the click
''' compares the typed text with the second column of the first row of myDataTable. On a match this
''' form closes and BiaoZhunForm opens modally. The text box is cleared on a mismatch and whenever
''' the form closes. The link opens XiuGaiMiMaForm.
''' </summary>
Public Class PassWordForm

    Private Sub GoButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GoButton.Click

        ' If Find_cz returns anything but True, the click does nothing and shows no message.
        If Find_cz("密码", "名称", "控制面板") = True Then
            ' Row 0 must exist here, or the Rows indexer throws.
            If myDataTable.Rows(0).Item(1) = PassWordTextBox.Text Then
                ' Closing first means this form is already closed while BiaoZhunForm runs modally.
                Call Me.Close()
                BiaoZhunForm.ShowDialog()
                Return
            Else
                PassWordTextBox.Text = ""
                MsgBox("密码错误，请重新输入", MsgBoxStyle.Critical, "提示")
                Return
            End If
        End If

    End Sub

    Private Sub PassWordForm_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        PassWordTextBox.Text = ""
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        XiuGaiMiMaForm.ShowDialog()
    End Sub

    Private Sub PassWordForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Aligns the bottom-right corners of the two forms. For example, GongZiForm at (100,50)
        ' sized 800x600 and this form sized 300x200 gives (600,450); the size is untouched.
        Me.SetBounds(GongZiForm.Location.X + GongZiForm.Width - Me.Width, GongZiForm.Location.Y + GongZiForm.Height - Me.Height, Me.Width, Me.Height, BoundsSpecified.Location)
    End Sub
End Class
