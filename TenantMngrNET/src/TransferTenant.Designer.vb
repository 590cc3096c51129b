<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TransferTenant
    Inherits System.Windows.Forms.Form

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    Friend WithEvents Close_Button As MyXPButton.MyXPButton
    Friend WithEvents ListBox4 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox3 As System.Windows.Forms.ListBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox2 As System.Windows.Forms.ListBox
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ListBox6 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox5 As System.Windows.Forms.ListBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TransferTab As System.Windows.Forms.TabControl
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents rent As AcctControls.MaskedTextBox
    Friend WithEvents deposit As AcctControls.MaskedTextBox
    Friend WithEvents petdeposit As AcctControls.MaskedTextBox
    Friend WithEvents prorateddeposit As AcctControls.MaskedTextBox
    Friend WithEvents adults As AcctControls.MaskedTextBox
    Friend WithEvents children As AcctControls.MaskedTextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents movein As LumiSoft.UI.Controls.WDatePicker.WDatePicker
    Friend WithEvents leasebegins As LumiSoft.UI.Controls.WDatePicker.WDatePicker
    Friend WithEvents leaseexpires As LumiSoft.UI.Controls.WDatePicker.WDatePicker
    Friend WithEvents signedlease As LumiSoft.UI.Controls.WDatePicker.WDatePicker
    Friend WithEvents leaseterm As LumiSoft.UI.Controls.WComboBox
    Friend WithEvents TransferType As LumiSoft.UI.Controls.WComboBox
    Friend WithEvents Save_Button As MyXPButton.MyXPButton
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents noticegiven As LumiSoft.UI.Controls.WComboBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents noticecancelled As LumiSoft.UI.Controls.WComboBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents forwardstate As LumiSoft.UI.Controls.WComboBox
    Friend WithEvents moveoutdate As LumiSoft.UI.Controls.WDatePicker.WDatePicker
    Friend WithEvents noticedate As LumiSoft.UI.Controls.WDatePicker.WDatePicker
    Friend WithEvents BalloonTip1 As DevComponents.DotNetBar.BalloonTip
    Friend WithEvents forwardzip As AcctControls.MaskedTextBox
    Friend WithEvents securitycode As System.Windows.Forms.TextBox
    Friend WithEvents leaseagent As System.Windows.Forms.TextBox
    Friend WithEvents forwardaddr1 As System.Windows.Forms.TextBox
    Friend WithEvents forwardaddr2 As System.Windows.Forms.TextBox
    Friend WithEvents forwardcity As System.Windows.Forms.TextBox
    Friend WithEvents MoveInImmed As System.Windows.Forms.CheckBox

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(TransferTenant))
        Me.Close_Button = New MyXPButton.MyXPButton
        Me.ListBox4 = New System.Windows.Forms.ListBox
        Me.ListBox3 = New System.Windows.Forms.ListBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.ListBox1 = New System.Windows.Forms.ListBox
        Me.ListBox2 = New System.Windows.Forms.ListBox
        Me.TransferTab = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.TransferType = New LumiSoft.UI.Controls.WComboBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.ListBox6 = New System.Windows.Forms.ListBox
        Me.ListBox5 = New System.Windows.Forms.ListBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.securitycode = New System.Windows.Forms.TextBox
        Me.leaseagent = New System.Windows.Forms.TextBox
        Me.leaseterm = New LumiSoft.UI.Controls.WComboBox
        Me.signedlease = New LumiSoft.UI.Controls.WDatePicker.WDatePicker
        Me.leaseexpires = New LumiSoft.UI.Controls.WDatePicker.WDatePicker
        Me.leasebegins = New LumiSoft.UI.Controls.WDatePicker.WDatePicker
        Me.movein = New LumiSoft.UI.Controls.WDatePicker.WDatePicker
        Me.children = New AcctControls.MaskedTextBox
        Me.adults = New AcctControls.MaskedTextBox
        Me.prorateddeposit = New AcctControls.MaskedTextBox
        Me.petdeposit = New AcctControls.MaskedTextBox
        Me.deposit = New AcctControls.MaskedTextBox
        Me.rent = New AcctControls.MaskedTextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.MoveInImmed = New System.Windows.Forms.CheckBox
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.forwardzip = New AcctControls.MaskedTextBox
        Me.forwardcity = New System.Windows.Forms.TextBox
        Me.forwardaddr2 = New System.Windows.Forms.TextBox
        Me.forwardaddr1 = New System.Windows.Forms.TextBox
        Me.noticedate = New LumiSoft.UI.Controls.WDatePicker.WDatePicker
        Me.moveoutdate = New LumiSoft.UI.Controls.WDatePicker.WDatePicker
        Me.forwardstate = New LumiSoft.UI.Controls.WComboBox
        Me.noticecancelled = New LumiSoft.UI.Controls.WComboBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.noticegiven = New LumiSoft.UI.Controls.WComboBox
        Me.Save_Button = New MyXPButton.MyXPButton
        Me.BalloonTip1 = New DevComponents.DotNetBar.BalloonTip
        Me.TransferTab.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.TransferType, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.leaseterm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.signedlease, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.leaseexpires, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.leasebegins, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.movein, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        CType(Me.noticedate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.moveoutdate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.forwardstate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.noticecancelled, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.noticegiven, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Close_Button
        '
        Me.Close_Button.AdjustImageLocation = New System.Drawing.Point(0, 0)
        Me.Close_Button.Anchor = (CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles))
        Me.BalloonTip1.SetBalloonCaption(Me.Close_Button, "Close Button")
        Me.BalloonTip1.SetBalloonText(Me.Close_Button, "Click on this button to close the window and cancel the changes made.")
        Me.Close_Button.BtnShape = MyXPButton.emunType.BtnShape.Ellipse
        Me.Close_Button.BtnStyle = MyXPButton.emunType.XPStyle.Wvista
        Me.Close_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close_Button.Location = New System.Drawing.Point(440, 432)
        Me.Close_Button.Name = "Close_Button"
        Me.Close_Button.Size = New System.Drawing.Size(80, 24)
        Me.Close_Button.TabIndex = 301
        Me.Close_Button.Text = "&Close"
        '
        'ListBox4
        '
        Me.ListBox4.Location = New System.Drawing.Point(32, 80)
        Me.ListBox4.Name = "ListBox4"
        Me.ListBox4.Size = New System.Drawing.Size(48, 17)
        Me.ListBox4.TabIndex = 823
        Me.ListBox4.Visible = False
        '
        'ListBox3
        '
        Me.ListBox3.Location = New System.Drawing.Point(32, 64)
        Me.ListBox3.Name = "ListBox3"
        Me.ListBox3.Size = New System.Drawing.Size(48, 30)
        Me.ListBox3.TabIndex = 822
        Me.ListBox3.Visible = False
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(16, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(80, 16)
        Me.Label1.TabIndex = 820
        Me.Label1.Text = "Select Tenant:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ListBox1
        '
        Me.ListBox1.Anchor = (CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles))
        Me.BalloonTip1.SetBalloonCaption(Me.ListBox1, "Select Tenant")
        Me.BalloonTip1.SetBalloonText(Me.ListBox1, "Select the individual you wish to transfer in or out of a unit.")
        Me.ListBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBox1.Location = New System.Drawing.Point(104, 16)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(416, 106)
        Me.ListBox1.TabIndex = 1
        '
        'ListBox2
        '
        Me.ListBox2.Location = New System.Drawing.Point(32, 56)
        Me.ListBox2.Name = "ListBox2"
        Me.ListBox2.Size = New System.Drawing.Size(48, 30)
        Me.ListBox2.TabIndex = 821
        Me.ListBox2.Visible = False
        '
        'TransferTab
        '
        Me.TransferTab.Anchor = (CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles))
        Me.TransferTab.Controls.Add(Me.TabPage1)
        Me.TransferTab.Controls.Add(Me.TabPage4)
        Me.TransferTab.Controls.Add(Me.TabPage2)
        Me.TransferTab.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TransferTab.Location = New System.Drawing.Point(16, 136)
        Me.TransferTab.Name = "TransferTab"
        Me.TransferTab.SelectedIndex = 0
        Me.TransferTab.Size = New System.Drawing.Size(504, 288)
        Me.TransferTab.TabIndex = 2
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Panel1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(496, 259)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "General"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.TransferType)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.ListBox6)
        Me.Panel1.Controls.Add(Me.ListBox5)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(496, 259)
        Me.Panel1.TabIndex = 1
        '
        'TransferType
        '
        Me.BalloonTip1.SetBalloonCaption(Me.TransferType, "Transfer")
        Me.BalloonTip1.SetBalloonText(Me.TransferType, "Select the approved action you wish to perform.")
        Me.TransferType.DropDownWidth = 208
        Me.TransferType.Location = New System.Drawing.Point(112, 16)
        Me.TransferType.Name = "TransferType"
        Me.TransferType.SelectedIndex = -1
        Me.TransferType.Size = New System.Drawing.Size(208, 20)
        Me.TransferType.TabIndex = 3
        Me.TransferType.UseStaticViewStyle = True
        Me.TransferType.VisibleItems = 10
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(8, 40)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(88, 23)
        Me.Label6.TabIndex = 835
        Me.Label6.Text = "Current Unit:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(112, 40)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(272, 23)
        Me.Label5.TabIndex = 834
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ListBox6
        '
        Me.ListBox6.Location = New System.Drawing.Point(32, 80)
        Me.ListBox6.Name = "ListBox6"
        Me.ListBox6.Size = New System.Drawing.Size(48, 30)
        Me.ListBox6.TabIndex = 833
        Me.ListBox6.Visible = False
        '
        'ListBox5
        '
        Me.BalloonTip1.SetBalloonCaption(Me.ListBox5, "Select Unit")
        Me.BalloonTip1.SetBalloonText(Me.ListBox5, "Select the unit you wish to move this individual into.")
        Me.ListBox5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBox5.Location = New System.Drawing.Point(112, 64)
        Me.ListBox5.Name = "ListBox5"
        Me.ListBox5.Size = New System.Drawing.Size(328, 171)
        Me.ListBox5.TabIndex = 4
        Me.ListBox5.Visible = False
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(40, 16)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(56, 23)
        Me.Label3.TabIndex = 830
        Me.Label3.Text = "Transfer:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Panel2)
        Me.TabPage2.Location = New System.Drawing.Point(4, 25)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(496, 259)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Move-in"
        Me.TabPage2.Visible = False
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.securitycode)
        Me.Panel2.Controls.Add(Me.leaseagent)
        Me.Panel2.Controls.Add(Me.leaseterm)
        Me.Panel2.Controls.Add(Me.signedlease)
        Me.Panel2.Controls.Add(Me.leaseexpires)
        Me.Panel2.Controls.Add(Me.leasebegins)
        Me.Panel2.Controls.Add(Me.movein)
        Me.Panel2.Controls.Add(Me.children)
        Me.Panel2.Controls.Add(Me.adults)
        Me.Panel2.Controls.Add(Me.prorateddeposit)
        Me.Panel2.Controls.Add(Me.petdeposit)
        Me.Panel2.Controls.Add(Me.deposit)
        Me.Panel2.Controls.Add(Me.rent)
        Me.Panel2.Controls.Add(Me.Label17)
        Me.Panel2.Controls.Add(Me.Label16)
        Me.Panel2.Controls.Add(Me.Label15)
        Me.Panel2.Controls.Add(Me.Label14)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.Label13)
        Me.Panel2.Controls.Add(Me.Label12)
        Me.Panel2.Controls.Add(Me.Label11)
        Me.Panel2.Controls.Add(Me.Label10)
        Me.Panel2.Controls.Add(Me.Label9)
        Me.Panel2.Controls.Add(Me.Label8)
        Me.Panel2.Controls.Add(Me.Label7)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Controls.Add(Me.MoveInImmed)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(496, 259)
        Me.Panel2.TabIndex = 0
        '
        'securitycode
        '
        Me.BalloonTip1.SetBalloonCaption(Me.securitycode, "Security Code")
        Me.BalloonTip1.SetBalloonText(Me.securitycode, "Enter in the security code.")
        Me.securitycode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.securitycode.Location = New System.Drawing.Point(360, 88)
        Me.securitycode.MaxLength = 10
        Me.securitycode.Name = "securitycode"
        Me.securitycode.Size = New System.Drawing.Size(120, 20)
        Me.securitycode.TabIndex = 113
        Me.securitycode.Text = ""
        '
        'leaseagent
        '
        Me.BalloonTip1.SetBalloonCaption(Me.leaseagent, "Lease Agent")
        Me.BalloonTip1.SetBalloonText(Me.leaseagent, "Enter in the name of leasing agent.")
        Me.leaseagent.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.leaseagent.Location = New System.Drawing.Point(360, 64)
        Me.leaseagent.MaxLength = 30
        Me.leaseagent.Name = "leaseagent"
        Me.leaseagent.Size = New System.Drawing.Size(120, 20)
        Me.leaseagent.TabIndex = 112
        Me.leaseagent.Text = ""
        '
        'leaseterm
        '
        Me.BalloonTip1.SetBalloonCaption(Me.leaseterm, "Lease term")
        Me.BalloonTip1.SetBalloonText(Me.leaseterm, "Select the length of the lease, in months.")
        Me.leaseterm.DropDownWidth = 48
        Me.leaseterm.Location = New System.Drawing.Point(120, 112)
        Me.leaseterm.Name = "leaseterm"
        Me.leaseterm.SelectedIndex = -1
        Me.leaseterm.Size = New System.Drawing.Size(48, 20)
        Me.leaseterm.TabIndex = 105
        Me.leaseterm.UseStaticViewStyle = True
        Me.leaseterm.VisibleItems = 10
        '
        'signedlease
        '
        Me.BalloonTip1.SetBalloonCaption(Me.signedlease, "Signed Lease")
        Me.BalloonTip1.SetBalloonText(Me.signedlease, "Select the date that the lease was signed by this individual.")
        Me.signedlease.Location = New System.Drawing.Point(120, 40)
        Me.signedlease.Name = "signedlease"
        Me.signedlease.TabIndex = 102
        Me.signedlease.Value = New Date(2004, 9, 12, 0, 0, 0, 0)
        '
        'leaseexpires
        '
        Me.BalloonTip1.SetBalloonCaption(Me.leaseexpires, "Lease Expires")
        Me.BalloonTip1.SetBalloonText(Me.leaseexpires, "Select the date that the lease expires for this individual.")
        Me.leaseexpires.Location = New System.Drawing.Point(120, 64)
        Me.leaseexpires.Name = "leaseexpires"
        Me.leaseexpires.TabIndex = 103
        Me.leaseexpires.Value = New Date(2004, 9, 12, 0, 0, 0, 0)
        '
        'leasebegins
        '
        Me.BalloonTip1.SetBalloonCaption(Me.leasebegins, "Lease Begins")
        Me.BalloonTip1.SetBalloonText(Me.leasebegins, "Select the date that the lease begins for this individual.")
        Me.leasebegins.Location = New System.Drawing.Point(120, 88)
        Me.leasebegins.Name = "leasebegins"
        Me.leasebegins.TabIndex = 104
        Me.leasebegins.Value = New Date(2004, 9, 12, 0, 0, 0, 0)
        '
        'movein
        '
        Me.BalloonTip1.SetBalloonCaption(Me.movein, "Move-in Date")
        Me.BalloonTip1.SetBalloonText(Me.movein, "Select the date this individual will be moving into the unit.")
        Me.movein.Location = New System.Drawing.Point(120, 16)
        Me.movein.Name = "movein"
        Me.movein.TabIndex = 101
        Me.movein.Value = New Date(2004, 9, 12, 0, 0, 0, 0)
        '
        'children
        '
        Me.BalloonTip1.SetBalloonCaption(Me.children, "Children")
        Me.BalloonTip1.SetBalloonText(Me.children, "Enter in the number of children that will be moving in with this individual.")
        Me.children.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.children.Location = New System.Drawing.Point(360, 40)
        Me.children.MaskType = AcctControls.MaskedTextBox.MaskedTypes.Digit
        Me.children.MaxLength = 2
        Me.children.Name = "children"
        Me.children.Size = New System.Drawing.Size(48, 20)
        Me.children.TabIndex = 111
        Me.children.Text = ""
        '
        'adults
        '
        Me.BalloonTip1.SetBalloonCaption(Me.adults, "Adults")
        Me.BalloonTip1.SetBalloonText(Me.adults, "Enter in the number of adults that will be moving in with this individual.")
        Me.adults.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.adults.Location = New System.Drawing.Point(360, 16)
        Me.adults.MaskType = AcctControls.MaskedTextBox.MaskedTypes.Digit
        Me.adults.MaxLength = 2
        Me.adults.Name = "adults"
        Me.adults.Size = New System.Drawing.Size(48, 20)
        Me.adults.TabIndex = 110
        Me.adults.Text = ""
        '
        'prorateddeposit
        '
        Me.BalloonTip1.SetBalloonCaption(Me.prorateddeposit, "Pro-rated Rent")
        Me.BalloonTip1.SetBalloonText(Me.prorateddeposit, "Enter in the pro-rated rent with individual will need to pay for the first month." & _
        "")
        Me.prorateddeposit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.prorateddeposit.Location = New System.Drawing.Point(120, 208)
        Me.prorateddeposit.MaskType = AcctControls.MaskedTextBox.MaskedTypes.Currency
        Me.prorateddeposit.MaxLength = 12
        Me.prorateddeposit.Name = "prorateddeposit"
        Me.prorateddeposit.Size = New System.Drawing.Size(80, 20)
        Me.prorateddeposit.TabIndex = 109
        Me.prorateddeposit.Text = ""
        '
        'petdeposit
        '
        Me.BalloonTip1.SetBalloonCaption(Me.petdeposit, "Pet Deposit")
        Me.BalloonTip1.SetBalloonText(Me.petdeposit, "Enter in the pet deposit amount that this individual will need to pay.")
        Me.petdeposit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.petdeposit.Location = New System.Drawing.Point(120, 184)
        Me.petdeposit.MaskType = AcctControls.MaskedTextBox.MaskedTypes.Currency
        Me.petdeposit.MaxLength = 12
        Me.petdeposit.Name = "petdeposit"
        Me.petdeposit.Size = New System.Drawing.Size(80, 20)
        Me.petdeposit.TabIndex = 108
        Me.petdeposit.Text = ""
        '
        'deposit
        '
        Me.BalloonTip1.SetBalloonCaption(Me.deposit, "Deposit")
        Me.BalloonTip1.SetBalloonText(Me.deposit, "Enter in the deposit that this individual will need to pay.")
        Me.deposit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.deposit.Location = New System.Drawing.Point(120, 160)
        Me.deposit.MaskType = AcctControls.MaskedTextBox.MaskedTypes.Currency
        Me.deposit.MaxLength = 12
        Me.deposit.Name = "deposit"
        Me.deposit.Size = New System.Drawing.Size(80, 20)
        Me.deposit.TabIndex = 107
        Me.deposit.Text = ""
        '
        'rent
        '
        Me.BalloonTip1.SetBalloonCaption(Me.rent, "Rent")
        Me.BalloonTip1.SetBalloonText(Me.rent, "Enter in the rent to be charged each month for this unit.")
        Me.rent.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.rent.Location = New System.Drawing.Point(120, 136)
        Me.rent.MaskType = AcctControls.MaskedTextBox.MaskedTypes.Currency
        Me.rent.MaxLength = 12
        Me.rent.Name = "rent"
        Me.rent.Size = New System.Drawing.Size(80, 20)
        Me.rent.TabIndex = 106
        Me.rent.Text = ""
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(16, 208)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(100, 16)
        Me.Label17.TabIndex = 12
        Me.Label17.Text = "Pro-rated rent:"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(272, 40)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(80, 16)
        Me.Label16.TabIndex = 11
        Me.Label16.Text = "Children:"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(272, 16)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(80, 16)
        Me.Label15.TabIndex = 10
        Me.Label15.Text = "Adults:"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(248, 88)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(104, 16)
        Me.Label14.TabIndex = 9
        Me.Label14.Text = "Security code:"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(256, 64)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(96, 16)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "Lease agent:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(16, 184)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(100, 16)
        Me.Label13.TabIndex = 7
        Me.Label13.Text = "Pet deposit:"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(16, 160)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(100, 16)
        Me.Label12.TabIndex = 6
        Me.Label12.Text = "Deposit:"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(16, 136)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(100, 16)
        Me.Label11.TabIndex = 5
        Me.Label11.Text = "Rent:"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(16, 112)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(100, 16)
        Me.Label10.TabIndex = 4
        Me.Label10.Text = "Lease term:"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(16, 64)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(100, 16)
        Me.Label9.TabIndex = 3
        Me.Label9.Text = "Lease expires:"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(16, 40)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(100, 16)
        Me.Label8.TabIndex = 2
        Me.Label8.Text = "Signed lease:"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(16, 88)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(100, 16)
        Me.Label7.TabIndex = 1
        Me.Label7.Text = "Lease begins:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(16, 16)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(100, 16)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "Move-in date:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'MoveInImmed
        '
        Me.BalloonTip1.SetBalloonCaption(Me.MoveInImmed, "Move-in Immediately")
        Me.BalloonTip1.SetBalloonText(Me.MoveInImmed, "If this box is checked, the system will immediately move this individual into the " & _
        "unit and start to accrue rent on that unit for this individual.")
        Me.MoveInImmed.Checked = True
        Me.MoveInImmed.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MoveInImmed.Location = New System.Drawing.Point(264, 152)
        Me.MoveInImmed.Name = "MoveInImmed"
        Me.MoveInImmed.Size = New System.Drawing.Size(200, 24)
        Me.MoveInImmed.TabIndex = 824
        Me.MoveInImmed.Text = "Move-in immediately"
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage4.Controls.Add(Me.forwardzip)
        Me.TabPage4.Controls.Add(Me.forwardcity)
        Me.TabPage4.Controls.Add(Me.forwardaddr2)
        Me.TabPage4.Controls.Add(Me.forwardaddr1)
        Me.TabPage4.Controls.Add(Me.noticedate)
        Me.TabPage4.Controls.Add(Me.moveoutdate)
        Me.TabPage4.Controls.Add(Me.forwardstate)
        Me.TabPage4.Controls.Add(Me.noticecancelled)
        Me.TabPage4.Controls.Add(Me.Label26)
        Me.TabPage4.Controls.Add(Me.Label25)
        Me.TabPage4.Controls.Add(Me.Label24)
        Me.TabPage4.Controls.Add(Me.Label23)
        Me.TabPage4.Controls.Add(Me.Label22)
        Me.TabPage4.Controls.Add(Me.Label21)
        Me.TabPage4.Controls.Add(Me.Label20)
        Me.TabPage4.Controls.Add(Me.Label19)
        Me.TabPage4.Controls.Add(Me.Label18)
        Me.TabPage4.Controls.Add(Me.noticegiven)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(496, 262)
        Me.TabPage4.TabIndex = 2
        Me.TabPage4.Text = "Move-out"
        Me.TabPage4.Visible = False
        '
        'forwardzip
        '
        Me.BalloonTip1.SetBalloonCaption(Me.forwardzip, "Forward Zip Code")
        Me.BalloonTip1.SetBalloonText(Me.forwardzip, "Enter in the forwarding zip code for this individual.")
        Me.forwardzip.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.forwardzip.Location = New System.Drawing.Point(120, 216)
        Me.forwardzip.MaskType = AcctControls.MaskedTextBox.MaskedTypes.ZipCode
        Me.forwardzip.MaxLength = 10
        Me.forwardzip.Name = "forwardzip"
        Me.forwardzip.Size = New System.Drawing.Size(80, 20)
        Me.forwardzip.TabIndex = 209
        Me.forwardzip.Text = ""
        '
        'forwardcity
        '
        Me.BalloonTip1.SetBalloonCaption(Me.forwardcity, "Forward City")
        Me.BalloonTip1.SetBalloonText(Me.forwardcity, "Enter in the forwarding city for this individual.")
        Me.forwardcity.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.forwardcity.Location = New System.Drawing.Point(120, 168)
        Me.forwardcity.MaxLength = 20
        Me.forwardcity.Name = "forwardcity"
        Me.forwardcity.Size = New System.Drawing.Size(96, 20)
        Me.forwardcity.TabIndex = 207
        Me.forwardcity.Text = ""
        '
        'forwardaddr2
        '
        Me.BalloonTip1.SetBalloonCaption(Me.forwardaddr2, "Forward Address 2")
        Me.BalloonTip1.SetBalloonText(Me.forwardaddr2, "Enter in the forwarding address 2 for this individual.")
        Me.forwardaddr2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.forwardaddr2.Location = New System.Drawing.Point(120, 144)
        Me.forwardaddr2.MaxLength = 35
        Me.forwardaddr2.Name = "forwardaddr2"
        Me.forwardaddr2.Size = New System.Drawing.Size(144, 20)
        Me.forwardaddr2.TabIndex = 206
        Me.forwardaddr2.Text = ""
        '
        'forwardaddr1
        '
        Me.BalloonTip1.SetBalloonCaption(Me.forwardaddr1, "Forward Address 1")
        Me.BalloonTip1.SetBalloonText(Me.forwardaddr1, "Enter in the forwarding address 1 for this individual.")
        Me.forwardaddr1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.forwardaddr1.Location = New System.Drawing.Point(120, 120)
        Me.forwardaddr1.MaxLength = 35
        Me.forwardaddr1.Name = "forwardaddr1"
        Me.forwardaddr1.Size = New System.Drawing.Size(144, 20)
        Me.forwardaddr1.TabIndex = 205
        Me.forwardaddr1.Text = ""
        '
        'noticedate
        '
        Me.BalloonTip1.SetBalloonCaption(Me.noticedate, "Notice Date")
        Me.BalloonTip1.SetBalloonText(Me.noticedate, "Select the date that the notice was given.")
        Me.noticedate.Location = New System.Drawing.Point(120, 72)
        Me.noticedate.Name = "noticedate"
        Me.noticedate.TabIndex = 203
        Me.noticedate.Value = New Date(2004, 9, 12, 0, 0, 0, 0)
        '
        'moveoutdate
        '
        Me.BalloonTip1.SetBalloonCaption(Me.moveoutdate, "Move-out Date")
        Me.BalloonTip1.SetBalloonText(Me.moveoutdate, "Select the date that this individual will, or has, moved out.")
        Me.moveoutdate.Location = New System.Drawing.Point(120, 16)
        Me.moveoutdate.Name = "moveoutdate"
        Me.moveoutdate.TabIndex = 201
        Me.moveoutdate.Value = New Date(2004, 9, 12, 0, 0, 0, 0)
        '
        'forwardstate
        '
        Me.BalloonTip1.SetBalloonCaption(Me.forwardstate, "Forward State")
        Me.BalloonTip1.SetBalloonText(Me.forwardstate, "Enter in the forwarding state for this individual.")
        Me.forwardstate.DropDownWidth = 64
        Me.forwardstate.Location = New System.Drawing.Point(120, 192)
        Me.forwardstate.Name = "forwardstate"
        Me.forwardstate.SelectedIndex = -1
        Me.forwardstate.Size = New System.Drawing.Size(64, 20)
        Me.forwardstate.TabIndex = 208
        Me.forwardstate.VisibleItems = 10
        '
        'noticecancelled
        '
        Me.BalloonTip1.SetBalloonCaption(Me.noticecancelled, "Notice Cancelled")
        Me.BalloonTip1.SetBalloonText(Me.noticecancelled, "Select whether or not the move-out notice was cancelled.")
        Me.noticecancelled.DropDownWidth = 64
        Me.noticecancelled.Location = New System.Drawing.Point(120, 96)
        Me.noticecancelled.Name = "noticecancelled"
        Me.noticecancelled.SelectedIndex = -1
        Me.noticecancelled.Size = New System.Drawing.Size(64, 20)
        Me.noticecancelled.TabIndex = 204
        Me.noticecancelled.VisibleItems = 10
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(16, 16)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(100, 16)
        Me.Label26.TabIndex = 9
        Me.Label26.Text = "Move-out date:"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(16, 168)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(100, 16)
        Me.Label25.TabIndex = 8
        Me.Label25.Text = "Forward city:"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(16, 192)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(100, 16)
        Me.Label24.TabIndex = 7
        Me.Label24.Text = "Forward state:"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(16, 216)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(100, 16)
        Me.Label23.TabIndex = 6
        Me.Label23.Text = "Forward zip:"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(16, 72)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(100, 16)
        Me.Label22.TabIndex = 5
        Me.Label22.Text = "Notice date:"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(16, 96)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(100, 16)
        Me.Label21.TabIndex = 4
        Me.Label21.Text = "Notice cancelled:"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(16, 120)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(100, 16)
        Me.Label20.TabIndex = 3
        Me.Label20.Text = "Forward addr1:"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(16, 144)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(100, 16)
        Me.Label19.TabIndex = 2
        Me.Label19.Text = "Forward addr2:"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(16, 48)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(100, 16)
        Me.Label18.TabIndex = 1
        Me.Label18.Text = "Notice given:"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'noticegiven
        '
        Me.BalloonTip1.SetBalloonCaption(Me.noticegiven, "Notice Given")
        Me.BalloonTip1.SetBalloonText(Me.noticegiven, "Select whether or not this individual gavce a move-out notice.")
        Me.noticegiven.DropDownWidth = 64
        Me.noticegiven.Location = New System.Drawing.Point(120, 48)
        Me.noticegiven.Name = "noticegiven"
        Me.noticegiven.SelectedIndex = -1
        Me.noticegiven.Size = New System.Drawing.Size(64, 20)
        Me.noticegiven.TabIndex = 202
        Me.noticegiven.VisibleItems = 10
        '
        'Save_Button
        '
        Me.Save_Button.AdjustImageLocation = New System.Drawing.Point(0, 0)
        Me.Save_Button.Anchor = (CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles))
        Me.BalloonTip1.SetBalloonCaption(Me.Save_Button, "Save Button")
        Me.BalloonTip1.SetBalloonText(Me.Save_Button, "Click on this button to save the changes you have made.  If there is a conflict wi" & _
        "th transferring with individual, a box will appear asking for further instructio" & _
        "ns.")
        Me.Save_Button.BtnShape = MyXPButton.emunType.BtnShape.Ellipse
        Me.Save_Button.BtnStyle = MyXPButton.emunType.XPStyle.Wvista
        Me.Save_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Save_Button.Location = New System.Drawing.Point(352, 432)
        Me.Save_Button.Name = "Save_Button"
        Me.Save_Button.Size = New System.Drawing.Size(80, 24)
        Me.Save_Button.TabIndex = 300
        Me.Save_Button.Text = "&Save"
        Me.Save_Button.Visible = False
        '
        'TransferTenant
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(544, 470)
        Me.Controls.Add(Me.Save_Button)
        Me.Controls.Add(Me.TransferTab)
        Me.Controls.Add(Me.ListBox4)
        Me.Controls.Add(Me.ListBox3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.ListBox2)
        Me.Controls.Add(Me.Close_Button)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "TransferTenant"
        Me.Text = "Transfer Tenant In/Out"
        Me.TransferTab.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        CType(Me.TransferType, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        CType(Me.leaseterm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.signedlease, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.leaseexpires, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.leasebegins, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.movein, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        CType(Me.noticedate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.moveoutdate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.forwardstate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.noticecancelled, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.noticegiven, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
