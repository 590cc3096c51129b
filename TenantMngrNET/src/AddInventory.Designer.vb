<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class AddInventory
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
	Public ToolTip1 As System.Windows.Forms.ToolTip

	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me._AddCheck_0 = New System.Windows.Forms.CheckBox
		Me._AddText_7 = New System.Windows.Forms.TextBox
		Me._AddText_8 = New System.Windows.Forms.TextBox
		Me._AddText_3 = New System.Windows.Forms.TextBox
		Me._AddText_4 = New System.Windows.Forms.TextBox
		Me._AddText_6 = New System.Windows.Forms.TextBox
		Me._AddText_5 = New System.Windows.Forms.TextBox
		Me._AddText_0 = New System.Windows.Forms.TextBox
		Me._AddText_1 = New System.Windows.Forms.TextBox
		Me._AddCombo_0 = New System.Windows.Forms.ComboBox
		Me._AddText_2 = New System.Windows.Forms.TextBox
		Me._AddCombo_1 = New System.Windows.Forms.ComboBox
		Me._Command1_3 = New System.Windows.Forms.Button
		Me._Command1_2 = New System.Windows.Forms.Button
		Me._Command1_1 = New System.Windows.Forms.Button
		Me._Command1_0 = New System.Windows.Forms.Button
		Me._Line1_7 = New System.Windows.Forms.Label
		Me._Line1_6 = New System.Windows.Forms.Label
		Me._Line1_5 = New System.Windows.Forms.Label
		Me._Line1_4 = New System.Windows.Forms.Label
		Me._Line1_3 = New System.Windows.Forms.Label
		Me._Label1_8 = New System.Windows.Forms.Label
		Me._Label1_9 = New System.Windows.Forms.Label
		Me._Line1_2 = New System.Windows.Forms.Label
		Me._Label2_2 = New System.Windows.Forms.Label
		Me._Label1_4 = New System.Windows.Forms.Label
		Me._Label1_5 = New System.Windows.Forms.Label
		Me._Label1_6 = New System.Windows.Forms.Label
		Me._Label1_7 = New System.Windows.Forms.Label
		Me._Line1_1 = New System.Windows.Forms.Label
		Me._Label2_1 = New System.Windows.Forms.Label
		Me._Label1_0 = New System.Windows.Forms.Label
		Me._Label1_1 = New System.Windows.Forms.Label
		Me._Label1_2 = New System.Windows.Forms.Label
		Me._Label1_3 = New System.Windows.Forms.Label
		Me._Label1_10 = New System.Windows.Forms.Label
		Me._Line1_0 = New System.Windows.Forms.Label
		Me._Label2_0 = New System.Windows.Forms.Label
		Me.SuspendLayout()
		'
		'_AddCheck_0
		'
		Me._AddCheck_0.BackColor = System.Drawing.SystemColors.Control
		Me._AddCheck_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._AddCheck_0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me._AddCheck_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._AddCheck_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me._AddCheck_0.Location = New System.Drawing.Point(128, 328)
		Me._AddCheck_0.Name = "_AddCheck_0"
		Me._AddCheck_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._AddCheck_0.Size = New System.Drawing.Size(105, 17)
		Me._AddCheck_0.TabIndex = 27
		Me._AddCheck_0.Text = "Taxable"
		'
		'_AddText_7
		'
		Me._AddText_7.AcceptsReturn = True
		Me._AddText_7.AutoSize = False
		Me._AddText_7.BackColor = System.Drawing.SystemColors.Window
		Me._AddText_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._AddText_7.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._AddText_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._AddText_7.ForeColor = System.Drawing.SystemColors.WindowText
		Me._AddText_7.Location = New System.Drawing.Point(128, 280)
		Me._AddText_7.MaxLength = 10
		Me._AddText_7.Name = "_AddText_7"
		Me._AddText_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._AddText_7.Size = New System.Drawing.Size(81, 19)
		Me._AddText_7.TabIndex = 26
		Me._AddText_7.Text = ""
		'
		'_AddText_8
		'
		Me._AddText_8.AcceptsReturn = True
		Me._AddText_8.AutoSize = False
		Me._AddText_8.BackColor = System.Drawing.SystemColors.Window
		Me._AddText_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._AddText_8.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._AddText_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._AddText_8.ForeColor = System.Drawing.SystemColors.WindowText
		Me._AddText_8.Location = New System.Drawing.Point(128, 304)
		Me._AddText_8.MaxLength = 10
		Me._AddText_8.Name = "_AddText_8"
		Me._AddText_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._AddText_8.Size = New System.Drawing.Size(81, 19)
		Me._AddText_8.TabIndex = 25
		Me._AddText_8.Text = ""
		'
		'_AddText_3
		'
		Me._AddText_3.AcceptsReturn = True
		Me._AddText_3.AutoSize = False
		Me._AddText_3.BackColor = System.Drawing.SystemColors.Window
		Me._AddText_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._AddText_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._AddText_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._AddText_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me._AddText_3.Location = New System.Drawing.Point(128, 200)
		Me._AddText_3.MaxLength = 10
		Me._AddText_3.Name = "_AddText_3"
		Me._AddText_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._AddText_3.Size = New System.Drawing.Size(65, 21)
		Me._AddText_3.TabIndex = 19
		Me._AddText_3.Text = "0"
		'
		'_AddText_4
		'
		Me._AddText_4.AcceptsReturn = True
		Me._AddText_4.AutoSize = False
		Me._AddText_4.BackColor = System.Drawing.SystemColors.Window
		Me._AddText_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._AddText_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._AddText_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._AddText_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me._AddText_4.Location = New System.Drawing.Point(128, 224)
		Me._AddText_4.MaxLength = 10
		Me._AddText_4.Name = "_AddText_4"
		Me._AddText_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._AddText_4.Size = New System.Drawing.Size(65, 21)
		Me._AddText_4.TabIndex = 18
		Me._AddText_4.Text = "0"
		'
		'_AddText_6
		'
		Me._AddText_6.AcceptsReturn = True
		Me._AddText_6.AutoSize = False
		Me._AddText_6.BackColor = System.Drawing.SystemColors.Window
		Me._AddText_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._AddText_6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._AddText_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._AddText_6.ForeColor = System.Drawing.SystemColors.WindowText
		Me._AddText_6.Location = New System.Drawing.Point(336, 224)
		Me._AddText_6.MaxLength = 10
		Me._AddText_6.Name = "_AddText_6"
		Me._AddText_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._AddText_6.Size = New System.Drawing.Size(65, 21)
		Me._AddText_6.TabIndex = 17
		Me._AddText_6.Text = "0"
		'
		'_AddText_5
		'
		Me._AddText_5.AcceptsReturn = True
		Me._AddText_5.AutoSize = False
		Me._AddText_5.BackColor = System.Drawing.SystemColors.Window
		Me._AddText_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._AddText_5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._AddText_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._AddText_5.ForeColor = System.Drawing.SystemColors.WindowText
		Me._AddText_5.Location = New System.Drawing.Point(336, 200)
		Me._AddText_5.MaxLength = 10
		Me._AddText_5.Name = "_AddText_5"
		Me._AddText_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._AddText_5.Size = New System.Drawing.Size(65, 21)
		Me._AddText_5.TabIndex = 16
		Me._AddText_5.Text = "0"
		'
		'_AddText_0
		'
		Me._AddText_0.AcceptsReturn = True
		Me._AddText_0.AutoSize = False
		Me._AddText_0.BackColor = System.Drawing.SystemColors.Window
		Me._AddText_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._AddText_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._AddText_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._AddText_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me._AddText_0.Location = New System.Drawing.Point(128, 40)
		Me._AddText_0.MaxLength = 12
		Me._AddText_0.Name = "_AddText_0"
		Me._AddText_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._AddText_0.Size = New System.Drawing.Size(89, 19)
		Me._AddText_0.TabIndex = 9
		Me._AddText_0.Text = ""
		'
		'_AddText_1
		'
		Me._AddText_1.AcceptsReturn = True
		Me._AddText_1.AutoSize = False
		Me._AddText_1.BackColor = System.Drawing.SystemColors.Window
		Me._AddText_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._AddText_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._AddText_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._AddText_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me._AddText_1.Location = New System.Drawing.Point(128, 64)
		Me._AddText_1.MaxLength = 50
		Me._AddText_1.Name = "_AddText_1"
		Me._AddText_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._AddText_1.Size = New System.Drawing.Size(177, 19)
		Me._AddText_1.TabIndex = 8
		Me._AddText_1.Text = ""
		'
		'_AddCombo_0
		'
		Me._AddCombo_0.BackColor = System.Drawing.SystemColors.Window
		Me._AddCombo_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._AddCombo_0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._AddCombo_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._AddCombo_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me._AddCombo_0.Location = New System.Drawing.Point(128, 144)
		Me._AddCombo_0.Name = "_AddCombo_0"
		Me._AddCombo_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._AddCombo_0.Size = New System.Drawing.Size(137, 22)
		Me._AddCombo_0.TabIndex = 7
		'
		'_AddText_2
		'
		Me._AddText_2.AcceptsReturn = True
		Me._AddText_2.AutoSize = False
		Me._AddText_2.BackColor = System.Drawing.SystemColors.Window
		Me._AddText_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me._AddText_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._AddText_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._AddText_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me._AddText_2.Location = New System.Drawing.Point(128, 88)
		Me._AddText_2.MaxLength = 15
		Me._AddText_2.Name = "_AddText_2"
		Me._AddText_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._AddText_2.Size = New System.Drawing.Size(81, 19)
		Me._AddText_2.TabIndex = 6
		Me._AddText_2.Text = "$0.00"
		'
		'_AddCombo_1
		'
		Me._AddCombo_1.BackColor = System.Drawing.SystemColors.Window
		Me._AddCombo_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._AddCombo_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._AddCombo_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._AddCombo_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me._AddCombo_1.Items.AddRange(New Object() {"Cannister", "Each", "Gallon", "Ounce", "Pair", "Other"})
		Me._AddCombo_1.Location = New System.Drawing.Point(128, 112)
		Me._AddCombo_1.Name = "_AddCombo_1"
		Me._AddCombo_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._AddCombo_1.Size = New System.Drawing.Size(105, 22)
		Me._AddCombo_1.TabIndex = 5
		'
		'_Command1_3
		'
		Me._Command1_3.BackColor = System.Drawing.SystemColors.Control
		Me._Command1_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Command1_3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Command1_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Command1_3.Location = New System.Drawing.Point(248, 384)
		Me._Command1_3.Name = "_Command1_3"
		Me._Command1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Command1_3.Size = New System.Drawing.Size(81, 22)
		Me._Command1_3.TabIndex = 1
		Me._Command1_3.Text = "&Delete item"
		'
		'_Command1_2
		'
		Me._Command1_2.BackColor = System.Drawing.SystemColors.Control
		Me._Command1_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Command1_2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Command1_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Command1_2.Location = New System.Drawing.Point(336, 384)
		Me._Command1_2.Name = "_Command1_2"
		Me._Command1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Command1_2.Size = New System.Drawing.Size(81, 22)
		Me._Command1_2.TabIndex = 2
		Me._Command1_2.Text = "&Cancel"
		'
		'_Command1_1
		'
		Me._Command1_1.BackColor = System.Drawing.SystemColors.Control
		Me._Command1_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Command1_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Command1_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Command1_1.Location = New System.Drawing.Point(64, 384)
		Me._Command1_1.Name = "_Command1_1"
		Me._Command1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Command1_1.Size = New System.Drawing.Size(81, 22)
		Me._Command1_1.TabIndex = 3
		Me._Command1_1.Text = "&Purchase"
		'
		'_Command1_0
		'
		Me._Command1_0.BackColor = System.Drawing.SystemColors.Control
		Me._Command1_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Command1_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Command1_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Command1_0.Location = New System.Drawing.Point(160, 384)
		Me._Command1_0.Name = "_Command1_0"
		Me._Command1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Command1_0.Size = New System.Drawing.Size(81, 22)
		Me._Command1_0.TabIndex = 0
		Me._Command1_0.Text = "&Save item"
		'
		'_Line1_7
		'
		Me._Line1_7.BackColor = System.Drawing.Color.White
		Me._Line1_7.Location = New System.Drawing.Point(104, 369)
		Me._Line1_7.Name = "_Line1_7"
		Me._Line1_7.Size = New System.Drawing.Size(312, 1)
		Me._Line1_7.TabIndex = 28
		'
		'_Line1_6
		'
		Me._Line1_6.BackColor = System.Drawing.Color.White
		Me._Line1_6.Location = New System.Drawing.Point(112, 265)
		Me._Line1_6.Name = "_Line1_6"
		Me._Line1_6.Size = New System.Drawing.Size(304, 1)
		Me._Line1_6.TabIndex = 29
		'
		'_Line1_5
		'
		Me._Line1_5.BackColor = System.Drawing.Color.White
		Me._Line1_5.Location = New System.Drawing.Point(128, 185)
		Me._Line1_5.Name = "_Line1_5"
		Me._Line1_5.Size = New System.Drawing.Size(288, 1)
		Me._Line1_5.TabIndex = 30
		'
		'_Line1_4
		'
		Me._Line1_4.BackColor = System.Drawing.Color.White
		Me._Line1_4.Location = New System.Drawing.Point(112, 25)
		Me._Line1_4.Name = "_Line1_4"
		Me._Line1_4.Size = New System.Drawing.Size(304, 1)
		Me._Line1_4.TabIndex = 31
		'
		'_Line1_3
		'
		Me._Line1_3.BackColor = System.Drawing.SystemColors.WindowText
		Me._Line1_3.Location = New System.Drawing.Point(104, 368)
		Me._Line1_3.Name = "_Line1_3"
		Me._Line1_3.Size = New System.Drawing.Size(312, 1)
		Me._Line1_3.TabIndex = 32
		'
		'_Label1_8
		'
		Me._Label1_8.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label1_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label1_8.Location = New System.Drawing.Point(-8, 280)
		Me._Label1_8.Name = "_Label1_8"
		Me._Label1_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_8.Size = New System.Drawing.Size(128, 17)
		Me._Label1_8.TabIndex = 29
		Me._Label1_8.Text = "Date last ordered:"
		Me._Label1_8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'_Label1_9
		'
		Me._Label1_9.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label1_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label1_9.Location = New System.Drawing.Point(0, 304)
		Me._Label1_9.Name = "_Label1_9"
		Me._Label1_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_9.Size = New System.Drawing.Size(120, 17)
		Me._Label1_9.TabIndex = 28
		Me._Label1_9.Text = "Date last inventoried:"
		Me._Label1_9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'_Line1_2
		'
		Me._Line1_2.BackColor = System.Drawing.SystemColors.WindowText
		Me._Line1_2.Location = New System.Drawing.Point(112, 264)
		Me._Line1_2.Name = "_Line1_2"
		Me._Line1_2.Size = New System.Drawing.Size(304, 1)
		Me._Line1_2.TabIndex = 33
		'
		'_Label2_2
		'
		Me._Label2_2.BackColor = System.Drawing.SystemColors.Control
		Me._Label2_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label2_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label2_2.Location = New System.Drawing.Point(24, 256)
		Me._Label2_2.Name = "_Label2_2"
		Me._Label2_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_2.Size = New System.Drawing.Size(88, 17)
		Me._Label2_2.TabIndex = 24
		Me._Label2_2.Text = "Misc information"
		'
		'_Label1_4
		'
		Me._Label1_4.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label1_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label1_4.Location = New System.Drawing.Point(16, 200)
		Me._Label1_4.Name = "_Label1_4"
		Me._Label1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_4.Size = New System.Drawing.Size(104, 17)
		Me._Label1_4.TabIndex = 23
		Me._Label1_4.Text = "Quantity on hand:"
		Me._Label1_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'_Label1_5
		'
		Me._Label1_5.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label1_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label1_5.Location = New System.Drawing.Point(8, 224)
		Me._Label1_5.Name = "_Label1_5"
		Me._Label1_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_5.Size = New System.Drawing.Size(112, 17)
		Me._Label1_5.TabIndex = 22
		Me._Label1_5.Text = "Quantity allocated:"
		Me._Label1_5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'_Label1_6
		'
		Me._Label1_6.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label1_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label1_6.Location = New System.Drawing.Point(240, 200)
		Me._Label1_6.Name = "_Label1_6"
		Me._Label1_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_6.Size = New System.Drawing.Size(88, 17)
		Me._Label1_6.TabIndex = 21
		Me._Label1_6.Text = "Reorder point:"
		Me._Label1_6.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'_Label1_7
		'
		Me._Label1_7.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label1_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label1_7.Location = New System.Drawing.Point(224, 224)
		Me._Label1_7.Name = "_Label1_7"
		Me._Label1_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_7.Size = New System.Drawing.Size(104, 17)
		Me._Label1_7.TabIndex = 20
		Me._Label1_7.Text = "Reorder quantity:"
		Me._Label1_7.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'_Line1_1
		'
		Me._Line1_1.BackColor = System.Drawing.SystemColors.WindowText
		Me._Line1_1.Location = New System.Drawing.Point(128, 184)
		Me._Line1_1.Name = "_Line1_1"
		Me._Line1_1.Size = New System.Drawing.Size(288, 1)
		Me._Line1_1.TabIndex = 34
		'
		'_Label2_1
		'
		Me._Label2_1.BackColor = System.Drawing.SystemColors.Control
		Me._Label2_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label2_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label2_1.Location = New System.Drawing.Point(24, 176)
		Me._Label2_1.Name = "_Label2_1"
		Me._Label2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_1.Size = New System.Drawing.Size(120, 17)
		Me._Label2_1.TabIndex = 15
		Me._Label2_1.Text = "Quantity information"
		'
		'_Label1_0
		'
		Me._Label1_0.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label1_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label1_0.Location = New System.Drawing.Point(16, 40)
		Me._Label1_0.Name = "_Label1_0"
		Me._Label1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_0.Size = New System.Drawing.Size(104, 17)
		Me._Label1_0.TabIndex = 14
		Me._Label1_0.Text = "Item number:"
		Me._Label1_0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'_Label1_1
		'
		Me._Label1_1.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label1_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label1_1.Location = New System.Drawing.Point(16, 64)
		Me._Label1_1.Name = "_Label1_1"
		Me._Label1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_1.Size = New System.Drawing.Size(104, 17)
		Me._Label1_1.TabIndex = 13
		Me._Label1_1.Text = "Item description:"
		Me._Label1_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'_Label1_2
		'
		Me._Label1_2.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label1_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label1_2.Location = New System.Drawing.Point(16, 144)
		Me._Label1_2.Name = "_Label1_2"
		Me._Label1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_2.Size = New System.Drawing.Size(104, 17)
		Me._Label1_2.TabIndex = 12
		Me._Label1_2.Text = "Vendor:"
		Me._Label1_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'_Label1_3
		'
		Me._Label1_3.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label1_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label1_3.Location = New System.Drawing.Point(16, 88)
		Me._Label1_3.Name = "_Label1_3"
		Me._Label1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_3.Size = New System.Drawing.Size(104, 17)
		Me._Label1_3.TabIndex = 11
		Me._Label1_3.Text = "Unit price:"
		Me._Label1_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'_Label1_10
		'
		Me._Label1_10.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label1_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label1_10.Location = New System.Drawing.Point(16, 112)
		Me._Label1_10.Name = "_Label1_10"
		Me._Label1_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_10.Size = New System.Drawing.Size(104, 17)
		Me._Label1_10.TabIndex = 10
		Me._Label1_10.Text = "Unit measurement:"
		Me._Label1_10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'_Line1_0
		'
		Me._Line1_0.BackColor = System.Drawing.SystemColors.WindowText
		Me._Line1_0.Location = New System.Drawing.Point(112, 24)
		Me._Line1_0.Name = "_Line1_0"
		Me._Line1_0.Size = New System.Drawing.Size(304, 1)
		Me._Line1_0.TabIndex = 35
		'
		'_Label2_0
		'
		Me._Label2_0.BackColor = System.Drawing.SystemColors.Control
		Me._Label2_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label2_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label2_0.Location = New System.Drawing.Point(24, 16)
		Me._Label2_0.Name = "_Label2_0"
		Me._Label2_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_0.Size = New System.Drawing.Size(88, 17)
		Me._Label2_0.TabIndex = 4
		Me._Label2_0.Text = "Item information"
		'
		'AddInventory
		'
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.ClientSize = New System.Drawing.Size(456, 418)
		Me.Controls.Add(_AddCheck_0)
		Me.Controls.Add(_AddText_7)
		Me.Controls.Add(_AddText_8)
		Me.Controls.Add(_AddText_3)
		Me.Controls.Add(_AddText_4)
		Me.Controls.Add(_AddText_6)
		Me.Controls.Add(_AddText_5)
		Me.Controls.Add(_AddText_0)
		Me.Controls.Add(_AddText_1)
		Me.Controls.Add(_AddCombo_0)
		Me.Controls.Add(_AddText_2)
		Me.Controls.Add(_AddCombo_1)
		Me.Controls.Add(_Command1_3)
		Me.Controls.Add(_Command1_2)
		Me.Controls.Add(_Command1_1)
		Me.Controls.Add(_Command1_0)
		Me.Controls.Add(_Line1_7)
		Me.Controls.Add(_Line1_6)
		Me.Controls.Add(_Line1_5)
		Me.Controls.Add(_Line1_4)
		Me.Controls.Add(_Line1_3)
		Me.Controls.Add(_Label1_8)
		Me.Controls.Add(_Label1_9)
		Me.Controls.Add(_Line1_2)
		Me.Controls.Add(_Label2_2)
		Me.Controls.Add(_Label1_4)
		Me.Controls.Add(_Label1_5)
		Me.Controls.Add(_Label1_6)
		Me.Controls.Add(_Label1_7)
		Me.Controls.Add(_Line1_1)
		Me.Controls.Add(_Label2_1)
		Me.Controls.Add(_Label1_0)
		Me.Controls.Add(_Label1_1)
		Me.Controls.Add(_Label1_2)
		Me.Controls.Add(_Label1_3)
		Me.Controls.Add(_Label1_10)
		Me.Controls.Add(_Line1_0)
		Me.Controls.Add(_Label2_0)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Location = New System.Drawing.Point(113, 33)
		Me.MaximizeBox = False
		Me.Name = "AddInventory"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ShowInTaskbar = False
		Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
		Me.Text = "Add inventory"
		Me.ResumeLayout(False)

	End Sub
	Public WithEvents _AddCheck_0 As System.Windows.Forms.CheckBox
	Public WithEvents _AddText_7 As System.Windows.Forms.TextBox
	Public WithEvents _AddText_8 As System.Windows.Forms.TextBox
	Public WithEvents _AddText_3 As System.Windows.Forms.TextBox
	Public WithEvents _AddText_4 As System.Windows.Forms.TextBox
	Public WithEvents _AddText_6 As System.Windows.Forms.TextBox
	Public WithEvents _AddText_5 As System.Windows.Forms.TextBox
	Public WithEvents _AddText_0 As System.Windows.Forms.TextBox
	Public WithEvents _AddText_1 As System.Windows.Forms.TextBox
	Public WithEvents _AddCombo_0 As System.Windows.Forms.ComboBox
	Public WithEvents _AddText_2 As System.Windows.Forms.TextBox
	Public WithEvents _AddCombo_1 As System.Windows.Forms.ComboBox
	Public WithEvents _Command1_3 As System.Windows.Forms.Button
	Public WithEvents _Command1_2 As System.Windows.Forms.Button
	Public WithEvents _Command1_1 As System.Windows.Forms.Button
	Public WithEvents _Command1_0 As System.Windows.Forms.Button
	Public WithEvents _Line1_7 As System.Windows.Forms.Label
	Public WithEvents _Line1_6 As System.Windows.Forms.Label
	Public WithEvents _Line1_5 As System.Windows.Forms.Label
	Public WithEvents _Line1_4 As System.Windows.Forms.Label
	Public WithEvents _Line1_3 As System.Windows.Forms.Label
	Public WithEvents _Label1_8 As System.Windows.Forms.Label
	Public WithEvents _Label1_9 As System.Windows.Forms.Label
	Public WithEvents _Line1_2 As System.Windows.Forms.Label
	Public WithEvents _Label2_2 As System.Windows.Forms.Label
	Public WithEvents _Label1_4 As System.Windows.Forms.Label
	Public WithEvents _Label1_5 As System.Windows.Forms.Label
	Public WithEvents _Label1_6 As System.Windows.Forms.Label
	Public WithEvents _Label1_7 As System.Windows.Forms.Label
	Public WithEvents _Line1_1 As System.Windows.Forms.Label
	Public WithEvents _Label2_1 As System.Windows.Forms.Label
	Public WithEvents _Label1_0 As System.Windows.Forms.Label
	Public WithEvents _Label1_1 As System.Windows.Forms.Label
	Public WithEvents _Label1_2 As System.Windows.Forms.Label
	Public WithEvents _Label1_3 As System.Windows.Forms.Label
	Public WithEvents _Label1_10 As System.Windows.Forms.Label
	Public WithEvents _Line1_0 As System.Windows.Forms.Label
	Public WithEvents _Label2_0 As System.Windows.Forms.Label
#End Region 
End Class
