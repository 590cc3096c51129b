Option Strict Off
Option Explicit On
Partial Class PurchaseOrder
#Region "Windows Form Designer generated code "
	'Form overrides dispose to clean up the component list.
	Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Public WithEvents _AddText_16 As System.Windows.Forms.TextBox
	Public WithEvents _AddText_8 As System.Windows.Forms.TextBox
	Public WithEvents _AddText_9 As System.Windows.Forms.TextBox
	Public WithEvents _AddText_10 As System.Windows.Forms.TextBox
	Public WithEvents _AddText_11 As System.Windows.Forms.TextBox
	Public WithEvents _AddText_12 As System.Windows.Forms.TextBox
	Public WithEvents _AddText_13 As System.Windows.Forms.TextBox
	Public WithEvents _AddText_14 As System.Windows.Forms.TextBox
	Public WithEvents _AddCombo_1 As System.Windows.Forms.ComboBox
	Public WithEvents _AddCheck_0 As System.Windows.Forms.CheckBox
	Public WithEvents _AddText_1 As System.Windows.Forms.TextBox
	Public WithEvents _AddText_2 As System.Windows.Forms.TextBox
	Public WithEvents _AddText_3 As System.Windows.Forms.TextBox
	Public WithEvents _AddText_4 As System.Windows.Forms.TextBox
	Public WithEvents _AddText_5 As System.Windows.Forms.TextBox
	Public WithEvents _AddText_6 As System.Windows.Forms.TextBox
	Public WithEvents _AddText_7 As System.Windows.Forms.TextBox
	Public WithEvents _AddCombo_0 As System.Windows.Forms.ComboBox
	Public WithEvents _AddText_15 As System.Windows.Forms.TextBox
	Public WithEvents _Command1_2 As System.Windows.Forms.Button
	Public WithEvents _Command1_1 As System.Windows.Forms.Button
	Public WithEvents _Command1_0 As System.Windows.Forms.Button
	Public WithEvents _Label4_1 As System.Windows.Forms.Label
	Public WithEvents _Label4_0 As System.Windows.Forms.Label
	Public WithEvents _Line1_7 As System.Windows.Forms.Label
	Public WithEvents _Line1_6 As System.Windows.Forms.Label
	Public WithEvents _Line1_5 As System.Windows.Forms.Label
	Public WithEvents _Line1_4 As System.Windows.Forms.Label
	Public WithEvents _Line1_3 As System.Windows.Forms.Label
	Public WithEvents _Line1_2 As System.Windows.Forms.Label
	Public WithEvents _Line1_1 As System.Windows.Forms.Label
	Public WithEvents _Line1_0 As System.Windows.Forms.Label
	Public WithEvents _Label3_1 As System.Windows.Forms.Label
	Public WithEvents _Label1_16 As System.Windows.Forms.Label
	Public WithEvents _Label3_0 As System.Windows.Forms.Label
	Public WithEvents _Label1_8 As System.Windows.Forms.Label
	Public WithEvents _Label1_9 As System.Windows.Forms.Label
	Public WithEvents _Label1_10 As System.Windows.Forms.Label
	Public WithEvents _Label1_11 As System.Windows.Forms.Label
	Public WithEvents _Label1_12 As System.Windows.Forms.Label
	Public WithEvents _Label1_15 As System.Windows.Forms.Label
	Public WithEvents _Label1_4 As System.Windows.Forms.Label
	Public WithEvents _Label1_0 As System.Windows.Forms.Label
	Public WithEvents _Label1_1 As System.Windows.Forms.Label
	Public WithEvents _Label1_2 As System.Windows.Forms.Label
	Public WithEvents _Label1_3 As System.Windows.Forms.Label
	Public WithEvents _Label1_6 As System.Windows.Forms.Label
	Public WithEvents _Label1_7 As System.Windows.Forms.Label
	Public WithEvents _Label1_13 As System.Windows.Forms.Label
	Public WithEvents _Label1_14 As System.Windows.Forms.Label
	Public WithEvents _Label2_1 As System.Windows.Forms.Label
	Public WithEvents _Label2_0 As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me._AddText_16 = New System.Windows.Forms.TextBox
		Me._AddText_8 = New System.Windows.Forms.TextBox
		Me._AddText_9 = New System.Windows.Forms.TextBox
		Me._AddText_10 = New System.Windows.Forms.TextBox
		Me._AddText_11 = New System.Windows.Forms.TextBox
		Me._AddText_12 = New System.Windows.Forms.TextBox
		Me._AddText_13 = New System.Windows.Forms.TextBox
		Me._AddText_14 = New System.Windows.Forms.TextBox
		Me._AddCombo_1 = New System.Windows.Forms.ComboBox
		Me._AddCheck_0 = New System.Windows.Forms.CheckBox
		Me._AddText_1 = New System.Windows.Forms.TextBox
		Me._AddText_2 = New System.Windows.Forms.TextBox
		Me._AddText_3 = New System.Windows.Forms.TextBox
		Me._AddText_4 = New System.Windows.Forms.TextBox
		Me._AddText_5 = New System.Windows.Forms.TextBox
		Me._AddText_6 = New System.Windows.Forms.TextBox
		Me._AddText_7 = New System.Windows.Forms.TextBox
		Me._AddCombo_0 = New System.Windows.Forms.ComboBox
		Me._AddText_15 = New System.Windows.Forms.TextBox
		Me._Command1_2 = New System.Windows.Forms.Button
		Me._Command1_1 = New System.Windows.Forms.Button
		Me._Command1_0 = New System.Windows.Forms.Button
		Me._Label4_1 = New System.Windows.Forms.Label
		Me._Label4_0 = New System.Windows.Forms.Label
		Me._Line1_7 = New System.Windows.Forms.Label
		Me._Line1_6 = New System.Windows.Forms.Label
		Me._Line1_5 = New System.Windows.Forms.Label
		Me._Line1_4 = New System.Windows.Forms.Label
		Me._Line1_3 = New System.Windows.Forms.Label
		Me._Line1_2 = New System.Windows.Forms.Label
		Me._Line1_1 = New System.Windows.Forms.Label
		Me._Line1_0 = New System.Windows.Forms.Label
		Me._Label3_1 = New System.Windows.Forms.Label
		Me._Label1_16 = New System.Windows.Forms.Label
		Me._Label3_0 = New System.Windows.Forms.Label
		Me._Label1_8 = New System.Windows.Forms.Label
		Me._Label1_9 = New System.Windows.Forms.Label
		Me._Label1_10 = New System.Windows.Forms.Label
		Me._Label1_11 = New System.Windows.Forms.Label
		Me._Label1_12 = New System.Windows.Forms.Label
		Me._Label1_15 = New System.Windows.Forms.Label
		Me._Label1_4 = New System.Windows.Forms.Label
		Me._Label1_0 = New System.Windows.Forms.Label
		Me._Label1_1 = New System.Windows.Forms.Label
		Me._Label1_2 = New System.Windows.Forms.Label
		Me._Label1_3 = New System.Windows.Forms.Label
		Me._Label1_6 = New System.Windows.Forms.Label
		Me._Label1_7 = New System.Windows.Forms.Label
		Me._Label1_13 = New System.Windows.Forms.Label
		Me._Label1_14 = New System.Windows.Forms.Label
		Me._Label2_1 = New System.Windows.Forms.Label
		Me._Label2_0 = New System.Windows.Forms.Label
		Me.SuspendLayout()
		Me._AddText_16.AcceptsReturn = True
		Me._AddText_16.AutoSize = False
		Me._AddText_16.BackColor = System.Drawing.SystemColors.Window
		Me._AddText_16.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._AddText_16.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._AddText_16.ForeColor = System.Drawing.SystemColors.WindowText
		Me._AddText_16.Location = New System.Drawing.Point(472, 360)
		Me._AddText_16.MaxLength = 15
		Me._AddText_16.Name = "_AddText_16"
		Me._AddText_16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._AddText_16.Size = New System.Drawing.Size(73, 19)
		Me._AddText_16.TabIndex = 39
		Me._AddText_16.Text = "$0.00"
		Me._AddText_8.AcceptsReturn = True
		Me._AddText_8.AutoSize = False
		Me._AddText_8.BackColor = System.Drawing.SystemColors.Window
		Me._AddText_8.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._AddText_8.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._AddText_8.ForeColor = System.Drawing.SystemColors.WindowText
		Me._AddText_8.Location = New System.Drawing.Point(96, 160)
		Me._AddText_8.MaxLength = 30
		Me._AddText_8.Name = "_AddText_8"
		Me._AddText_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._AddText_8.Size = New System.Drawing.Size(113, 19)
		Me._AddText_8.TabIndex = 30
		Me._AddText_8.Text = ""
		Me._AddText_9.AcceptsReturn = True
		Me._AddText_9.AutoSize = False
		Me._AddText_9.BackColor = System.Drawing.SystemColors.Window
		Me._AddText_9.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._AddText_9.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._AddText_9.ForeColor = System.Drawing.SystemColors.WindowText
		Me._AddText_9.Location = New System.Drawing.Point(96, 192)
		Me._AddText_9.MaxLength = 30
		Me._AddText_9.Name = "_AddText_9"
		Me._AddText_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._AddText_9.Size = New System.Drawing.Size(161, 19)
		Me._AddText_9.TabIndex = 29
		Me._AddText_9.Text = ""
		Me._AddText_10.AcceptsReturn = True
		Me._AddText_10.AutoSize = False
		Me._AddText_10.BackColor = System.Drawing.SystemColors.Window
		Me._AddText_10.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._AddText_10.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._AddText_10.ForeColor = System.Drawing.SystemColors.WindowText
		Me._AddText_10.Location = New System.Drawing.Point(96, 216)
		Me._AddText_10.MaxLength = 30
		Me._AddText_10.Name = "_AddText_10"
		Me._AddText_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._AddText_10.Size = New System.Drawing.Size(161, 19)
		Me._AddText_10.TabIndex = 28
		Me._AddText_10.Text = ""
		Me._AddText_11.AcceptsReturn = True
		Me._AddText_11.AutoSize = False
		Me._AddText_11.BackColor = System.Drawing.SystemColors.Window
		Me._AddText_11.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._AddText_11.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._AddText_11.ForeColor = System.Drawing.SystemColors.WindowText
		Me._AddText_11.Location = New System.Drawing.Point(376, 216)
		Me._AddText_11.MaxLength = 30
		Me._AddText_11.Name = "_AddText_11"
		Me._AddText_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._AddText_11.Size = New System.Drawing.Size(169, 19)
		Me._AddText_11.TabIndex = 27
		Me._AddText_11.Text = ""
		Me._AddText_12.AcceptsReturn = True
		Me._AddText_12.AutoSize = False
		Me._AddText_12.BackColor = System.Drawing.SystemColors.Window
		Me._AddText_12.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._AddText_12.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._AddText_12.ForeColor = System.Drawing.SystemColors.WindowText
		Me._AddText_12.Location = New System.Drawing.Point(96, 240)
		Me._AddText_12.MaxLength = 25
		Me._AddText_12.Name = "_AddText_12"
		Me._AddText_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._AddText_12.Size = New System.Drawing.Size(113, 19)
		Me._AddText_12.TabIndex = 26
		Me._AddText_12.Text = ""
		Me._AddText_13.AcceptsReturn = True
		Me._AddText_13.AutoSize = False
		Me._AddText_13.BackColor = System.Drawing.SystemColors.Window
		Me._AddText_13.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._AddText_13.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._AddText_13.ForeColor = System.Drawing.SystemColors.WindowText
		Me._AddText_13.Location = New System.Drawing.Point(376, 240)
		Me._AddText_13.MaxLength = 2
		Me._AddText_13.Name = "_AddText_13"
		Me._AddText_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._AddText_13.Size = New System.Drawing.Size(41, 19)
		Me._AddText_13.TabIndex = 25
		Me._AddText_13.Text = ""
		Me._AddText_14.AcceptsReturn = True
		Me._AddText_14.AutoSize = False
		Me._AddText_14.BackColor = System.Drawing.SystemColors.Window
		Me._AddText_14.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._AddText_14.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._AddText_14.ForeColor = System.Drawing.SystemColors.WindowText
		Me._AddText_14.Location = New System.Drawing.Point(424, 240)
		Me._AddText_14.MaxLength = 12
		Me._AddText_14.Name = "_AddText_14"
		Me._AddText_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._AddText_14.Size = New System.Drawing.Size(73, 19)
		Me._AddText_14.TabIndex = 24
		Me._AddText_14.Text = ""
		Me._AddCombo_1.BackColor = System.Drawing.SystemColors.Window
		Me._AddCombo_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._AddCombo_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._AddCombo_1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._AddCombo_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me._AddCombo_1.Items.AddRange(New Object() {"Cancelled", "On-hold", "Ordered", "Received"})
		Me._AddCombo_1.Location = New System.Drawing.Point(96, 264)
		Me._AddCombo_1.Name = "_AddCombo_1"
		Me._AddCombo_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._AddCombo_1.Size = New System.Drawing.Size(81, 22)
		Me._AddCombo_1.TabIndex = 23
		Me._AddCheck_0.BackColor = System.Drawing.SystemColors.Control
		Me._AddCheck_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._AddCheck_0.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._AddCheck_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me._AddCheck_0.Location = New System.Drawing.Point(376, 272)
		Me._AddCheck_0.Name = "_AddCheck_0"
		Me._AddCheck_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._AddCheck_0.Size = New System.Drawing.Size(65, 17)
		Me._AddCheck_0.TabIndex = 22
		Me._AddCheck_0.Text = "Printed"
		Me._AddText_1.AcceptsReturn = True
		Me._AddText_1.AutoSize = False
		Me._AddText_1.BackColor = System.Drawing.SystemColors.Window
		Me._AddText_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._AddText_1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._AddText_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me._AddText_1.Location = New System.Drawing.Point(96, 56)
		Me._AddText_1.MaxLength = 30
		Me._AddText_1.Name = "_AddText_1"
		Me._AddText_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._AddText_1.Size = New System.Drawing.Size(169, 19)
		Me._AddText_1.TabIndex = 13
		Me._AddText_1.Text = ""
		Me._AddText_2.AcceptsReturn = True
		Me._AddText_2.AutoSize = False
		Me._AddText_2.BackColor = System.Drawing.SystemColors.Window
		Me._AddText_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._AddText_2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._AddText_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me._AddText_2.Location = New System.Drawing.Point(376, 56)
		Me._AddText_2.MaxLength = 30
		Me._AddText_2.Name = "_AddText_2"
		Me._AddText_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._AddText_2.Size = New System.Drawing.Size(169, 19)
		Me._AddText_2.TabIndex = 12
		Me._AddText_2.Text = ""
		Me._AddText_3.AcceptsReturn = True
		Me._AddText_3.AutoSize = False
		Me._AddText_3.BackColor = System.Drawing.SystemColors.Window
		Me._AddText_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._AddText_3.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._AddText_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me._AddText_3.Location = New System.Drawing.Point(96, 80)
		Me._AddText_3.MaxLength = 30
		Me._AddText_3.Name = "_AddText_3"
		Me._AddText_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._AddText_3.Size = New System.Drawing.Size(105, 19)
		Me._AddText_3.TabIndex = 11
		Me._AddText_3.Text = ""
		Me._AddText_4.AcceptsReturn = True
		Me._AddText_4.AutoSize = False
		Me._AddText_4.BackColor = System.Drawing.SystemColors.Window
		Me._AddText_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._AddText_4.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._AddText_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me._AddText_4.Location = New System.Drawing.Point(376, 80)
		Me._AddText_4.MaxLength = 2
		Me._AddText_4.Name = "_AddText_4"
		Me._AddText_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._AddText_4.Size = New System.Drawing.Size(33, 19)
		Me._AddText_4.TabIndex = 10
		Me._AddText_4.Text = ""
		Me._AddText_5.AcceptsReturn = True
		Me._AddText_5.AutoSize = False
		Me._AddText_5.BackColor = System.Drawing.SystemColors.Window
		Me._AddText_5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._AddText_5.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._AddText_5.ForeColor = System.Drawing.SystemColors.WindowText
		Me._AddText_5.Location = New System.Drawing.Point(416, 80)
		Me._AddText_5.MaxLength = 11
		Me._AddText_5.Name = "_AddText_5"
		Me._AddText_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._AddText_5.Size = New System.Drawing.Size(65, 19)
		Me._AddText_5.TabIndex = 9
		Me._AddText_5.Text = ""
		Me._AddText_6.AcceptsReturn = True
		Me._AddText_6.AutoSize = False
		Me._AddText_6.BackColor = System.Drawing.SystemColors.Window
		Me._AddText_6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._AddText_6.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._AddText_6.ForeColor = System.Drawing.SystemColors.WindowText
		Me._AddText_6.Location = New System.Drawing.Point(96, 104)
		Me._AddText_6.MaxLength = 10
		Me._AddText_6.Name = "_AddText_6"
		Me._AddText_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._AddText_6.Size = New System.Drawing.Size(65, 19)
		Me._AddText_6.TabIndex = 8
		Me._AddText_6.Text = "00/00/00"
		Me._AddText_7.AcceptsReturn = True
		Me._AddText_7.AutoSize = False
		Me._AddText_7.BackColor = System.Drawing.SystemColors.Window
		Me._AddText_7.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._AddText_7.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._AddText_7.ForeColor = System.Drawing.SystemColors.WindowText
		Me._AddText_7.Location = New System.Drawing.Point(288, 104)
		Me._AddText_7.MaxLength = 10
		Me._AddText_7.Name = "_AddText_7"
		Me._AddText_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._AddText_7.Size = New System.Drawing.Size(65, 19)
		Me._AddText_7.TabIndex = 7
		Me._AddText_7.Text = "00/00/00"
		Me._AddCombo_0.BackColor = System.Drawing.SystemColors.Window
		Me._AddCombo_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._AddCombo_0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._AddCombo_0.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._AddCombo_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me._AddCombo_0.Location = New System.Drawing.Point(96, 32)
		Me._AddCombo_0.Name = "_AddCombo_0"
		Me._AddCombo_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._AddCombo_0.Size = New System.Drawing.Size(169, 22)
		Me._AddCombo_0.TabIndex = 6
		Me._AddText_15.AcceptsReturn = True
		Me._AddText_15.AutoSize = False
		Me._AddText_15.BackColor = System.Drawing.SystemColors.Window
		Me._AddText_15.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._AddText_15.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._AddText_15.ForeColor = System.Drawing.SystemColors.WindowText
		Me._AddText_15.Location = New System.Drawing.Point(480, 104)
		Me._AddText_15.MaxLength = 10
		Me._AddText_15.Name = "_AddText_15"
		Me._AddText_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._AddText_15.Size = New System.Drawing.Size(65, 19)
		Me._AddText_15.TabIndex = 5
		Me._AddText_15.Text = "00/00/00"
		Me._Command1_2.BackColor = System.Drawing.SystemColors.Control
		Me._Command1_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Command1_2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Command1_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Command1_2.Location = New System.Drawing.Point(464, 424)
		Me._Command1_2.Name = "_Command1_2"
		Me._Command1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Command1_2.Size = New System.Drawing.Size(81, 22)
		Me._Command1_2.TabIndex = 2
		Me._Command1_2.Text = "&Cancel"
		Me._Command1_1.BackColor = System.Drawing.SystemColors.Control
		Me._Command1_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Command1_1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Command1_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Command1_1.Location = New System.Drawing.Point(376, 424)
		Me._Command1_1.Name = "_Command1_1"
		Me._Command1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Command1_1.Size = New System.Drawing.Size(81, 22)
		Me._Command1_1.TabIndex = 1
		Me._Command1_1.Text = "&Save order"
		Me._Command1_0.BackColor = System.Drawing.SystemColors.Control
		Me._Command1_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Command1_0.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Command1_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Command1_0.Location = New System.Drawing.Point(280, 424)
		Me._Command1_0.Name = "_Command1_0"
		Me._Command1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Command1_0.Size = New System.Drawing.Size(81, 22)
		Me._Command1_0.TabIndex = 0
		Me._Command1_0.Text = "&Print order"
		Me._Label4_1.BackColor = System.Drawing.SystemColors.Control
		Me._Label4_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label4_1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label4_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label4_1.Location = New System.Drawing.Point(408, 80)
		Me._Label4_1.Name = "_Label4_1"
		Me._Label4_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label4_1.Size = New System.Drawing.Size(9, 17)
		Me._Label4_1.TabIndex = 44
		Me._Label4_1.Text = "-"
		Me._Label4_1.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._Label4_0.BackColor = System.Drawing.SystemColors.Control
		Me._Label4_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label4_0.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label4_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label4_0.Location = New System.Drawing.Point(416, 240)
		Me._Label4_0.Name = "_Label4_0"
		Me._Label4_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label4_0.Size = New System.Drawing.Size(9, 17)
		Me._Label4_0.TabIndex = 43
		Me._Label4_0.Text = "-"
		Me._Label4_0.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me._Line1_7.BackColor = System.Drawing.Color.White
		Me._Line1_7.Location = New System.Drawing.Point(88, 409)
		Me._Line1_7.Name = "_Line1_7"
		Me._Line1_7.Size = New System.Drawing.Size(456, 1)
		Me._Line1_7.TabIndex = 45
		Me._Line1_6.BackColor = System.Drawing.SystemColors.WindowText
		Me._Line1_6.Location = New System.Drawing.Point(88, 408)
		Me._Line1_6.Name = "_Line1_6"
		Me._Line1_6.Size = New System.Drawing.Size(456, 1)
		Me._Line1_6.TabIndex = 46
		Me._Line1_5.BackColor = System.Drawing.Color.White
		Me._Line1_5.Location = New System.Drawing.Point(104, 305)
		Me._Line1_5.Name = "_Line1_5"
		Me._Line1_5.Size = New System.Drawing.Size(440, 1)
		Me._Line1_5.TabIndex = 47
		Me._Line1_4.BackColor = System.Drawing.SystemColors.WindowText
		Me._Line1_4.Location = New System.Drawing.Point(104, 304)
		Me._Line1_4.Name = "_Line1_4"
		Me._Line1_4.Size = New System.Drawing.Size(440, 1)
		Me._Line1_4.TabIndex = 48
		Me._Line1_3.BackColor = System.Drawing.Color.White
		Me._Line1_3.Location = New System.Drawing.Point(120, 145)
		Me._Line1_3.Name = "_Line1_3"
		Me._Line1_3.Size = New System.Drawing.Size(424, 1)
		Me._Line1_3.TabIndex = 49
		Me._Line1_2.BackColor = System.Drawing.SystemColors.WindowText
		Me._Line1_2.Location = New System.Drawing.Point(120, 144)
		Me._Line1_2.Name = "_Line1_2"
		Me._Line1_2.Size = New System.Drawing.Size(424, 1)
		Me._Line1_2.TabIndex = 50
		Me._Line1_1.BackColor = System.Drawing.Color.White
		Me._Line1_1.Location = New System.Drawing.Point(112, 17)
		Me._Line1_1.Name = "_Line1_1"
		Me._Line1_1.Size = New System.Drawing.Size(432, 1)
		Me._Line1_1.TabIndex = 51
		Me._Line1_0.BackColor = System.Drawing.SystemColors.WindowText
		Me._Line1_0.Location = New System.Drawing.Point(112, 16)
		Me._Line1_0.Name = "_Line1_0"
		Me._Line1_0.Size = New System.Drawing.Size(432, 1)
		Me._Line1_0.TabIndex = 52
		Me._Label3_1.BackColor = System.Drawing.SystemColors.Control
		Me._Label3_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label3_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label3_1.Location = New System.Drawing.Point(8, 400)
		Me._Label3_1.Name = "_Label3_1"
		Me._Label3_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_1.Size = New System.Drawing.Size(73, 17)
		Me._Label3_1.TabIndex = 41
		Me._Label3_1.Text = "Action buttons"
		Me._Label1_16.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_16.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_16.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label1_16.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label1_16.Location = New System.Drawing.Point(472, 344)
		Me._Label1_16.Name = "_Label1_16"
		Me._Label1_16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_16.Size = New System.Drawing.Size(57, 17)
		Me._Label1_16.TabIndex = 40
		Me._Label1_16.Text = "Total order:"
		Me._Label1_16.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._Label3_0.BackColor = System.Drawing.SystemColors.Control
		Me._Label3_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_0.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label3_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label3_0.Location = New System.Drawing.Point(8, 296)
		Me._Label3_0.Name = "_Label3_0"
		Me._Label3_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_0.Size = New System.Drawing.Size(89, 17)
		Me._Label3_0.TabIndex = 38
		Me._Label3_0.Text = "Order information"
		Me._Label1_8.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_8.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label1_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label1_8.Location = New System.Drawing.Point(8, 192)
		Me._Label1_8.Name = "_Label1_8"
		Me._Label1_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_8.Size = New System.Drawing.Size(81, 17)
		Me._Label1_8.TabIndex = 37
		Me._Label1_8.Text = "Company:"
		Me._Label1_9.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_9.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label1_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label1_9.Location = New System.Drawing.Point(8, 216)
		Me._Label1_9.Name = "_Label1_9"
		Me._Label1_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_9.Size = New System.Drawing.Size(81, 17)
		Me._Label1_9.TabIndex = 36
		Me._Label1_9.Text = "Address1:"
		Me._Label1_10.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_10.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label1_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label1_10.Location = New System.Drawing.Point(288, 216)
		Me._Label1_10.Name = "_Label1_10"
		Me._Label1_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_10.Size = New System.Drawing.Size(81, 17)
		Me._Label1_10.TabIndex = 35
		Me._Label1_10.Text = "Address2:"
		Me._Label1_10.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._Label1_11.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_11.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label1_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label1_11.Location = New System.Drawing.Point(8, 240)
		Me._Label1_11.Name = "_Label1_11"
		Me._Label1_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_11.Size = New System.Drawing.Size(81, 17)
		Me._Label1_11.TabIndex = 34
		Me._Label1_11.Text = "City:"
		Me._Label1_12.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_12.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label1_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label1_12.Location = New System.Drawing.Point(288, 240)
		Me._Label1_12.Name = "_Label1_12"
		Me._Label1_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_12.Size = New System.Drawing.Size(81, 17)
		Me._Label1_12.TabIndex = 33
		Me._Label1_12.Text = "State/Zip code:"
		Me._Label1_12.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._Label1_15.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_15.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_15.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label1_15.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label1_15.Location = New System.Drawing.Point(8, 160)
		Me._Label1_15.Name = "_Label1_15"
		Me._Label1_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_15.Size = New System.Drawing.Size(81, 17)
		Me._Label1_15.TabIndex = 32
		Me._Label1_15.Text = "Purchase order:"
		Me._Label1_15.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._Label1_4.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_4.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label1_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label1_4.Location = New System.Drawing.Point(8, 264)
		Me._Label1_4.Name = "_Label1_4"
		Me._Label1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_4.Size = New System.Drawing.Size(65, 17)
		Me._Label1_4.TabIndex = 31
		Me._Label1_4.Text = "Status:"
		Me._Label1_0.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_0.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label1_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label1_0.Location = New System.Drawing.Point(8, 32)
		Me._Label1_0.Name = "_Label1_0"
		Me._Label1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_0.Size = New System.Drawing.Size(81, 17)
		Me._Label1_0.TabIndex = 21
		Me._Label1_0.Text = "Vendor:"
		Me._Label1_1.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label1_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label1_1.Location = New System.Drawing.Point(8, 56)
		Me._Label1_1.Name = "_Label1_1"
		Me._Label1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_1.Size = New System.Drawing.Size(81, 17)
		Me._Label1_1.TabIndex = 20
		Me._Label1_1.Text = "Address1:"
		Me._Label1_2.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label1_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label1_2.Location = New System.Drawing.Point(288, 56)
		Me._Label1_2.Name = "_Label1_2"
		Me._Label1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_2.Size = New System.Drawing.Size(81, 17)
		Me._Label1_2.TabIndex = 19
		Me._Label1_2.Text = "Address2:"
		Me._Label1_2.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._Label1_3.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_3.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label1_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label1_3.Location = New System.Drawing.Point(8, 80)
		Me._Label1_3.Name = "_Label1_3"
		Me._Label1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_3.Size = New System.Drawing.Size(81, 17)
		Me._Label1_3.TabIndex = 18
		Me._Label1_3.Text = "City:"
		Me._Label1_6.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_6.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label1_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label1_6.Location = New System.Drawing.Point(8, 104)
		Me._Label1_6.Name = "_Label1_6"
		Me._Label1_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_6.Size = New System.Drawing.Size(81, 17)
		Me._Label1_6.TabIndex = 17
		Me._Label1_6.Text = "Order date:"
		Me._Label1_7.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_7.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label1_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label1_7.Location = New System.Drawing.Point(200, 104)
		Me._Label1_7.Name = "_Label1_7"
		Me._Label1_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_7.Size = New System.Drawing.Size(81, 17)
		Me._Label1_7.TabIndex = 16
		Me._Label1_7.Text = "Required date:"
		Me._Label1_7.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._Label1_13.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_13.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_13.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label1_13.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label1_13.Location = New System.Drawing.Point(288, 80)
		Me._Label1_13.Name = "_Label1_13"
		Me._Label1_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_13.Size = New System.Drawing.Size(81, 17)
		Me._Label1_13.TabIndex = 15
		Me._Label1_13.Text = "State/Zip code:"
		Me._Label1_14.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_14.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_14.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label1_14.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label1_14.Location = New System.Drawing.Point(392, 104)
		Me._Label1_14.Name = "_Label1_14"
		Me._Label1_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_14.Size = New System.Drawing.Size(81, 17)
		Me._Label1_14.TabIndex = 14
		Me._Label1_14.Text = "Promised date:"
		Me._Label1_14.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me._Label2_1.BackColor = System.Drawing.SystemColors.Control
		Me._Label2_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label2_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label2_1.Location = New System.Drawing.Point(8, 136)
		Me._Label2_1.Name = "_Label2_1"
		Me._Label2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_1.Size = New System.Drawing.Size(105, 17)
		Me._Label2_1.TabIndex = 4
		Me._Label2_1.Text = "Company information"
		Me._Label2_0.BackColor = System.Drawing.SystemColors.Control
		Me._Label2_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_0.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label2_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label2_0.Location = New System.Drawing.Point(8, 8)
		Me._Label2_0.Name = "_Label2_0"
		Me._Label2_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_0.Size = New System.Drawing.Size(97, 17)
		Me._Label2_0.TabIndex = 3
		Me._Label2_0.Text = "Vendor information"
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.ClientSize = New System.Drawing.Size(554, 455)
		Me.Controls.Add(Me._AddText_16)
		Me.Controls.Add(Me._AddText_8)
		Me.Controls.Add(Me._AddText_9)
		Me.Controls.Add(Me._AddText_10)
		Me.Controls.Add(Me._AddText_11)
		Me.Controls.Add(Me._AddText_12)
		Me.Controls.Add(Me._AddText_13)
		Me.Controls.Add(Me._AddText_14)
		Me.Controls.Add(Me._AddCombo_1)
		Me.Controls.Add(Me._AddCheck_0)
		Me.Controls.Add(Me._AddText_1)
		Me.Controls.Add(Me._AddText_2)
		Me.Controls.Add(Me._AddText_3)
		Me.Controls.Add(Me._AddText_4)
		Me.Controls.Add(Me._AddText_5)
		Me.Controls.Add(Me._AddText_6)
		Me.Controls.Add(Me._AddText_7)
		Me.Controls.Add(Me._AddCombo_0)
		Me.Controls.Add(Me._AddText_15)
		Me.Controls.Add(Me._Command1_2)
		Me.Controls.Add(Me._Command1_1)
		Me.Controls.Add(Me._Command1_0)
		Me.Controls.Add(Me._Label4_1)
		Me.Controls.Add(Me._Label4_0)
		Me.Controls.Add(Me._Line1_7)
		Me.Controls.Add(Me._Line1_6)
		Me.Controls.Add(Me._Line1_5)
		Me.Controls.Add(Me._Line1_4)
		Me.Controls.Add(Me._Line1_3)
		Me.Controls.Add(Me._Line1_2)
		Me.Controls.Add(Me._Line1_1)
		Me.Controls.Add(Me._Line1_0)
		Me.Controls.Add(Me._Label3_1)
		Me.Controls.Add(Me._Label1_16)
		Me.Controls.Add(Me._Label3_0)
		Me.Controls.Add(Me._Label1_8)
		Me.Controls.Add(Me._Label1_9)
		Me.Controls.Add(Me._Label1_10)
		Me.Controls.Add(Me._Label1_11)
		Me.Controls.Add(Me._Label1_12)
		Me.Controls.Add(Me._Label1_15)
		Me.Controls.Add(Me._Label1_4)
		Me.Controls.Add(Me._Label1_0)
		Me.Controls.Add(Me._Label1_1)
		Me.Controls.Add(Me._Label1_2)
		Me.Controls.Add(Me._Label1_3)
		Me.Controls.Add(Me._Label1_6)
		Me.Controls.Add(Me._Label1_7)
		Me.Controls.Add(Me._Label1_13)
		Me.Controls.Add(Me._Label1_14)
		Me.Controls.Add(Me._Label2_1)
		Me.Controls.Add(Me._Label2_0)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
		Me.Location = New System.Drawing.Point(3, 19)
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "PurchaseOrder"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ShowInTaskbar = False
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "Purchase Order"
		Me.ResumeLayout(False)

	End Sub
#End Region 
End Class
