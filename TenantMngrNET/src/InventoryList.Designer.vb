Partial Class InventoryList
#Region "Windows Form Designer generated code "
	Private components As System.ComponentModel.IContainer

	Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing AndAlso Not components Is Nothing Then
			components.Dispose()
		End If
		MyBase.Dispose(Disposing)
	End Sub

	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me._Command2_1 = New System.Windows.Forms.Button
		Me._Command2_0 = New System.Windows.Forms.Button
		Me._AddText_1 = New System.Windows.Forms.TextBox
		Me._AddCombo_0 = New System.Windows.Forms.ComboBox
		Me._AddText_2 = New System.Windows.Forms.TextBox
		Me._AddText_3 = New System.Windows.Forms.TextBox
		Me._AddText_4 = New System.Windows.Forms.TextBox
		Me._AddText_5 = New System.Windows.Forms.TextBox
		Me._AddText_6 = New System.Windows.Forms.TextBox
		Me._AddText_0 = New System.Windows.Forms.TextBox
		Me._Command1_1 = New System.Windows.Forms.Button
		Me._Command1_0 = New System.Windows.Forms.Button
		Me._Line1_7 = New System.Windows.Forms.Label
		Me._Line1_6 = New System.Windows.Forms.Label
		Me._Line1_5 = New System.Windows.Forms.Label
		Me._Line1_4 = New System.Windows.Forms.Label
		Me._Line1_3 = New System.Windows.Forms.Label
		Me._Line1_2 = New System.Windows.Forms.Label
		Me._Line1_1 = New System.Windows.Forms.Label
		Me._Line1_0 = New System.Windows.Forms.Label
		Me._Label2_1 = New System.Windows.Forms.Label
		Me._Label2_0 = New System.Windows.Forms.Label
		Me._Label2_2 = New System.Windows.Forms.Label
		Me._Label2_3 = New System.Windows.Forms.Label
		Me._Label2_4 = New System.Windows.Forms.Label
		Me._Label2_5 = New System.Windows.Forms.Label
		Me._Label2_6 = New System.Windows.Forms.Label
		Me._Label3_2 = New System.Windows.Forms.Label
		Me._Label3_1 = New System.Windows.Forms.Label
		Me.Label1 = New System.Windows.Forms.Label
		Me._Label3_0 = New System.Windows.Forms.Label
		Me.ListView1 = New System.Windows.Forms.ListView
		Me.SuspendLayout()
		'
		'_Command2_1
		'
		Me._Command2_1.BackColor = System.Drawing.SystemColors.Control
		Me._Command2_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Command2_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Command2_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Command2_1.Location = New System.Drawing.Point(360, 264)
		Me._Command2_1.Name = "_Command2_1"
		Me._Command2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Command2_1.Size = New System.Drawing.Size(73, 22)
		Me._Command2_1.TabIndex = 16
		Me._Command2_1.Text = "&Delete"
		'
		'_Command2_0
		'
		Me._Command2_0.BackColor = System.Drawing.SystemColors.Control
		Me._Command2_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Command2_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Command2_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Command2_0.Location = New System.Drawing.Point(360, 232)
		Me._Command2_0.Name = "_Command2_0"
		Me._Command2_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Command2_0.Size = New System.Drawing.Size(73, 22)
		Me._Command2_0.TabIndex = 15
		Me._Command2_0.Text = "&Add"
		'
		'_AddText_1
		'
		Me._AddText_1.AcceptsReturn = True
		Me._AddText_1.AutoSize = False
		Me._AddText_1.BackColor = System.Drawing.SystemColors.Window
		Me._AddText_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._AddText_1.Enabled = False
		Me._AddText_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._AddText_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me._AddText_1.Location = New System.Drawing.Point(120, 256)
		Me._AddText_1.MaxLength = 0
		Me._AddText_1.Name = "_AddText_1"
		Me._AddText_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._AddText_1.Size = New System.Drawing.Size(177, 19)
		Me._AddText_1.TabIndex = 14
		Me._AddText_1.Text = ""
		'
		'_AddCombo_0
		'
		Me._AddCombo_0.BackColor = System.Drawing.SystemColors.Window
		Me._AddCombo_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._AddCombo_0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._AddCombo_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._AddCombo_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me._AddCombo_0.Location = New System.Drawing.Point(120, 232)
		Me._AddCombo_0.Name = "_AddCombo_0"
		Me._AddCombo_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._AddCombo_0.Size = New System.Drawing.Size(113, 21)
		Me._AddCombo_0.TabIndex = 13
		'
		'_AddText_2
		'
		Me._AddText_2.AcceptsReturn = True
		Me._AddText_2.AutoSize = False
		Me._AddText_2.BackColor = System.Drawing.SystemColors.Window
		Me._AddText_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._AddText_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._AddText_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me._AddText_2.Location = New System.Drawing.Point(120, 280)
		Me._AddText_2.MaxLength = 12
		Me._AddText_2.Name = "_AddText_2"
		Me._AddText_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._AddText_2.Size = New System.Drawing.Size(89, 19)
		Me._AddText_2.TabIndex = 12
		Me._AddText_2.Text = "$0.00"
		'
		'_AddText_3
		'
		Me._AddText_3.AcceptsReturn = True
		Me._AddText_3.AutoSize = False
		Me._AddText_3.BackColor = System.Drawing.SystemColors.Window
		Me._AddText_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._AddText_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._AddText_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me._AddText_3.Location = New System.Drawing.Point(120, 312)
		Me._AddText_3.MaxLength = 10
		Me._AddText_3.Name = "_AddText_3"
		Me._AddText_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._AddText_3.Size = New System.Drawing.Size(89, 19)
		Me._AddText_3.TabIndex = 11
		Me._AddText_3.Text = "0"
		'
		'_AddText_4
		'
		Me._AddText_4.AcceptsReturn = True
		Me._AddText_4.AutoSize = False
		Me._AddText_4.BackColor = System.Drawing.SystemColors.Window
		Me._AddText_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._AddText_4.Enabled = False
		Me._AddText_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._AddText_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me._AddText_4.Location = New System.Drawing.Point(344, 312)
		Me._AddText_4.MaxLength = 10
		Me._AddText_4.Name = "_AddText_4"
		Me._AddText_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._AddText_4.Size = New System.Drawing.Size(89, 19)
		Me._AddText_4.TabIndex = 10
		Me._AddText_4.Text = "$0.00"
		'
		'_AddText_5
		'
		Me._AddText_5.AcceptsReturn = True
		Me._AddText_5.AutoSize = False
		Me._AddText_5.BackColor = System.Drawing.SystemColors.Window
		Me._AddText_5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._AddText_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._AddText_5.ForeColor = System.Drawing.SystemColors.WindowText
		Me._AddText_5.Location = New System.Drawing.Point(120, 344)
		Me._AddText_5.MaxLength = 10
		Me._AddText_5.Name = "_AddText_5"
		Me._AddText_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._AddText_5.Size = New System.Drawing.Size(89, 19)
		Me._AddText_5.TabIndex = 9
		Me._AddText_5.Text = "0"
		'
		'_AddText_6
		'
		Me._AddText_6.AcceptsReturn = True
		Me._AddText_6.AutoSize = False
		Me._AddText_6.BackColor = System.Drawing.SystemColors.Window
		Me._AddText_6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._AddText_6.Enabled = False
		Me._AddText_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._AddText_6.ForeColor = System.Drawing.SystemColors.WindowText
		Me._AddText_6.Location = New System.Drawing.Point(344, 344)
		Me._AddText_6.MaxLength = 10
		Me._AddText_6.Name = "_AddText_6"
		Me._AddText_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._AddText_6.Size = New System.Drawing.Size(89, 19)
		Me._AddText_6.TabIndex = 8
		Me._AddText_6.Text = "$0.00"
		'
		'_AddText_0
		'
		Me._AddText_0.AcceptsReturn = True
		Me._AddText_0.AutoSize = False
		Me._AddText_0.BackColor = System.Drawing.SystemColors.Window
		Me._AddText_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._AddText_0.Enabled = False
		Me._AddText_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._AddText_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me._AddText_0.Location = New System.Drawing.Point(96, 40)
		Me._AddText_0.MaxLength = 0
		Me._AddText_0.Name = "_AddText_0"
		Me._AddText_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._AddText_0.Size = New System.Drawing.Size(113, 19)
		Me._AddText_0.TabIndex = 3
		Me._AddText_0.Text = ""
		'
		'_Command1_1
		'
		Me._Command1_1.BackColor = System.Drawing.SystemColors.Control
		Me._Command1_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Command1_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Command1_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Command1_1.Location = New System.Drawing.Point(344, 400)
		Me._Command1_1.Name = "_Command1_1"
		Me._Command1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Command1_1.Size = New System.Drawing.Size(89, 22)
		Me._Command1_1.TabIndex = 1
		Me._Command1_1.Text = "&Cancel"
		'
		'_Command1_0
		'
		Me._Command1_0.BackColor = System.Drawing.SystemColors.Control
		Me._Command1_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Command1_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Command1_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Command1_0.Location = New System.Drawing.Point(248, 400)
		Me._Command1_0.Name = "_Command1_0"
		Me._Command1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Command1_0.Size = New System.Drawing.Size(89, 22)
		Me._Command1_0.TabIndex = 0
		Me._Command1_0.Text = "&Save inventory"
		'
		'_Line1_7
		'
		Me._Line1_7.BackColor = System.Drawing.Color.White
		Me._Line1_7.Location = New System.Drawing.Point(88, 81)
		Me._Line1_7.Name = "_Line1_7"
		Me._Line1_7.Size = New System.Drawing.Size(344, 1)
		Me._Line1_7.TabIndex = 17
		'
		'_Line1_6
		'
		Me._Line1_6.BackColor = System.Drawing.SystemColors.WindowText
		Me._Line1_6.Location = New System.Drawing.Point(88, 80)
		Me._Line1_6.Name = "_Line1_6"
		Me._Line1_6.Size = New System.Drawing.Size(344, 1)
		Me._Line1_6.TabIndex = 18
		'
		'_Line1_5
		'
		Me._Line1_5.BackColor = System.Drawing.Color.White
		Me._Line1_5.Location = New System.Drawing.Point(96, 385)
		Me._Line1_5.Name = "_Line1_5"
		Me._Line1_5.Size = New System.Drawing.Size(336, 1)
		Me._Line1_5.TabIndex = 19
		'
		'_Line1_4
		'
		Me._Line1_4.BackColor = System.Drawing.SystemColors.WindowText
		Me._Line1_4.Location = New System.Drawing.Point(96, 384)
		Me._Line1_4.Name = "_Line1_4"
		Me._Line1_4.Size = New System.Drawing.Size(336, 1)
		Me._Line1_4.TabIndex = 20
		'
		'_Line1_3
		'
		Me._Line1_3.BackColor = System.Drawing.Color.White
		Me._Line1_3.Location = New System.Drawing.Point(88, 217)
		Me._Line1_3.Name = "_Line1_3"
		Me._Line1_3.Size = New System.Drawing.Size(344, 1)
		Me._Line1_3.TabIndex = 21
		'
		'_Line1_2
		'
		Me._Line1_2.BackColor = System.Drawing.SystemColors.WindowText
		Me._Line1_2.Location = New System.Drawing.Point(88, 216)
		Me._Line1_2.Name = "_Line1_2"
		Me._Line1_2.Size = New System.Drawing.Size(344, 1)
		Me._Line1_2.TabIndex = 22
		'
		'_Line1_1
		'
		Me._Line1_1.BackColor = System.Drawing.Color.White
		Me._Line1_1.Location = New System.Drawing.Point(112, 25)
		Me._Line1_1.Name = "_Line1_1"
		Me._Line1_1.Size = New System.Drawing.Size(320, 1)
		Me._Line1_1.TabIndex = 23
		'
		'_Line1_0
		'
		Me._Line1_0.BackColor = System.Drawing.SystemColors.WindowText
		Me._Line1_0.Location = New System.Drawing.Point(112, 24)
		Me._Line1_0.Name = "_Line1_0"
		Me._Line1_0.Size = New System.Drawing.Size(320, 1)
		Me._Line1_0.TabIndex = 24
		'
		'_Label2_1
		'
		Me._Label2_1.BackColor = System.Drawing.SystemColors.Control
		Me._Label2_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label2_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label2_1.Location = New System.Drawing.Point(16, 256)
		Me._Label2_1.Name = "_Label2_1"
		Me._Label2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_1.Size = New System.Drawing.Size(73, 17)
		Me._Label2_1.TabIndex = 23
		Me._Label2_1.Text = "Description:"
		'
		'_Label2_0
		'
		Me._Label2_0.BackColor = System.Drawing.SystemColors.Control
		Me._Label2_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label2_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label2_0.Location = New System.Drawing.Point(16, 232)
		Me._Label2_0.Name = "_Label2_0"
		Me._Label2_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_0.Size = New System.Drawing.Size(33, 17)
		Me._Label2_0.TabIndex = 22
		Me._Label2_0.Text = "Item:"
		'
		'_Label2_2
		'
		Me._Label2_2.BackColor = System.Drawing.SystemColors.Control
		Me._Label2_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label2_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label2_2.Location = New System.Drawing.Point(16, 280)
		Me._Label2_2.Name = "_Label2_2"
		Me._Label2_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_2.Size = New System.Drawing.Size(73, 17)
		Me._Label2_2.TabIndex = 21
		Me._Label2_2.Text = "Unit price:"
		'
		'_Label2_3
		'
		Me._Label2_3.BackColor = System.Drawing.SystemColors.Control
		Me._Label2_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label2_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label2_3.Location = New System.Drawing.Point(16, 312)
		Me._Label2_3.Name = "_Label2_3"
		Me._Label2_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_3.Size = New System.Drawing.Size(104, 17)
		Me._Label2_3.TabIndex = 20
		Me._Label2_3.Text = "Estimated quantity:"
		'
		'_Label2_4
		'
		Me._Label2_4.BackColor = System.Drawing.SystemColors.Control
		Me._Label2_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label2_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label2_4.Location = New System.Drawing.Point(248, 312)
		Me._Label2_4.Name = "_Label2_4"
		Me._Label2_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_4.Size = New System.Drawing.Size(88, 17)
		Me._Label2_4.TabIndex = 19
		Me._Label2_4.Text = "Estimated price:"
		Me._Label2_4.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'_Label2_5
		'
		Me._Label2_5.BackColor = System.Drawing.SystemColors.Control
		Me._Label2_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label2_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label2_5.Location = New System.Drawing.Point(16, 344)
		Me._Label2_5.Name = "_Label2_5"
		Me._Label2_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_5.Size = New System.Drawing.Size(97, 17)
		Me._Label2_5.TabIndex = 18
		Me._Label2_5.Text = "Actual quantity:"
		'
		'_Label2_6
		'
		Me._Label2_6.BackColor = System.Drawing.SystemColors.Control
		Me._Label2_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label2_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label2_6.Location = New System.Drawing.Point(256, 344)
		Me._Label2_6.Name = "_Label2_6"
		Me._Label2_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_6.Size = New System.Drawing.Size(81, 17)
		Me._Label2_6.TabIndex = 17
		Me._Label2_6.Text = "Actual price:"
		Me._Label2_6.TextAlign = System.Drawing.ContentAlignment.TopRight
		'
		'_Label3_2
		'
		Me._Label3_2.BackColor = System.Drawing.SystemColors.Control
		Me._Label3_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label3_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label3_2.Location = New System.Drawing.Point(16, 208)
		Me._Label3_2.Name = "_Label3_2"
		Me._Label3_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_2.Size = New System.Drawing.Size(80, 17)
		Me._Label3_2.TabIndex = 7
		Me._Label3_2.Text = "Edit inventory"
		'
		'_Label3_1
		'
		Me._Label3_1.BackColor = System.Drawing.SystemColors.Control
		Me._Label3_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label3_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label3_1.Location = New System.Drawing.Point(16, 72)
		Me._Label3_1.Name = "_Label3_1"
		Me._Label3_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_1.Size = New System.Drawing.Size(80, 17)
		Me._Label3_1.TabIndex = 5
		Me._Label3_1.Text = "Inventory list"
		'
		'Label1
		'
		Me.Label1.BackColor = System.Drawing.SystemColors.Control
		Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.Location = New System.Drawing.Point(16, 40)
		Me.Label1.Name = "Label1"
		Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label1.Size = New System.Drawing.Size(73, 17)
		Me.Label1.TabIndex = 4
		Me.Label1.Text = "Work order:"
		'
		'_Label3_0
		'
		Me._Label3_0.BackColor = System.Drawing.SystemColors.Control
		Me._Label3_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label3_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label3_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label3_0.Location = New System.Drawing.Point(16, 16)
		Me._Label3_0.Name = "_Label3_0"
		Me._Label3_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label3_0.Size = New System.Drawing.Size(96, 17)
		Me._Label3_0.TabIndex = 2
		Me._Label3_0.Text = "Order information"
		'
		'ListView1
		'
		Me.ListView1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.ListView1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ListView1.Location = New System.Drawing.Point(16, 104)
		Me.ListView1.Name = "ListView1"
		Me.ListView1.Size = New System.Drawing.Size(416, 97)
		Me.ListView1.TabIndex = 25
		'
		'InventoryList
		'
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.ClientSize = New System.Drawing.Size(451, 434)
		Me.Controls.Add(ListView1)
		Me.Controls.Add(_Command2_1)
		Me.Controls.Add(_Command2_0)
		Me.Controls.Add(_AddText_1)
		Me.Controls.Add(_AddCombo_0)
		Me.Controls.Add(_AddText_2)
		Me.Controls.Add(_AddText_3)
		Me.Controls.Add(_AddText_4)
		Me.Controls.Add(_AddText_5)
		Me.Controls.Add(_AddText_6)
		Me.Controls.Add(_AddText_0)
		Me.Controls.Add(_Command1_1)
		Me.Controls.Add(_Command1_0)
		Me.Controls.Add(_Line1_7)
		Me.Controls.Add(_Line1_6)
		Me.Controls.Add(_Line1_5)
		Me.Controls.Add(_Line1_4)
		Me.Controls.Add(_Line1_3)
		Me.Controls.Add(_Line1_2)
		Me.Controls.Add(_Line1_1)
		Me.Controls.Add(_Line1_0)
		Me.Controls.Add(_Label2_1)
		Me.Controls.Add(_Label2_0)
		Me.Controls.Add(_Label2_2)
		Me.Controls.Add(_Label2_3)
		Me.Controls.Add(_Label2_4)
		Me.Controls.Add(_Label2_5)
		Me.Controls.Add(_Label2_6)
		Me.Controls.Add(_Label3_2)
		Me.Controls.Add(_Label3_1)
		Me.Controls.Add(Label1)
		Me.Controls.Add(_Label3_0)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Location = New System.Drawing.Point(4, 20)
		Me.MaximizeBox = False
		Me.Name = "InventoryList"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ShowInTaskbar = False
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "Inventory List"
		Me.ResumeLayout(False)

	End Sub
    Public WithEvents _Command2_1 As System.Windows.Forms.Button
    Public WithEvents _Command2_0 As System.Windows.Forms.Button
    Public WithEvents _AddText_1 As System.Windows.Forms.TextBox
    Public WithEvents _AddCombo_0 As System.Windows.Forms.ComboBox
    Public WithEvents _AddText_2 As System.Windows.Forms.TextBox
    Public WithEvents _AddText_3 As System.Windows.Forms.TextBox
    Public WithEvents _AddText_4 As System.Windows.Forms.TextBox
    Public WithEvents _AddText_5 As System.Windows.Forms.TextBox
    Public WithEvents _AddText_6 As System.Windows.Forms.TextBox
    Public WithEvents _AddText_0 As System.Windows.Forms.TextBox
    Public WithEvents _Command1_1 As System.Windows.Forms.Button
    Public WithEvents _Command1_0 As System.Windows.Forms.Button
    Public WithEvents _Line1_7 As System.Windows.Forms.Label
    Public WithEvents _Line1_6 As System.Windows.Forms.Label
    Public WithEvents _Line1_5 As System.Windows.Forms.Label
    Public WithEvents _Line1_4 As System.Windows.Forms.Label
    Public WithEvents _Line1_3 As System.Windows.Forms.Label
    Public WithEvents _Line1_2 As System.Windows.Forms.Label
    Public WithEvents _Line1_1 As System.Windows.Forms.Label
    Public WithEvents _Line1_0 As System.Windows.Forms.Label
    Public WithEvents _Label2_1 As System.Windows.Forms.Label
    Public WithEvents _Label2_0 As System.Windows.Forms.Label
    Public WithEvents _Label2_2 As System.Windows.Forms.Label
    Public WithEvents _Label2_3 As System.Windows.Forms.Label
    Public WithEvents _Label2_4 As System.Windows.Forms.Label
    Public WithEvents _Label2_5 As System.Windows.Forms.Label
    Public WithEvents _Label2_6 As System.Windows.Forms.Label
    Public WithEvents _Label3_2 As System.Windows.Forms.Label
    Public WithEvents _Label3_1 As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents _Label3_0 As System.Windows.Forms.Label
    Friend WithEvents ListView1 As System.Windows.Forms.ListView
#End Region 
End Class
