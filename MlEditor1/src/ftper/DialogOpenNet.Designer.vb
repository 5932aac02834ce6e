Namespace ftper
    <Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
    Partial Class DialogOpenNet
        Inherits System.Windows.Forms.Form

        <System.Diagnostics.DebuggerStepThrough()> _
        Private Sub InitializeComponent()
            Me.Label_URL = New System.Windows.Forms.Label()
            Me.TextBox_URL = New System.Windows.Forms.TextBox()
            Me.Label_UserName = New System.Windows.Forms.Label()
            Me.TextBox_UserName = New System.Windows.Forms.TextBox()
            Me.Label_Password = New System.Windows.Forms.Label()
            Me.TextBox_Password = New System.Windows.Forms.TextBox()
            Me.OK_Button = New System.Windows.Forms.Button()
            Me.Cancel_Button = New System.Windows.Forms.Button()
            Me.SuspendLayout()
            '
            'Label_URL
            '
            Me.Label_URL.AutoSize = True
            Me.Label_URL.Location = New System.Drawing.Point(12, 15)
            Me.Label_URL.Name = "Label_URL"
            Me.Label_URL.Text = "URL"
            '
            'TextBox_URL
            '
            Me.TextBox_URL.Location = New System.Drawing.Point(90, 12)
            Me.TextBox_URL.Name = "TextBox_URL"
            Me.TextBox_URL.Size = New System.Drawing.Size(282, 19)
            Me.TextBox_URL.TabIndex = 0
            Me.TextBox_URL.Text = "ftp://"
            '
            'Label_UserName
            '
            Me.Label_UserName.AutoSize = True
            Me.Label_UserName.Location = New System.Drawing.Point(12, 43)
            Me.Label_UserName.Name = "Label_UserName"
            Me.Label_UserName.Text = "ユーザー名"
            '
            'TextBox_UserName
            '
            Me.TextBox_UserName.Location = New System.Drawing.Point(90, 40)
            Me.TextBox_UserName.Name = "TextBox_UserName"
            Me.TextBox_UserName.Size = New System.Drawing.Size(282, 19)
            Me.TextBox_UserName.TabIndex = 1
            '
            'Label_Password
            '
            Me.Label_Password.AutoSize = True
            Me.Label_Password.Location = New System.Drawing.Point(12, 71)
            Me.Label_Password.Name = "Label_Password"
            Me.Label_Password.Text = "パスワード"
            '
            'TextBox_Password
            '
            Me.TextBox_Password.Location = New System.Drawing.Point(90, 68)
            Me.TextBox_Password.Name = "TextBox_Password"
            Me.TextBox_Password.Size = New System.Drawing.Size(282, 19)
            Me.TextBox_Password.TabIndex = 2
            Me.TextBox_Password.UseSystemPasswordChar = True
            '
            'OK_Button
            '
            Me.OK_Button.DialogResult = System.Windows.Forms.DialogResult.OK
            Me.OK_Button.Location = New System.Drawing.Point(216, 100)
            Me.OK_Button.Name = "OK_Button"
            Me.OK_Button.Size = New System.Drawing.Size(75, 23)
            Me.OK_Button.TabIndex = 3
            Me.OK_Button.Text = "OK"
            '
            'Cancel_Button
            '
            Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
            Me.Cancel_Button.Location = New System.Drawing.Point(297, 100)
            Me.Cancel_Button.Name = "Cancel_Button"
            Me.Cancel_Button.Size = New System.Drawing.Size(75, 23)
            Me.Cancel_Button.TabIndex = 4
            Me.Cancel_Button.Text = "キャンセル"
            '
            'DialogOpenNet
            '
            Me.AcceptButton = Me.OK_Button
            Me.CancelButton = Me.Cancel_Button
            Me.ClientSize = New System.Drawing.Size(384, 135)
            Me.Controls.Add(Me.Label_URL)
            Me.Controls.Add(Me.TextBox_URL)
            Me.Controls.Add(Me.Label_UserName)
            Me.Controls.Add(Me.TextBox_UserName)
            Me.Controls.Add(Me.Label_Password)
            Me.Controls.Add(Me.TextBox_Password)
            Me.Controls.Add(Me.OK_Button)
            Me.Controls.Add(Me.Cancel_Button)
            Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
            Me.MaximizeBox = False
            Me.MinimizeBox = False
            Me.Name = "DialogOpenNet"
            Me.ShowInTaskbar = False
            Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
            Me.Text = "サーバーのファイルを開く"
            Me.ResumeLayout(False)
            Me.PerformLayout()

        End Sub
        Friend WithEvents Label_URL As System.Windows.Forms.Label
        Friend WithEvents TextBox_URL As System.Windows.Forms.TextBox
        Friend WithEvents Label_UserName As System.Windows.Forms.Label
        Friend WithEvents TextBox_UserName As System.Windows.Forms.TextBox
        Friend WithEvents Label_Password As System.Windows.Forms.Label
        Friend WithEvents TextBox_Password As System.Windows.Forms.TextBox
        Friend WithEvents OK_Button As System.Windows.Forms.Button
        Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    End Class
End Namespace
