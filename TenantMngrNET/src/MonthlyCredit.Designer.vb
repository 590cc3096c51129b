Partial Class MonthlyCredit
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

    Friend WithEvents XpGradientPanel1 As mdobler.XPCommonControls.XPGradientPanel
    Public WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CreditAmt As AcctControls.MaskedTextBox
    Friend WithEvents MonthlyRent As AcctControls.MaskedTextBox
    Friend WithEvents Save_Button As MyXPButton.MyXPButton
    Friend WithEvents Close_Button As MyXPButton.MyXPButton

    Public WithEvents _Label1_2 As System.Windows.Forms.Label
    Public WithEvents _Label1_4 As System.Windows.Forms.Label
    Public WithEvents _Label1_5 As System.Windows.Forms.Label
    Public WithEvents _Label1_6 As System.Windows.Forms.Label
    Public WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Public WithEvents UnitNumber As LumiSoft.UI.Controls.WComboBox
    Public WithEvents _Label1_0 As System.Windows.Forms.Label
    Public WithEvents _Label1_3 As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ListView1 As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents EndDate As LumiSoft.UI.Controls.WDatePicker.WDatePicker
    Friend WithEvents StartDate As LumiSoft.UI.Controls.WDatePicker.WDatePicker
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents TypeTenant As LumiSoft.UI.Controls.WComboBox
    Friend WithEvents CreditName As System.Windows.Forms.TextBox
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents FirstName As System.Windows.Forms.TextBox
    Friend WithEvents LastName As System.Windows.Forms.TextBox
    Friend WithEvents BalloonTip1 As DevComponents.DotNetBar.BalloonTip

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer. 
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(MonthlyCredit))
        Me.XpGradientPanel1 = New mdobler.XPCommonControls.XPGradientPanel
        Me.LastName = New System.Windows.Forms.TextBox
        Me.FirstName = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.CreditName = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.TypeTenant = New LumiSoft.UI.Controls.WComboBox
        Me.ListView1 = New System.Windows.Forms.ListView
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.EndDate = New LumiSoft.UI.Controls.WDatePicker.WDatePicker
        Me.StartDate = New LumiSoft.UI.Controls.WDatePicker.WDatePicker
        Me.CreditAmt = New AcctControls.MaskedTextBox
        Me.MonthlyRent = New AcctControls.MaskedTextBox
        Me.Save_Button = New MyXPButton.MyXPButton
        Me.Close_Button = New MyXPButton.MyXPButton
        Me._Label1_2 = New System.Windows.Forms.Label
        Me._Label1_4 = New System.Windows.Forms.Label
        Me._Label1_5 = New System.Windows.Forms.Label
        Me._Label1_6 = New System.Windows.Forms.Label
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.UnitNumber = New LumiSoft.UI.Controls.WComboBox
        Me._Label1_0 = New System.Windows.Forms.Label
        Me._Label1_3 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.BalloonTip1 = New DevComponents.DotNetBar.BalloonTip
        Me.XpGradientPanel1.SuspendLayout()
        CType(Me.TypeTenant, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EndDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StartDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UnitNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'XpGradientPanel1
        '
        Me.XpGradientPanel1.Controls.Add(Me.LastName)
        Me.XpGradientPanel1.Controls.Add(Me.FirstName)
        Me.XpGradientPanel1.Controls.Add(Me.Label6)
        Me.XpGradientPanel1.Controls.Add(Me.Label5)
        Me.XpGradientPanel1.Controls.Add(Me.CreditName)
        Me.XpGradientPanel1.Controls.Add(Me.Label4)
        Me.XpGradientPanel1.Controls.Add(Me.TypeTenant)
        Me.XpGradientPanel1.Controls.Add(Me.ListView1)
        Me.XpGradientPanel1.Controls.Add(Me.Label2)
        Me.XpGradientPanel1.Controls.Add(Me.Label1)
        Me.XpGradientPanel1.Controls.Add(Me.EndDate)
        Me.XpGradientPanel1.Controls.Add(Me.StartDate)
        Me.XpGradientPanel1.Controls.Add(Me.CreditAmt)
        Me.XpGradientPanel1.Controls.Add(Me.MonthlyRent)
        Me.XpGradientPanel1.Controls.Add(Me.Save_Button)
        Me.XpGradientPanel1.Controls.Add(Me.Close_Button)
        Me.XpGradientPanel1.Controls.Add(Me._Label1_2)
        Me.XpGradientPanel1.Controls.Add(Me._Label1_4)
        Me.XpGradientPanel1.Controls.Add(Me._Label1_5)
        Me.XpGradientPanel1.Controls.Add(Me._Label1_6)
        Me.XpGradientPanel1.Controls.Add(Me.ComboBox1)
        Me.XpGradientPanel1.Controls.Add(Me.UnitNumber)
        Me.XpGradientPanel1.Controls.Add(Me._Label1_0)
        Me.XpGradientPanel1.Controls.Add(Me._Label1_3)
        Me.XpGradientPanel1.Controls.Add(Me.Label3)
        Me.XpGradientPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XpGradientPanel1.Location = New System.Drawing.Point(0, 0)
        Me.XpGradientPanel1.Name = "XpGradientPanel1"
        Me.XpGradientPanel1.Size = New System.Drawing.Size(384, 446)
        Me.XpGradientPanel1.TabIndex = 0
        '
        'LastName
        '
        Me.BalloonTip1.SetBalloonCaption(Me.LastName, "Last Name")
        Me.BalloonTip1.SetBalloonText(Me.LastName, "This textbox allows you to put in the last name of the individual who is getting " & _
                "the credit for this unit.")
        Me.LastName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LastName.Location = New System.Drawing.Point(120, 248)
        Me.LastName.MaxLength = 30
        Me.LastName.Name = "LastName"
        Me.LastName.Size = New System.Drawing.Size(112, 20)
        Me.LastName.TabIndex = 101
        Me.LastName.Text = ""
        '
        'FirstName
        '
        Me.BalloonTip1.SetBalloonCaption(Me.FirstName, "First Name")
        Me.BalloonTip1.SetBalloonText(Me.FirstName, "This textbox allows you to put in the first name of the individual who is getting" & _
                " the credit for this unit.")
        Me.FirstName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FirstName.Location = New System.Drawing.Point(120, 224)
        Me.FirstName.MaxLength = 25
        Me.FirstName.Name = "FirstName"
        Me.FirstName.Size = New System.Drawing.Size(112, 20)
        Me.FirstName.TabIndex = 100
        Me.FirstName.Text = ""
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(16, 248)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(104, 17)
        Me.Label6.TabIndex = 99
        Me.Label6.Text = "Last Name:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(8, 200)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(104, 17)
        Me.Label5.TabIndex = 98
        Me.Label5.Text = "Credit Name:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CreditName
        '
        Me.BalloonTip1.SetBalloonCaption(Me.CreditName, "Credit Name")
        Me.BalloonTip1.SetBalloonText(Me.CreditName, "This textbox contains the name of the credit.")
        Me.CreditName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CreditName.Location = New System.Drawing.Point(120, 200)
        Me.CreditName.MaxLength = 50
        Me.CreditName.Name = "CreditName"
        Me.CreditName.Size = New System.Drawing.Size(216, 20)
        Me.CreditName.TabIndex = 97
        Me.CreditName.Text = ""
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(16, 280)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(97, 17)
        Me.Label4.TabIndex = 96
        Me.Label4.Text = "Tenant Type:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TypeTenant
        '
        Me.BalloonTip1.SetBalloonCaption(Me.TypeTenant, "Tenant Type")
        Me.BalloonTip1.SetBalloonText(Me.TypeTenant, "Select the type of tenant that is getting the credit.  ex: Employee.")
        Me.TypeTenant.Cursor = System.Windows.Forms.Cursors.Default
        Me.TypeTenant.DropDownWidth = 152
        Me.TypeTenant.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TypeTenant.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TypeTenant.Location = New System.Drawing.Point(120, 280)
        Me.TypeTenant.Name = "TypeTenant"
        Me.TypeTenant.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TypeTenant.SelectedIndex = -1
        Me.TypeTenant.Size = New System.Drawing.Size(152, 21)
        Me.TypeTenant.TabIndex = 95
        Me.TypeTenant.VisibleItems = 10
        '
        'ListView1
        '
        Me.ListView1.Activation = System.Windows.Forms.ItemActivation.OneClick
        Me.BalloonTip1.SetBalloonCaption(Me.ListView1, "Current Credit(s)")
        Me.BalloonTip1.SetBalloonText(Me.ListView1, "This is a list of credit(s) that are currently attached to this unit.  It also al" & _
                "lows you to delete, add, and update existing credits by right-clicking on the it" & _
                "em.")
        Me.ListView1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListView1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2})
        Me.ListView1.FullRowSelect = True
        Me.ListView1.GridLines = True
        Me.ListView1.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.ListView1.Location = New System.Drawing.Point(120, 96)
        Me.ListView1.MultiSelect = False
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(248, 80)
        Me.ListView1.Sorting = System.Windows.Forms.SortOrder.Ascending
        Me.ListView1.TabIndex = 94
        Me.ListView1.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Name"
        Me.ColumnHeader1.Width = 145
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Amount"
        Me.ColumnHeader2.Width = 93
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(120, 184)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(120, 17)
        Me.Label2.TabIndex = 93
        Me.Label2.Text = "Credit Information"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(24, 96)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(96, 17)
        Me.Label1.TabIndex = 92
        Me.Label1.Text = "Current Credit(s):"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EndDate
        '
        Me.BalloonTip1.SetBalloonCaption(Me.EndDate, "Ending Date")
        Me.BalloonTip1.SetBalloonText(Me.EndDate, "Select the ending date that this credit will stop.")
        Me.EndDate.Location = New System.Drawing.Point(120, 360)
        Me.EndDate.Name = "EndDate"
        Me.EndDate.Size = New System.Drawing.Size(104, 20)
        Me.EndDate.TabIndex = 89
        Me.EndDate.Value = New Date(2004, 9, 5, 0, 0, 0, 0)
        '
        'StartDate
        '
        Me.BalloonTip1.SetBalloonCaption(Me.StartDate, "Starting Date")
        Me.BalloonTip1.SetBalloonText(Me.StartDate, "Select the starting date that this credit will become effective.")
        Me.StartDate.Location = New System.Drawing.Point(120, 336)
        Me.StartDate.Name = "StartDate"
        Me.StartDate.Size = New System.Drawing.Size(104, 20)
        Me.StartDate.TabIndex = 88
        Me.StartDate.Value = New Date(2004, 9, 5, 0, 0, 0, 0)
        '
        'CreditAmt
        '
        Me.CreditAmt.BackColor = System.Drawing.SystemColors.Window
        Me.BalloonTip1.SetBalloonCaption(Me.CreditAmt, "Amount of Credit")
        Me.BalloonTip1.SetBalloonText(Me.CreditAmt, "Enter in the amount of the credit that will be applied to this unit.")
        Me.CreditAmt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CreditAmt.Location = New System.Drawing.Point(120, 304)
        Me.CreditAmt.MaskType = AcctControls.MaskedTextBox.MaskedTypes.Currency
        Me.CreditAmt.MaxLength = 15
        Me.CreditAmt.Name = "CreditAmt"
        Me.CreditAmt.TabIndex = 87
        Me.CreditAmt.Text = ""
        '
        'MonthlyRent
        '
        Me.MonthlyRent.BackColor = System.Drawing.SystemColors.Window
        Me.BalloonTip1.SetBalloonCaption(Me.MonthlyRent, "Monthly Rent")
        Me.BalloonTip1.SetBalloonText(Me.MonthlyRent, "This is a read-only field that shows the monthly rent for the unit that you selec" & _
                "ted.")
        Me.MonthlyRent.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MonthlyRent.Enabled = False
        Me.MonthlyRent.Location = New System.Drawing.Point(120, 64)
        Me.MonthlyRent.MaskType = AcctControls.MaskedTextBox.MaskedTypes.Currency
        Me.MonthlyRent.MaxLength = 15
        Me.MonthlyRent.Name = "MonthlyRent"
        Me.MonthlyRent.ReadOnly = True
        Me.MonthlyRent.TabIndex = 86
        Me.MonthlyRent.Text = ""
        '
        'Save_Button
        '
        Me.Save_Button.AdjustImageLocation = New System.Drawing.Point(0, 0)
        Me.BalloonTip1.SetBalloonCaption(Me.Save_Button, "Save Button")
        Me.BalloonTip1.SetBalloonText(Me.Save_Button, "Click on this button to save the changes that you have made to this particular un" & _
                "it.")
        Me.Save_Button.BtnShape = MyXPButton.emunType.BtnShape.Rectangle
        Me.Save_Button.BtnStyle = MyXPButton.emunType.XPStyle.Standard
        Me.Save_Button.Location = New System.Drawing.Point(216, 400)
        Me.Save_Button.Name = "Save_Button"
        Me.Save_Button.TabIndex = 85
        Me.Save_Button.Text = "Save"
        '
        'Close_Button
        '
        Me.Close_Button.AdjustImageLocation = New System.Drawing.Point(0, 0)
        Me.BalloonTip1.SetBalloonCaption(Me.Close_Button, "Close Button")
        Me.BalloonTip1.SetBalloonText(Me.Close_Button, "Click on this button to close this screen.")
        Me.Close_Button.BtnShape = MyXPButton.emunType.BtnShape.Rectangle
        Me.Close_Button.BtnStyle = MyXPButton.emunType.XPStyle.Standard
        Me.Close_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close_Button.Location = New System.Drawing.Point(296, 400)
        Me.Close_Button.Name = "Close_Button"
        Me.Close_Button.TabIndex = 84
        Me.Close_Button.Text = "Close"
        '
        '_Label1_2
        '
        Me._Label1_2.BackColor = System.Drawing.Color.Transparent
        Me._Label1_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_2.Location = New System.Drawing.Point(16, 64)
        Me._Label1_2.Name = "_Label1_2"
        Me._Label1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_2.Size = New System.Drawing.Size(97, 17)
        Me._Label1_2.TabIndex = 83
        Me._Label1_2.Text = "Monthly rent:"
        Me._Label1_2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label1_4
        '
        Me._Label1_4.BackColor = System.Drawing.Color.Transparent
        Me._Label1_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_4.Location = New System.Drawing.Point(8, 304)
        Me._Label1_4.Name = "_Label1_4"
        Me._Label1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_4.Size = New System.Drawing.Size(104, 17)
        Me._Label1_4.TabIndex = 82
        Me._Label1_4.Text = "Amount of credit:"
        Me._Label1_4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label1_5
        '
        Me._Label1_5.BackColor = System.Drawing.Color.Transparent
        Me._Label1_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_5.Location = New System.Drawing.Point(16, 336)
        Me._Label1_5.Name = "_Label1_5"
        Me._Label1_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_5.Size = New System.Drawing.Size(97, 17)
        Me._Label1_5.TabIndex = 81
        Me._Label1_5.Text = "Starting date:"
        Me._Label1_5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label1_6
        '
        Me._Label1_6.BackColor = System.Drawing.Color.Transparent
        Me._Label1_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_6.Location = New System.Drawing.Point(40, 360)
        Me._Label1_6.Name = "_Label1_6"
        Me._Label1_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_6.Size = New System.Drawing.Size(72, 17)
        Me._Label1_6.TabIndex = 80
        Me._Label1_6.Text = "Ending date:"
        Me._Label1_6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ComboBox1
        '
        Me.ComboBox1.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox1.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBox1.Location = New System.Drawing.Point(338, 16)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox1.Size = New System.Drawing.Size(45, 21)
        Me.ComboBox1.TabIndex = 79
        Me.ComboBox1.Visible = False
        '
        'UnitNumber
        '
        Me.BalloonTip1.SetBalloonCaption(Me.UnitNumber, "Unit Number")
        Me.BalloonTip1.SetBalloonText(Me.UnitNumber, "Select the unit number that you wish to apply a credit to.")
        Me.UnitNumber.Cursor = System.Windows.Forms.Cursors.Default
        Me.UnitNumber.DropDownWidth = 248
        Me.UnitNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitNumber.ForeColor = System.Drawing.SystemColors.WindowText
        Me.UnitNumber.Location = New System.Drawing.Point(120, 40)
        Me.UnitNumber.Name = "UnitNumber"
        Me.UnitNumber.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.UnitNumber.SelectedIndex = -1
        Me.UnitNumber.Size = New System.Drawing.Size(248, 21)
        Me.UnitNumber.TabIndex = 74
        Me.UnitNumber.VisibleItems = 10
        '
        '_Label1_0
        '
        Me._Label1_0.BackColor = System.Drawing.Color.Transparent
        Me._Label1_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_0.Location = New System.Drawing.Point(16, 224)
        Me._Label1_0.Name = "_Label1_0"
        Me._Label1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_0.Size = New System.Drawing.Size(104, 17)
        Me._Label1_0.TabIndex = 78
        Me._Label1_0.Text = "First Name:"
        Me._Label1_0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Label1_3
        '
        Me._Label1_3.BackColor = System.Drawing.Color.Transparent
        Me._Label1_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_3.Location = New System.Drawing.Point(16, 40)
        Me._Label1_3.Name = "_Label1_3"
        Me._Label1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_3.Size = New System.Drawing.Size(104, 17)
        Me._Label1_3.TabIndex = 77
        Me._Label1_3.Text = "Unit number:"
        Me._Label1_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(122, 16)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(120, 17)
        Me.Label3.TabIndex = 76
        Me.Label3.Text = "Unit information"
        '
        'BalloonTip1
        '
        Me.BalloonTip1.AlertAnimation = DevComponents.DotNetBar.eAlertAnimation.TopToBottom
        Me.BalloonTip1.CaptionIcon = CType(resources.GetObject("BalloonTip1.CaptionIcon"), System.Drawing.Icon)
        '
        'MonthlyCredit
        '
        Me.AcceptButton = Me.Save_Button
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.AutoScroll = True
        Me.CancelButton = Me.Close_Button
        Me.ClientSize = New System.Drawing.Size(384, 446)
        Me.Controls.Add(Me.XpGradientPanel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "MonthlyCredit"
        Me.Text = "Monthly credit(s)"
        Me.XpGradientPanel1.ResumeLayout(False)
        CType(Me.TypeTenant, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EndDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StartDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UnitNumber, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
