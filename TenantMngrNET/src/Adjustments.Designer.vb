<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class Adjustments
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not components Is Nothing Then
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
    Friend WithEvents XpGradientPanel1 As mdobler.XPCommonControls.XPGradientPanel
    Public WithEvents Command1 As MyXPButton.MyXPButton
    Public WithEvents Command2 As MyXPButton.MyXPButton
    Friend WithEvents DatePayment As LumiSoft.UI.Controls.WDatePicker.WDatePicker
    Public WithEvents TotalPaid As AcctControls.MaskedTextBox
    Public WithEvents OtherPaid As AcctControls.MaskedTextBox
    Public WithEvents LateCharge As AcctControls.MaskedTextBox
    Public WithEvents DepositPaid As AcctControls.MaskedTextBox
    Public WithEvents RentPaid As AcctControls.MaskedTextBox
    Public WithEvents ListBox2 As System.Windows.Forms.ListBox
    Public WithEvents ListBox1 As System.Windows.Forms.ListBox
    Public WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Public WithEvents AddList As System.Windows.Forms.ListBox
    Public WithEvents UnitNumber As LumiSoft.UI.Controls.WComboBox
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents _Label1_0 As System.Windows.Forms.Label
    Public WithEvents _Label1_3 As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Line1 As System.Windows.Forms.Label
    Public WithEvents _Label1_15 As System.Windows.Forms.Label
    Public WithEvents _Label1_16 As System.Windows.Forms.Label
    Public WithEvents _Label2_4 As System.Windows.Forms.Label
    Public WithEvents _Label1_11 As System.Windows.Forms.Label
    Public WithEvents _Label1_12 As System.Windows.Forms.Label
    Public WithEvents _Label1_13 As System.Windows.Forms.Label
    Public WithEvents _Label1_14 As System.Windows.Forms.Label
    Public WithEvents _Label1_7 As System.Windows.Forms.Label
    Public WithEvents _Label1_8 As System.Windows.Forms.Label
    Public WithEvents _Label1_9 As System.Windows.Forms.Label
    Public WithEvents _Label1_10 As System.Windows.Forms.Label
    Public WithEvents _Label2_0 As System.Windows.Forms.Label
    Public WithEvents _Label2_1 As System.Windows.Forms.Label
    Public WithEvents _Label2_2 As System.Windows.Forms.Label
    Public WithEvents _Label2_3 As System.Windows.Forms.Label
    Public WithEvents _Label1_4 As System.Windows.Forms.Label
    Public WithEvents Command0 As MyXPButton.MyXPButton
    Friend WithEvents BalloonTip1 As DevComponents.DotNetBar.BalloonTip
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents AdjustmentType As LumiSoft.UI.Controls.WComboBox
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Adjustments))
        Me.XpGradientPanel1 = New mdobler.XPCommonControls.XPGradientPanel
        Me.Label1 = New System.Windows.Forms.Label
        Me.AdjustmentType = New LumiSoft.UI.Controls.WComboBox
        Me.Command1 = New MyXPButton.MyXPButton
        Me.Command2 = New MyXPButton.MyXPButton
        Me.DatePayment = New LumiSoft.UI.Controls.WDatePicker.WDatePicker
        Me.TotalPaid = New AcctControls.MaskedTextBox
        Me.OtherPaid = New AcctControls.MaskedTextBox
        Me.LateCharge = New AcctControls.MaskedTextBox
        Me.DepositPaid = New AcctControls.MaskedTextBox
        Me.RentPaid = New AcctControls.MaskedTextBox
        Me.ListBox2 = New System.Windows.Forms.ListBox
        Me.ListBox1 = New System.Windows.Forms.ListBox
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.AddList = New System.Windows.Forms.ListBox
        Me.UnitNumber = New LumiSoft.UI.Controls.WComboBox
        Me.Label4 = New System.Windows.Forms.Label
        Me._Label1_0 = New System.Windows.Forms.Label
        Me._Label1_3 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Line1 = New System.Windows.Forms.Label
        Me._Label1_15 = New System.Windows.Forms.Label
        Me._Label1_16 = New System.Windows.Forms.Label
        Me._Label2_4 = New System.Windows.Forms.Label
        Me._Label1_11 = New System.Windows.Forms.Label
        Me._Label1_12 = New System.Windows.Forms.Label
        Me._Label1_13 = New System.Windows.Forms.Label
        Me._Label1_14 = New System.Windows.Forms.Label
        Me._Label1_7 = New System.Windows.Forms.Label
        Me._Label1_8 = New System.Windows.Forms.Label
        Me._Label1_9 = New System.Windows.Forms.Label
        Me._Label1_10 = New System.Windows.Forms.Label
        Me._Label2_0 = New System.Windows.Forms.Label
        Me._Label2_1 = New System.Windows.Forms.Label
        Me._Label2_2 = New System.Windows.Forms.Label
        Me._Label2_3 = New System.Windows.Forms.Label
        Me._Label1_4 = New System.Windows.Forms.Label
        Me.Command0 = New MyXPButton.MyXPButton
        Me.BalloonTip1 = New DevComponents.DotNetBar.BalloonTip
        Me.XpGradientPanel1.SuspendLayout()
        CType(Me.AdjustmentType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DatePayment, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UnitNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'XpGradientPanel1
        '
        Me.XpGradientPanel1.Controls.Add(Me.Label1)
        Me.XpGradientPanel1.Controls.Add(Me.AdjustmentType)
        Me.XpGradientPanel1.Controls.Add(Me.Command1)
        Me.XpGradientPanel1.Controls.Add(Me.Command2)
        Me.XpGradientPanel1.Controls.Add(Me.DatePayment)
        Me.XpGradientPanel1.Controls.Add(Me.TotalPaid)
        Me.XpGradientPanel1.Controls.Add(Me.OtherPaid)
        Me.XpGradientPanel1.Controls.Add(Me.LateCharge)
        Me.XpGradientPanel1.Controls.Add(Me.DepositPaid)
        Me.XpGradientPanel1.Controls.Add(Me.RentPaid)
        Me.XpGradientPanel1.Controls.Add(Me.ListBox2)
        Me.XpGradientPanel1.Controls.Add(Me.ListBox1)
        Me.XpGradientPanel1.Controls.Add(Me.ComboBox1)
        Me.XpGradientPanel1.Controls.Add(Me.AddList)
        Me.XpGradientPanel1.Controls.Add(Me.UnitNumber)
        Me.XpGradientPanel1.Controls.Add(Me.Label4)
        Me.XpGradientPanel1.Controls.Add(Me._Label1_0)
        Me.XpGradientPanel1.Controls.Add(Me._Label1_3)
        Me.XpGradientPanel1.Controls.Add(Me.Label3)
        Me.XpGradientPanel1.Controls.Add(Me.Line1)
        Me.XpGradientPanel1.Controls.Add(Me._Label1_15)
        Me.XpGradientPanel1.Controls.Add(Me._Label1_16)
        Me.XpGradientPanel1.Controls.Add(Me._Label2_4)
        Me.XpGradientPanel1.Controls.Add(Me._Label1_11)
        Me.XpGradientPanel1.Controls.Add(Me._Label1_12)
        Me.XpGradientPanel1.Controls.Add(Me._Label1_13)
        Me.XpGradientPanel1.Controls.Add(Me._Label1_14)
        Me.XpGradientPanel1.Controls.Add(Me._Label1_7)
        Me.XpGradientPanel1.Controls.Add(Me._Label1_8)
        Me.XpGradientPanel1.Controls.Add(Me._Label1_9)
        Me.XpGradientPanel1.Controls.Add(Me._Label1_10)
        Me.XpGradientPanel1.Controls.Add(Me._Label2_0)
        Me.XpGradientPanel1.Controls.Add(Me._Label2_1)
        Me.XpGradientPanel1.Controls.Add(Me._Label2_2)
        Me.XpGradientPanel1.Controls.Add(Me._Label2_3)
        Me.XpGradientPanel1.Controls.Add(Me._Label1_4)
        Me.XpGradientPanel1.Controls.Add(Me.Command0)
        Me.XpGradientPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XpGradientPanel1.Location = New System.Drawing.Point(0, 0)
        Me.XpGradientPanel1.Name = "XpGradientPanel1"
        Me.XpGradientPanel1.Size = New System.Drawing.Size(392, 414)
        Me.XpGradientPanel1.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(192, 184)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(88, 17)
        Me.Label1.TabIndex = 96
        Me.Label1.Text = "Adjustment type:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'AdjustmentType
        '
        Me.BalloonTip1.SetBalloonCaption(Me.AdjustmentType, "Adjustment type")
        Me.BalloonTip1.SetBalloonText(Me.AdjustmentType, "Select the type of adjustment you wish to apply on this unit.")
        Me.AdjustmentType.Cursor = System.Windows.Forms.Cursors.Default
        Me.AdjustmentType.DropDownWidth = 80
        Me.AdjustmentType.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AdjustmentType.ForeColor = System.Drawing.SystemColors.WindowText
        Me.AdjustmentType.Location = New System.Drawing.Point(288, 184)
        Me.AdjustmentType.Name = "AdjustmentType"
        Me.AdjustmentType.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.AdjustmentType.SelectedIndex = -1
        Me.AdjustmentType.Size = New System.Drawing.Size(80, 21)
        Me.AdjustmentType.TabIndex = 95
        Me.AdjustmentType.VisibleItems = 10
        '
        'Command1
        '
        Me.Command1.AdjustImageLocation = New System.Drawing.Point(0, 0)
        Me.Command1.BackColor = System.Drawing.SystemColors.Control
        Me.BalloonTip1.SetBalloonCaption(Me.Command1, "Print receipt")
        Me.BalloonTip1.SetBalloonText(Me.Command1, "Click on this button to print a receipt to give to the resident.")
        Me.Command1.BtnShape = MyXPButton.emunType.BtnShape.Rectangle
        Me.Command1.BtnStyle = MyXPButton.emunType.XPStyle.Default
        Me.Command1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command1.Location = New System.Drawing.Point(91, 363)
        Me.Command1.Name = "Command1"
        Me.Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command1.Size = New System.Drawing.Size(89, 24)
        Me.Command1.TabIndex = 11
        Me.Command1.Text = "&Print receipt"
        Me.Command1.Visible = False
        '
        'Command2
        '
        Me.Command2.AdjustImageLocation = New System.Drawing.Point(0, 0)
        Me.Command2.BackColor = System.Drawing.SystemColors.Control
        Me.BalloonTip1.SetBalloonCaption(Me.Command2, "Close/Cancel button")
        Me.BalloonTip1.SetBalloonText(Me.Command2, "Click on this button to close this screen or to cancel the payment and clear all " & _
                "the entries that you may have made.")
        Me.Command2.BtnShape = MyXPButton.emunType.BtnShape.Rectangle
        Me.Command2.BtnStyle = MyXPButton.emunType.XPStyle.Default
        Me.Command2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command2.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Command2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command2.Location = New System.Drawing.Point(283, 363)
        Me.Command2.Name = "Command2"
        Me.Command2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command2.Size = New System.Drawing.Size(89, 24)
        Me.Command2.TabIndex = 13
        Me.Command2.Text = "Close"
        '
        'DatePayment
        '
        Me.BalloonTip1.SetBalloonCaption(Me.DatePayment, "Payment date")
        Me.BalloonTip1.SetBalloonText(Me.DatePayment, "Select the date that this adjustment is made.")
        Me.DatePayment.Location = New System.Drawing.Point(112, 152)
        Me.DatePayment.Name = "DatePayment"
        Me.DatePayment.TabIndex = 3
        Me.DatePayment.Value = New Date(2004, 7, 11, 0, 0, 0, 0)
        '
        'TotalPaid
        '
        Me.TotalPaid.AcceptsReturn = True
        Me.TotalPaid.AutoSize = False
        Me.TotalPaid.BackColor = System.Drawing.SystemColors.Window
        Me.BalloonTip1.SetBalloonCaption(Me.TotalPaid, "Total paid")
        Me.BalloonTip1.SetBalloonText(Me.TotalPaid, "This is a readonly field that totals up all the individual fields to show you how" & _
                " much you have applied or credited to the unit.")
        Me.TotalPaid.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TotalPaid.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TotalPaid.Enabled = False
        Me.TotalPaid.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalPaid.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TotalPaid.Location = New System.Drawing.Point(288, 320)
        Me.TotalPaid.MaskType = AcctControls.MaskedTextBox.MaskedTypes.Currency
        Me.TotalPaid.MaxLength = 10
        Me.TotalPaid.Name = "TotalPaid"
        Me.TotalPaid.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TotalPaid.Size = New System.Drawing.Size(80, 19)
        Me.TotalPaid.TabIndex = 10
        Me.TotalPaid.Text = "0.00"
        '
        'OtherPaid
        '
        Me.OtherPaid.AcceptsReturn = True
        Me.OtherPaid.AutoSize = False
        Me.OtherPaid.BackColor = System.Drawing.SystemColors.Window
        Me.BalloonTip1.SetBalloonCaption(Me.OtherPaid, "Other adjust")
        Me.BalloonTip1.SetBalloonText(Me.OtherPaid, "Enter in the amount that you wish to apply or credit for other charges.")
        Me.OtherPaid.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OtherPaid.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.OtherPaid.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OtherPaid.ForeColor = System.Drawing.SystemColors.WindowText
        Me.OtherPaid.Location = New System.Drawing.Point(291, 283)
        Me.OtherPaid.MaskType = AcctControls.MaskedTextBox.MaskedTypes.Currency
        Me.OtherPaid.MaxLength = 10
        Me.OtherPaid.Name = "OtherPaid"
        Me.OtherPaid.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OtherPaid.Size = New System.Drawing.Size(80, 19)
        Me.OtherPaid.TabIndex = 9
        Me.OtherPaid.Text = "0.00"
        '
        'LateCharge
        '
        Me.LateCharge.AcceptsReturn = True
        Me.LateCharge.AutoSize = False
        Me.LateCharge.BackColor = System.Drawing.SystemColors.Window
        Me.BalloonTip1.SetBalloonCaption(Me.LateCharge, "Late charge adjust")
        Me.BalloonTip1.SetBalloonText(Me.LateCharge, "Enter in the amount that you wish to apply or credit for the late charges.")
        Me.LateCharge.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LateCharge.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.LateCharge.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LateCharge.ForeColor = System.Drawing.SystemColors.WindowText
        Me.LateCharge.Location = New System.Drawing.Point(291, 259)
        Me.LateCharge.MaskType = AcctControls.MaskedTextBox.MaskedTypes.Currency
        Me.LateCharge.MaxLength = 10
        Me.LateCharge.Name = "LateCharge"
        Me.LateCharge.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LateCharge.Size = New System.Drawing.Size(80, 19)
        Me.LateCharge.TabIndex = 8
        Me.LateCharge.Text = "0.00"
        '
        'DepositPaid
        '
        Me.DepositPaid.AcceptsReturn = True
        Me.DepositPaid.AutoSize = False
        Me.DepositPaid.BackColor = System.Drawing.SystemColors.Window
        Me.BalloonTip1.SetBalloonCaption(Me.DepositPaid, "Deposit to adjust")
        Me.BalloonTip1.SetBalloonText(Me.DepositPaid, "Enter in the amount that you wish to apply or credit for the deposit.")
        Me.DepositPaid.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DepositPaid.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.DepositPaid.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DepositPaid.ForeColor = System.Drawing.SystemColors.WindowText
        Me.DepositPaid.Location = New System.Drawing.Point(291, 235)
        Me.DepositPaid.MaskType = AcctControls.MaskedTextBox.MaskedTypes.Currency
        Me.DepositPaid.MaxLength = 10
        Me.DepositPaid.Name = "DepositPaid"
        Me.DepositPaid.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DepositPaid.Size = New System.Drawing.Size(80, 19)
        Me.DepositPaid.TabIndex = 7
        Me.DepositPaid.Text = "0.00"
        '
        'RentPaid
        '
        Me.RentPaid.AcceptsReturn = True
        Me.RentPaid.AutoSize = False
        Me.RentPaid.BackColor = System.Drawing.SystemColors.Window
        Me.BalloonTip1.SetBalloonCaption(Me.RentPaid, "Rent to adjust")
        Me.BalloonTip1.SetBalloonText(Me.RentPaid, "Enter in the amount that you wish to apply or credit for rent.")
        Me.RentPaid.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RentPaid.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.RentPaid.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RentPaid.ForeColor = System.Drawing.SystemColors.WindowText
        Me.RentPaid.Location = New System.Drawing.Point(291, 211)
        Me.RentPaid.MaskType = AcctControls.MaskedTextBox.MaskedTypes.Currency
        Me.RentPaid.MaxLength = 10
        Me.RentPaid.Name = "RentPaid"
        Me.RentPaid.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RentPaid.Size = New System.Drawing.Size(80, 19)
        Me.RentPaid.TabIndex = 6
        Me.RentPaid.Text = "0.00"
        '
        'ListBox2
        '
        Me.ListBox2.BackColor = System.Drawing.SystemColors.Window
        Me.ListBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBox2.Cursor = System.Windows.Forms.Cursors.Default
        Me.ListBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ListBox2.Location = New System.Drawing.Point(363, 83)
        Me.ListBox2.Name = "ListBox2"
        Me.ListBox2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ListBox2.Size = New System.Drawing.Size(29, 28)
        Me.ListBox2.TabIndex = 94
        Me.ListBox2.Visible = False
        '
        'ListBox1
        '
        Me.ListBox1.BackColor = System.Drawing.SystemColors.Window
        Me.ListBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListBox1.Cursor = System.Windows.Forms.Cursors.Default
        Me.ListBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ListBox1.Location = New System.Drawing.Point(363, 75)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ListBox1.Size = New System.Drawing.Size(29, 28)
        Me.ListBox1.TabIndex = 93
        Me.ListBox1.Visible = False
        '
        'ComboBox1
        '
        Me.ComboBox1.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox1.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBox1.Location = New System.Drawing.Point(331, 19)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox1.Size = New System.Drawing.Size(45, 21)
        Me.ComboBox1.TabIndex = 92
        Me.ComboBox1.Visible = False
        '
        'AddList
        '
        Me.AddList.BackColor = System.Drawing.SystemColors.Window
        Me.BalloonTip1.SetBalloonCaption(Me.AddList, "Resident list")
        Me.BalloonTip1.SetBalloonText(Me.AddList, "Select the resident that is asking for the adjustment.")
        Me.AddList.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AddList.Cursor = System.Windows.Forms.Cursors.Default
        Me.AddList.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddList.ForeColor = System.Drawing.SystemColors.WindowText
        Me.AddList.Location = New System.Drawing.Point(115, 67)
        Me.AddList.Name = "AddList"
        Me.AddList.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.AddList.Size = New System.Drawing.Size(249, 41)
        Me.AddList.TabIndex = 2
        '
        'UnitNumber
        '
        Me.BalloonTip1.SetBalloonCaption(Me.UnitNumber, "Unit Number")
        Me.BalloonTip1.SetBalloonText(Me.UnitNumber, "Select the unit number that you wish to apply an adjustment to.")
        Me.UnitNumber.Cursor = System.Windows.Forms.Cursors.Default
        Me.UnitNumber.DropDownWidth = 248
        Me.UnitNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitNumber.ForeColor = System.Drawing.SystemColors.WindowText
        Me.UnitNumber.Location = New System.Drawing.Point(115, 43)
        Me.UnitNumber.Name = "UnitNumber"
        Me.UnitNumber.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.UnitNumber.SelectedIndex = -1
        Me.UnitNumber.Size = New System.Drawing.Size(248, 21)
        Me.UnitNumber.TabIndex = 1
        Me.UnitNumber.VisibleItems = 10
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(115, 123)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(144, 17)
        Me.Label4.TabIndex = 91
        Me.Label4.Text = "Adjustment information"
        '
        '_Label1_0
        '
        Me._Label1_0.BackColor = System.Drawing.Color.Transparent
        Me._Label1_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_0.Location = New System.Drawing.Point(11, 67)
        Me._Label1_0.Name = "_Label1_0"
        Me._Label1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_0.Size = New System.Drawing.Size(104, 17)
        Me._Label1_0.TabIndex = 90
        Me._Label1_0.Text = "Resident(s):"
        Me._Label1_0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '_Label1_3
        '
        Me._Label1_3.BackColor = System.Drawing.Color.Transparent
        Me._Label1_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_3.Location = New System.Drawing.Point(11, 43)
        Me._Label1_3.Name = "_Label1_3"
        Me._Label1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_3.Size = New System.Drawing.Size(104, 17)
        Me._Label1_3.TabIndex = 89
        Me._Label1_3.Text = "Unit number:"
        Me._Label1_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(115, 19)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(120, 17)
        Me.Label3.TabIndex = 88
        Me.Label3.Text = "Unit information"
        '
        'Line1
        '
        Me.Line1.BackColor = System.Drawing.SystemColors.WindowText
        Me.Line1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Line1.Location = New System.Drawing.Point(112, 315)
        Me.Line1.Name = "Line1"
        Me.Line1.Size = New System.Drawing.Size(256, 1)
        Me.Line1.TabIndex = 87
        '
        '_Label1_15
        '
        Me._Label1_15.BackColor = System.Drawing.Color.Transparent
        Me._Label1_15.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_15.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_15.Location = New System.Drawing.Point(16, 320)
        Me._Label1_15.Name = "_Label1_15"
        Me._Label1_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_15.Size = New System.Drawing.Size(89, 17)
        Me._Label1_15.TabIndex = 86
        Me._Label1_15.Text = "Total Due:"
        Me._Label1_15.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label1_16
        '
        Me._Label1_16.BackColor = System.Drawing.Color.Transparent
        Me._Label1_16.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_16.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_16.Location = New System.Drawing.Point(192, 320)
        Me._Label1_16.Name = "_Label1_16"
        Me._Label1_16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_16.Size = New System.Drawing.Size(89, 17)
        Me._Label1_16.TabIndex = 85
        Me._Label1_16.Text = "Adjust Total:"
        Me._Label1_16.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label2_4
        '
        Me._Label2_4.BackColor = System.Drawing.Color.Wheat
        Me.BalloonTip1.SetBalloonCaption(Me._Label2_4, "Total amount owed")
        Me.BalloonTip1.SetBalloonText(Me._Label2_4, "This is a read-only field that shows you how much total is still owed.")
        Me._Label2_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label2_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_4.Enabled = False
        Me._Label2_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label2_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label2_4.Location = New System.Drawing.Point(112, 320)
        Me._Label2_4.Name = "_Label2_4"
        Me._Label2_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_4.Size = New System.Drawing.Size(65, 17)
        Me._Label2_4.TabIndex = 84
        Me._Label2_4.Text = "$0.00"
        Me._Label2_4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label1_11
        '
        Me._Label1_11.BackColor = System.Drawing.Color.Transparent
        Me._Label1_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_11.Location = New System.Drawing.Point(219, 211)
        Me._Label1_11.Name = "_Label1_11"
        Me._Label1_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_11.Size = New System.Drawing.Size(65, 17)
        Me._Label1_11.TabIndex = 83
        Me._Label1_11.Text = "Rent:"
        Me._Label1_11.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label1_12
        '
        Me._Label1_12.BackColor = System.Drawing.Color.Transparent
        Me._Label1_12.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_12.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_12.Location = New System.Drawing.Point(195, 235)
        Me._Label1_12.Name = "_Label1_12"
        Me._Label1_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_12.Size = New System.Drawing.Size(89, 17)
        Me._Label1_12.TabIndex = 82
        Me._Label1_12.Text = "Deposit:"
        Me._Label1_12.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label1_13
        '
        Me._Label1_13.BackColor = System.Drawing.Color.Transparent
        Me._Label1_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_13.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_13.Location = New System.Drawing.Point(187, 259)
        Me._Label1_13.Name = "_Label1_13"
        Me._Label1_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_13.Size = New System.Drawing.Size(97, 17)
        Me._Label1_13.TabIndex = 81
        Me._Label1_13.Text = "Late Charge:"
        Me._Label1_13.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label1_14
        '
        Me._Label1_14.BackColor = System.Drawing.Color.Transparent
        Me._Label1_14.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_14.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_14.Location = New System.Drawing.Point(195, 283)
        Me._Label1_14.Name = "_Label1_14"
        Me._Label1_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_14.Size = New System.Drawing.Size(89, 17)
        Me._Label1_14.TabIndex = 80
        Me._Label1_14.Text = "Other:"
        Me._Label1_14.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label1_7
        '
        Me._Label1_7.BackColor = System.Drawing.Color.Transparent
        Me._Label1_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_7.Location = New System.Drawing.Point(16, 208)
        Me._Label1_7.Name = "_Label1_7"
        Me._Label1_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_7.Size = New System.Drawing.Size(89, 17)
        Me._Label1_7.TabIndex = 79
        Me._Label1_7.Text = "Rent Due:"
        '
        '_Label1_8
        '
        Me._Label1_8.BackColor = System.Drawing.Color.Transparent
        Me._Label1_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_8.Location = New System.Drawing.Point(16, 232)
        Me._Label1_8.Name = "_Label1_8"
        Me._Label1_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_8.Size = New System.Drawing.Size(89, 17)
        Me._Label1_8.TabIndex = 78
        Me._Label1_8.Text = "Deposit Due:"
        '
        '_Label1_9
        '
        Me._Label1_9.BackColor = System.Drawing.Color.Transparent
        Me._Label1_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_9.Location = New System.Drawing.Point(16, 256)
        Me._Label1_9.Name = "_Label1_9"
        Me._Label1_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_9.Size = New System.Drawing.Size(96, 17)
        Me._Label1_9.TabIndex = 77
        Me._Label1_9.Text = "Late Charge Due:"
        '
        '_Label1_10
        '
        Me._Label1_10.BackColor = System.Drawing.Color.Transparent
        Me._Label1_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_10.Location = New System.Drawing.Point(16, 280)
        Me._Label1_10.Name = "_Label1_10"
        Me._Label1_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_10.Size = New System.Drawing.Size(89, 17)
        Me._Label1_10.TabIndex = 76
        Me._Label1_10.Text = "Other Due:"
        '
        '_Label2_0
        '
        Me._Label2_0.BackColor = System.Drawing.Color.Wheat
        Me.BalloonTip1.SetBalloonCaption(Me._Label2_0, "Rent owed")
        Me.BalloonTip1.SetBalloonText(Me._Label2_0, "This is a read-only field that shows you how much rent is still owed.")
        Me._Label2_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label2_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_0.Enabled = False
        Me._Label2_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label2_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label2_0.Location = New System.Drawing.Point(112, 208)
        Me._Label2_0.Name = "_Label2_0"
        Me._Label2_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_0.Size = New System.Drawing.Size(65, 17)
        Me._Label2_0.TabIndex = 75
        Me._Label2_0.Text = "$0.00"
        Me._Label2_0.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label2_1
        '
        Me._Label2_1.BackColor = System.Drawing.Color.Wheat
        Me.BalloonTip1.SetBalloonCaption(Me._Label2_1, "Deposit owed")
        Me.BalloonTip1.SetBalloonText(Me._Label2_1, "This is a read-only field that shows you how much deposit is still owed.")
        Me._Label2_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label2_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_1.Enabled = False
        Me._Label2_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label2_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label2_1.Location = New System.Drawing.Point(112, 232)
        Me._Label2_1.Name = "_Label2_1"
        Me._Label2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_1.Size = New System.Drawing.Size(65, 17)
        Me._Label2_1.TabIndex = 74
        Me._Label2_1.Text = "$0.00"
        Me._Label2_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label2_2
        '
        Me._Label2_2.BackColor = System.Drawing.Color.Wheat
        Me.BalloonTip1.SetBalloonCaption(Me._Label2_2, "Late charge owed")
        Me.BalloonTip1.SetBalloonText(Me._Label2_2, "This is a read-only field that shows you how much late charge is still owed.")
        Me._Label2_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label2_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_2.Enabled = False
        Me._Label2_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label2_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label2_2.Location = New System.Drawing.Point(112, 256)
        Me._Label2_2.Name = "_Label2_2"
        Me._Label2_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_2.Size = New System.Drawing.Size(65, 17)
        Me._Label2_2.TabIndex = 73
        Me._Label2_2.Text = "$0.00"
        Me._Label2_2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label2_3
        '
        Me._Label2_3.BackColor = System.Drawing.Color.Wheat
        Me.BalloonTip1.SetBalloonCaption(Me._Label2_3, "Other amount owed")
        Me.BalloonTip1.SetBalloonText(Me._Label2_3, "This is a read-only field that shows you how much other is still owed.")
        Me._Label2_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label2_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_3.Enabled = False
        Me._Label2_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label2_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label2_3.Location = New System.Drawing.Point(112, 280)
        Me._Label2_3.Name = "_Label2_3"
        Me._Label2_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_3.Size = New System.Drawing.Size(65, 17)
        Me._Label2_3.TabIndex = 72
        Me._Label2_3.Text = "$0.00"
        Me._Label2_3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label1_4
        '
        Me._Label1_4.BackColor = System.Drawing.Color.Transparent
        Me._Label1_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_4.Location = New System.Drawing.Point(8, 152)
        Me._Label1_4.Name = "_Label1_4"
        Me._Label1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_4.Size = New System.Drawing.Size(109, 17)
        Me._Label1_4.TabIndex = 71
        Me._Label1_4.Text = "Date of Adjustment:"
        '
        'Command0
        '
        Me.Command0.AdjustImageLocation = New System.Drawing.Point(0, 0)
        Me.Command0.BackColor = System.Drawing.SystemColors.Control
        Me.BalloonTip1.SetBalloonCaption(Me.Command0, "Save adjustment")
        Me.BalloonTip1.SetBalloonText(Me.Command0, "Click on this button to save the adjustment and post to this unit's account.  A m" & _
                "essage will popup and ask you if you wish to print a receipt.")
        Me.Command0.BtnShape = MyXPButton.emunType.BtnShape.Rectangle
        Me.Command0.BtnStyle = MyXPButton.emunType.XPStyle.Default
        Me.Command0.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command0.Location = New System.Drawing.Point(187, 363)
        Me.Command0.Name = "Command0"
        Me.Command0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command0.Size = New System.Drawing.Size(89, 24)
        Me.Command0.TabIndex = 12
        Me.Command0.Text = "&Save adjustment"
        Me.Command0.Visible = False
        '
        'BalloonTip1
        '
        Me.BalloonTip1.AlertAnimation = DevComponents.DotNetBar.eAlertAnimation.TopToBottom
        Me.BalloonTip1.CaptionIcon = CType(resources.GetObject("BalloonTip1.CaptionIcon"), System.Drawing.Icon)
        '
        'Adjustments
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(392, 414)
        Me.Controls.Add(Me.XpGradientPanel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Adjustments"
        Me.Text = "Adjustments"
        Me.XpGradientPanel1.ResumeLayout(False)
        CType(Me.AdjustmentType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DatePayment, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UnitNumber, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
