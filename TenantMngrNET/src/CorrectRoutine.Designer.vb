Partial Class CorrectRoutine
#Region "Windows Form Designer generated code "
	Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	Private components As System.ComponentModel.IContainer
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me._AddText_1 = New System.Windows.Forms.TextBox
		Me._AddText_7 = New System.Windows.Forms.TextBox
		Me._AddCombo_2 = New System.Windows.Forms.ComboBox
		Me._AddCombo_1 = New System.Windows.Forms.ComboBox
		Me._AddText_6 = New System.Windows.Forms.TextBox
		Me._AddText_3 = New System.Windows.Forms.TextBox
		Me._Command1_1 = New System.Windows.Forms.Button
		Me._AddText_5 = New System.Windows.Forms.TextBox
		Me._AddText_2 = New System.Windows.Forms.TextBox
		Me._Command1_0 = New System.Windows.Forms.Button
		Me._AddText_4 = New System.Windows.Forms.TextBox
		Me._AddCombo_0 = New System.Windows.Forms.ComboBox
		Me._AddText_0 = New System.Windows.Forms.TextBox
		Me._AddCombo_3 = New System.Windows.Forms.ComboBox
		Me._Command2_3 = New System.Windows.Forms.Button
		Me._Command2_2 = New System.Windows.Forms.Button
		Me._Command2_1 = New System.Windows.Forms.Button
		Me._Command2_0 = New System.Windows.Forms.Button
		Me._Line1_9 = New System.Windows.Forms.Label
		Me._Line1_8 = New System.Windows.Forms.Label
		Me._Line1_7 = New System.Windows.Forms.Label
		Me._Line1_6 = New System.Windows.Forms.Label
		Me._Line1_5 = New System.Windows.Forms.Label
		Me._Line1_4 = New System.Windows.Forms.Label
		Me._Line1_3 = New System.Windows.Forms.Label
		Me.Label3 = New System.Windows.Forms.Label
		Me.Label8 = New System.Windows.Forms.Label
		Me._Label10_2 = New System.Windows.Forms.Label
		Me.Label13 = New System.Windows.Forms.Label
		Me.Label12 = New System.Windows.Forms.Label
		Me._Line1_2 = New System.Windows.Forms.Label
		Me._Label10_1 = New System.Windows.Forms.Label
		Me.Label7 = New System.Windows.Forms.Label
		Me.Label6 = New System.Windows.Forms.Label
		Me.Label4 = New System.Windows.Forms.Label
		Me.Label5 = New System.Windows.Forms.Label
		Me._Line1_1 = New System.Windows.Forms.Label
		Me._Label10_0 = New System.Windows.Forms.Label
		Me.Label1 = New System.Windows.Forms.Label
		Me.Label9 = New System.Windows.Forms.Label
		Me._Line1_0 = New System.Windows.Forms.Label
		Me._Label2_0 = New System.Windows.Forms.Label
		Me.SuspendLayout()
		'
		'_AddText_1
		'
		Me._AddText_1.AcceptsReturn = True
		Me._AddText_1.AutoSize = False
		Me._AddText_1.BackColor = System.Drawing.SystemColors.Window
		Me._AddText_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._AddText_1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._AddText_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me._AddText_1.Location = New System.Drawing.Point(112, 336)
		Me._AddText_1.MaxLength = 255
		Me._AddText_1.Multiline = True
		Me._AddText_1.Name = "_AddText_1"
		Me._AddText_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._AddText_1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
		Me._AddText_1.Size = New System.Drawing.Size(193, 43)
		Me._AddText_1.TabIndex = 30
		Me._AddText_1.Text = ""
		'
		'_AddText_7
		'
		Me._AddText_7.AcceptsReturn = True
		Me._AddText_7.AutoSize = False
		Me._AddText_7.BackColor = System.Drawing.SystemColors.Window
		Me._AddText_7.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._AddText_7.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._AddText_7.ForeColor = System.Drawing.SystemColors.WindowText
		Me._AddText_7.Location = New System.Drawing.Point(400, 336)
		Me._AddText_7.MaxLength = 255
		Me._AddText_7.Multiline = True
		Me._AddText_7.Name = "_AddText_7"
		Me._AddText_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._AddText_7.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
		Me._AddText_7.Size = New System.Drawing.Size(193, 43)
		Me._AddText_7.TabIndex = 29
		Me._AddText_7.Text = ""
		'
		'_AddCombo_2
		'
		Me._AddCombo_2.BackColor = System.Drawing.SystemColors.Window
		Me._AddCombo_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._AddCombo_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._AddCombo_2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._AddCombo_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me._AddCombo_2.Items.AddRange(New Object() {"Active", "Cancelled", "On-Hold"})
		Me._AddCombo_2.Location = New System.Drawing.Point(112, 280)
		Me._AddCombo_2.Name = "_AddCombo_2"
		Me._AddCombo_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._AddCombo_2.Size = New System.Drawing.Size(97, 22)
		Me._AddCombo_2.TabIndex = 24
		'
		'_AddCombo_1
		'
		Me._AddCombo_1.BackColor = System.Drawing.SystemColors.Window
		Me._AddCombo_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._AddCombo_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._AddCombo_1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._AddCombo_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me._AddCombo_1.Items.AddRange(New Object() {"Low", "Normal", "High", "Urgent"})
		Me._AddCombo_1.Location = New System.Drawing.Point(112, 256)
		Me._AddCombo_1.Name = "_AddCombo_1"
		Me._AddCombo_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._AddCombo_1.Size = New System.Drawing.Size(97, 22)
		Me._AddCombo_1.TabIndex = 23
		'
		'_AddText_6
		'
		Me._AddText_6.AcceptsReturn = True
        Me._AddText_6.AutoSize = False
        Me._AddText_6.BackColor = System.Drawing.SystemColors.Window
        Me._AddText_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._AddText_6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._AddText_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me._AddText_6.Location = New System.Drawing.Point(208, 176)
        Me._AddText_6.MaxLength = 8
        Me._AddText_6.Name = "_AddText_6"
        Me._AddText_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._AddText_6.Size = New System.Drawing.Size(73, 19)
        Me._AddText_6.TabIndex = 17
        Me._AddText_6.Text = ""
		'
		'_AddText_3
		'
		Me._AddText_3.AcceptsReturn = True
        Me._AddText_3.AutoSize = False
        Me._AddText_3.BackColor = System.Drawing.SystemColors.Window
        Me._AddText_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._AddText_3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._AddText_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me._AddText_3.Location = New System.Drawing.Point(112, 176)
        Me._AddText_3.MaxLength = 10
        Me._AddText_3.Name = "_AddText_3"
        Me._AddText_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._AddText_3.Size = New System.Drawing.Size(73, 19)
        Me._AddText_3.TabIndex = 16
        Me._AddText_3.Text = ""
		'
		'_Command1_1
		'
		Me._Command1_1.BackColor = System.Drawing.SystemColors.Control
		Me._Command1_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Command1_1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Command1_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Command1_1.Location = New System.Drawing.Point(184, 176)
		Me._Command1_1.Name = "_Command1_1"
		Me._Command1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Command1_1.Size = New System.Drawing.Size(17, 19)
		Me._Command1_1.TabIndex = 15
		Me._Command1_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'_AddText_5
		'
		Me._AddText_5.AcceptsReturn = True
        Me._AddText_5.AutoSize = False
        Me._AddText_5.BackColor = System.Drawing.SystemColors.Window
        Me._AddText_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._AddText_5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._AddText_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me._AddText_5.Location = New System.Drawing.Point(208, 152)
        Me._AddText_5.MaxLength = 8
        Me._AddText_5.Name = "_AddText_5"
        Me._AddText_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._AddText_5.Size = New System.Drawing.Size(73, 19)
        Me._AddText_5.TabIndex = 14
        Me._AddText_5.Text = ""
		'
		'_AddText_2
		'
		Me._AddText_2.AcceptsReturn = True
        Me._AddText_2.AutoSize = False
        Me._AddText_2.BackColor = System.Drawing.SystemColors.Window
        Me._AddText_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._AddText_2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._AddText_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me._AddText_2.Location = New System.Drawing.Point(112, 152)
        Me._AddText_2.MaxLength = 10
        Me._AddText_2.Name = "_AddText_2"
        Me._AddText_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._AddText_2.Size = New System.Drawing.Size(73, 19)
        Me._AddText_2.TabIndex = 13
        Me._AddText_2.Text = ""
		'
		'_Command1_0
		'
		Me._Command1_0.BackColor = System.Drawing.SystemColors.Control
		Me._Command1_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Command1_0.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Command1_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Command1_0.Location = New System.Drawing.Point(184, 152)
		Me._Command1_0.Name = "_Command1_0"
		Me._Command1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Command1_0.Size = New System.Drawing.Size(17, 19)
		Me._Command1_0.TabIndex = 12
		Me._Command1_0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'_AddText_4
		'
		Me._AddText_4.AcceptsReturn = True
        Me._AddText_4.AutoSize = False
        Me._AddText_4.BackColor = System.Drawing.SystemColors.Window
        Me._AddText_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._AddText_4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._AddText_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me._AddText_4.Location = New System.Drawing.Point(112, 200)
        Me._AddText_4.MaxLength = 10
        Me._AddText_4.Name = "_AddText_4"
        Me._AddText_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._AddText_4.Size = New System.Drawing.Size(73, 19)
        Me._AddText_4.TabIndex = 11
        Me._AddText_4.Text = ""
		'
		'_AddCombo_0
		'
		Me._AddCombo_0.BackColor = System.Drawing.SystemColors.Window
		Me._AddCombo_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._AddCombo_0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._AddCombo_0.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._AddCombo_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me._AddCombo_0.Items.AddRange(New Object() {"Week", "Bi-Weekly", "Monthly", "Bi-Monthly", "Quarterly", "Bi-Annually", "Annually"})
		Me._AddCombo_0.Location = New System.Drawing.Point(112, 120)
		Me._AddCombo_0.Name = "_AddCombo_0"
		Me._AddCombo_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._AddCombo_0.Size = New System.Drawing.Size(97, 22)
		Me._AddCombo_0.TabIndex = 10
		'
		'_AddText_0
		'
		Me._AddText_0.AcceptsReturn = True
        Me._AddText_0.AutoSize = False
        Me._AddText_0.BackColor = System.Drawing.SystemColors.Window
        Me._AddText_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._AddText_0.Enabled = False
        Me._AddText_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._AddText_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me._AddText_0.Location = New System.Drawing.Point(112, 40)
        Me._AddText_0.MaxLength = 15
        Me._AddText_0.Name = "_AddText_0"
        Me._AddText_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._AddText_0.Size = New System.Drawing.Size(105, 19)
        Me._AddText_0.TabIndex = 6
        Me._AddText_0.Text = ""
		'
		'_AddCombo_3
		'
		Me._AddCombo_3.BackColor = System.Drawing.SystemColors.Window
		Me._AddCombo_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._AddCombo_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._AddCombo_3.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._AddCombo_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me._AddCombo_3.Location = New System.Drawing.Point(112, 64)
		Me._AddCombo_3.Name = "_AddCombo_3"
		Me._AddCombo_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._AddCombo_3.Size = New System.Drawing.Size(169, 22)
		Me._AddCombo_3.TabIndex = 5
		'
		'_Command2_3
		'
		Me._Command2_3.BackColor = System.Drawing.SystemColors.Control
		Me._Command2_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Command2_3.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Command2_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Command2_3.Location = New System.Drawing.Point(336, 416)
		Me._Command2_3.Name = "_Command2_3"
		Me._Command2_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Command2_3.Size = New System.Drawing.Size(81, 22)
		Me._Command2_3.TabIndex = 3
		Me._Command2_3.Text = "&Inventory"
		'
		'_Command2_2
		'
		Me._Command2_2.BackColor = System.Drawing.SystemColors.Control
		Me._Command2_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Command2_2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Command2_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Command2_2.Location = New System.Drawing.Point(512, 416)
		Me._Command2_2.Name = "_Command2_2"
		Me._Command2_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Command2_2.Size = New System.Drawing.Size(81, 22)
		Me._Command2_2.TabIndex = 2
		Me._Command2_2.Text = "&Cancel"
		'
		'_Command2_1
		'
		Me._Command2_1.BackColor = System.Drawing.SystemColors.Control
		Me._Command2_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Command2_1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Command2_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Command2_1.Location = New System.Drawing.Point(240, 416)
		Me._Command2_1.Name = "_Command2_1"
		Me._Command2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Command2_1.Size = New System.Drawing.Size(81, 22)
		Me._Command2_1.TabIndex = 1
		Me._Command2_1.Text = "&Print order"
		'
		'_Command2_0
		'
		Me._Command2_0.BackColor = System.Drawing.SystemColors.Control
		Me._Command2_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Command2_0.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Command2_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Command2_0.Location = New System.Drawing.Point(424, 416)
		Me._Command2_0.Name = "_Command2_0"
		Me._Command2_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Command2_0.Size = New System.Drawing.Size(81, 22)
		Me._Command2_0.TabIndex = 0
		Me._Command2_0.Text = "&Save order"
		'
		'_Line1_9
		'
		Me._Line1_9.BackColor = System.Drawing.Color.White
		Me._Line1_9.Location = New System.Drawing.Point(96, 401)
		Me._Line1_9.Name = "_Line1_9"
		Me._Line1_9.Size = New System.Drawing.Size(496, 1)
		Me._Line1_9.TabIndex = 31
		'
		'_Line1_8
		'
		Me._Line1_8.BackColor = System.Drawing.Color.White
		Me._Line1_8.Location = New System.Drawing.Point(80, 321)
		Me._Line1_8.Name = "_Line1_8"
		Me._Line1_8.Size = New System.Drawing.Size(512, 1)
		Me._Line1_8.TabIndex = 32
		'
		'_Line1_7
		'
		Me._Line1_7.BackColor = System.Drawing.Color.White
		Me._Line1_7.Location = New System.Drawing.Point(128, 241)
		Me._Line1_7.Name = "_Line1_7"
		Me._Line1_7.Size = New System.Drawing.Size(464, 1)
		Me._Line1_7.TabIndex = 33
		'
		'_Line1_6
		'
		Me._Line1_6.BackColor = System.Drawing.Color.White
		Me._Line1_6.Location = New System.Drawing.Point(80, 105)
		Me._Line1_6.Name = "_Line1_6"
		Me._Line1_6.Size = New System.Drawing.Size(512, 1)
		Me._Line1_6.TabIndex = 34
		'
		'_Line1_5
		'
		Me._Line1_5.BackColor = System.Drawing.Color.White
		Me._Line1_5.Location = New System.Drawing.Point(120, 25)
		Me._Line1_5.Name = "_Line1_5"
		Me._Line1_5.Size = New System.Drawing.Size(472, 1)
		Me._Line1_5.TabIndex = 35
		'
		'_Line1_4
		'
		Me._Line1_4.BackColor = System.Drawing.SystemColors.WindowText
		Me._Line1_4.Location = New System.Drawing.Point(96, 400)
		Me._Line1_4.Name = "_Line1_4"
		Me._Line1_4.Size = New System.Drawing.Size(496, 1)
		Me._Line1_4.TabIndex = 36
		'
		'_Line1_3
		'
		Me._Line1_3.BackColor = System.Drawing.SystemColors.WindowText
		Me._Line1_3.Location = New System.Drawing.Point(80, 320)
		Me._Line1_3.Name = "_Line1_3"
		Me._Line1_3.Size = New System.Drawing.Size(512, 1)
		Me._Line1_3.TabIndex = 37
		'
		'Label3
		'
		Me.Label3.BackColor = System.Drawing.SystemColors.Control
		Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label3.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.Location = New System.Drawing.Point(16, 336)
		Me.Label3.Name = "Label3"
		Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label3.Size = New System.Drawing.Size(89, 17)
		Me.Label3.TabIndex = 32
		Me.Label3.Text = "Work description:"
		'
		'Label8
		'
		Me.Label8.BackColor = System.Drawing.SystemColors.Control
		Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label8.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label8.Location = New System.Drawing.Point(328, 336)
		Me.Label8.Name = "Label8"
		Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label8.Size = New System.Drawing.Size(65, 17)
		Me.Label8.TabIndex = 31
		Me.Label8.Text = "Procedure:"
		Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'_Label10_2
		'
		Me._Label10_2.BackColor = System.Drawing.SystemColors.Control
		Me._Label10_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label10_2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label10_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label10_2.Location = New System.Drawing.Point(16, 312)
		Me._Label10_2.Name = "_Label10_2"
		Me._Label10_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label10_2.Size = New System.Drawing.Size(72, 17)
		Me._Label10_2.TabIndex = 28
		Me._Label10_2.Text = "Description"
		'
		'Label13
		'
		Me.Label13.BackColor = System.Drawing.SystemColors.Control
		Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label13.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label13.Location = New System.Drawing.Point(16, 280)
		Me.Label13.Name = "Label13"
		Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label13.Size = New System.Drawing.Size(41, 17)
		Me.Label13.TabIndex = 26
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
		Me.Label12.TabIndex = 25
		Me.Label12.Text = "Priority:"
		'
		'_Line1_2
		'
		Me._Line1_2.BackColor = System.Drawing.SystemColors.WindowText
		Me._Line1_2.Location = New System.Drawing.Point(128, 240)
		Me._Line1_2.Name = "_Line1_2"
		Me._Line1_2.Size = New System.Drawing.Size(464, 1)
		Me._Line1_2.TabIndex = 38
		'
		'_Label10_1
		'
		Me._Label10_1.BackColor = System.Drawing.SystemColors.Control
		Me._Label10_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label10_1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label10_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label10_1.Location = New System.Drawing.Point(16, 232)
		Me._Label10_1.Name = "_Label10_1"
		Me._Label10_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label10_1.Size = New System.Drawing.Size(105, 17)
		Me._Label10_1.TabIndex = 22
		Me._Label10_1.Text = "Progress information"
		'
		'Label7
		'
		Me.Label7.BackColor = System.Drawing.SystemColors.Control
		Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label7.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label7.Location = New System.Drawing.Point(16, 176)
		Me.Label7.Name = "Label7"
		Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label7.Size = New System.Drawing.Size(89, 17)
		Me.Label7.TabIndex = 21
		Me.Label7.Text = "Date/time ended:"
		'
		'Label6
		'
		Me.Label6.BackColor = System.Drawing.SystemColors.Control
		Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label6.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label6.Location = New System.Drawing.Point(8, 152)
		Me.Label6.Name = "Label6"
		Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label6.Size = New System.Drawing.Size(96, 17)
		Me.Label6.TabIndex = 20
		Me.Label6.Text = "Date/time started:"
		'
		'Label4
		'
		Me.Label4.BackColor = System.Drawing.SystemColors.Control
		Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label4.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label4.Location = New System.Drawing.Point(16, 200)
		Me.Label4.Name = "Label4"
		Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label4.Size = New System.Drawing.Size(89, 17)
		Me.Label4.TabIndex = 19
		Me.Label4.Text = "Last performed:"
		'
		'Label5
		'
		Me.Label5.BackColor = System.Drawing.SystemColors.Control
		Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label5.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label5.Location = New System.Drawing.Point(16, 120)
		Me.Label5.Name = "Label5"
		Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label5.Size = New System.Drawing.Size(89, 17)
		Me.Label5.TabIndex = 18
		Me.Label5.Text = "Do every:"
		'
		'_Line1_1
		'
		Me._Line1_1.BackColor = System.Drawing.SystemColors.WindowText
		Me._Line1_1.Location = New System.Drawing.Point(80, 104)
		Me._Line1_1.Name = "_Line1_1"
		Me._Line1_1.Size = New System.Drawing.Size(512, 1)
		Me._Line1_1.TabIndex = 39
		'
		'_Label10_0
		'
		Me._Label10_0.BackColor = System.Drawing.SystemColors.Control
		Me._Label10_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label10_0.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label10_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label10_0.Location = New System.Drawing.Point(16, 96)
		Me._Label10_0.Name = "_Label10_0"
		Me._Label10_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label10_0.Size = New System.Drawing.Size(80, 17)
		Me._Label10_0.TabIndex = 9
		Me._Label10_0.Text = "Time frame"
		'
		'Label1
		'
		Me.Label1.BackColor = System.Drawing.SystemColors.Control
		Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.Location = New System.Drawing.Point(16, 40)
		Me.Label1.Name = "Label1"
		Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label1.Size = New System.Drawing.Size(65, 17)
		Me.Label1.TabIndex = 8
		Me.Label1.Text = "Work order:"
		'
		'Label9
		'
		Me.Label9.BackColor = System.Drawing.SystemColors.Control
		Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label9.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label9.Location = New System.Drawing.Point(16, 64)
		Me.Label9.Name = "Label9"
		Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label9.Size = New System.Drawing.Size(81, 17)
		Me.Label9.TabIndex = 7
		Me.Label9.Text = "Work category:"
		'
		'_Line1_0
		'
		Me._Line1_0.BackColor = System.Drawing.SystemColors.WindowText
		Me._Line1_0.Location = New System.Drawing.Point(120, 24)
		Me._Line1_0.Name = "_Line1_0"
		Me._Line1_0.Size = New System.Drawing.Size(472, 1)
		Me._Line1_0.TabIndex = 40
		'
		'_Label2_0
		'
		Me._Label2_0.BackColor = System.Drawing.SystemColors.Control
		Me._Label2_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_0.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label2_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label2_0.Location = New System.Drawing.Point(16, 16)
		Me._Label2_0.Name = "_Label2_0"
		Me._Label2_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_0.Size = New System.Drawing.Size(112, 17)
		Me._Label2_0.TabIndex = 4
		Me._Label2_0.Text = "General information"
		'
		'CorrectRoutine
		'
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.ClientSize = New System.Drawing.Size(610, 451)
		Me.Controls.Add(_AddText_1)
		Me.Controls.Add(_AddText_7)
		Me.Controls.Add(_AddCombo_2)
		Me.Controls.Add(_AddCombo_1)
		Me.Controls.Add(_AddText_6)
		Me.Controls.Add(_AddText_3)
		Me.Controls.Add(_Command1_1)
		Me.Controls.Add(_AddText_5)
		Me.Controls.Add(_AddText_2)
		Me.Controls.Add(_Command1_0)
		Me.Controls.Add(_AddText_4)
		Me.Controls.Add(_AddCombo_0)
		Me.Controls.Add(_AddText_0)
		Me.Controls.Add(_AddCombo_3)
		Me.Controls.Add(_Command2_3)
		Me.Controls.Add(_Command2_2)
		Me.Controls.Add(_Command2_1)
		Me.Controls.Add(_Command2_0)
		Me.Controls.Add(_Line1_9)
		Me.Controls.Add(_Line1_8)
		Me.Controls.Add(_Line1_7)
		Me.Controls.Add(_Line1_6)
		Me.Controls.Add(_Line1_5)
		Me.Controls.Add(_Line1_4)
		Me.Controls.Add(_Line1_3)
		Me.Controls.Add(Label3)
		Me.Controls.Add(Label8)
		Me.Controls.Add(_Label10_2)
		Me.Controls.Add(Label13)
		Me.Controls.Add(Label12)
		Me.Controls.Add(_Line1_2)
		Me.Controls.Add(_Label10_1)
		Me.Controls.Add(Label7)
		Me.Controls.Add(Label6)
		Me.Controls.Add(Label4)
		Me.Controls.Add(Label5)
		Me.Controls.Add(_Line1_1)
		Me.Controls.Add(_Label10_0)
		Me.Controls.Add(Label1)
		Me.Controls.Add(Label9)
		Me.Controls.Add(_Line1_0)
		Me.Controls.Add(_Label2_0)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
		Me.Location = New System.Drawing.Point(4, 20)
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "CorrectRoutine"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ShowInTaskbar = False
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "Add Routine/PM Work Orders"
		Me.ResumeLayout(False)

	End Sub
    Public WithEvents _AddText_1 As System.Windows.Forms.TextBox
    Public WithEvents _AddText_7 As System.Windows.Forms.TextBox
    Public WithEvents _AddCombo_2 As System.Windows.Forms.ComboBox
    Public WithEvents _AddCombo_1 As System.Windows.Forms.ComboBox
    Public WithEvents _AddText_6 As System.Windows.Forms.TextBox
    Public WithEvents _AddText_3 As System.Windows.Forms.TextBox
    Public WithEvents _Command1_1 As System.Windows.Forms.Button
    Public WithEvents _AddText_5 As System.Windows.Forms.TextBox
    Public WithEvents _AddText_2 As System.Windows.Forms.TextBox
    Public WithEvents _Command1_0 As System.Windows.Forms.Button
    Public WithEvents _AddText_4 As System.Windows.Forms.TextBox
    Public WithEvents _AddCombo_0 As System.Windows.Forms.ComboBox
    Public WithEvents _AddText_0 As System.Windows.Forms.TextBox
    Public WithEvents _AddCombo_3 As System.Windows.Forms.ComboBox
    Public WithEvents _Command2_3 As System.Windows.Forms.Button
    Public WithEvents _Command2_2 As System.Windows.Forms.Button
    Public WithEvents _Command2_1 As System.Windows.Forms.Button
    Public WithEvents _Command2_0 As System.Windows.Forms.Button
    Public WithEvents _Line1_9 As System.Windows.Forms.Label
    Public WithEvents _Line1_8 As System.Windows.Forms.Label
    Public WithEvents _Line1_7 As System.Windows.Forms.Label
    Public WithEvents _Line1_6 As System.Windows.Forms.Label
    Public WithEvents _Line1_5 As System.Windows.Forms.Label
    Public WithEvents _Line1_4 As System.Windows.Forms.Label
    Public WithEvents _Line1_3 As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents _Label10_2 As System.Windows.Forms.Label
    Public WithEvents Label13 As System.Windows.Forms.Label
    Public WithEvents Label12 As System.Windows.Forms.Label
    Public WithEvents _Line1_2 As System.Windows.Forms.Label
    Public WithEvents _Label10_1 As System.Windows.Forms.Label
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents _Line1_1 As System.Windows.Forms.Label
    Public WithEvents _Label10_0 As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents Label9 As System.Windows.Forms.Label
    Public WithEvents _Line1_0 As System.Windows.Forms.Label
    Public WithEvents _Label2_0 As System.Windows.Forms.Label
#End Region 
End Class
