Partial Class SelectDatabase
    Inherits System.Windows.Forms.Form

    Friend WithEvents XpGradientPanel1 As mdobler.XPCommonControls.XPGradientPanel
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents trustedCheck As System.Windows.Forms.CheckBox
    Friend WithEvents user As System.Windows.Forms.TextBox
    Friend WithEvents password As System.Windows.Forms.TextBox
    Friend WithEvents MyXPButton1 As MyXPButton.MyXPButton
    Friend WithEvents serverName As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents propertyname As System.Windows.Forms.TextBox
    Friend WithEvents MyXPButton2 As MyXPButton.MyXPButton
    Friend WithEvents createCheck As System.Windows.Forms.CheckBox
    Friend WithEvents Cancel As MyXPButton.MyXPButton
    Friend WithEvents selectButton As MyXPButton.MyXPButton
    Friend WithEvents DisplaySQLServers As MyXPButton.MyXPButton
    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer 'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer. 
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(SelectDatabase))
        Me.XpGradientPanel1 = New mdobler.XPCommonControls.XPGradientPanel
        Me.DisplaySQLServers = New MyXPButton.MyXPButton
        Me.selectButton = New MyXPButton.MyXPButton
        Me.Cancel = New MyXPButton.MyXPButton
        Me.createCheck = New System.Windows.Forms.CheckBox
        Me.MyXPButton2 = New MyXPButton.MyXPButton
        Me.Label5 = New System.Windows.Forms.Label
        Me.propertyname = New System.Windows.Forms.TextBox
        Me.MyXPButton1 = New MyXPButton.MyXPButton
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.trustedCheck = New System.Windows.Forms.CheckBox
        Me.password = New System.Windows.Forms.TextBox
        Me.user = New System.Windows.Forms.TextBox
        Me.serverName = New System.Windows.Forms.TextBox
        Me.ListBox1 = New System.Windows.Forms.ListBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.XpGradientPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'XpGradientPanel1
        '
        Me.XpGradientPanel1.Controls.Add(Me.DisplaySQLServers)
        Me.XpGradientPanel1.Controls.Add(Me.selectButton)
        Me.XpGradientPanel1.Controls.Add(Me.Cancel)
        Me.XpGradientPanel1.Controls.Add(Me.createCheck)
        Me.XpGradientPanel1.Controls.Add(Me.MyXPButton2)
        Me.XpGradientPanel1.Controls.Add(Me.Label5)
        Me.XpGradientPanel1.Controls.Add(Me.propertyname)
        Me.XpGradientPanel1.Controls.Add(Me.MyXPButton1)
        Me.XpGradientPanel1.Controls.Add(Me.Label4)
        Me.XpGradientPanel1.Controls.Add(Me.Label3)
        Me.XpGradientPanel1.Controls.Add(Me.Label2)
        Me.XpGradientPanel1.Controls.Add(Me.trustedCheck)
        Me.XpGradientPanel1.Controls.Add(Me.password)
        Me.XpGradientPanel1.Controls.Add(Me.user)
        Me.XpGradientPanel1.Controls.Add(Me.serverName)
        Me.XpGradientPanel1.Controls.Add(Me.ListBox1)
        Me.XpGradientPanel1.Controls.Add(Me.Label1)
        Me.XpGradientPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XpGradientPanel1.Location = New System.Drawing.Point(0, 0)
        Me.XpGradientPanel1.Name = "XpGradientPanel1"
        Me.XpGradientPanel1.Size = New System.Drawing.Size(512, 358)
        Me.XpGradientPanel1.TabIndex = 0
        '
        'DisplaySQLServers
        '
        Me.DisplaySQLServers.AdjustImageLocation = New System.Drawing.Point(0, 0)
        Me.DisplaySQLServers.BtnShape = MyXPButton.emunType.BtnShape.Rectangle
        Me.DisplaySQLServers.BtnStyle = MyXPButton.emunType.XPStyle.OverlappedSystem
        Me.DisplaySQLServers.Location = New System.Drawing.Point(248, 48)
        Me.DisplaySQLServers.Name = "DisplaySQLServers"
        Me.DisplaySQLServers.Size = New System.Drawing.Size(24, 23)
        Me.DisplaySQLServers.TabIndex = 2
        Me.DisplaySQLServers.Text = "..."
        '
        'selectButton
        '
        Me.selectButton.AdjustImageLocation = New System.Drawing.Point(0, 0)
        Me.selectButton.BtnShape = MyXPButton.emunType.BtnShape.Rectangle
        Me.selectButton.BtnStyle = MyXPButton.emunType.XPStyle.OverlappedSystem
        Me.selectButton.Location = New System.Drawing.Point(312, 320)
        Me.selectButton.Name = "selectButton"
        Me.selectButton.Size = New System.Drawing.Size(88, 23)
        Me.selectButton.TabIndex = 11
        Me.selectButton.Text = "Select"
        '
        'Cancel
        '
        Me.Cancel.AdjustImageLocation = New System.Drawing.Point(0, 0)
        Me.Cancel.BtnShape = MyXPButton.emunType.BtnShape.Rectangle
        Me.Cancel.BtnStyle = MyXPButton.emunType.XPStyle.OverlappedSystem
        Me.Cancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel.Location = New System.Drawing.Point(408, 320)
        Me.Cancel.Name = "Cancel"
        Me.Cancel.Size = New System.Drawing.Size(88, 23)
        Me.Cancel.TabIndex = 12
        Me.Cancel.Text = "Cancel"
        '
        'createCheck
        '
        Me.createCheck.BackColor = System.Drawing.Color.Transparent
        Me.createCheck.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.createCheck.Location = New System.Drawing.Point(320, 80)
        Me.createCheck.Name = "createCheck"
        Me.createCheck.Size = New System.Drawing.Size(152, 24)
        Me.createCheck.TabIndex = 8
        Me.createCheck.Text = "Create new property"
        '
        'MyXPButton2
        '
        Me.MyXPButton2.AdjustImageLocation = New System.Drawing.Point(0, 0)
        Me.MyXPButton2.BtnShape = MyXPButton.emunType.BtnShape.Rectangle
        Me.MyXPButton2.BtnStyle = MyXPButton.emunType.XPStyle.OverlappedSystem
        Me.MyXPButton2.Location = New System.Drawing.Point(336, 144)
        Me.MyXPButton2.Name = "MyXPButton2"
        Me.MyXPButton2.Size = New System.Drawing.Size(104, 23)
        Me.MyXPButton2.TabIndex = 10
        Me.MyXPButton2.Text = "Create Property"
        Me.MyXPButton2.Visible = False
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Location = New System.Drawing.Point(336, 104)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(136, 16)
        Me.Label5.TabIndex = 11
        Me.Label5.Text = "New property name:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.Label5.Visible = False
        '
        'propertyname
        '
        Me.propertyname.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.propertyname.Location = New System.Drawing.Point(336, 120)
        Me.propertyname.Name = "propertyname"
        Me.propertyname.Size = New System.Drawing.Size(160, 20)
        Me.propertyname.TabIndex = 9
        Me.propertyname.Text = ""
        Me.propertyname.Visible = False
        '
        'MyXPButton1
        '
        Me.MyXPButton1.AdjustImageLocation = New System.Drawing.Point(0, 0)
        Me.MyXPButton1.BtnShape = MyXPButton.emunType.BtnShape.Rectangle
        Me.MyXPButton1.BtnStyle = MyXPButton.emunType.XPStyle.OverlappedSystem
        Me.MyXPButton1.Location = New System.Drawing.Point(88, 152)
        Me.MyXPButton1.Name = "MyXPButton1"
        Me.MyXPButton1.Size = New System.Drawing.Size(104, 23)
        Me.MyXPButton1.TabIndex = 6
        Me.MyXPButton1.Text = "Find Propert(ies)"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Location = New System.Drawing.Point(8, 128)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(72, 23)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "Password:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(8, 104)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(72, 23)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "User:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(8, 48)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(72, 23)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "SQL Server:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'trustedCheck
        '
        Me.trustedCheck.BackColor = System.Drawing.Color.Transparent
        Me.trustedCheck.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.trustedCheck.Location = New System.Drawing.Point(88, 80)
        Me.trustedCheck.Name = "trustedCheck"
        Me.trustedCheck.Size = New System.Drawing.Size(128, 24)
        Me.trustedCheck.TabIndex = 3
        Me.trustedCheck.Text = "Trusted Connection"
        '
        'password
        '
        Me.password.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.password.Location = New System.Drawing.Point(88, 128)
        Me.password.Name = "password"
        Me.password.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.password.Size = New System.Drawing.Size(128, 20)
        Me.password.TabIndex = 5
        Me.password.Text = ""
        '
        'user
        '
        Me.user.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.user.Location = New System.Drawing.Point(88, 104)
        Me.user.Name = "user"
        Me.user.Size = New System.Drawing.Size(128, 20)
        Me.user.TabIndex = 4
        Me.user.Text = ""
        '
        'serverName
        '
        Me.serverName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.serverName.Location = New System.Drawing.Point(88, 48)
        Me.serverName.Name = "serverName"
        Me.serverName.Size = New System.Drawing.Size(160, 20)
        Me.serverName.TabIndex = 1
        Me.serverName.Text = ""
        '
        'ListBox1
        '
        Me.ListBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBox1.Location = New System.Drawing.Point(88, 192)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(408, 106)
        Me.ListBox1.TabIndex = 7
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(24, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(248, 23)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Select the property you wish to open or create."
        '
        'SelectDatabase
        '
        Me.AcceptButton = Me.selectButton
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.CancelButton = Me.Cancel
        Me.ClientSize = New System.Drawing.Size(512, 358)
        Me.Controls.Add(Me.XpGradientPanel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "SelectDatabase"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "SQL Property Administration"
        Me.XpGradientPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
