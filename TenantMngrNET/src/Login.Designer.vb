Partial Class Login
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents userName As System.Windows.Forms.TextBox
    Friend WithEvents password As System.Windows.Forms.TextBox
    Friend WithEvents Login_Button As MyXPButton.MyXPButton
    Friend WithEvents Cancel_Button As MyXPButton.MyXPButton

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.userName = New System.Windows.Forms.TextBox
        Me.password = New System.Windows.Forms.TextBox
        Me.Login_Button = New MyXPButton.MyXPButton
        Me.Cancel_Button = New MyXPButton.MyXPButton
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(16, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(80, 16)
        Me.Label1.Text = "User name:"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(16, 51)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(80, 16)
        Me.Label2.Text = "Password:"
        '
        'userName
        '
        Me.userName.Location = New System.Drawing.Point(104, 16)
        Me.userName.Name = "userName"
        Me.userName.Size = New System.Drawing.Size(160, 20)
        Me.userName.TabIndex = 0
        '
        'password
        '
        Me.password.Location = New System.Drawing.Point(104, 48)
        Me.password.Name = "password"
        Me.password.PasswordChar = Microsoft.VisualBasic.ChrW(42)
        Me.password.Size = New System.Drawing.Size(160, 20)
        Me.password.TabIndex = 1
        '
        'Login_Button
        '
        Me.Login_Button.Location = New System.Drawing.Point(104, 84)
        Me.Login_Button.Name = "Login_Button"
        Me.Login_Button.Size = New System.Drawing.Size(75, 24)
        Me.Login_Button.TabIndex = 2
        Me.Login_Button.Text = "Login"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Location = New System.Drawing.Point(189, 84)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(75, 24)
        Me.Cancel_Button.TabIndex = 3
        Me.Cancel_Button.Text = "Cancel"
        '
        'Login
        '
        Me.AcceptButton = Me.Login_Button
        Me.ClientSize = New System.Drawing.Size(284, 124)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.userName)
        Me.Controls.Add(Me.password)
        Me.Controls.Add(Me.Login_Button)
        Me.Controls.Add(Me.Cancel_Button)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Login"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "@WorkTools Login"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

End Class
