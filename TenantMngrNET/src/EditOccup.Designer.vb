Partial Class EditOccup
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ButtonItem1 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem2 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem3 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem4 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Public WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents SSN As AcctControls.MaskedTextBox
    Public WithEvents _Label1_32 As System.Windows.Forms.Label
    Friend WithEvents HomePhone As AcctControls.MaskedTextBox
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents EmpCompany As System.Windows.Forms.TextBox
    Public WithEvents Label10 As System.Windows.Forms.Label
    Public WithEvents Label9 As System.Windows.Forms.Label
    Public WithEvents EmpZip As AcctControls.MaskedTextBox
    Public WithEvents EmpCity As System.Windows.Forms.TextBox
    Public WithEvents EmpAddr1 As System.Windows.Forms.TextBox
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents CellPhone As AcctControls.MaskedTextBox
    Friend WithEvents EmpWorkPhone As AcctControls.MaskedTextBox
    Public WithEvents LastName As System.Windows.Forms.TextBox
    Public WithEvents FirstName As System.Windows.Forms.TextBox
    Public WithEvents _Label1_14 As System.Windows.Forms.Label
    Public WithEvents _Label1_15 As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents _Label1_2 As System.Windows.Forms.Label
    Public WithEvents Panel2 As System.Windows.Forms.Panel
    Public WithEvents AltAddr2 As System.Windows.Forms.TextBox
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents AltZip As AcctControls.MaskedTextBox
    Public WithEvents AltCity As System.Windows.Forms.TextBox
    Public WithEvents AltAddr1 As System.Windows.Forms.TextBox
    Public WithEvents _Label1_31 As System.Windows.Forms.Label
    Public WithEvents _Label1_30 As System.Windows.Forms.Label
    Public WithEvents _Label1_29 As System.Windows.Forms.Label
    Public WithEvents Label23 As System.Windows.Forms.Label
    Public WithEvents Panel3 As System.Windows.Forms.Panel
    Public WithEvents DriverLic As System.Windows.Forms.TextBox
    Public WithEvents Auto1 As System.Windows.Forms.TextBox
    Public WithEvents Auto2 As System.Windows.Forms.TextBox
    Public WithEvents License1 As System.Windows.Forms.TextBox
    Public WithEvents License2 As System.Windows.Forms.TextBox
    Public WithEvents Notes As System.Windows.Forms.TextBox
    Public WithEvents _Label1_28 As System.Windows.Forms.Label
    Public WithEvents _Label1_16 As System.Windows.Forms.Label
    Public WithEvents _Label3_4 As System.Windows.Forms.Label
    Public WithEvents _Label3_3 As System.Windows.Forms.Label
    Public WithEvents _Label1_24 As System.Windows.Forms.Label
    Public WithEvents Panel4 As System.Windows.Forms.Panel
    Public WithEvents _Label1_27 As System.Windows.Forms.Label
    Public WithEvents _Label1_26 As System.Windows.Forms.Label
    Public WithEvents _Label1_25 As System.Windows.Forms.Label
    Public WithEvents _Label1_22 As System.Windows.Forms.Label
    Public WithEvents _Label1_21 As System.Windows.Forms.Label
    Public WithEvents _Label1_20 As System.Windows.Forms.Label
    Public WithEvents _Label1_12 As System.Windows.Forms.Label
    Friend WithEvents Close_Button As MyXPButton.MyXPButton
    Friend WithEvents Save_Button As MyXPButton.MyXPButton
    Friend WithEvents ListBox2 As System.Windows.Forms.ListBox
    Friend WithEvents EmpState As LumiSoft.UI.Controls.WComboBox
    Friend WithEvents AltState As LumiSoft.UI.Controls.WComboBox
    Friend WithEvents Employ As LumiSoft.UI.Controls.WComboBox
    Friend WithEvents ReasonMove As LumiSoft.UI.Controls.WComboBox
    Friend WithEvents MovedFrom As LumiSoft.UI.Controls.WComboBox
    Friend WithEvents MediaSource As LumiSoft.UI.Controls.WComboBox
    Friend WithEvents Income As LumiSoft.UI.Controls.WComboBox
    Friend WithEvents Age As LumiSoft.UI.Controls.WComboBox
    Friend WithEvents TenantType As LumiSoft.UI.Controls.WComboBox
    Friend WithEvents BalloonTip1 As DevComponents.DotNetBar.BalloonTip
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(EditOccup))
        Me.ListBox1 = New System.Windows.Forms.ListBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.ButtonItem1 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem2 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem3 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem4 = New DevComponents.DotNetBar.ButtonItem
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.EmpState = New LumiSoft.UI.Controls.WComboBox
        Me.SSN = New AcctControls.MaskedTextBox
        Me._Label1_32 = New System.Windows.Forms.Label
        Me.HomePhone = New AcctControls.MaskedTextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.EmpCompany = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.EmpZip = New AcctControls.MaskedTextBox
        Me.EmpCity = New System.Windows.Forms.TextBox
        Me.EmpAddr1 = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.CellPhone = New AcctControls.MaskedTextBox
        Me.EmpWorkPhone = New AcctControls.MaskedTextBox
        Me.LastName = New System.Windows.Forms.TextBox
        Me.FirstName = New System.Windows.Forms.TextBox
        Me._Label1_14 = New System.Windows.Forms.Label
        Me._Label1_15 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me._Label1_2 = New System.Windows.Forms.Label
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.AltState = New LumiSoft.UI.Controls.WComboBox
        Me.AltAddr2 = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.AltZip = New AcctControls.MaskedTextBox
        Me.AltCity = New System.Windows.Forms.TextBox
        Me.AltAddr1 = New System.Windows.Forms.TextBox
        Me._Label1_31 = New System.Windows.Forms.Label
        Me._Label1_30 = New System.Windows.Forms.Label
        Me._Label1_29 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.DriverLic = New System.Windows.Forms.TextBox
        Me.Auto1 = New System.Windows.Forms.TextBox
        Me.Auto2 = New System.Windows.Forms.TextBox
        Me.License1 = New System.Windows.Forms.TextBox
        Me.License2 = New System.Windows.Forms.TextBox
        Me.Notes = New System.Windows.Forms.TextBox
        Me._Label1_28 = New System.Windows.Forms.Label
        Me._Label1_16 = New System.Windows.Forms.Label
        Me._Label3_4 = New System.Windows.Forms.Label
        Me._Label3_3 = New System.Windows.Forms.Label
        Me._Label1_24 = New System.Windows.Forms.Label
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Employ = New LumiSoft.UI.Controls.WComboBox
        Me.ReasonMove = New LumiSoft.UI.Controls.WComboBox
        Me.MovedFrom = New LumiSoft.UI.Controls.WComboBox
        Me.MediaSource = New LumiSoft.UI.Controls.WComboBox
        Me.Income = New LumiSoft.UI.Controls.WComboBox
        Me.Age = New LumiSoft.UI.Controls.WComboBox
        Me.TenantType = New LumiSoft.UI.Controls.WComboBox
        Me._Label1_27 = New System.Windows.Forms.Label
        Me._Label1_26 = New System.Windows.Forms.Label
        Me._Label1_25 = New System.Windows.Forms.Label
        Me._Label1_22 = New System.Windows.Forms.Label
        Me._Label1_21 = New System.Windows.Forms.Label
        Me._Label1_20 = New System.Windows.Forms.Label
        Me._Label1_12 = New System.Windows.Forms.Label
        Me.Close_Button = New MyXPButton.MyXPButton
        Me.Save_Button = New MyXPButton.MyXPButton
        Me.BalloonTip1 = New DevComponents.DotNetBar.BalloonTip
        Me.ListBox2 = New System.Windows.Forms.ListBox
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.EmpState, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.AltState, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.Panel4.SuspendLayout()
        CType(Me.Employ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReasonMove, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MovedFrom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MediaSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Income, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Age, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TenantType, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ListBox1
        '
        Me.ListBox1.AccessibleDescription = ""
        Me.ListBox1.AccessibleName = ""
        Me.ListBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BalloonTip1.SetBalloonCaption(Me.ListBox1, "Select Tenant")
        Me.BalloonTip1.SetBalloonText(Me.ListBox1, "Select the individual you wish to edit.")
        Me.ListBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBox1.Location = New System.Drawing.Point(24, 32)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(400, 93)
        Me.ListBox1.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(24, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(96, 16)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Select Tenant:"
        '
        'ButtonItem1
        '
        Me.ButtonItem1.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.ButtonItem1.Name = "ButtonItem1"
        Me.ButtonItem1.Text = "New Button"
        '
        'ButtonItem2
        '
        Me.ButtonItem2.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.ButtonItem2.Name = "ButtonItem2"
        Me.ButtonItem2.Text = "New Button"
        '
        'ButtonItem3
        '
        Me.ButtonItem3.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.ButtonItem3.Name = "ButtonItem3"
        Me.ButtonItem3.Text = "New Button"
        '
        'ButtonItem4
        '
        Me.ButtonItem4.ImagePosition = DevComponents.DotNetBar.eImagePosition.Top
        Me.ButtonItem4.Name = "ButtonItem4"
        Me.ButtonItem4.Text = "New Button"
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.HotTrack = True
        Me.TabControl1.Location = New System.Drawing.Point(24, 128)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(400, 328)
        Me.TabControl1.TabIndex = 66
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage1.Controls.Add(Me.Panel1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(392, 302)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "General"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel1.Controls.Add(Me.EmpState)
        Me.Panel1.Controls.Add(Me.SSN)
        Me.Panel1.Controls.Add(Me._Label1_32)
        Me.Panel1.Controls.Add(Me.HomePhone)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.EmpCompany)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.EmpZip)
        Me.Panel1.Controls.Add(Me.EmpCity)
        Me.Panel1.Controls.Add(Me.EmpAddr1)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.CellPhone)
        Me.Panel1.Controls.Add(Me.EmpWorkPhone)
        Me.Panel1.Controls.Add(Me.LastName)
        Me.Panel1.Controls.Add(Me.FirstName)
        Me.Panel1.Controls.Add(Me._Label1_14)
        Me.Panel1.Controls.Add(Me._Label1_15)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me._Label1_2)
        Me.Panel1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Panel1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Panel1.Size = New System.Drawing.Size(352, 304)
        Me.Panel1.TabIndex = 64
        Me.Panel1.Text = "General Information"
        '
        'EmpState
        '
        Me.BalloonTip1.SetBalloonCaption(Me.EmpState, "Company State")
        Me.BalloonTip1.SetBalloonText(Me.EmpState, "Enter in the state of the company of the potential tenant.")
        Me.EmpState.DropDownWidth = 72
        Me.EmpState.Location = New System.Drawing.Point(128, 216)
        Me.EmpState.Name = "EmpState"
        Me.EmpState.SelectedIndex = -1
        Me.EmpState.Size = New System.Drawing.Size(72, 20)
        Me.EmpState.TabIndex = 158
        Me.EmpState.VisibleItems = 10
        '
        'SSN
        '
        Me.BalloonTip1.SetBalloonCaption(Me.SSN, "Social Security Number")
        Me.BalloonTip1.SetBalloonText(Me.SSN, "Enter in the social security number of the potential tenant.")
        Me.SSN.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SSN.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SSN.Location = New System.Drawing.Point(128, 40)
        Me.SSN.MaskType = AcctControls.MaskedTextBox.MaskedTypes.SSN
        Me.SSN.MaxLength = 9
        Me.SSN.Name = "SSN"
        Me.SSN.Size = New System.Drawing.Size(104, 20)
        Me.SSN.TabIndex = 3
        Me.SSN.Text = ""
        '
        '_Label1_32
        '
        Me._Label1_32.BackColor = System.Drawing.Color.WhiteSmoke
        Me._Label1_32.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_32.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_32.Location = New System.Drawing.Point(0, 40)
        Me._Label1_32.Name = "_Label1_32"
        Me._Label1_32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_32.Size = New System.Drawing.Size(128, 17)
        Me._Label1_32.TabIndex = 157
        Me._Label1_32.Text = "Social Security Number:"
        Me._Label1_32.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'HomePhone
        '
        Me.BalloonTip1.SetBalloonCaption(Me.HomePhone, "Home Phone")
        Me.BalloonTip1.SetBalloonText(Me.HomePhone, "Enter in the home phone number of the potential tenant.")
        Me.HomePhone.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.HomePhone.Location = New System.Drawing.Point(128, 64)
        Me.HomePhone.MaskType = AcctControls.MaskedTextBox.MaskedTypes.Phone
        Me.HomePhone.MaxLength = 12
        Me.HomePhone.Name = "HomePhone"
        Me.HomePhone.Size = New System.Drawing.Size(104, 20)
        Me.HomePhone.TabIndex = 4
        Me.HomePhone.Text = ""
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(32, 64)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(88, 17)
        Me.Label4.TabIndex = 154
        Me.Label4.Text = "Home Phone:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'EmpCompany
        '
        Me.EmpCompany.AcceptsReturn = True
        Me.EmpCompany.AutoSize = False
        Me.EmpCompany.BackColor = System.Drawing.SystemColors.Window
        Me.BalloonTip1.SetBalloonCaption(Me.EmpCompany, "Company Name")
        Me.BalloonTip1.SetBalloonText(Me.EmpCompany, "Enter in the name of the company of the potential tenant.")
        Me.EmpCompany.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EmpCompany.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.EmpCompany.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EmpCompany.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EmpCompany.Location = New System.Drawing.Point(128, 144)
        Me.EmpCompany.MaxLength = 30
        Me.EmpCompany.Name = "EmpCompany"
        Me.EmpCompany.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EmpCompany.Size = New System.Drawing.Size(153, 19)
        Me.EmpCompany.TabIndex = 6
        Me.EmpCompany.Text = ""
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(32, 144)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(89, 17)
        Me.Label10.TabIndex = 152
        Me.Label10.Text = "Company:"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(16, 120)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(192, 17)
        Me.Label9.TabIndex = 151
        Me.Label9.Text = "Employment Information"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'EmpZip
        '
        Me.EmpZip.AcceptsReturn = True
        Me.EmpZip.AutoSize = False
        Me.EmpZip.BackColor = System.Drawing.SystemColors.Window
        Me.BalloonTip1.SetBalloonCaption(Me.EmpZip, "Company Zip Code")
        Me.BalloonTip1.SetBalloonText(Me.EmpZip, "Enter in the zip code of the company of the potential tenant.")
        Me.EmpZip.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EmpZip.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.EmpZip.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EmpZip.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EmpZip.Location = New System.Drawing.Point(128, 240)
        Me.EmpZip.MaskType = AcctControls.MaskedTextBox.MaskedTypes.ZipCode
        Me.EmpZip.MaxLength = 12
        Me.EmpZip.Name = "EmpZip"
        Me.EmpZip.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EmpZip.Size = New System.Drawing.Size(65, 19)
        Me.EmpZip.TabIndex = 10
        Me.EmpZip.Text = ""
        '
        'EmpCity
        '
        Me.EmpCity.AcceptsReturn = True
        Me.EmpCity.AutoSize = False
        Me.EmpCity.BackColor = System.Drawing.SystemColors.Window
        Me.BalloonTip1.SetBalloonCaption(Me.EmpCity, "Company City")
        Me.BalloonTip1.SetBalloonText(Me.EmpCity, "Enter in the city of the company of the potential tenant.")
        Me.EmpCity.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EmpCity.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.EmpCity.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EmpCity.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EmpCity.Location = New System.Drawing.Point(128, 192)
        Me.EmpCity.MaxLength = 30
        Me.EmpCity.Name = "EmpCity"
        Me.EmpCity.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EmpCity.Size = New System.Drawing.Size(153, 19)
        Me.EmpCity.TabIndex = 8
        Me.EmpCity.Text = ""
        '
        'EmpAddr1
        '
        Me.EmpAddr1.AcceptsReturn = True
        Me.EmpAddr1.AutoSize = False
        Me.EmpAddr1.BackColor = System.Drawing.SystemColors.Window
        Me.BalloonTip1.SetBalloonCaption(Me.EmpAddr1, "Company Address")
        Me.BalloonTip1.SetBalloonText(Me.EmpAddr1, "Enter in the address of the company of the potential tenant.")
        Me.EmpAddr1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EmpAddr1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.EmpAddr1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EmpAddr1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EmpAddr1.Location = New System.Drawing.Point(128, 168)
        Me.EmpAddr1.MaxLength = 35
        Me.EmpAddr1.Name = "EmpAddr1"
        Me.EmpAddr1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EmpAddr1.Size = New System.Drawing.Size(153, 19)
        Me.EmpAddr1.TabIndex = 7
        Me.EmpAddr1.Text = ""
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(32, 168)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(89, 17)
        Me.Label3.TabIndex = 146
        Me.Label3.Text = "Address:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(40, 216)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(81, 17)
        Me.Label6.TabIndex = 145
        Me.Label6.Text = "State:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(56, 240)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(65, 17)
        Me.Label7.TabIndex = 144
        Me.Label7.Text = "Zip Code:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(24, 192)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(97, 17)
        Me.Label8.TabIndex = 143
        Me.Label8.Text = "City:"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'CellPhone
        '
        Me.BalloonTip1.SetBalloonCaption(Me.CellPhone, "Cell Phone")
        Me.BalloonTip1.SetBalloonText(Me.CellPhone, "Enter in the cell phone number of the potential tenant.")
        Me.CellPhone.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CellPhone.Location = New System.Drawing.Point(128, 88)
        Me.CellPhone.MaskType = AcctControls.MaskedTextBox.MaskedTypes.Phone
        Me.CellPhone.MaxLength = 12
        Me.CellPhone.Name = "CellPhone"
        Me.CellPhone.Size = New System.Drawing.Size(104, 20)
        Me.CellPhone.TabIndex = 5
        Me.CellPhone.Text = ""
        '
        'EmpWorkPhone
        '
        Me.BalloonTip1.SetBalloonCaption(Me.EmpWorkPhone, "Company Work Phone")
        Me.BalloonTip1.SetBalloonText(Me.EmpWorkPhone, "Enter in the work phone of the company of the potential tenant.")
        Me.EmpWorkPhone.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EmpWorkPhone.Location = New System.Drawing.Point(128, 272)
        Me.EmpWorkPhone.MaskType = AcctControls.MaskedTextBox.MaskedTypes.Phone
        Me.EmpWorkPhone.MaxLength = 12
        Me.EmpWorkPhone.Name = "EmpWorkPhone"
        Me.EmpWorkPhone.Size = New System.Drawing.Size(128, 20)
        Me.EmpWorkPhone.TabIndex = 11
        Me.EmpWorkPhone.Text = ""
        '
        'LastName
        '
        Me.LastName.AcceptsReturn = True
        Me.LastName.AutoSize = False
        Me.LastName.BackColor = System.Drawing.SystemColors.Window
        Me.BalloonTip1.SetBalloonCaption(Me.LastName, "Last Name")
        Me.BalloonTip1.SetBalloonText(Me.LastName, "Enter in the last name of the potential tenant.")
        Me.LastName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LastName.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.LastName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LastName.ForeColor = System.Drawing.SystemColors.WindowText
        Me.LastName.Location = New System.Drawing.Point(216, 16)
        Me.LastName.MaxLength = 20
        Me.LastName.Name = "LastName"
        Me.LastName.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LastName.Size = New System.Drawing.Size(128, 19)
        Me.LastName.TabIndex = 2
        Me.LastName.Text = ""
        '
        'FirstName
        '
        Me.FirstName.AcceptsReturn = True
        Me.FirstName.AutoSize = False
        Me.FirstName.BackColor = System.Drawing.SystemColors.Window
        Me.BalloonTip1.SetBalloonCaption(Me.FirstName, "First Name")
        Me.BalloonTip1.SetBalloonText(Me.FirstName, "Enter in the first name of the potential tenant.")
        Me.FirstName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FirstName.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.FirstName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FirstName.ForeColor = System.Drawing.SystemColors.WindowText
        Me.FirstName.Location = New System.Drawing.Point(128, 16)
        Me.FirstName.MaxLength = 10
        Me.FirstName.Name = "FirstName"
        Me.FirstName.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FirstName.Size = New System.Drawing.Size(80, 19)
        Me.FirstName.TabIndex = 1
        Me.FirstName.Text = ""
        '
        '_Label1_14
        '
        Me._Label1_14.BackColor = System.Drawing.Color.WhiteSmoke
        Me._Label1_14.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_14.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_14.Location = New System.Drawing.Point(32, 272)
        Me._Label1_14.Name = "_Label1_14"
        Me._Label1_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_14.Size = New System.Drawing.Size(88, 17)
        Me._Label1_14.TabIndex = 92
        Me._Label1_14.Text = "Work Phone:"
        Me._Label1_14.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label1_15
        '
        Me._Label1_15.BackColor = System.Drawing.Color.WhiteSmoke
        Me._Label1_15.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_15.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_15.Location = New System.Drawing.Point(32, 88)
        Me._Label1_15.Name = "_Label1_15"
        Me._Label1_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_15.Size = New System.Drawing.Size(88, 17)
        Me._Label1_15.TabIndex = 91
        Me._Label1_15.Text = "Cell Phone:"
        Me._Label1_15.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(208, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(9, 17)
        Me.Label2.TabIndex = 65
        Me.Label2.Text = "-"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label1_2
        '
        Me._Label1_2.BackColor = System.Drawing.Color.WhiteSmoke
        Me._Label1_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_2.Location = New System.Drawing.Point(24, 16)
        Me._Label1_2.Name = "_Label1_2"
        Me._Label1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_2.Size = New System.Drawing.Size(96, 17)
        Me._Label1_2.TabIndex = 64
        Me._Label1_2.Text = "First - Last Name:"
        Me._Label1_2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage2.Controls.Add(Me.Panel2)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(392, 302)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Alternate"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel2.Controls.Add(Me.AltState)
        Me.Panel2.Controls.Add(Me.AltAddr2)
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Controls.Add(Me.AltZip)
        Me.Panel2.Controls.Add(Me.AltCity)
        Me.Panel2.Controls.Add(Me.AltAddr1)
        Me.Panel2.Controls.Add(Me._Label1_31)
        Me.Panel2.Controls.Add(Me._Label1_30)
        Me.Panel2.Controls.Add(Me._Label1_29)
        Me.Panel2.Controls.Add(Me.Label23)
        Me.Panel2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Panel2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Panel2.Size = New System.Drawing.Size(472, 304)
        Me.Panel2.TabIndex = 123
        Me.Panel2.Text = "Dollar Amounts"
        '
        'AltState
        '
        Me.BalloonTip1.SetBalloonCaption(Me.AltState, "Alternate State")
        Me.BalloonTip1.SetBalloonText(Me.AltState, "Enter in the alternate state of the potential tenant.")
        Me.AltState.DropDownWidth = 72
        Me.AltState.Location = New System.Drawing.Point(128, 88)
        Me.AltState.Name = "AltState"
        Me.AltState.SelectedIndex = -1
        Me.AltState.Size = New System.Drawing.Size(72, 20)
        Me.AltState.TabIndex = 159
        Me.AltState.VisibleItems = 10
        '
        'AltAddr2
        '
        Me.AltAddr2.AcceptsReturn = True
        Me.AltAddr2.AutoSize = False
        Me.AltAddr2.BackColor = System.Drawing.SystemColors.Window
        Me.BalloonTip1.SetBalloonCaption(Me.AltAddr2, "Alternate Address 2")
        Me.BalloonTip1.SetBalloonText(Me.AltAddr2, "Enter in the alternate address 2 of the potential tenant.")
        Me.AltAddr2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AltAddr2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.AltAddr2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AltAddr2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.AltAddr2.Location = New System.Drawing.Point(128, 40)
        Me.AltAddr2.MaxLength = 35
        Me.AltAddr2.Name = "AltAddr2"
        Me.AltAddr2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.AltAddr2.Size = New System.Drawing.Size(153, 19)
        Me.AltAddr2.TabIndex = 102
        Me.AltAddr2.Text = ""
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(32, 40)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(89, 17)
        Me.Label5.TabIndex = 133
        Me.Label5.Text = "Address 2:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'AltZip
        '
        Me.AltZip.AcceptsReturn = True
        Me.AltZip.AutoSize = False
        Me.AltZip.BackColor = System.Drawing.SystemColors.Window
        Me.BalloonTip1.SetBalloonCaption(Me.AltZip, "Alternate Zip Code")
        Me.BalloonTip1.SetBalloonText(Me.AltZip, "Enter in the alternate zip code of the potential tenant.")
        Me.AltZip.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AltZip.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.AltZip.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AltZip.ForeColor = System.Drawing.SystemColors.WindowText
        Me.AltZip.Location = New System.Drawing.Point(128, 112)
        Me.AltZip.MaskType = AcctControls.MaskedTextBox.MaskedTypes.ZipCode
        Me.AltZip.MaxLength = 12
        Me.AltZip.Name = "AltZip"
        Me.AltZip.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.AltZip.Size = New System.Drawing.Size(65, 19)
        Me.AltZip.TabIndex = 105
        Me.AltZip.Text = ""
        '
        'AltCity
        '
        Me.AltCity.AcceptsReturn = True
        Me.AltCity.AutoSize = False
        Me.AltCity.BackColor = System.Drawing.SystemColors.Window
        Me.BalloonTip1.SetBalloonCaption(Me.AltCity, "Alternate City")
        Me.BalloonTip1.SetBalloonText(Me.AltCity, "Enter in the alternate city of the potential tenant.")
        Me.AltCity.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AltCity.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.AltCity.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AltCity.ForeColor = System.Drawing.SystemColors.WindowText
        Me.AltCity.Location = New System.Drawing.Point(128, 64)
        Me.AltCity.MaxLength = 30
        Me.AltCity.Name = "AltCity"
        Me.AltCity.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.AltCity.Size = New System.Drawing.Size(153, 19)
        Me.AltCity.TabIndex = 103
        Me.AltCity.Text = ""
        '
        'AltAddr1
        '
        Me.AltAddr1.AcceptsReturn = True
        Me.AltAddr1.AutoSize = False
        Me.AltAddr1.BackColor = System.Drawing.SystemColors.Window
        Me.BalloonTip1.SetBalloonCaption(Me.AltAddr1, "Alternate Address 1")
        Me.BalloonTip1.SetBalloonText(Me.AltAddr1, "Enter in the alternate address 1 of the potential tenant.")
        Me.AltAddr1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AltAddr1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.AltAddr1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AltAddr1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.AltAddr1.Location = New System.Drawing.Point(128, 16)
        Me.AltAddr1.MaxLength = 35
        Me.AltAddr1.Name = "AltAddr1"
        Me.AltAddr1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.AltAddr1.Size = New System.Drawing.Size(153, 19)
        Me.AltAddr1.TabIndex = 101
        Me.AltAddr1.Text = ""
        '
        '_Label1_31
        '
        Me._Label1_31.BackColor = System.Drawing.Color.WhiteSmoke
        Me._Label1_31.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_31.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_31.Location = New System.Drawing.Point(32, 16)
        Me._Label1_31.Name = "_Label1_31"
        Me._Label1_31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_31.Size = New System.Drawing.Size(89, 17)
        Me._Label1_31.TabIndex = 127
        Me._Label1_31.Text = "Address 1:"
        Me._Label1_31.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label1_30
        '
        Me._Label1_30.BackColor = System.Drawing.Color.WhiteSmoke
        Me._Label1_30.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_30.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_30.Location = New System.Drawing.Point(40, 88)
        Me._Label1_30.Name = "_Label1_30"
        Me._Label1_30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_30.Size = New System.Drawing.Size(81, 17)
        Me._Label1_30.TabIndex = 126
        Me._Label1_30.Text = "State:"
        Me._Label1_30.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label1_29
        '
        Me._Label1_29.BackColor = System.Drawing.Color.WhiteSmoke
        Me._Label1_29.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_29.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_29.Location = New System.Drawing.Point(56, 112)
        Me._Label1_29.Name = "_Label1_29"
        Me._Label1_29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_29.Size = New System.Drawing.Size(65, 17)
        Me._Label1_29.TabIndex = 125
        Me._Label1_29.Text = "Zip Code:"
        Me._Label1_29.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label23.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label23.Location = New System.Drawing.Point(24, 64)
        Me.Label23.Name = "Label23"
        Me.Label23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label23.Size = New System.Drawing.Size(97, 17)
        Me.Label23.TabIndex = 124
        Me.Label23.Text = "City:"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage3.Controls.Add(Me.Panel3)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(392, 302)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Misc"
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel3.Controls.Add(Me.DriverLic)
        Me.Panel3.Controls.Add(Me.Auto1)
        Me.Panel3.Controls.Add(Me.Auto2)
        Me.Panel3.Controls.Add(Me.License1)
        Me.Panel3.Controls.Add(Me.License2)
        Me.Panel3.Controls.Add(Me.Notes)
        Me.Panel3.Controls.Add(Me._Label1_28)
        Me.Panel3.Controls.Add(Me._Label1_16)
        Me.Panel3.Controls.Add(Me._Label3_4)
        Me.Panel3.Controls.Add(Me._Label3_3)
        Me.Panel3.Controls.Add(Me._Label1_24)
        Me.Panel3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Panel3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Panel3.Location = New System.Drawing.Point(0, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Panel3.Size = New System.Drawing.Size(473, 304)
        Me.Panel3.TabIndex = 76
        Me.Panel3.Text = "Misc"
        '
        'DriverLic
        '
        Me.DriverLic.AcceptsReturn = True
        Me.DriverLic.AutoSize = False
        Me.DriverLic.BackColor = System.Drawing.SystemColors.Window
        Me.BalloonTip1.SetBalloonCaption(Me.DriverLic, "Drivers License Number")
        Me.BalloonTip1.SetBalloonText(Me.DriverLic, "Enter in the drivers license number of the potential tenant.")
        Me.DriverLic.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DriverLic.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.DriverLic.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DriverLic.ForeColor = System.Drawing.SystemColors.WindowText
        Me.DriverLic.Location = New System.Drawing.Point(128, 72)
        Me.DriverLic.MaxLength = 25
        Me.DriverLic.Name = "DriverLic"
        Me.DriverLic.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DriverLic.Size = New System.Drawing.Size(144, 19)
        Me.DriverLic.TabIndex = 205
        Me.DriverLic.Text = ""
        '
        'Auto1
        '
        Me.Auto1.AcceptsReturn = True
        Me.Auto1.AutoSize = False
        Me.Auto1.BackColor = System.Drawing.SystemColors.Window
        Me.BalloonTip1.SetBalloonCaption(Me.Auto1, "Auto Model 1")
        Me.BalloonTip1.SetBalloonText(Me.Auto1, "Enter in the automobile model 1 of the potential tenant.")
        Me.Auto1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Auto1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Auto1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Auto1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Auto1.Location = New System.Drawing.Point(128, 16)
        Me.Auto1.MaxLength = 40
        Me.Auto1.Name = "Auto1"
        Me.Auto1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Auto1.Size = New System.Drawing.Size(128, 19)
        Me.Auto1.TabIndex = 201
        Me.Auto1.Text = ""
        '
        'Auto2
        '
        Me.Auto2.AcceptsReturn = True
        Me.Auto2.AutoSize = False
        Me.Auto2.BackColor = System.Drawing.SystemColors.Window
        Me.BalloonTip1.SetBalloonCaption(Me.Auto2, "Auto Model 2")
        Me.BalloonTip1.SetBalloonText(Me.Auto2, "Enter in the automobile model 2 of the potential tenant.")
        Me.Auto2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Auto2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Auto2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Auto2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Auto2.Location = New System.Drawing.Point(128, 40)
        Me.Auto2.MaxLength = 40
        Me.Auto2.Name = "Auto2"
        Me.Auto2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Auto2.Size = New System.Drawing.Size(128, 19)
        Me.Auto2.TabIndex = 203
        Me.Auto2.Text = ""
        '
        'License1
        '
        Me.License1.AcceptsReturn = True
        Me.License1.AutoSize = False
        Me.License1.BackColor = System.Drawing.SystemColors.Window
        Me.BalloonTip1.SetBalloonCaption(Me.License1, "License Plate Number 1")
        Me.BalloonTip1.SetBalloonText(Me.License1, "Enter in the license plate number 1 of the potential tenant.")
        Me.License1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.License1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.License1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.License1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.License1.Location = New System.Drawing.Point(264, 16)
        Me.License1.MaxLength = 10
        Me.License1.Name = "License1"
        Me.License1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.License1.Size = New System.Drawing.Size(57, 19)
        Me.License1.TabIndex = 202
        Me.License1.Text = ""
        '
        'License2
        '
        Me.License2.AcceptsReturn = True
        Me.License2.AutoSize = False
        Me.License2.BackColor = System.Drawing.SystemColors.Window
        Me.BalloonTip1.SetBalloonCaption(Me.License2, "License Plate Number 2")
        Me.BalloonTip1.SetBalloonText(Me.License2, "Enter in the license plate number 2 of the potential tenant.")
        Me.License2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.License2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.License2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.License2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.License2.Location = New System.Drawing.Point(264, 40)
        Me.License2.MaxLength = 10
        Me.License2.Name = "License2"
        Me.License2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.License2.Size = New System.Drawing.Size(57, 19)
        Me.License2.TabIndex = 204
        Me.License2.Text = ""
        '
        'Notes
        '
        Me.Notes.AcceptsReturn = True
        Me.Notes.AutoSize = False
        Me.Notes.BackColor = System.Drawing.SystemColors.Window
        Me.BalloonTip1.SetBalloonCaption(Me.Notes, "Notes")
        Me.BalloonTip1.SetBalloonText(Me.Notes, "Enter in any miscellaneous notes of the potential tenant.")
        Me.Notes.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Notes.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Notes.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Notes.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Notes.Location = New System.Drawing.Point(128, 136)
        Me.Notes.MaxLength = 2000
        Me.Notes.Multiline = True
        Me.Notes.Name = "Notes"
        Me.Notes.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Notes.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Notes.Size = New System.Drawing.Size(256, 88)
        Me.Notes.TabIndex = 206
        Me.Notes.Text = ""
        '
        '_Label1_28
        '
        Me._Label1_28.BackColor = System.Drawing.Color.WhiteSmoke
        Me._Label1_28.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_28.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_28.Location = New System.Drawing.Point(8, 72)
        Me._Label1_28.Name = "_Label1_28"
        Me._Label1_28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_28.Size = New System.Drawing.Size(112, 17)
        Me._Label1_28.TabIndex = 118
        Me._Label1_28.Text = "Driver's License:"
        Me._Label1_28.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label1_16
        '
        Me._Label1_16.BackColor = System.Drawing.Color.WhiteSmoke
        Me._Label1_16.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_16.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_16.Location = New System.Drawing.Point(16, 16)
        Me._Label1_16.Name = "_Label1_16"
        Me._Label1_16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_16.Size = New System.Drawing.Size(104, 17)
        Me._Label1_16.TabIndex = 89
        Me._Label1_16.Text = "Auto(s) - Lic #:"
        Me._Label1_16.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label3_4
        '
        Me._Label3_4.BackColor = System.Drawing.Color.WhiteSmoke
        Me._Label3_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label3_4.Location = New System.Drawing.Point(256, 16)
        Me._Label3_4.Name = "_Label3_4"
        Me._Label3_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_4.Size = New System.Drawing.Size(9, 17)
        Me._Label3_4.TabIndex = 88
        Me._Label3_4.Text = "-"
        Me._Label3_4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label3_3
        '
        Me._Label3_3.BackColor = System.Drawing.Color.WhiteSmoke
        Me._Label3_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label3_3.Location = New System.Drawing.Point(256, 40)
        Me._Label3_3.Name = "_Label3_3"
        Me._Label3_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_3.Size = New System.Drawing.Size(9, 17)
        Me._Label3_3.TabIndex = 87
        Me._Label3_3.Text = "-"
        Me._Label3_3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label1_24
        '
        Me._Label1_24.BackColor = System.Drawing.Color.WhiteSmoke
        Me._Label1_24.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_24.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_24.Location = New System.Drawing.Point(56, 136)
        Me._Label1_24.Name = "_Label1_24"
        Me._Label1_24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_24.Size = New System.Drawing.Size(64, 17)
        Me._Label1_24.TabIndex = 76
        Me._Label1_24.Text = "Notes:"
        Me._Label1_24.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage4.Controls.Add(Me.Panel4)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(392, 302)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Demo"
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel4.Controls.Add(Me.Employ)
        Me.Panel4.Controls.Add(Me.ReasonMove)
        Me.Panel4.Controls.Add(Me.MovedFrom)
        Me.Panel4.Controls.Add(Me.MediaSource)
        Me.Panel4.Controls.Add(Me.Income)
        Me.Panel4.Controls.Add(Me.Age)
        Me.Panel4.Controls.Add(Me.TenantType)
        Me.Panel4.Controls.Add(Me._Label1_27)
        Me.Panel4.Controls.Add(Me._Label1_26)
        Me.Panel4.Controls.Add(Me._Label1_25)
        Me.Panel4.Controls.Add(Me._Label1_22)
        Me.Panel4.Controls.Add(Me._Label1_21)
        Me.Panel4.Controls.Add(Me._Label1_20)
        Me.Panel4.Controls.Add(Me._Label1_12)
        Me.Panel4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Panel4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Panel4.Location = New System.Drawing.Point(0, 0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Panel4.Size = New System.Drawing.Size(472, 304)
        Me.Panel4.TabIndex = 110
        Me.Panel4.Text = "Frame1"
        '
        'Employ
        '
        Me.BalloonTip1.SetBalloonCaption(Me.Employ, "Employment, Optional")
        Me.BalloonTip1.SetBalloonText(Me.Employ, "Select the type of employment this individual performs.")
        Me.Employ.DropDownWidth = 184
        Me.Employ.Location = New System.Drawing.Point(128, 168)
        Me.Employ.Name = "Employ"
        Me.Employ.SelectedIndex = -1
        Me.Employ.Size = New System.Drawing.Size(184, 20)
        Me.Employ.TabIndex = 314
        Me.Employ.VisibleItems = 10
        '
        'ReasonMove
        '
        Me.BalloonTip1.SetBalloonCaption(Me.ReasonMove, "Reason For Move-In, Optional")
        Me.BalloonTip1.SetBalloonText(Me.ReasonMove, "Select the reason why this individual is moving in.")
        Me.ReasonMove.DropDownWidth = 184
        Me.ReasonMove.Location = New System.Drawing.Point(128, 144)
        Me.ReasonMove.Name = "ReasonMove"
        Me.ReasonMove.SelectedIndex = -1
        Me.ReasonMove.Size = New System.Drawing.Size(184, 20)
        Me.ReasonMove.TabIndex = 313
        Me.ReasonMove.VisibleItems = 10
        '
        'MovedFrom
        '
        Me.BalloonTip1.SetBalloonCaption(Me.MovedFrom, "Moved From, Optional")
        Me.BalloonTip1.SetBalloonText(Me.MovedFrom, "Select where this individual moved from.")
        Me.MovedFrom.DropDownWidth = 184
        Me.MovedFrom.Location = New System.Drawing.Point(128, 120)
        Me.MovedFrom.Name = "MovedFrom"
        Me.MovedFrom.SelectedIndex = -1
        Me.MovedFrom.Size = New System.Drawing.Size(184, 20)
        Me.MovedFrom.TabIndex = 312
        Me.MovedFrom.VisibleItems = 10
        '
        'MediaSource
        '
        Me.BalloonTip1.SetBalloonCaption(Me.MediaSource, "Media Source, Optional")
        Me.BalloonTip1.SetBalloonText(Me.MediaSource, "Select the media source where this individual heard of you.")
        Me.MediaSource.DropDownWidth = 184
        Me.MediaSource.Location = New System.Drawing.Point(128, 96)
        Me.MediaSource.Name = "MediaSource"
        Me.MediaSource.SelectedIndex = -1
        Me.MediaSource.Size = New System.Drawing.Size(184, 20)
        Me.MediaSource.TabIndex = 311
        Me.MediaSource.VisibleItems = 10
        '
        'Income
        '
        Me.BalloonTip1.SetBalloonCaption(Me.Income, "Income range, Optional")
        Me.BalloonTip1.SetBalloonText(Me.Income, "Select the income range.")
        Me.Income.DropDownWidth = 184
        Me.Income.Location = New System.Drawing.Point(128, 72)
        Me.Income.Name = "Income"
        Me.Income.SelectedIndex = -1
        Me.Income.Size = New System.Drawing.Size(184, 20)
        Me.Income.TabIndex = 310
        Me.Income.VisibleItems = 10
        '
        'Age
        '
        Me.BalloonTip1.SetBalloonCaption(Me.Age, "Age Range, Optional")
        Me.BalloonTip1.SetBalloonText(Me.Age, "Select the age range.")
        Me.Age.DropDownWidth = 184
        Me.Age.Location = New System.Drawing.Point(128, 48)
        Me.Age.Name = "Age"
        Me.Age.SelectedIndex = -1
        Me.Age.Size = New System.Drawing.Size(184, 20)
        Me.Age.TabIndex = 309
        Me.Age.VisibleItems = 10
        '
        'TenantType
        '
        Me.BalloonTip1.SetBalloonCaption(Me.TenantType, "Tenant Type, Optional")
        Me.BalloonTip1.SetBalloonText(Me.TenantType, "Select the tenant type.")
        Me.TenantType.DropDownWidth = 184
        Me.TenantType.Location = New System.Drawing.Point(128, 16)
        Me.TenantType.Name = "TenantType"
        Me.TenantType.SelectedIndex = -1
        Me.TenantType.Size = New System.Drawing.Size(184, 20)
        Me.TenantType.TabIndex = 308
        Me.TenantType.VisibleItems = 10
        '
        '_Label1_27
        '
        Me._Label1_27.BackColor = System.Drawing.Color.WhiteSmoke
        Me._Label1_27.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_27.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_27.Location = New System.Drawing.Point(48, 16)
        Me._Label1_27.Name = "_Label1_27"
        Me._Label1_27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_27.Size = New System.Drawing.Size(73, 17)
        Me._Label1_27.TabIndex = 116
        Me._Label1_27.Text = "Tenant Type:"
        Me._Label1_27.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label1_26
        '
        Me._Label1_26.BackColor = System.Drawing.Color.WhiteSmoke
        Me._Label1_26.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_26.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_26.Location = New System.Drawing.Point(96, 48)
        Me._Label1_26.Name = "_Label1_26"
        Me._Label1_26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_26.Size = New System.Drawing.Size(25, 17)
        Me._Label1_26.TabIndex = 115
        Me._Label1_26.Text = "Age:"
        Me._Label1_26.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label1_25
        '
        Me._Label1_25.BackColor = System.Drawing.Color.WhiteSmoke
        Me._Label1_25.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_25.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_25.Location = New System.Drawing.Point(80, 72)
        Me._Label1_25.Name = "_Label1_25"
        Me._Label1_25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_25.Size = New System.Drawing.Size(41, 17)
        Me._Label1_25.TabIndex = 114
        Me._Label1_25.Text = "Income:"
        Me._Label1_25.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label1_22
        '
        Me._Label1_22.BackColor = System.Drawing.Color.WhiteSmoke
        Me._Label1_22.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_22.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_22.Location = New System.Drawing.Point(24, 96)
        Me._Label1_22.Name = "_Label1_22"
        Me._Label1_22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_22.Size = New System.Drawing.Size(96, 17)
        Me._Label1_22.TabIndex = 113
        Me._Label1_22.Text = "Media Source:"
        Me._Label1_22.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label1_21
        '
        Me._Label1_21.BackColor = System.Drawing.Color.WhiteSmoke
        Me._Label1_21.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_21.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_21.Location = New System.Drawing.Point(32, 120)
        Me._Label1_21.Name = "_Label1_21"
        Me._Label1_21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_21.Size = New System.Drawing.Size(88, 17)
        Me._Label1_21.TabIndex = 112
        Me._Label1_21.Text = "Moved From:"
        Me._Label1_21.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label1_20
        '
        Me._Label1_20.BackColor = System.Drawing.Color.WhiteSmoke
        Me._Label1_20.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_20.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_20.Location = New System.Drawing.Point(0, 144)
        Me._Label1_20.Name = "_Label1_20"
        Me._Label1_20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_20.Size = New System.Drawing.Size(120, 17)
        Me._Label1_20.TabIndex = 111
        Me._Label1_20.Text = "Reason for MoveIn:"
        Me._Label1_20.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label1_12
        '
        Me._Label1_12.BackColor = System.Drawing.Color.WhiteSmoke
        Me._Label1_12.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_12.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_12.Location = New System.Drawing.Point(32, 168)
        Me._Label1_12.Name = "_Label1_12"
        Me._Label1_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_12.Size = New System.Drawing.Size(88, 17)
        Me._Label1_12.TabIndex = 110
        Me._Label1_12.Text = "Employment:"
        Me._Label1_12.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Close_Button
        '
        Me.Close_Button.AdjustImageLocation = New System.Drawing.Point(0, 0)
        Me.Close_Button.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BalloonTip1.SetBalloonCaption(Me.Close_Button, "Close Button")
        Me.BalloonTip1.SetBalloonText(Me.Close_Button, "Click on this button to close the window.")
        Me.Close_Button.BtnShape = MyXPButton.emunType.BtnShape.Rectangle
        Me.Close_Button.BtnStyle = MyXPButton.emunType.XPStyle.Standard
        Me.Close_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close_Button.Location = New System.Drawing.Point(344, 464)
        Me.Close_Button.Name = "Close_Button"
        Me.Close_Button.Size = New System.Drawing.Size(80, 24)
        Me.Close_Button.TabIndex = 67
        Me.Close_Button.Text = "Close"
        '
        'Save_Button
        '
        Me.Save_Button.AdjustImageLocation = New System.Drawing.Point(0, 0)
        Me.Save_Button.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BalloonTip1.SetBalloonCaption(Me.Save_Button, "Save Button")
        Me.BalloonTip1.SetBalloonText(Me.Save_Button, "Click on this button to to save the changes made to the individual.")
        Me.Save_Button.BtnShape = MyXPButton.emunType.BtnShape.Rectangle
        Me.Save_Button.BtnStyle = MyXPButton.emunType.XPStyle.Standard
        Me.Save_Button.Location = New System.Drawing.Point(256, 464)
        Me.Save_Button.Name = "Save_Button"
        Me.Save_Button.Size = New System.Drawing.Size(80, 24)
        Me.Save_Button.TabIndex = 68
        Me.Save_Button.Text = "Save"
        '
        'ListBox2
        '
        Me.ListBox2.Location = New System.Drawing.Point(384, 40)
        Me.ListBox2.Name = "ListBox2"
        Me.ListBox2.Size = New System.Drawing.Size(48, 69)
        Me.ListBox2.TabIndex = 808
        Me.ListBox2.Visible = False
        '
        'EditOccup
        '
        Me.AcceptButton = Me.Save_Button
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.AutoScroll = True
        Me.CancelButton = Me.Close_Button
        Me.ClientSize = New System.Drawing.Size(448, 494)
        Me.Controls.Add(Me.Close_Button)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.Save_Button)
        Me.Controls.Add(Me.ListBox2)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Name = "EditOccup"
        Me.Text = "Edit/Delete Individual"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        CType(Me.EmpState, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        CType(Me.AltState, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        CType(Me.Employ, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReasonMove, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MovedFrom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MediaSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Income, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Age, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TenantType, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
