<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LeaseRenewal
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Public WithEvents _Label1_0 As System.Windows.Forms.Label
    Public WithEvents _Label1_3 As System.Windows.Forms.Label
    Friend WithEvents UnitNumber As LumiSoft.UI.Controls.WComboBox
    Public WithEvents _Label1_1 As System.Windows.Forms.Label
    Public WithEvents _Label1_2 As System.Windows.Forms.Label
    Public WithEvents _Label1_4 As System.Windows.Forms.Label
    Public WithEvents _Label1_5 As System.Windows.Forms.Label
    Public WithEvents _Label1_6 As System.Windows.Forms.Label
    Public WithEvents _Label1_7 As System.Windows.Forms.Label
    Public WithEvents _Label1_8 As System.Windows.Forms.Label
    Public WithEvents _Label1_9 As System.Windows.Forms.Label
    Public WithEvents _Label1_10 As System.Windows.Forms.Label
    Public WithEvents _Label1_11 As System.Windows.Forms.Label
    Public WithEvents _Label1_12 As System.Windows.Forms.Label
    Public WithEvents combobox1 As System.Windows.Forms.ComboBox
    Public WithEvents Listbox1 As System.Windows.Forms.ListBox
    Public WithEvents ListBox2 As System.Windows.Forms.ListBox
    Friend WithEvents LeaseTerm As LumiSoft.UI.Controls.WComboBox
    Friend WithEvents oldLeaseStart As LumiSoft.UI.Controls.WDatePicker.WDatePicker
    Friend WithEvents newLeasestart As LumiSoft.UI.Controls.WDatePicker.WDatePicker
    Friend WithEvents oldLeaseExpire As LumiSoft.UI.Controls.WDatePicker.WDatePicker
    Friend WithEvents newLeaseExpire As LumiSoft.UI.Controls.WDatePicker.WDatePicker
    Friend WithEvents oldRent As AcctControls.MaskedTextBox
    Friend WithEvents newRent As AcctControls.MaskedTextBox
    Friend WithEvents oldDeposit As AcctControls.MaskedTextBox
    Friend WithEvents newDeposit As AcctControls.MaskedTextBox
    Friend WithEvents oldPetDeposit As AcctControls.MaskedTextBox
    Friend WithEvents newPetDeposit As AcctControls.MaskedTextBox
    Friend WithEvents Close_Button As MyXPButton.MyXPButton
    Friend WithEvents Save_Button As MyXPButton.MyXPButton
    Friend WithEvents Print_Button As MyXPButton.MyXPButton
    Friend WithEvents LeaseGroup As System.Windows.Forms.GroupBox
    Friend WithEvents BalloonTip1 As DevComponents.DotNetBar.BalloonTip
    Friend WithEvents ApplyImmed As System.Windows.Forms.CheckBox
    Friend WithEvents MonthApply As LumiSoft.UI.Controls.WDatePicker.WDatePicker
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(LeaseRenewal))
        Me.combobox1 = New System.Windows.Forms.ComboBox
        Me.Listbox1 = New System.Windows.Forms.ListBox
        Me._Label1_0 = New System.Windows.Forms.Label
        Me._Label1_3 = New System.Windows.Forms.Label
        Me.UnitNumber = New LumiSoft.UI.Controls.WComboBox
        Me.LeaseGroup = New System.Windows.Forms.GroupBox
        Me.MonthApply = New LumiSoft.UI.Controls.WDatePicker.WDatePicker
        Me.ApplyImmed = New System.Windows.Forms.CheckBox
        Me.newPetDeposit = New AcctControls.MaskedTextBox
        Me.oldPetDeposit = New AcctControls.MaskedTextBox
        Me.newDeposit = New AcctControls.MaskedTextBox
        Me.oldDeposit = New AcctControls.MaskedTextBox
        Me.newRent = New AcctControls.MaskedTextBox
        Me.oldRent = New AcctControls.MaskedTextBox
        Me.LeaseTerm = New LumiSoft.UI.Controls.WComboBox
        Me.newLeaseExpire = New LumiSoft.UI.Controls.WDatePicker.WDatePicker
        Me.oldLeaseExpire = New LumiSoft.UI.Controls.WDatePicker.WDatePicker
        Me.newLeasestart = New LumiSoft.UI.Controls.WDatePicker.WDatePicker
        Me.oldLeaseStart = New LumiSoft.UI.Controls.WDatePicker.WDatePicker
        Me._Label1_9 = New System.Windows.Forms.Label
        Me._Label1_10 = New System.Windows.Forms.Label
        Me._Label1_11 = New System.Windows.Forms.Label
        Me._Label1_12 = New System.Windows.Forms.Label
        Me._Label1_1 = New System.Windows.Forms.Label
        Me._Label1_2 = New System.Windows.Forms.Label
        Me._Label1_4 = New System.Windows.Forms.Label
        Me._Label1_5 = New System.Windows.Forms.Label
        Me._Label1_6 = New System.Windows.Forms.Label
        Me._Label1_7 = New System.Windows.Forms.Label
        Me._Label1_8 = New System.Windows.Forms.Label
        Me.ListBox2 = New System.Windows.Forms.ListBox
        Me.Close_Button = New MyXPButton.MyXPButton
        Me.Save_Button = New MyXPButton.MyXPButton
        Me.Print_Button = New MyXPButton.MyXPButton
        Me.BalloonTip1 = New DevComponents.DotNetBar.BalloonTip
        CType(Me.UnitNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LeaseGroup.SuspendLayout()
        CType(Me.MonthApply, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LeaseTerm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.newLeaseExpire, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.oldLeaseExpire, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.newLeasestart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.oldLeaseStart, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'combobox1
        '
        Me.combobox1.BackColor = System.Drawing.SystemColors.Window
        Me.combobox1.Cursor = System.Windows.Forms.Cursors.Default
        Me.combobox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.combobox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.combobox1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.combobox1.Location = New System.Drawing.Point(32, 72)
        Me.combobox1.Name = "combobox1"
        Me.combobox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.combobox1.Size = New System.Drawing.Size(40, 21)
        Me.combobox1.TabIndex = 71
        Me.combobox1.Visible = False
        '
        'Listbox1
        '
        Me.Listbox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Listbox1.BackColor = System.Drawing.SystemColors.Window
        Me.BalloonTip1.SetBalloonCaption(Me.Listbox1, "Tenant list")
        Me.BalloonTip1.SetBalloonText(Me.Listbox1, "Select the individual tenant that is requesting the lease renewal.")
        Me.Listbox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Listbox1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Listbox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Listbox1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Listbox1.Location = New System.Drawing.Point(96, 40)
        Me.Listbox1.Name = "Listbox1"
        Me.Listbox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Listbox1.Size = New System.Drawing.Size(440, 67)
        Me.Listbox1.TabIndex = 2
        '
        '_Label1_0
        '
        Me._Label1_0.BackColor = System.Drawing.SystemColors.Control
        Me._Label1_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_0.Location = New System.Drawing.Point(24, 40)
        Me._Label1_0.Name = "_Label1_0"
        Me._Label1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_0.Size = New System.Drawing.Size(64, 17)
        Me._Label1_0.TabIndex = 57
        Me._Label1_0.Text = "Tenant list:"
        Me._Label1_0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Label1_3
        '
        Me._Label1_3.BackColor = System.Drawing.SystemColors.Control
        Me._Label1_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_3.Location = New System.Drawing.Point(8, 16)
        Me._Label1_3.Name = "_Label1_3"
        Me._Label1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_3.Size = New System.Drawing.Size(80, 17)
        Me._Label1_3.TabIndex = 56
        Me._Label1_3.Text = "Unit number:"
        Me._Label1_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'UnitNumber
        '
        Me.UnitNumber.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BalloonTip1.SetBalloonCaption(Me.UnitNumber, "Unit Number")
        Me.BalloonTip1.SetBalloonText(Me.UnitNumber, "Select the unit number that you wish to edit.")
        Me.UnitNumber.DropDownWidth = 440
        Me.UnitNumber.Location = New System.Drawing.Point(96, 16)
        Me.UnitNumber.Name = "UnitNumber"
        Me.UnitNumber.SelectedIndex = -1
        Me.UnitNumber.Size = New System.Drawing.Size(440, 20)
        Me.UnitNumber.TabIndex = 1
        Me.UnitNumber.VisibleItems = 10
        '
        'LeaseGroup
        '
        Me.LeaseGroup.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LeaseGroup.Controls.Add(Me.MonthApply)
        Me.LeaseGroup.Controls.Add(Me.ApplyImmed)
        Me.LeaseGroup.Controls.Add(Me.newPetDeposit)
        Me.LeaseGroup.Controls.Add(Me.oldPetDeposit)
        Me.LeaseGroup.Controls.Add(Me.newDeposit)
        Me.LeaseGroup.Controls.Add(Me.oldDeposit)
        Me.LeaseGroup.Controls.Add(Me.newRent)
        Me.LeaseGroup.Controls.Add(Me.oldRent)
        Me.LeaseGroup.Controls.Add(Me.LeaseTerm)
        Me.LeaseGroup.Controls.Add(Me.newLeaseExpire)
        Me.LeaseGroup.Controls.Add(Me.oldLeaseExpire)
        Me.LeaseGroup.Controls.Add(Me.newLeasestart)
        Me.LeaseGroup.Controls.Add(Me.oldLeaseStart)
        Me.LeaseGroup.Controls.Add(Me._Label1_9)
        Me.LeaseGroup.Controls.Add(Me._Label1_10)
        Me.LeaseGroup.Controls.Add(Me._Label1_11)
        Me.LeaseGroup.Controls.Add(Me._Label1_12)
        Me.LeaseGroup.Controls.Add(Me._Label1_1)
        Me.LeaseGroup.Controls.Add(Me._Label1_2)
        Me.LeaseGroup.Controls.Add(Me._Label1_4)
        Me.LeaseGroup.Controls.Add(Me._Label1_5)
        Me.LeaseGroup.Controls.Add(Me._Label1_6)
        Me.LeaseGroup.Controls.Add(Me._Label1_7)
        Me.LeaseGroup.Controls.Add(Me._Label1_8)
        Me.LeaseGroup.Location = New System.Drawing.Point(96, 120)
        Me.LeaseGroup.Name = "LeaseGroup"
        Me.LeaseGroup.Size = New System.Drawing.Size(440, 232)
        Me.LeaseGroup.TabIndex = 77
        Me.LeaseGroup.TabStop = False
        Me.LeaseGroup.Text = "Lease information"
        '
        'MonthApply
        '
        Me.BalloonTip1.SetBalloonCaption(Me.MonthApply, "Month to apply")
        Me.BalloonTip1.SetBalloonText(Me.MonthApply, "Select the month that you wish to apply the new rent to.  This entry is only vali" & _
                "d if the Apply rent immediately is checked.")
        Me.MonthApply.Location = New System.Drawing.Point(264, 176)
        Me.MonthApply.Name = "MonthApply"
        Me.MonthApply.TabIndex = 93
        Me.MonthApply.Value = New Date(2004, 7, 11, 0, 0, 0, 0)
        Me.MonthApply.Visible = False
        '
        'ApplyImmed
        '
        Me.BalloonTip1.SetBalloonCaption(Me.ApplyImmed, "Apply immediately")
        Me.BalloonTip1.SetBalloonText(Me.ApplyImmed, "Check this button if you wish to apply the charges immediately or wait until you " & _
                "do a rent roll.")
        Me.ApplyImmed.Location = New System.Drawing.Point(248, 152)
        Me.ApplyImmed.Name = "ApplyImmed"
        Me.ApplyImmed.Size = New System.Drawing.Size(144, 24)
        Me.ApplyImmed.TabIndex = 92
        Me.ApplyImmed.Text = "Apply rent immediately"
        '
        'newPetDeposit
        '
        Me.BalloonTip1.SetBalloonCaption(Me.newPetDeposit, "New pet deposit")
        Me.BalloonTip1.SetBalloonText(Me.newPetDeposit, "Enter in the amount of the pet deposit that this tenant will pay starting with th" & _
                "is new lease.")
        Me.newPetDeposit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.newPetDeposit.Location = New System.Drawing.Point(320, 104)
        Me.newPetDeposit.MaskType = AcctControls.MaskedTextBox.MaskedTypes.Currency
        Me.newPetDeposit.MaxLength = 12
        Me.newPetDeposit.Name = "newPetDeposit"
        Me.newPetDeposit.Size = New System.Drawing.Size(80, 20)
        Me.newPetDeposit.TabIndex = 13
        Me.newPetDeposit.Text = ""
        '
        'oldPetDeposit
        '
        Me.BalloonTip1.SetBalloonCaption(Me.oldPetDeposit, "Old pet deposit")
        Me.BalloonTip1.SetBalloonText(Me.oldPetDeposit, "This field is read-only and shows you the amount of pet deposit that this tenant p" & _
                "aid with their previous lease.")
        Me.oldPetDeposit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.oldPetDeposit.Enabled = False
        Me.oldPetDeposit.Location = New System.Drawing.Point(320, 80)
        Me.oldPetDeposit.MaskType = AcctControls.MaskedTextBox.MaskedTypes.Currency
        Me.oldPetDeposit.MaxLength = 12
        Me.oldPetDeposit.Name = "oldPetDeposit"
        Me.oldPetDeposit.Size = New System.Drawing.Size(80, 20)
        Me.oldPetDeposit.TabIndex = 12
        Me.oldPetDeposit.Text = ""
        '
        'newDeposit
        '
        Me.BalloonTip1.SetBalloonCaption(Me.newDeposit, "New deposit")
        Me.BalloonTip1.SetBalloonText(Me.newDeposit, "Enter in the amount of the deposit that this tenant will pay starting with this n" & _
                "ew lease.")
        Me.newDeposit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.newDeposit.Location = New System.Drawing.Point(320, 48)
        Me.newDeposit.MaskType = AcctControls.MaskedTextBox.MaskedTypes.Currency
        Me.newDeposit.MaxLength = 12
        Me.newDeposit.Name = "newDeposit"
        Me.newDeposit.Size = New System.Drawing.Size(80, 20)
        Me.newDeposit.TabIndex = 11
        Me.newDeposit.Text = ""
        '
        'oldDeposit
        '
        Me.BalloonTip1.SetBalloonCaption(Me.oldDeposit, "Old deposit")
        Me.BalloonTip1.SetBalloonText(Me.oldDeposit, "This field is read-only and shows you the amount of deposit that this tenant paid" & _
                " with their previous lease.")
        Me.oldDeposit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.oldDeposit.Enabled = False
        Me.oldDeposit.Location = New System.Drawing.Point(320, 24)
        Me.oldDeposit.MaskType = AcctControls.MaskedTextBox.MaskedTypes.Currency
        Me.oldDeposit.MaxLength = 12
        Me.oldDeposit.Name = "oldDeposit"
        Me.oldDeposit.Size = New System.Drawing.Size(80, 20)
        Me.oldDeposit.TabIndex = 10
        Me.oldDeposit.Text = ""
        '
        'newRent
        '
        Me.BalloonTip1.SetBalloonCaption(Me.newRent, "New rent")
        Me.BalloonTip1.SetBalloonText(Me.newRent, "Enter in the amount of the rent that this tenant will pay starting with this new " & _
                "lease.")
        Me.newRent.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.newRent.Location = New System.Drawing.Point(120, 192)
        Me.newRent.MaskType = AcctControls.MaskedTextBox.MaskedTypes.Currency
        Me.newRent.MaxLength = 12
        Me.newRent.Name = "newRent"
        Me.newRent.Size = New System.Drawing.Size(80, 20)
        Me.newRent.TabIndex = 9
        Me.newRent.Text = ""
        '
        'oldRent
        '
        Me.BalloonTip1.SetBalloonCaption(Me.oldRent, "Old rent")
        Me.BalloonTip1.SetBalloonText(Me.oldRent, "This field is read-only and shows you the amount of rent that this tenant paid wi" & _
                "th their previous lease.")
        Me.oldRent.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.oldRent.Enabled = False
        Me.oldRent.Location = New System.Drawing.Point(120, 168)
        Me.oldRent.MaskType = AcctControls.MaskedTextBox.MaskedTypes.Currency
        Me.oldRent.MaxLength = 12
        Me.oldRent.Name = "oldRent"
        Me.oldRent.Size = New System.Drawing.Size(80, 20)
        Me.oldRent.TabIndex = 8
        Me.oldRent.Text = ""
        '
        'LeaseTerm
        '
        Me.BalloonTip1.SetBalloonCaption(Me.LeaseTerm, "Lease term")
        Me.BalloonTip1.SetBalloonText(Me.LeaseTerm, "Select the number of months that that this new lease will be effective.")
        Me.LeaseTerm.DropDownWidth = 56
        Me.LeaseTerm.Location = New System.Drawing.Point(120, 24)
        Me.LeaseTerm.Name = "LeaseTerm"
        Me.LeaseTerm.SelectedIndex = -1
        Me.LeaseTerm.Size = New System.Drawing.Size(56, 20)
        Me.LeaseTerm.TabIndex = 3
        Me.LeaseTerm.VisibleItems = 10
        '
        'newLeaseExpire
        '
        Me.BalloonTip1.SetBalloonCaption(Me.newLeaseExpire, "New lease expire")
        Me.BalloonTip1.SetBalloonText(Me.newLeaseExpire, "Select the new date that this lease will expire.  The system will automatically ca" & _
                "lculate this date for you.")
        Me.newLeaseExpire.Location = New System.Drawing.Point(120, 136)
        Me.newLeaseExpire.Name = "newLeaseExpire"
        Me.newLeaseExpire.TabIndex = 7
        Me.newLeaseExpire.Value = New Date(2004, 7, 11, 0, 0, 0, 0)
        '
        'oldLeaseExpire
        '
        Me.BalloonTip1.SetBalloonCaption(Me.oldLeaseExpire, "Old lease expire")
        Me.BalloonTip1.SetBalloonText(Me.oldLeaseExpire, "This is a read-only field that tells you the old lease end date.")
        Me.oldLeaseExpire.Location = New System.Drawing.Point(120, 112)
        Me.oldLeaseExpire.Name = "oldLeaseExpire"
        Me.oldLeaseExpire.TabIndex = 6
        Me.oldLeaseExpire.Value = New Date(2004, 7, 11, 0, 0, 0, 0)
        '
        'newLeasestart
        '
        Me.BalloonTip1.SetBalloonCaption(Me.newLeasestart, "New lease begin")
        Me.BalloonTip1.SetBalloonText(Me.newLeasestart, "Select the date that this new lease begins.")
        Me.newLeasestart.Location = New System.Drawing.Point(120, 80)
        Me.newLeasestart.Name = "newLeasestart"
        Me.newLeasestart.TabIndex = 5
        Me.newLeasestart.Value = New Date(2004, 7, 11, 0, 0, 0, 0)
        '
        'oldLeaseStart
        '
        Me.BalloonTip1.SetBalloonCaption(Me.oldLeaseStart, "Old lease start")
        Me.BalloonTip1.SetBalloonText(Me.oldLeaseStart, "This is a read-only field that tells you the old lease start date.")
        Me.oldLeaseStart.Location = New System.Drawing.Point(120, 56)
        Me.oldLeaseStart.Name = "oldLeaseStart"
        Me.oldLeaseStart.TabIndex = 4
        Me.oldLeaseStart.Value = New Date(2004, 7, 11, 0, 0, 0, 0)
        '
        '_Label1_9
        '
        Me._Label1_9.BackColor = System.Drawing.SystemColors.Control
        Me._Label1_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_9.Location = New System.Drawing.Point(240, 48)
        Me._Label1_9.Name = "_Label1_9"
        Me._Label1_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_9.Size = New System.Drawing.Size(73, 17)
        Me._Label1_9.TabIndex = 91
        Me._Label1_9.Text = "New deposit:"
        Me._Label1_9.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label1_10
        '
        Me._Label1_10.BackColor = System.Drawing.SystemColors.Control
        Me._Label1_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_10.Location = New System.Drawing.Point(248, 24)
        Me._Label1_10.Name = "_Label1_10"
        Me._Label1_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_10.Size = New System.Drawing.Size(65, 17)
        Me._Label1_10.TabIndex = 90
        Me._Label1_10.Text = "Old deposit:"
        Me._Label1_10.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label1_11
        '
        Me._Label1_11.BackColor = System.Drawing.SystemColors.Control
        Me._Label1_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_11.Location = New System.Drawing.Point(216, 80)
        Me._Label1_11.Name = "_Label1_11"
        Me._Label1_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_11.Size = New System.Drawing.Size(96, 17)
        Me._Label1_11.TabIndex = 89
        Me._Label1_11.Text = "Old pet deposit:"
        Me._Label1_11.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label1_12
        '
        Me._Label1_12.BackColor = System.Drawing.SystemColors.Control
        Me._Label1_12.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_12.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_12.Location = New System.Drawing.Point(224, 104)
        Me._Label1_12.Name = "_Label1_12"
        Me._Label1_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_12.Size = New System.Drawing.Size(89, 17)
        Me._Label1_12.TabIndex = 88
        Me._Label1_12.Text = "New pet deposit:"
        Me._Label1_12.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label1_1
        '
        Me._Label1_1.BackColor = System.Drawing.SystemColors.Control
        Me._Label1_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_1.Location = New System.Drawing.Point(16, 56)
        Me._Label1_1.Name = "_Label1_1"
        Me._Label1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_1.Size = New System.Drawing.Size(97, 17)
        Me._Label1_1.TabIndex = 83
        Me._Label1_1.Text = "Old lease start:"
        Me._Label1_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Label1_2
        '
        Me._Label1_2.BackColor = System.Drawing.SystemColors.Control
        Me._Label1_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_2.Location = New System.Drawing.Point(16, 80)
        Me._Label1_2.Name = "_Label1_2"
        Me._Label1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_2.Size = New System.Drawing.Size(97, 17)
        Me._Label1_2.TabIndex = 82
        Me._Label1_2.Text = "New lease begin:"
        Me._Label1_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Label1_4
        '
        Me._Label1_4.BackColor = System.Drawing.SystemColors.Control
        Me._Label1_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_4.Location = New System.Drawing.Point(16, 112)
        Me._Label1_4.Name = "_Label1_4"
        Me._Label1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_4.Size = New System.Drawing.Size(97, 17)
        Me._Label1_4.TabIndex = 81
        Me._Label1_4.Text = "Old lease expire:"
        Me._Label1_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Label1_5
        '
        Me._Label1_5.BackColor = System.Drawing.SystemColors.Control
        Me._Label1_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_5.Location = New System.Drawing.Point(16, 136)
        Me._Label1_5.Name = "_Label1_5"
        Me._Label1_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_5.Size = New System.Drawing.Size(97, 17)
        Me._Label1_5.TabIndex = 80
        Me._Label1_5.Text = "New lease expire:"
        Me._Label1_5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Label1_6
        '
        Me._Label1_6.BackColor = System.Drawing.SystemColors.Control
        Me._Label1_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_6.Location = New System.Drawing.Point(24, 24)
        Me._Label1_6.Name = "_Label1_6"
        Me._Label1_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_6.Size = New System.Drawing.Size(89, 17)
        Me._Label1_6.TabIndex = 79
        Me._Label1_6.Text = "Lease term:"
        Me._Label1_6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Label1_7
        '
        Me._Label1_7.BackColor = System.Drawing.SystemColors.Control
        Me._Label1_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_7.Location = New System.Drawing.Point(16, 168)
        Me._Label1_7.Name = "_Label1_7"
        Me._Label1_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_7.Size = New System.Drawing.Size(97, 17)
        Me._Label1_7.TabIndex = 78
        Me._Label1_7.Text = "Old rent:"
        Me._Label1_7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Label1_8
        '
        Me._Label1_8.BackColor = System.Drawing.SystemColors.Control
        Me._Label1_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_8.Location = New System.Drawing.Point(16, 192)
        Me._Label1_8.Name = "_Label1_8"
        Me._Label1_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_8.Size = New System.Drawing.Size(97, 17)
        Me._Label1_8.TabIndex = 77
        Me._Label1_8.Text = "New rent:"
        Me._Label1_8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ListBox2
        '
        Me.ListBox2.BackColor = System.Drawing.SystemColors.Window
        Me.ListBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBox2.Cursor = System.Windows.Forms.Cursors.Default
        Me.ListBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ListBox2.Location = New System.Drawing.Point(40, 104)
        Me.ListBox2.Name = "ListBox2"
        Me.ListBox2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ListBox2.Size = New System.Drawing.Size(40, 15)
        Me.ListBox2.TabIndex = 78
        Me.ListBox2.Visible = False
        '
        'Close_Button
        '
        Me.Close_Button.AdjustImageLocation = New System.Drawing.Point(0, 0)
        Me.Close_Button.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.BalloonTip1.SetBalloonCaption(Me.Close_Button, "Close/Cancel button")
        Me.BalloonTip1.SetBalloonText(Me.Close_Button, "Click on this button to close this screen or to cancel the renewal and clear all " & _
                "the entries that you may have made.")
        Me.Close_Button.BtnShape = MyXPButton.emunType.BtnShape.Rectangle
        Me.Close_Button.BtnStyle = MyXPButton.emunType.XPStyle.Default
        Me.Close_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close_Button.Location = New System.Drawing.Point(456, 360)
        Me.Close_Button.Name = "Close_Button"
        Me.Close_Button.Size = New System.Drawing.Size(80, 24)
        Me.Close_Button.TabIndex = 16
        Me.Close_Button.Text = "Close"
        '
        'Save_Button
        '
        Me.Save_Button.AdjustImageLocation = New System.Drawing.Point(0, 0)
        Me.Save_Button.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.BalloonTip1.SetBalloonCaption(Me.Save_Button, "Save renewal")
        Me.BalloonTip1.SetBalloonText(Me.Save_Button, "Click on this button to save the renewal to the system.")
        Me.Save_Button.BtnShape = MyXPButton.emunType.BtnShape.Rectangle
        Me.Save_Button.BtnStyle = MyXPButton.emunType.XPStyle.Default
        Me.Save_Button.Location = New System.Drawing.Point(368, 360)
        Me.Save_Button.Name = "Save_Button"
        Me.Save_Button.Size = New System.Drawing.Size(80, 24)
        Me.Save_Button.TabIndex = 15
        Me.Save_Button.Text = "Save renewal"
        Me.Save_Button.Visible = False
        '
        'Print_Button
        '
        Me.Print_Button.AdjustImageLocation = New System.Drawing.Point(0, 0)
        Me.Print_Button.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.BalloonTip1.SetBalloonCaption(Me.Print_Button, "Print renewal")
        Me.BalloonTip1.SetBalloonText(Me.Print_Button, "Click on this button to print a lease renewal agreement.")
        Me.Print_Button.BtnShape = MyXPButton.emunType.BtnShape.Rectangle
        Me.Print_Button.BtnStyle = MyXPButton.emunType.XPStyle.Default
        Me.Print_Button.Location = New System.Drawing.Point(272, 360)
        Me.Print_Button.Name = "Print_Button"
        Me.Print_Button.Size = New System.Drawing.Size(80, 24)
        Me.Print_Button.TabIndex = 14
        Me.Print_Button.Text = "Print renewal"
        Me.Print_Button.Visible = False
        '
        'BalloonTip1
        '
        Me.BalloonTip1.AlertAnimation = DevComponents.DotNetBar.eAlertAnimation.TopToBottom
        Me.BalloonTip1.CaptionIcon = CType(resources.GetObject("BalloonTip1.CaptionIcon"), System.Drawing.Icon)
        '
        'LeaseRenewal
        '
        Me.AcceptButton = Me.Save_Button
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.AutoScroll = True
        Me.CancelButton = Me.Close_Button
        Me.ClientSize = New System.Drawing.Size(560, 398)
        Me.Controls.Add(Me.Print_Button)
        Me.Controls.Add(Me.Close_Button)
        Me.Controls.Add(Me.Save_Button)
        Me.Controls.Add(Me.ListBox2)
        Me.Controls.Add(Me.LeaseGroup)
        Me.Controls.Add(Me.UnitNumber)
        Me.Controls.Add(Me.Listbox1)
        Me.Controls.Add(Me._Label1_0)
        Me.Controls.Add(Me._Label1_3)
        Me.Controls.Add(Me.combobox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "LeaseRenewal"
        Me.Text = "LeaseRenewal"
        CType(Me.UnitNumber, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LeaseGroup.ResumeLayout(False)
        CType(Me.MonthApply, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LeaseTerm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.newLeaseExpire, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.oldLeaseExpire, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.newLeasestart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.oldLeaseStart, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
