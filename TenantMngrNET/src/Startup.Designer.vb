Partial Class Startup
    Inherits System.Windows.Forms.Form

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
    Private components As System.ComponentModel.IContainer

    Friend WithEvents OpenDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SaveDialog As System.Windows.Forms.SaveFileDialog
    Friend WithEvents Toolbar_Images As System.Windows.Forms.ImageList
    Friend WithEvents DotNetBarManager1 As DevComponents.DotNetBar.DotNetBarManager
    Friend WithEvents barBottomDockSite As DevComponents.DotNetBar.DockSite
    Friend WithEvents barLeftDockSite As DevComponents.DotNetBar.DockSite
    Friend WithEvents barRightDockSite As DevComponents.DotNetBar.DockSite
    Friend WithEvents barTopDockSite As DevComponents.DotNetBar.DockSite
    Friend WithEvents HeaderControl As TD.Eyefinder.HeaderControl
    Friend WithEvents XpTaskPanel1 As mdobler.XPCommonControls.XPTaskPanel
    Friend WithEvents XpTaskBox2 As mdobler.XPCommonControls.XPTaskBox
    Friend WithEvents DateLink2 As System.Windows.Forms.LinkLabel
    Friend WithEvents DateLink1 As System.Windows.Forms.LinkLabel
    Friend WithEvents XpTaskBox1 As mdobler.XPCommonControls.XPTaskBox
    Friend WithEvents ListBox2 As System.Windows.Forms.ListBox
    Friend WithEvents MyXPButton1 As MyXPButton.MyXPButton
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents Splitter1 As System.Windows.Forms.Splitter
    Friend WithEvents VisitSite As System.Windows.Forms.LinkLabel
    Friend WithEvents ListBox3 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox4 As System.Windows.Forms.ListBox
    Friend WithEvents moveOutTask As mdobler.XPCommonControls.XPTaskBox
    Friend WithEvents MoveOutButton As MyXPButton.MyXPButton
    Friend WithEvents ListBox5 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox6 As System.Windows.Forms.ListBox
    Friend WithEvents LeaseExpiresTask As mdobler.XPCommonControls.XPTaskBox
    Friend WithEvents MoveInTask As mdobler.XPCommonControls.XPTaskBox
    Friend WithEvents ListBox7 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox8 As System.Windows.Forms.ListBox
    Friend WithEvents MoveInButton As MyXPButton.MyXPButton
    Friend WithEvents BalloonTip1 As DevComponents.DotNetBar.BalloonTip

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Startup))
        Me.OpenDialog = New System.Windows.Forms.OpenFileDialog
        Me.SaveDialog = New System.Windows.Forms.SaveFileDialog
        Me.Toolbar_Images = New System.Windows.Forms.ImageList(Me.components)
        Me.DotNetBarManager1 = New DevComponents.DotNetBar.DotNetBarManager(Me.components)
        Me.barBottomDockSite = New DevComponents.DotNetBar.DockSite
        Me.barLeftDockSite = New DevComponents.DotNetBar.DockSite
        Me.barRightDockSite = New DevComponents.DotNetBar.DockSite
        Me.barTopDockSite = New DevComponents.DotNetBar.DockSite
        Me.HeaderControl = New TD.Eyefinder.HeaderControl
        Me.XpTaskPanel1 = New mdobler.XPCommonControls.XPTaskPanel
        Me.MoveInTask = New mdobler.XPCommonControls.XPTaskBox
        Me.MoveInButton = New MyXPButton.MyXPButton
        Me.ListBox7 = New System.Windows.Forms.ListBox
        Me.ListBox8 = New System.Windows.Forms.ListBox
        Me.LeaseExpiresTask = New mdobler.XPCommonControls.XPTaskBox
        Me.ListBox5 = New System.Windows.Forms.ListBox
        Me.ListBox6 = New System.Windows.Forms.ListBox
        Me.moveOutTask = New mdobler.XPCommonControls.XPTaskBox
        Me.MoveOutButton = New MyXPButton.MyXPButton
        Me.ListBox4 = New System.Windows.Forms.ListBox
        Me.ListBox3 = New System.Windows.Forms.ListBox
        Me.XpTaskBox1 = New mdobler.XPCommonControls.XPTaskBox
        Me.ListBox2 = New System.Windows.Forms.ListBox
        Me.MyXPButton1 = New MyXPButton.MyXPButton
        Me.ListBox1 = New System.Windows.Forms.ListBox
        Me.XpTaskBox2 = New mdobler.XPCommonControls.XPTaskBox
        Me.VisitSite = New System.Windows.Forms.LinkLabel
        Me.DateLink2 = New System.Windows.Forms.LinkLabel
        Me.DateLink1 = New System.Windows.Forms.LinkLabel
        Me.Splitter1 = New System.Windows.Forms.Splitter
        Me.BalloonTip1 = New DevComponents.DotNetBar.BalloonTip
        Me.XpTaskPanel1.SuspendLayout()
        Me.MoveInTask.SuspendLayout()
        Me.LeaseExpiresTask.SuspendLayout()
        Me.moveOutTask.SuspendLayout()
        Me.XpTaskBox1.SuspendLayout()
        Me.XpTaskBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'OpenDialog
        '
        Me.OpenDialog.Title = "Select @WorkTools File"
        '
        'SaveDialog
        '
        Me.SaveDialog.DefaultExt = "mwt"
        '
        'Toolbar_Images
        '
        Me.Toolbar_Images.ColorDepth = System.Windows.Forms.ColorDepth.Depth32Bit
        Me.Toolbar_Images.ImageSize = New System.Drawing.Size(16, 16)
        Me.Toolbar_Images.ImageStream = CType(resources.GetObject("Toolbar_Images.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.Toolbar_Images.TransparentColor = System.Drawing.Color.Silver
        '
        'DotNetBarManager1
        '
        Me.DotNetBarManager1.AutoDispatchShortcuts.Add(DevComponents.DotNetBar.eShortcut.F1)
        Me.DotNetBarManager1.AutoDispatchShortcuts.Add(DevComponents.DotNetBar.eShortcut.CtrlC)
        Me.DotNetBarManager1.AutoDispatchShortcuts.Add(DevComponents.DotNetBar.eShortcut.CtrlA)
        Me.DotNetBarManager1.AutoDispatchShortcuts.Add(DevComponents.DotNetBar.eShortcut.CtrlV)
        Me.DotNetBarManager1.AutoDispatchShortcuts.Add(DevComponents.DotNetBar.eShortcut.CtrlX)
        Me.DotNetBarManager1.AutoDispatchShortcuts.Add(DevComponents.DotNetBar.eShortcut.CtrlZ)
        Me.DotNetBarManager1.AutoDispatchShortcuts.Add(DevComponents.DotNetBar.eShortcut.Del)
        Me.DotNetBarManager1.AutoDispatchShortcuts.Add(DevComponents.DotNetBar.eShortcut.Ins)
        Me.DotNetBarManager1.BottomDockSite = Me.barBottomDockSite
        Me.DotNetBarManager1.DefinitionName = "Startup.DotNetBarManager1.xml"
        Me.DotNetBarManager1.LeftDockSite = Me.barLeftDockSite
        Me.DotNetBarManager1.ParentForm = Me
        Me.DotNetBarManager1.RightDockSite = Me.barRightDockSite
        Me.DotNetBarManager1.ShowResetButton = True
        Me.DotNetBarManager1.ShowShortcutKeysInToolTips = True
        Me.DotNetBarManager1.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2003
        Me.DotNetBarManager1.TopDockSite = Me.barTopDockSite
        '
        'barBottomDockSite
        '
        Me.barBottomDockSite.AccessibleRole = System.Windows.Forms.AccessibleRole.Window
        Me.barBottomDockSite.BackgroundImageAlpha = CType(255, Byte)
        Me.barBottomDockSite.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barBottomDockSite.Location = New System.Drawing.Point(0, 588)
        Me.barBottomDockSite.Name = "barBottomDockSite"
        Me.barBottomDockSite.Size = New System.Drawing.Size(808, 18)
        Me.barBottomDockSite.TabIndex = 17
        Me.barBottomDockSite.TabStop = False
        '
        'barLeftDockSite
        '
        Me.barLeftDockSite.AccessibleRole = System.Windows.Forms.AccessibleRole.Window
        Me.barLeftDockSite.BackgroundImageAlpha = CType(255, Byte)
        Me.barLeftDockSite.Dock = System.Windows.Forms.DockStyle.Left
        Me.barLeftDockSite.Location = New System.Drawing.Point(0, 63)
        Me.barLeftDockSite.Name = "barLeftDockSite"
        Me.barLeftDockSite.Size = New System.Drawing.Size(0, 525)
        Me.barLeftDockSite.TabIndex = 14
        Me.barLeftDockSite.TabStop = False
        '
        'barRightDockSite
        '
        Me.barRightDockSite.AccessibleRole = System.Windows.Forms.AccessibleRole.Window
        Me.barRightDockSite.BackgroundImageAlpha = CType(255, Byte)
        Me.barRightDockSite.Dock = System.Windows.Forms.DockStyle.Right
        Me.barRightDockSite.Location = New System.Drawing.Point(808, 63)
        Me.barRightDockSite.Name = "barRightDockSite"
        Me.barRightDockSite.Size = New System.Drawing.Size(0, 525)
        Me.barRightDockSite.TabIndex = 15
        Me.barRightDockSite.TabStop = False
        '
        'barTopDockSite
        '
        Me.barTopDockSite.AccessibleRole = System.Windows.Forms.AccessibleRole.Window
        Me.barTopDockSite.BackgroundImageAlpha = CType(255, Byte)
        Me.barTopDockSite.Dock = System.Windows.Forms.DockStyle.Top
        Me.barTopDockSite.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.barTopDockSite.Location = New System.Drawing.Point(0, 0)
        Me.barTopDockSite.Name = "barTopDockSite"
        Me.barTopDockSite.Size = New System.Drawing.Size(808, 63)
        Me.barTopDockSite.TabIndex = 16
        Me.barTopDockSite.TabStop = False
        '
        'HeaderControl
        '
        Me.HeaderControl.Dock = System.Windows.Forms.DockStyle.Top
        Me.HeaderControl.DockPadding.Bottom = 1
        Me.HeaderControl.DockPadding.Left = 1
        Me.HeaderControl.DockPadding.Right = 1
        Me.HeaderControl.DockPadding.Top = 24
        Me.HeaderControl.HeaderFont = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HeaderControl.Location = New System.Drawing.Point(0, 63)
        Me.HeaderControl.Name = "HeaderControl"
        Me.HeaderControl.Size = New System.Drawing.Size(808, 23)
        Me.HeaderControl.TabIndex = 27
        Me.HeaderControl.Text = "Welcome to @WorkTools"
        '
        'XpTaskPanel1
        '
        Me.XpTaskPanel1.AutoScroll = True
        Me.XpTaskPanel1.BackColor = System.Drawing.Color.Transparent
        Me.XpTaskPanel1.Controls.Add(Me.MoveInTask)
        Me.XpTaskPanel1.Controls.Add(Me.LeaseExpiresTask)
        Me.XpTaskPanel1.Controls.Add(Me.moveOutTask)
        Me.XpTaskPanel1.Controls.Add(Me.XpTaskBox1)
        Me.XpTaskPanel1.Controls.Add(Me.XpTaskBox2)
        Me.XpTaskPanel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.XpTaskPanel1.DockPadding.Bottom = 8
        Me.XpTaskPanel1.DockPadding.Left = 8
        Me.XpTaskPanel1.DockPadding.Right = 8
        Me.XpTaskPanel1.Location = New System.Drawing.Point(0, 86)
        Me.XpTaskPanel1.Name = "XpTaskPanel1"
        Me.XpTaskPanel1.Size = New System.Drawing.Size(176, 502)
        Me.XpTaskPanel1.TabIndex = 28
        '
        'MoveInTask
        '
        Me.MoveInTask.BackColor = System.Drawing.Color.Transparent
        Me.MoveInTask.Controls.Add(Me.MoveInButton)
        Me.MoveInTask.Controls.Add(Me.ListBox7)
        Me.MoveInTask.Controls.Add(Me.ListBox8)
        Me.MoveInTask.Dock = System.Windows.Forms.DockStyle.Top
        Me.MoveInTask.DockPadding.Bottom = 4
        Me.MoveInTask.DockPadding.Left = 4
        Me.MoveInTask.DockPadding.Right = 4
        Me.MoveInTask.DockPadding.Top = 44
        Me.MoveInTask.HeaderText = "Move-in"
        Me.MoveInTask.Icon = CType(resources.GetObject("MoveInTask.Icon"), System.Drawing.Icon)
        Me.MoveInTask.Location = New System.Drawing.Point(8, 728)
        Me.MoveInTask.Name = "MoveInTask"
        Me.MoveInTask.Size = New System.Drawing.Size(143, 176)
        Me.MoveInTask.TabIndex = 12
        '
        'MoveInButton
        '
        Me.MoveInButton.AdjustImageLocation = New System.Drawing.Point(0, 0)
        Me.MoveInButton.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BalloonTip1.SetBalloonCaption(Me.MoveInButton, "Move Tenant(s) In")
        Me.BalloonTip1.SetBalloonText(Me.MoveInButton, "Click on this button to move the individuals you have selected immediately.")
        Me.MoveInButton.BtnShape = MyXPButton.emunType.BtnShape.Rectangle
        Me.MoveInButton.BtnStyle = MyXPButton.emunType.XPStyle.Default
        Me.MoveInButton.Location = New System.Drawing.Point(9, 144)
        Me.MoveInButton.Name = "MoveInButton"
        Me.MoveInButton.Size = New System.Drawing.Size(125, 23)
        Me.MoveInButton.TabIndex = 4
        Me.MoveInButton.Text = "Move Tenant(s) In"
        '
        'ListBox7
        '
        Me.ListBox7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ListBox7.ItemHeight = 14
        Me.ListBox7.Location = New System.Drawing.Point(96, 48)
        Me.ListBox7.Name = "ListBox7"
        Me.ListBox7.SelectionMode = System.Windows.Forms.SelectionMode.None
        Me.ListBox7.Size = New System.Drawing.Size(40, 14)
        Me.ListBox7.TabIndex = 3
        Me.ListBox7.Visible = False
        '
        'ListBox8
        '
        Me.ListBox8.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.BalloonTip1.SetBalloonCaption(Me.ListBox8, "Move-in Individuals")
        Me.BalloonTip1.SetBalloonText(Me.ListBox8, "Highlight the individuals you wish to move-in immediately.")
        Me.ListBox8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ListBox8.HorizontalScrollbar = True
        Me.ListBox8.ItemHeight = 14
        Me.ListBox8.Location = New System.Drawing.Point(9, 48)
        Me.ListBox8.Name = "ListBox8"
        Me.ListBox8.SelectionMode = System.Windows.Forms.SelectionMode.MultiExtended
        Me.ListBox8.Size = New System.Drawing.Size(125, 98)
        Me.ListBox8.TabIndex = 1
        '
        'LeaseExpiresTask
        '
        Me.LeaseExpiresTask.BackColor = System.Drawing.Color.Transparent
        Me.LeaseExpiresTask.Controls.Add(Me.ListBox5)
        Me.LeaseExpiresTask.Controls.Add(Me.ListBox6)
        Me.LeaseExpiresTask.Dock = System.Windows.Forms.DockStyle.Top
        Me.LeaseExpiresTask.DockPadding.Bottom = 4
        Me.LeaseExpiresTask.DockPadding.Left = 4
        Me.LeaseExpiresTask.DockPadding.Right = 4
        Me.LeaseExpiresTask.DockPadding.Top = 44
        Me.LeaseExpiresTask.HeaderText = "Lease Expires"
        Me.LeaseExpiresTask.Icon = CType(resources.GetObject("LeaseExpiresTask.Icon"), System.Drawing.Icon)
        Me.LeaseExpiresTask.Location = New System.Drawing.Point(8, 552)
        Me.LeaseExpiresTask.Name = "LeaseExpiresTask"
        Me.LeaseExpiresTask.Size = New System.Drawing.Size(143, 176)
        Me.LeaseExpiresTask.TabIndex = 11
        '
        'ListBox5
        '
        Me.ListBox5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ListBox5.ItemHeight = 14
        Me.ListBox5.Location = New System.Drawing.Point(8, 48)
        Me.ListBox5.Name = "ListBox5"
        Me.ListBox5.SelectionMode = System.Windows.Forms.SelectionMode.None
        Me.ListBox5.Size = New System.Drawing.Size(40, 14)
        Me.ListBox5.TabIndex = 3
        Me.ListBox5.Visible = False
        '
        'ListBox6
        '
        Me.ListBox6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.BalloonTip1.SetBalloonCaption(Me.ListBox6, "Lease Expires")
        Me.BalloonTip1.SetBalloonText(Me.ListBox6, "A list of individuals whose lease will be expiring within the next 5 days.")
        Me.ListBox6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ListBox6.HorizontalScrollbar = True
        Me.ListBox6.ItemHeight = 14
        Me.ListBox6.Location = New System.Drawing.Point(9, 48)
        Me.ListBox6.Name = "ListBox6"
        Me.ListBox6.SelectionMode = System.Windows.Forms.SelectionMode.None
        Me.ListBox6.Size = New System.Drawing.Size(125, 112)
        Me.ListBox6.TabIndex = 1
        '
        'moveOutTask
        '
        Me.moveOutTask.BackColor = System.Drawing.Color.Transparent
        Me.moveOutTask.Controls.Add(Me.MoveOutButton)
        Me.moveOutTask.Controls.Add(Me.ListBox4)
        Me.moveOutTask.Controls.Add(Me.ListBox3)
        Me.moveOutTask.Dock = System.Windows.Forms.DockStyle.Top
        Me.moveOutTask.DockPadding.Bottom = 4
        Me.moveOutTask.DockPadding.Left = 4
        Me.moveOutTask.DockPadding.Right = 4
        Me.moveOutTask.DockPadding.Top = 44
        Me.moveOutTask.HeaderText = "Move-out"
        Me.moveOutTask.Icon = CType(resources.GetObject("moveOutTask.Icon"), System.Drawing.Icon)
        Me.moveOutTask.Location = New System.Drawing.Point(8, 376)
        Me.moveOutTask.Name = "moveOutTask"
        Me.moveOutTask.Size = New System.Drawing.Size(143, 176)
        Me.moveOutTask.TabIndex = 10
        '
        'MoveOutButton
        '
        Me.MoveOutButton.AdjustImageLocation = New System.Drawing.Point(0, 0)
        Me.MoveOutButton.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BalloonTip1.SetBalloonCaption(Me.MoveOutButton, "Move Tenant(s) Out")
        Me.BalloonTip1.SetBalloonText(Me.MoveOutButton, "Click on this button to move all of these individuals out immediately.")
        Me.MoveOutButton.BtnShape = MyXPButton.emunType.BtnShape.Rectangle
        Me.MoveOutButton.BtnStyle = MyXPButton.emunType.XPStyle.Default
        Me.MoveOutButton.Location = New System.Drawing.Point(9, 144)
        Me.MoveOutButton.Name = "MoveOutButton"
        Me.MoveOutButton.Size = New System.Drawing.Size(125, 23)
        Me.MoveOutButton.TabIndex = 4
        Me.MoveOutButton.Text = "Move Tenant(s) Out"
        '
        'ListBox4
        '
        Me.ListBox4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ListBox4.ItemHeight = 14
        Me.ListBox4.Location = New System.Drawing.Point(8, 48)
        Me.ListBox4.Name = "ListBox4"
        Me.ListBox4.SelectionMode = System.Windows.Forms.SelectionMode.None
        Me.ListBox4.Size = New System.Drawing.Size(40, 14)
        Me.ListBox4.TabIndex = 3
        Me.ListBox4.Visible = False
        '
        'ListBox3
        '
        Me.ListBox3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.BalloonTip1.SetBalloonCaption(Me.ListBox3, "Move-out")
        Me.BalloonTip1.SetBalloonText(Me.ListBox3, "A list of units that includes there lease expiration date.")
        Me.ListBox3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ListBox3.HorizontalScrollbar = True
        Me.ListBox3.ItemHeight = 14
        Me.ListBox3.Location = New System.Drawing.Point(9, 48)
        Me.ListBox3.Name = "ListBox3"
        Me.ListBox3.SelectionMode = System.Windows.Forms.SelectionMode.None
        Me.ListBox3.Size = New System.Drawing.Size(125, 98)
        Me.ListBox3.TabIndex = 1
        '
        'XpTaskBox1
        '
        Me.XpTaskBox1.BackColor = System.Drawing.Color.Transparent
        Me.XpTaskBox1.Controls.Add(Me.ListBox2)
        Me.XpTaskBox1.Controls.Add(Me.MyXPButton1)
        Me.XpTaskBox1.Controls.Add(Me.ListBox1)
        Me.XpTaskBox1.Dock = System.Windows.Forms.DockStyle.Top
        Me.XpTaskBox1.DockPadding.Bottom = 4
        Me.XpTaskBox1.DockPadding.Left = 4
        Me.XpTaskBox1.DockPadding.Right = 4
        Me.XpTaskBox1.DockPadding.Top = 44
        Me.XpTaskBox1.HeaderText = "Rent Roll"
        Me.XpTaskBox1.Icon = CType(resources.GetObject("XpTaskBox1.Icon"), System.Drawing.Icon)
        Me.XpTaskBox1.Location = New System.Drawing.Point(8, 168)
        Me.XpTaskBox1.Name = "XpTaskBox1"
        Me.XpTaskBox1.Size = New System.Drawing.Size(143, 208)
        Me.XpTaskBox1.TabIndex = 9
        '
        'ListBox2
        '
        Me.ListBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ListBox2.ItemHeight = 14
        Me.ListBox2.Location = New System.Drawing.Point(8, 41)
        Me.ListBox2.Name = "ListBox2"
        Me.ListBox2.SelectionMode = System.Windows.Forms.SelectionMode.None
        Me.ListBox2.Size = New System.Drawing.Size(40, 14)
        Me.ListBox2.TabIndex = 2
        Me.ListBox2.Visible = False
        '
        'MyXPButton1
        '
        Me.MyXPButton1.AdjustImageLocation = New System.Drawing.Point(0, 0)
        Me.MyXPButton1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BalloonTip1.SetBalloonCaption(Me.MyXPButton1, "Apply Rent to Units")
        Me.BalloonTip1.SetBalloonText(Me.MyXPButton1, "Click on this button to perform a rent roll for the currently accruing month.")
        Me.MyXPButton1.BtnShape = MyXPButton.emunType.BtnShape.Rectangle
        Me.MyXPButton1.BtnStyle = MyXPButton.emunType.XPStyle.Default
        Me.MyXPButton1.Location = New System.Drawing.Point(8, 176)
        Me.MyXPButton1.Name = "MyXPButton1"
        Me.MyXPButton1.Size = New System.Drawing.Size(125, 23)
        Me.MyXPButton1.TabIndex = 1
        Me.MyXPButton1.Text = "Apply Rent to Units"
        '
        'ListBox1
        '
        Me.ListBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.BalloonTip1.SetBalloonCaption(Me.ListBox1, "Rent Roll")
        Me.BalloonTip1.SetBalloonText(Me.ListBox1, "This is a list of units for this property.")
        Me.ListBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ListBox1.HorizontalScrollbar = True
        Me.ListBox1.ItemHeight = 14
        Me.ListBox1.Location = New System.Drawing.Point(8, 48)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.SelectionMode = System.Windows.Forms.SelectionMode.None
        Me.ListBox1.Size = New System.Drawing.Size(125, 126)
        Me.ListBox1.TabIndex = 0
        '
        'XpTaskBox2
        '
        Me.XpTaskBox2.BackColor = System.Drawing.Color.Transparent
        Me.XpTaskBox2.Controls.Add(Me.VisitSite)
        Me.XpTaskBox2.Controls.Add(Me.DateLink2)
        Me.XpTaskBox2.Controls.Add(Me.DateLink1)
        Me.XpTaskBox2.Dock = System.Windows.Forms.DockStyle.Top
        Me.XpTaskBox2.DockPadding.Bottom = 4
        Me.XpTaskBox2.DockPadding.Left = 4
        Me.XpTaskBox2.DockPadding.Right = 4
        Me.XpTaskBox2.DockPadding.Top = 44
        Me.XpTaskBox2.HeaderText = "Message(s)"
        Me.XpTaskBox2.Icon = CType(resources.GetObject("XpTaskBox2.Icon"), System.Drawing.Icon)
        Me.XpTaskBox2.Location = New System.Drawing.Point(8, 0)
        Me.XpTaskBox2.Name = "XpTaskBox2"
        Me.XpTaskBox2.Size = New System.Drawing.Size(143, 168)
        Me.XpTaskBox2.TabIndex = 3
        '
        'VisitSite
        '
        Me.VisitSite.BackColor = System.Drawing.Color.Transparent
        Me.VisitSite.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VisitSite.Image = CType(resources.GetObject("VisitSite.Image"), System.Drawing.Image)
        Me.VisitSite.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.VisitSite.LinkArea = New System.Windows.Forms.LinkArea(4, 17)
        Me.VisitSite.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.VisitSite.LinkColor = System.Drawing.Color.Black
        Me.VisitSite.Location = New System.Drawing.Point(8, 48)
        Me.VisitSite.Name = "VisitSite"
        Me.VisitSite.Size = New System.Drawing.Size(120, 16)
        Me.VisitSite.TabIndex = 5
        Me.VisitSite.TabStop = True
        Me.VisitSite.Text = "    Visit our website"
        Me.VisitSite.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.VisitSite.VisitedLinkColor = System.Drawing.Color.Black
        '
        'DateLink2
        '
        Me.DateLink2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DateLink2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateLink2.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.DateLink2.LinkColor = System.Drawing.Color.Black
        Me.DateLink2.Location = New System.Drawing.Point(8, 120)
        Me.DateLink2.Name = "DateLink2"
        Me.DateLink2.Size = New System.Drawing.Size(127, 40)
        Me.DateLink2.TabIndex = 1
        Me.DateLink2.Visible = False
        Me.DateLink2.VisitedLinkColor = System.Drawing.Color.Black
        '
        'DateLink1
        '
        Me.DateLink1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DateLink1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateLink1.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.DateLink1.LinkColor = System.Drawing.Color.Black
        Me.DateLink1.Location = New System.Drawing.Point(8, 72)
        Me.DateLink1.Name = "DateLink1"
        Me.DateLink1.Size = New System.Drawing.Size(127, 40)
        Me.DateLink1.TabIndex = 0
        Me.DateLink1.Visible = False
        Me.DateLink1.VisitedLinkColor = System.Drawing.Color.Black
        '
        'Splitter1
        '
        Me.Splitter1.Location = New System.Drawing.Point(176, 86)
        Me.Splitter1.Name = "Splitter1"
        Me.Splitter1.Size = New System.Drawing.Size(3, 502)
        Me.Splitter1.TabIndex = 29
        Me.Splitter1.TabStop = False
        '
        'Startup
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.Gray
        Me.ClientSize = New System.Drawing.Size(808, 606)
        Me.Controls.Add(Me.Splitter1)
        Me.Controls.Add(Me.XpTaskPanel1)
        Me.Controls.Add(Me.HeaderControl)
        Me.Controls.Add(Me.barLeftDockSite)
        Me.Controls.Add(Me.barRightDockSite)
        Me.Controls.Add(Me.barTopDockSite)
        Me.Controls.Add(Me.barBottomDockSite)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Startup"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.XpTaskPanel1.ResumeLayout(False)
        Me.MoveInTask.ResumeLayout(False)
        Me.LeaseExpiresTask.ResumeLayout(False)
        Me.moveOutTask.ResumeLayout(False)
        Me.XpTaskBox1.ResumeLayout(False)
        Me.XpTaskBox2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
