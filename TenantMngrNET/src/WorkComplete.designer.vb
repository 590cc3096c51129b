<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class WorkComplete
	Inherits System.Windows.Forms.Form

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

	Public WithEvents _AddCombo_4 As System.Windows.Forms.ComboBox
	Public WithEvents Command2 As System.Windows.Forms.Button
	Public WithEvents _AddText_15 As System.Windows.Forms.TextBox
	Public WithEvents _AddCombo_3 As System.Windows.Forms.ComboBox
	Public WithEvents _AddCombo_2 As System.Windows.Forms.ComboBox
	Public WithEvents _AddText_13 As System.Windows.Forms.TextBox
	Public WithEvents _AddCheck_1 As System.Windows.Forms.CheckBox
	Public WithEvents _AddCheck_0 As System.Windows.Forms.CheckBox
	Public WithEvents _AddText_10 As System.Windows.Forms.TextBox
	Public WithEvents _AddText_6 As System.Windows.Forms.TextBox
	Public WithEvents _Command1_3 As System.Windows.Forms.Button
	Public WithEvents _AddText_9 As System.Windows.Forms.TextBox
	Public WithEvents _AddText_5 As System.Windows.Forms.TextBox
	Public WithEvents _Command1_2 As System.Windows.Forms.Button
	Public WithEvents _AddCombo_1 As System.Windows.Forms.ComboBox
	Public WithEvents _AddCombo_0 As System.Windows.Forms.ComboBox
	Public WithEvents _AddText_0 As System.Windows.Forms.TextBox
	Public WithEvents _Label2_1 As System.Windows.Forms.Label
	Public WithEvents _Line5_1 As System.Windows.Forms.Label
	Public WithEvents _Line5_0 As System.Windows.Forms.Label
	Public WithEvents Label10 As System.Windows.Forms.Label
	Public WithEvents _Line4_1 As System.Windows.Forms.Label
	Public WithEvents _Line4_0 As System.Windows.Forms.Label
	Public WithEvents _Line3_1 As System.Windows.Forms.Label
	Public WithEvents _Line3_0 As System.Windows.Forms.Label
	Public WithEvents _Line2_1 As System.Windows.Forms.Label
	Public WithEvents _Line2_0 As System.Windows.Forms.Label
	Public WithEvents _Line1_1 As System.Windows.Forms.Label
	Public WithEvents _Line1_0 As System.Windows.Forms.Label
	Public WithEvents Label16 As System.Windows.Forms.Label
	Public WithEvents Label7 As System.Windows.Forms.Label
	Public WithEvents Label13 As System.Windows.Forms.Label
	Public WithEvents Label12 As System.Windows.Forms.Label
	Public WithEvents Label14 As System.Windows.Forms.Label
	Public WithEvents Label6 As System.Windows.Forms.Label
	Public WithEvents Label9 As System.Windows.Forms.Label
	Public WithEvents Label8 As System.Windows.Forms.Label
	Public WithEvents Label4 As System.Windows.Forms.Label
	Public WithEvents Label5 As System.Windows.Forms.Label
	Public WithEvents Label3 As System.Windows.Forms.Label
	Public WithEvents _Label2_0 As System.Windows.Forms.Label
	Public WithEvents Label1 As System.Windows.Forms.Label
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(WorkComplete))
		Me._AddText_15 = New System.Windows.Forms.TextBox
		Me._AddCombo_4 = New System.Windows.Forms.ComboBox
		Me.Command2 = New System.Windows.Forms.Button
		Me._AddCombo_3 = New System.Windows.Forms.ComboBox
		Me._AddCombo_2 = New System.Windows.Forms.ComboBox
		Me._AddText_13 = New System.Windows.Forms.TextBox
		Me._AddCheck_1 = New System.Windows.Forms.CheckBox
		Me._AddCheck_0 = New System.Windows.Forms.CheckBox
		Me._AddText_10 = New System.Windows.Forms.TextBox
		Me._AddText_6 = New System.Windows.Forms.TextBox
		Me._Command1_3 = New System.Windows.Forms.Button
		Me._AddText_9 = New System.Windows.Forms.TextBox
		Me._AddText_5 = New System.Windows.Forms.TextBox
		Me._Command1_2 = New System.Windows.Forms.Button
		Me._AddCombo_1 = New System.Windows.Forms.ComboBox
		Me._AddCombo_0 = New System.Windows.Forms.ComboBox
		Me._AddText_0 = New System.Windows.Forms.TextBox
		Me._Label2_1 = New System.Windows.Forms.Label
		Me._Line5_1 = New System.Windows.Forms.Label
		Me._Line5_0 = New System.Windows.Forms.Label
		Me.Label10 = New System.Windows.Forms.Label
		Me._Line4_1 = New System.Windows.Forms.Label
		Me._Line4_0 = New System.Windows.Forms.Label
		Me._Line3_1 = New System.Windows.Forms.Label
		Me._Line3_0 = New System.Windows.Forms.Label
		Me._Line2_1 = New System.Windows.Forms.Label
		Me._Line2_0 = New System.Windows.Forms.Label
		Me._Line1_1 = New System.Windows.Forms.Label
		Me._Line1_0 = New System.Windows.Forms.Label
		Me.Label16 = New System.Windows.Forms.Label
		Me.Label7 = New System.Windows.Forms.Label
		Me.Label13 = New System.Windows.Forms.Label
		Me.Label12 = New System.Windows.Forms.Label
		Me.Label14 = New System.Windows.Forms.Label
		Me.Label6 = New System.Windows.Forms.Label
		Me.Label9 = New System.Windows.Forms.Label
		Me.Label8 = New System.Windows.Forms.Label
		Me.Label4 = New System.Windows.Forms.Label
		Me.Label5 = New System.Windows.Forms.Label
		Me.Label3 = New System.Windows.Forms.Label
		Me._Label2_0 = New System.Windows.Forms.Label
		Me.Label1 = New System.Windows.Forms.Label
		Me.SuspendLayout()
		'
		'_AddText_15
		'
		Me._AddText_15.AcceptsReturn = True
		Me._AddText_15.AutoSize = False
		Me._AddText_15.BackColor = System.Drawing.SystemColors.Window
		Me._AddText_15.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._AddText_15.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._AddText_15.ForeColor = System.Drawing.SystemColors.WindowText
		Me._AddText_15.Location = New System.Drawing.Point(128, 328)
		Me._AddText_15.MaxLength = 255
		Me._AddText_15.Multiline = True
		Me._AddText_15.Name = "_AddText_15"
		Me._AddText_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._AddText_15.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
		Me._AddText_15.Size = New System.Drawing.Size(337, 57)
		Me._AddText_15.TabIndex = 26
		Me._AddText_15.Text = ""
		'
		'_AddCombo_4
		'
		Me._AddCombo_4.BackColor = System.Drawing.SystemColors.Window
		Me._AddCombo_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._AddCombo_4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._AddCombo_4.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._AddCombo_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me._AddCombo_4.Location = New System.Drawing.Point(280, 64)
		Me._AddCombo_4.Name = "_AddCombo_4"
		Me._AddCombo_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._AddCombo_4.Size = New System.Drawing.Size(185, 22)
		Me._AddCombo_4.TabIndex = 30
		'
		'Command2
		'
		Me.Command2.BackColor = System.Drawing.SystemColors.Control
		Me.Command2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Command2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Command2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Command2.Location = New System.Drawing.Point(400, 424)
		Me.Command2.Name = "Command2"
		Me.Command2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Command2.Size = New System.Drawing.Size(65, 22)
		Me.Command2.TabIndex = 29
		Me.Command2.Text = "&Close"
		'
		'_AddCombo_3
		'
		Me._AddCombo_3.BackColor = System.Drawing.SystemColors.Window
		Me._AddCombo_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._AddCombo_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._AddCombo_3.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._AddCombo_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me._AddCombo_3.Items.AddRange(New Object() {"Low", "Normal", "High", "Urgent"})
		Me._AddCombo_3.Location = New System.Drawing.Point(128, 256)
		Me._AddCombo_3.Name = "_AddCombo_3"
		Me._AddCombo_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._AddCombo_3.Size = New System.Drawing.Size(97, 22)
		Me._AddCombo_3.TabIndex = 21
		'
		'_AddCombo_2
		'
		Me._AddCombo_2.BackColor = System.Drawing.SystemColors.Window
		Me._AddCombo_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._AddCombo_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._AddCombo_2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._AddCombo_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me._AddCombo_2.Items.AddRange(New Object() {"Canceled", "Closed", "New", "Open"})
		Me._AddCombo_2.Location = New System.Drawing.Point(128, 232)
		Me._AddCombo_2.Name = "_AddCombo_2"
		Me._AddCombo_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._AddCombo_2.Size = New System.Drawing.Size(97, 22)
		Me._AddCombo_2.TabIndex = 20
		'
		'_AddText_13
		'
		Me._AddText_13.AcceptsReturn = True
		Me._AddText_13.AutoSize = False
		Me._AddText_13.BackColor = System.Drawing.SystemColors.Window
		Me._AddText_13.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._AddText_13.Enabled = False
		Me._AddText_13.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._AddText_13.ForeColor = System.Drawing.SystemColors.WindowText
		Me._AddText_13.Location = New System.Drawing.Point(392, 272)
		Me._AddText_13.MaxLength = 14
		Me._AddText_13.Name = "_AddText_13"
		Me._AddText_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._AddText_13.Size = New System.Drawing.Size(73, 19)
		Me._AddText_13.TabIndex = 19
		Me._AddText_13.Text = "$0.00"
		'
		'_AddCheck_1
		'
		Me._AddCheck_1.BackColor = System.Drawing.SystemColors.Control
		Me._AddCheck_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._AddCheck_1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._AddCheck_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me._AddCheck_1.Location = New System.Drawing.Point(328, 248)
		Me._AddCheck_1.Name = "_AddCheck_1"
		Me._AddCheck_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._AddCheck_1.Size = New System.Drawing.Size(80, 17)
		Me._AddCheck_1.TabIndex = 18
		Me._AddCheck_1.Text = "Billable"
		'
		'_AddCheck_0
		'
		Me._AddCheck_0.BackColor = System.Drawing.SystemColors.Control
		Me._AddCheck_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._AddCheck_0.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._AddCheck_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me._AddCheck_0.Location = New System.Drawing.Point(328, 232)
		Me._AddCheck_0.Name = "_AddCheck_0"
		Me._AddCheck_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._AddCheck_0.Size = New System.Drawing.Size(80, 17)
		Me._AddCheck_0.TabIndex = 17
		Me._AddCheck_0.Text = "Printed"
		'
		'_AddText_10
		'
		Me._AddText_10.AcceptsReturn = True
		Me._AddText_10.AutoSize = False
		Me._AddText_10.BackColor = System.Drawing.SystemColors.Window
		Me._AddText_10.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._AddText_10.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._AddText_10.ForeColor = System.Drawing.SystemColors.WindowText
		Me._AddText_10.Location = New System.Drawing.Point(224, 176)
		Me._AddText_10.MaxLength = 8
		Me._AddText_10.Name = "_AddText_10"
		Me._AddText_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._AddText_10.Size = New System.Drawing.Size(73, 19)
		Me._AddText_10.TabIndex = 13
		Me._AddText_10.Text = ""
		'
		'_AddText_6
		'
		Me._AddText_6.AcceptsReturn = True
		Me._AddText_6.AutoSize = False
		Me._AddText_6.BackColor = System.Drawing.SystemColors.Window
		Me._AddText_6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._AddText_6.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._AddText_6.ForeColor = System.Drawing.SystemColors.WindowText
		Me._AddText_6.Location = New System.Drawing.Point(128, 176)
		Me._AddText_6.MaxLength = 10
		Me._AddText_6.Name = "_AddText_6"
		Me._AddText_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._AddText_6.Size = New System.Drawing.Size(73, 19)
		Me._AddText_6.TabIndex = 12
		Me._AddText_6.Text = ""
		'
		'_Command1_3
		'
		Me._Command1_3.BackColor = System.Drawing.SystemColors.Control
		Me._Command1_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Command1_3.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Command1_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Command1_3.Image = CType(resources.GetObject("_Command1_3.Image"), System.Drawing.Image)
		Me._Command1_3.Location = New System.Drawing.Point(200, 176)
		Me._Command1_3.Name = "_Command1_3"
		Me._Command1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Command1_3.Size = New System.Drawing.Size(17, 19)
		Me._Command1_3.TabIndex = 11
		Me._Command1_3.TextAlign = System.Drawing.ContentAlignment.BottomCenter
		'
		'_AddText_9
		'
		Me._AddText_9.AcceptsReturn = True
		Me._AddText_9.AutoSize = False
		Me._AddText_9.BackColor = System.Drawing.SystemColors.Window
		Me._AddText_9.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._AddText_9.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._AddText_9.ForeColor = System.Drawing.SystemColors.WindowText
		Me._AddText_9.Location = New System.Drawing.Point(224, 152)
		Me._AddText_9.MaxLength = 8
		Me._AddText_9.Name = "_AddText_9"
		Me._AddText_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._AddText_9.Size = New System.Drawing.Size(73, 19)
		Me._AddText_9.TabIndex = 10
		Me._AddText_9.Text = ""
		'
		'_AddText_5
		'
		Me._AddText_5.AcceptsReturn = True
		Me._AddText_5.AutoSize = False
		Me._AddText_5.BackColor = System.Drawing.SystemColors.Window
		Me._AddText_5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._AddText_5.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._AddText_5.ForeColor = System.Drawing.SystemColors.WindowText
		Me._AddText_5.Location = New System.Drawing.Point(128, 152)
		Me._AddText_5.MaxLength = 10
		Me._AddText_5.Name = "_AddText_5"
		Me._AddText_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._AddText_5.Size = New System.Drawing.Size(73, 19)
		Me._AddText_5.TabIndex = 9
		Me._AddText_5.Text = ""
		'
		'_Command1_2
		'
		Me._Command1_2.BackColor = System.Drawing.SystemColors.Control
		Me._Command1_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Command1_2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Command1_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Command1_2.Image = CType(resources.GetObject("_Command1_2.Image"), System.Drawing.Image)
		Me._Command1_2.Location = New System.Drawing.Point(200, 152)
		Me._Command1_2.Name = "_Command1_2"
		Me._Command1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Command1_2.Size = New System.Drawing.Size(17, 19)
		Me._Command1_2.TabIndex = 8
		Me._Command1_2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
		'
		'_AddCombo_1
		'
		Me._AddCombo_1.BackColor = System.Drawing.SystemColors.Window
		Me._AddCombo_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._AddCombo_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._AddCombo_1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._AddCombo_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me._AddCombo_1.Location = New System.Drawing.Point(128, 96)
		Me._AddCombo_1.Name = "_AddCombo_1"
		Me._AddCombo_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._AddCombo_1.Size = New System.Drawing.Size(129, 22)
		Me._AddCombo_1.TabIndex = 7
		'
		'_AddCombo_0
		'
		Me._AddCombo_0.BackColor = System.Drawing.SystemColors.Window
		Me._AddCombo_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._AddCombo_0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._AddCombo_0.Enabled = False
		Me._AddCombo_0.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._AddCombo_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me._AddCombo_0.Location = New System.Drawing.Point(128, 64)
		Me._AddCombo_0.Name = "_AddCombo_0"
		Me._AddCombo_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._AddCombo_0.Size = New System.Drawing.Size(105, 22)
		Me._AddCombo_0.TabIndex = 3
		'
		'_AddText_0
		'
		Me._AddText_0.AcceptsReturn = True
		Me._AddText_0.AutoSize = False
		Me._AddText_0.BackColor = System.Drawing.SystemColors.Window
		Me._AddText_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._AddText_0.Enabled = False
		Me._AddText_0.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._AddText_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me._AddText_0.Location = New System.Drawing.Point(128, 40)
		Me._AddText_0.MaxLength = 0
		Me._AddText_0.Name = "_AddText_0"
		Me._AddText_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._AddText_0.Size = New System.Drawing.Size(105, 21)
		Me._AddText_0.TabIndex = 2
		Me._AddText_0.Text = ""
		'
		'_Label2_1
		'
		Me._Label2_1.BackColor = System.Drawing.SystemColors.Control
		Me._Label2_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label2_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label2_1.Location = New System.Drawing.Point(280, 48)
		Me._Label2_1.Name = "_Label2_1"
		Me._Label2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_1.Size = New System.Drawing.Size(89, 17)
		Me._Label2_1.TabIndex = 31
		Me._Label2_1.Text = "Work type:"
		'
		'_Line5_1
		'
		Me._Line5_1.BackColor = System.Drawing.Color.White
		Me._Line5_1.Location = New System.Drawing.Point(104, 409)
		Me._Line5_1.Name = "_Line5_1"
		Me._Line5_1.Size = New System.Drawing.Size(360, 1)
		Me._Line5_1.TabIndex = 32
		'
		'_Line5_0
		'
		Me._Line5_0.BackColor = System.Drawing.SystemColors.WindowText
		Me._Line5_0.Location = New System.Drawing.Point(104, 408)
		Me._Line5_0.Name = "_Line5_0"
		Me._Line5_0.Size = New System.Drawing.Size(360, 1)
		Me._Line5_0.TabIndex = 33
		'
		'Label10
		'
		Me.Label10.BackColor = System.Drawing.SystemColors.Control
		Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label10.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label10.Location = New System.Drawing.Point(16, 400)
		Me.Label10.Name = "Label10"
		Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label10.Size = New System.Drawing.Size(81, 17)
		Me.Label10.TabIndex = 28
		Me.Label10.Text = "Action button(s)"
		'
		'_Line4_1
		'
		Me._Line4_1.BackColor = System.Drawing.Color.White
		Me._Line4_1.Location = New System.Drawing.Point(128, 217)
		Me._Line4_1.Name = "_Line4_1"
		Me._Line4_1.Size = New System.Drawing.Size(336, 1)
		Me._Line4_1.TabIndex = 34
		'
		'_Line4_0
		'
		Me._Line4_0.BackColor = System.Drawing.SystemColors.WindowText
		Me._Line4_0.Location = New System.Drawing.Point(128, 216)
		Me._Line4_0.Name = "_Line4_0"
		Me._Line4_0.Size = New System.Drawing.Size(336, 1)
		Me._Line4_0.TabIndex = 35
		'
		'_Line3_1
		'
		Me._Line3_1.BackColor = System.Drawing.Color.White
		Me._Line3_1.Location = New System.Drawing.Point(80, 137)
		Me._Line3_1.Name = "_Line3_1"
		Me._Line3_1.Size = New System.Drawing.Size(384, 1)
		Me._Line3_1.TabIndex = 36
		'
		'_Line3_0
		'
		Me._Line3_0.BackColor = System.Drawing.SystemColors.WindowText
		Me._Line3_0.Location = New System.Drawing.Point(80, 136)
		Me._Line3_0.Name = "_Line3_0"
		Me._Line3_0.Size = New System.Drawing.Size(384, 1)
		Me._Line3_0.TabIndex = 37
		'
		'_Line2_1
		'
		Me._Line2_1.BackColor = System.Drawing.Color.White
		Me._Line2_1.Location = New System.Drawing.Point(120, 25)
		Me._Line2_1.Name = "_Line2_1"
		Me._Line2_1.Size = New System.Drawing.Size(344, 1)
		Me._Line2_1.TabIndex = 38
		'
		'_Line2_0
		'
		Me._Line2_0.BackColor = System.Drawing.SystemColors.WindowText
		Me._Line2_0.Location = New System.Drawing.Point(120, 24)
		Me._Line2_0.Name = "_Line2_0"
		Me._Line2_0.Size = New System.Drawing.Size(344, 1)
		Me._Line2_0.TabIndex = 39
		'
		'_Line1_1
		'
		Me._Line1_1.BackColor = System.Drawing.Color.White
		Me._Line1_1.Location = New System.Drawing.Point(136, 313)
		Me._Line1_1.Name = "_Line1_1"
		Me._Line1_1.Size = New System.Drawing.Size(328, 1)
		Me._Line1_1.TabIndex = 40
		'
		'_Line1_0
		'
		Me._Line1_0.BackColor = System.Drawing.SystemColors.WindowText
		Me._Line1_0.Location = New System.Drawing.Point(136, 312)
		Me._Line1_0.Name = "_Line1_0"
		Me._Line1_0.Size = New System.Drawing.Size(328, 1)
		Me._Line1_0.TabIndex = 41
		'
		'Label16
		'
		Me.Label16.BackColor = System.Drawing.SystemColors.Control
		Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label16.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label16.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label16.Location = New System.Drawing.Point(16, 328)
		Me.Label16.Name = "Label16"
		Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label16.Size = New System.Drawing.Size(57, 17)
		Me.Label16.TabIndex = 27
		Me.Label16.Text = "Completed:"
		'
		'Label7
		'
		Me.Label7.BackColor = System.Drawing.SystemColors.Control
		Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label7.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label7.Location = New System.Drawing.Point(16, 304)
		Me.Label7.Name = "Label7"
		Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label7.Size = New System.Drawing.Size(120, 17)
		Me.Label7.TabIndex = 25
		Me.Label7.Text = "Description information"
		'
		'Label13
		'
		Me.Label13.BackColor = System.Drawing.SystemColors.Control
		Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label13.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label13.Location = New System.Drawing.Point(16, 232)
		Me.Label13.Name = "Label13"
		Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label13.Size = New System.Drawing.Size(41, 17)
		Me.Label13.TabIndex = 24
		Me.Label13.Text = "Status:"
		'
		'Label12
		'
		Me.Label12.BackColor = System.Drawing.SystemColors.Control
		Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label12.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label12.Location = New System.Drawing.Point(16, 256)
		Me.Label12.Name = "Label12"
		Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label12.Size = New System.Drawing.Size(41, 17)
		Me.Label12.TabIndex = 23
		Me.Label12.Text = "Priority:"
		'
		'Label14
		'
		Me.Label14.BackColor = System.Drawing.SystemColors.Control
		Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label14.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label14.Location = New System.Drawing.Point(344, 272)
		Me.Label14.Name = "Label14"
		Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label14.Size = New System.Drawing.Size(41, 17)
		Me.Label14.TabIndex = 22
		Me.Label14.Text = "Amount:"
		'
		'Label6
		'
		Me.Label6.BackColor = System.Drawing.SystemColors.Control
		Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label6.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label6.Location = New System.Drawing.Point(16, 208)
		Me.Label6.Name = "Label6"
		Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label6.Size = New System.Drawing.Size(105, 17)
		Me.Label6.TabIndex = 16
		Me.Label6.Text = "Progress information"
		'
		'Label9
		'
		Me.Label9.BackColor = System.Drawing.SystemColors.Control
		Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label9.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label9.Location = New System.Drawing.Point(16, 176)
		Me.Label9.Name = "Label9"
		Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label9.Size = New System.Drawing.Size(112, 17)
		Me.Label9.TabIndex = 15
		Me.Label9.Text = "Date/time completed:"
		'
		'Label8
		'
		Me.Label8.BackColor = System.Drawing.SystemColors.Control
		Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label8.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label8.Location = New System.Drawing.Point(16, 152)
		Me.Label8.Name = "Label8"
		Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label8.Size = New System.Drawing.Size(96, 17)
		Me.Label8.TabIndex = 14
		Me.Label8.Text = "Date/time started:"
		'
		'Label4
		'
		Me.Label4.BackColor = System.Drawing.SystemColors.Control
		Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label4.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label4.Location = New System.Drawing.Point(16, 128)
		Me.Label4.Name = "Label4"
		Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label4.Size = New System.Drawing.Size(64, 17)
		Me.Label4.TabIndex = 6
		Me.Label4.Text = "Time frame"
		'
		'Label5
		'
		Me.Label5.BackColor = System.Drawing.SystemColors.Control
		Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label5.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label5.Location = New System.Drawing.Point(16, 96)
		Me.Label5.Name = "Label5"
		Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label5.Size = New System.Drawing.Size(65, 17)
		Me.Label5.TabIndex = 5
		Me.Label5.Text = "Assigned to:"
		'
		'Label3
		'
		Me.Label3.BackColor = System.Drawing.SystemColors.Control
		Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label3.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.Location = New System.Drawing.Point(16, 64)
		Me.Label3.Name = "Label3"
		Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label3.Size = New System.Drawing.Size(56, 17)
		Me.Label3.TabIndex = 4
		Me.Label3.Text = "Unit:"
		'
		'_Label2_0
		'
		Me._Label2_0.BackColor = System.Drawing.SystemColors.Control
		Me._Label2_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_0.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label2_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label2_0.Location = New System.Drawing.Point(16, 40)
		Me._Label2_0.Name = "_Label2_0"
		Me._Label2_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_0.Size = New System.Drawing.Size(88, 17)
		Me._Label2_0.TabIndex = 1
		Me._Label2_0.Text = "Work order:"
		'
		'Label1
		'
		Me.Label1.BackColor = System.Drawing.SystemColors.Control
		Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.Location = New System.Drawing.Point(16, 16)
		Me.Label1.Name = "Label1"
		Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label1.Size = New System.Drawing.Size(104, 17)
		Me.Label1.TabIndex = 0
		Me.Label1.Text = "General information"
		'
		'WorkComplete
		'
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.ClientSize = New System.Drawing.Size(481, 460)
		Me.Controls.Add(Me._AddCombo_4)
		Me.Controls.Add(Me.Command2)
		Me.Controls.Add(Me._AddText_15)
		Me.Controls.Add(Me._AddCombo_3)
		Me.Controls.Add(Me._AddCombo_2)
		Me.Controls.Add(Me._AddText_13)
		Me.Controls.Add(Me._AddCheck_1)
		Me.Controls.Add(Me._AddCheck_0)
		Me.Controls.Add(Me._AddText_10)
		Me.Controls.Add(Me._AddText_6)
		Me.Controls.Add(Me._Command1_3)
		Me.Controls.Add(Me._AddText_9)
		Me.Controls.Add(Me._AddText_5)
		Me.Controls.Add(Me._Command1_2)
		Me.Controls.Add(Me._AddCombo_1)
		Me.Controls.Add(Me._AddCombo_0)
		Me.Controls.Add(Me._AddText_0)
		Me.Controls.Add(Me._Label2_1)
		Me.Controls.Add(Me._Line5_1)
		Me.Controls.Add(Me._Line5_0)
		Me.Controls.Add(Me.Label10)
		Me.Controls.Add(Me._Line4_1)
		Me.Controls.Add(Me._Line4_0)
		Me.Controls.Add(Me._Line3_1)
		Me.Controls.Add(Me._Line3_0)
		Me.Controls.Add(Me._Line2_1)
		Me.Controls.Add(Me._Line2_0)
		Me.Controls.Add(Me._Line1_1)
		Me.Controls.Add(Me._Line1_0)
		Me.Controls.Add(Me.Label16)
		Me.Controls.Add(Me.Label7)
		Me.Controls.Add(Me.Label13)
		Me.Controls.Add(Me.Label12)
		Me.Controls.Add(Me.Label14)
		Me.Controls.Add(Me.Label6)
		Me.Controls.Add(Me.Label9)
		Me.Controls.Add(Me.Label8)
		Me.Controls.Add(Me.Label4)
		Me.Controls.Add(Me.Label5)
		Me.Controls.Add(Me.Label3)
		Me.Controls.Add(Me._Label2_0)
		Me.Controls.Add(Me.Label1)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
		Me.Location = New System.Drawing.Point(3, 19)
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "WorkComplete"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ShowInTaskbar = False
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "Work order completion"
		Me.ResumeLayout(False)

	End Sub
End Class
