Option Strict Off
Option Explicit On
Partial Class Security
#Region "Windows Form Designer generated code "
    Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Security))
        Me.XpGradientPanel1 = New mdobler.XPCommonControls.XPGradientPanel
        Me.MyXPButton2 = New MyXPButton.MyXPButton
        Me.MyXPButton1 = New MyXPButton.MyXPButton
        Me.ListBox4 = New System.Windows.Forms.ListBox
        Me.ListBox3 = New System.Windows.Forms.ListBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.password = New System.Windows.Forms.TextBox
        Me.userName = New System.Windows.Forms.TextBox
        Me.lastName = New System.Windows.Forms.TextBox
        Me.firstName = New System.Windows.Forms.TextBox
        Me.Close_Button = New MyXPButton.MyXPButton
        Me.Save_Button = New MyXPButton.MyXPButton
        Me.ListBox2 = New System.Windows.Forms.ListBox
        Me.ListBox1 = New System.Windows.Forms.ListBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.XpGradientPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'XpGradientPanel1
        '
        Me.XpGradientPanel1.Controls.Add(Me.MyXPButton2)
        Me.XpGradientPanel1.Controls.Add(Me.MyXPButton1)
        Me.XpGradientPanel1.Controls.Add(Me.ListBox4)
        Me.XpGradientPanel1.Controls.Add(Me.ListBox3)
        Me.XpGradientPanel1.Controls.Add(Me.Label5)
        Me.XpGradientPanel1.Controls.Add(Me.Label4)
        Me.XpGradientPanel1.Controls.Add(Me.Label3)
        Me.XpGradientPanel1.Controls.Add(Me.Label2)
        Me.XpGradientPanel1.Controls.Add(Me.password)
        Me.XpGradientPanel1.Controls.Add(Me.userName)
        Me.XpGradientPanel1.Controls.Add(Me.lastName)
        Me.XpGradientPanel1.Controls.Add(Me.firstName)
        Me.XpGradientPanel1.Controls.Add(Me.Close_Button)
        Me.XpGradientPanel1.Controls.Add(Me.Save_Button)
        Me.XpGradientPanel1.Controls.Add(Me.ListBox2)
        Me.XpGradientPanel1.Controls.Add(Me.ListBox1)
        Me.XpGradientPanel1.Controls.Add(Me.Label1)
        Me.XpGradientPanel1.Controls.Add(Me.Label6)
        Me.XpGradientPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XpGradientPanel1.Location = New System.Drawing.Point(0, 0)
        Me.XpGradientPanel1.Name = "XpGradientPanel1"
        Me.XpGradientPanel1.Size = New System.Drawing.Size(552, 358)
        Me.XpGradientPanel1.TabIndex = 0
        '
        'MyXPButton2
        '
        Me.MyXPButton2.AdjustImageLocation = New System.Drawing.Point(0, 0)
        Me.MyXPButton2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MyXPButton2.BtnShape = MyXPButton.emunType.BtnShape.Rectangle
        Me.MyXPButton2.BtnStyle = MyXPButton.emunType.XPStyle.VistaStyle
        Me.MyXPButton2.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.MyXPButton2.Location = New System.Drawing.Point(376, 232)
        Me.MyXPButton2.Name = "MyXPButton2"
        Me.MyXPButton2.Size = New System.Drawing.Size(32, 24)
        Me.MyXPButton2.TabIndex = 8
        Me.MyXPButton2.Text = "<<"
        '
        'MyXPButton1
        '
        Me.MyXPButton1.AdjustImageLocation = New System.Drawing.Point(0, 0)
        Me.MyXPButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MyXPButton1.BtnShape = MyXPButton.emunType.BtnShape.Rectangle
        Me.MyXPButton1.BtnStyle = MyXPButton.emunType.XPStyle.VistaStyle
        Me.MyXPButton1.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.MyXPButton1.Location = New System.Drawing.Point(376, 200)
        Me.MyXPButton1.Name = "MyXPButton1"
        Me.MyXPButton1.Size = New System.Drawing.Size(32, 24)
        Me.MyXPButton1.TabIndex = 7
        Me.MyXPButton1.Text = ">>"
        '
        'ListBox4
        '
        Me.ListBox4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBox4.Location = New System.Drawing.Point(408, 160)
        Me.ListBox4.Name = "ListBox4"
        Me.ListBox4.Size = New System.Drawing.Size(120, 145)
        Me.ListBox4.Sorted = True
        Me.ListBox4.TabIndex = 9
        '
        'ListBox3
        '
        Me.ListBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBox3.Location = New System.Drawing.Point(256, 160)
        Me.ListBox3.Name = "ListBox3"
        Me.ListBox3.Size = New System.Drawing.Size(120, 145)
        Me.ListBox3.Sorted = True
        Me.ListBox3.TabIndex = 6
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Location = New System.Drawing.Point(16, 232)
        Me.Label5.Name = "Label5"
        Me.Label5.TabIndex = 78
        Me.Label5.Text = "Password:"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Location = New System.Drawing.Point(16, 208)
        Me.Label4.Name = "Label4"
        Me.Label4.TabIndex = 77
        Me.Label4.Text = "User Name:"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(16, 184)
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 76
        Me.Label3.Text = "Last Name:"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(16, 160)
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 75
        Me.Label2.Text = "First Name:"
        '
        'password
        '
        Me.password.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.password.Location = New System.Drawing.Point(120, 232)
        Me.password.MaxLength = 20
        Me.password.Name = "password"
        Me.password.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.password.TabIndex = 5
        Me.password.Text = ""
        '
        'userName
        '
        Me.userName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.userName.Location = New System.Drawing.Point(120, 208)
        Me.userName.MaxLength = 25
        Me.userName.Name = "userName"
        Me.userName.TabIndex = 4
        Me.userName.Text = ""
        '
        'lastName
        '
        Me.lastName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lastName.Location = New System.Drawing.Point(120, 184)
        Me.lastName.MaxLength = 40
        Me.lastName.Name = "lastName"
        Me.lastName.TabIndex = 3
        Me.lastName.Text = ""
        '
        'firstName
        '
        Me.firstName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.firstName.Location = New System.Drawing.Point(120, 160)
        Me.firstName.MaxLength = 30
        Me.firstName.Name = "firstName"
        Me.firstName.TabIndex = 2
        Me.firstName.Text = ""
        '
        'Close_Button
        '
        Me.Close_Button.AdjustImageLocation = New System.Drawing.Point(0, 0)
        Me.Close_Button.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Close_Button.BtnShape = MyXPButton.emunType.BtnShape.Rectangle
        Me.Close_Button.BtnStyle = MyXPButton.emunType.XPStyle.VistaStyle
        Me.Close_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close_Button.Location = New System.Drawing.Point(448, 320)
        Me.Close_Button.Name = "Close_Button"
        Me.Close_Button.Size = New System.Drawing.Size(80, 24)
        Me.Close_Button.TabIndex = 11
        Me.Close_Button.Text = "Close"
        '
        'Save_Button
        '
        Me.Save_Button.AdjustImageLocation = New System.Drawing.Point(0, 0)
        Me.Save_Button.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Save_Button.BtnShape = MyXPButton.emunType.BtnShape.Rectangle
        Me.Save_Button.BtnStyle = MyXPButton.emunType.XPStyle.VistaStyle
        Me.Save_Button.Location = New System.Drawing.Point(360, 320)
        Me.Save_Button.Name = "Save_Button"
        Me.Save_Button.Size = New System.Drawing.Size(80, 24)
        Me.Save_Button.TabIndex = 10
        Me.Save_Button.Text = "Save"
        '
        'ListBox2
        '
        Me.ListBox2.Location = New System.Drawing.Point(544, 40)
        Me.ListBox2.Name = "ListBox2"
        Me.ListBox2.Size = New System.Drawing.Size(32, 17)
        Me.ListBox2.TabIndex = 2
        Me.ListBox2.Visible = False
        '
        'ListBox1
        '
        Me.ListBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBox1.Location = New System.Drawing.Point(64, 16)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(464, 119)
        Me.ListBox1.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(16, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Users:"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Location = New System.Drawing.Point(256, 144)
        Me.Label6.Name = "Label6"
        Me.Label6.TabIndex = 83
        Me.Label6.Text = "Access:"
        '
        'Security
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(552, 358)
        Me.Controls.Add(Me.XpGradientPanel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Security"
        Me.Text = "Security"
        Me.XpGradientPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
#End Region

    Friend WithEvents XpGradientPanel1 As mdobler.XPCommonControls.XPGradientPanel
	Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ListBox2 As System.Windows.Forms.ListBox
	Friend WithEvents Close_Button As MyXPButton.MyXPButton
    Friend WithEvents Save_Button As MyXPButton.MyXPButton
	Friend WithEvents firstName As System.Windows.Forms.TextBox
	Friend WithEvents lastName As System.Windows.Forms.TextBox
	Friend WithEvents userName As System.Windows.Forms.TextBox
    Friend WithEvents password As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ListBox3 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox4 As System.Windows.Forms.ListBox
    Friend WithEvents MyXPButton1 As MyXPButton.MyXPButton
    Friend WithEvents MyXPButton2 As MyXPButton.MyXPButton
    Friend WithEvents Label6 As System.Windows.Forms.Label
End Class
