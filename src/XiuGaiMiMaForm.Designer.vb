<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class XiuGaiMiMaForm
    Inherits System.Windows.Forms.Form

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。  
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.OldTextBox = New System.Windows.Forms.TextBox()
        Me.NewTextBox1 = New System.Windows.Forms.TextBox()
        Me.NewTextBox2 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'OldTextBox
        '
        Me.OldTextBox.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.OldTextBox.Location = New System.Drawing.Point(108, 20)
        Me.OldTextBox.Name = "OldTextBox"
        Me.OldTextBox.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.OldTextBox.Size = New System.Drawing.Size(110, 21)
        Me.OldTextBox.TabIndex = 0
        '
        'NewTextBox1
        '
        Me.NewTextBox1.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NewTextBox1.Location = New System.Drawing.Point(108, 53)
        Me.NewTextBox1.Name = "NewTextBox1"
        Me.NewTextBox1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.NewTextBox1.Size = New System.Drawing.Size(110, 21)
        Me.NewTextBox1.TabIndex = 1
        '
        'NewTextBox2
        '
        Me.NewTextBox2.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.NewTextBox2.Location = New System.Drawing.Point(108, 91)
        Me.NewTextBox2.Name = "NewTextBox2"
        Me.NewTextBox2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.NewTextBox2.Size = New System.Drawing.Size(110, 21)
        Me.NewTextBox2.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(15, 23)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(65, 12)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "现在的密码"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(15, 56)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(77, 12)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "设置新的密码"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(15, 94)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(77, 12)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "重复新的密码"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(138, 130)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(80, 29)
        Me.Button1.TabIndex = 6
        Me.Button1.Text = "修改"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'XiuGaiMiMaForm
        '
        Me.AcceptButton = Me.Button1
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(233, 171)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.NewTextBox2)
        Me.Controls.Add(Me.NewTextBox1)
        Me.Controls.Add(Me.OldTextBox)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "XiuGaiMiMaForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "密码修改"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents OldTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NewTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents NewTextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class
