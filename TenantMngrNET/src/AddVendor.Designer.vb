Partial Class AddVendor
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
	'NOTE:  The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponent()
		Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(AddVendor))
		Me.components = New System.ComponentModel.Container()
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.ToolTip1.Active = True
		Me._AddCombo_1 = New System.Windows.Forms.ComboBox
		Me._AddText_12 = New System.Windows.Forms.TextBox
		Me._AddText_11 = New System.Windows.Forms.TextBox
		Me._AddText_10 = New System.Windows.Forms.TextBox
		Me._AddText_9 = New System.Windows.Forms.TextBox
		Me._AddText_8 = New System.Windows.Forms.TextBox
		Me._AddText_7 = New System.Windows.Forms.TextBox
		Me._AddText_6 = New System.Windows.Forms.TextBox
		Me._AddText_5 = New System.Windows.Forms.TextBox
		Me._AddText_4 = New System.Windows.Forms.TextBox
		Me._AddText_3 = New System.Windows.Forms.TextBox
		Me._AddText_1 = New System.Windows.Forms.TextBox
		Me._AddText_2 = New System.Windows.Forms.TextBox
		Me._AddText_0 = New System.Windows.Forms.TextBox
		Me._Command1_1 = New System.Windows.Forms.Button
		Me._Command1_0 = New System.Windows.Forms.Button
		Me._Line1_5 = New System.Windows.Forms.Label
		Me._Line1_4 = New System.Windows.Forms.Label
		Me._Label2_2 = New System.Windows.Forms.Label
		Me._Line1_3 = New System.Windows.Forms.Label
		Me._Line1_2 = New System.Windows.Forms.Label
		Me._Label2_1 = New System.Windows.Forms.Label
		Me._Line1_1 = New System.Windows.Forms.Label
		Me._Line1_0 = New System.Windows.Forms.Label
		Me._Label1_13 = New System.Windows.Forms.Label
		Me._Label1_12 = New System.Windows.Forms.Label
		Me._Label1_11 = New System.Windows.Forms.Label
		Me._Label1_10 = New System.Windows.Forms.Label
		Me._Label1_9 = New System.Windows.Forms.Label
		Me._Label1_8 = New System.Windows.Forms.Label
		Me._Label1_7 = New System.Windows.Forms.Label
		Me._Label1_6 = New System.Windows.Forms.Label
		Me._Label1_5 = New System.Windows.Forms.Label
		Me._Label1_4 = New System.Windows.Forms.Label
		Me._Label1_3 = New System.Windows.Forms.Label
		Me._Label1_1 = New System.Windows.Forms.Label
		Me._Label1_2 = New System.Windows.Forms.Label
		Me._Label1_0 = New System.Windows.Forms.Label
		Me._Label2_0 = New System.Windows.Forms.Label
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
		Me.Text = "Add Vendor"
		Me.ClientSize = New System.Drawing.Size(491, 459)
		Me.Location = New System.Drawing.Point(3, 19)
		Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.ShowInTaskbar = False
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.ControlBox = True
		Me.Enabled = True
		Me.KeyPreview = False
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.HelpButton = False
		Me.WindowState = System.Windows.Forms.FormWindowState.Normal
		Me.Name = "AddVendor"
		Me._AddCombo_1.Size = New System.Drawing.Size(113, 22)
		Me._AddCombo_1.Location = New System.Drawing.Point(136, 368)
		Me._AddCombo_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._AddCombo_1.TabIndex = 26
		Me._AddCombo_1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._AddCombo_1.BackColor = System.Drawing.SystemColors.Window
		Me._AddCombo_1.CausesValidation = True
		Me._AddCombo_1.Enabled = True
		Me._AddCombo_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me._AddCombo_1.IntegralHeight = True
		Me._AddCombo_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._AddCombo_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._AddCombo_1.Sorted = False
		Me._AddCombo_1.TabStop = True
		Me._AddCombo_1.Visible = True
		Me._AddCombo_1.Name = "_AddCombo_1"
		Me._AddText_12.AutoSize = False
		Me._AddText_12.Size = New System.Drawing.Size(49, 19)
		Me._AddText_12.Location = New System.Drawing.Point(136, 344)
		Me._AddText_12.MaxLength = 4
		Me._AddText_12.TabIndex = 25
		Me._AddText_12.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._AddText_12.AcceptsReturn = True
		Me._AddText_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		Me._AddText_12.BackColor = System.Drawing.SystemColors.Window
		Me._AddText_12.CausesValidation = True
		Me._AddText_12.Enabled = True
		Me._AddText_12.ForeColor = System.Drawing.SystemColors.WindowText
		Me._AddText_12.HideSelection = True
		Me._AddText_12.ReadOnly = False
		Me._AddText_12.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._AddText_12.MultiLine = False
		Me._AddText_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._AddText_12.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me._AddText_12.TabStop = True
		Me._AddText_12.Visible = True
		Me._AddText_12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._AddText_12.Name = "_AddText_12"
		Me._AddText_11.AutoSize = False
		Me._AddText_11.Size = New System.Drawing.Size(49, 19)
		Me._AddText_11.Location = New System.Drawing.Point(136, 320)
		Me._AddText_11.MaxLength = 4
		Me._AddText_11.TabIndex = 24
		Me._AddText_11.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._AddText_11.AcceptsReturn = True
		Me._AddText_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		Me._AddText_11.BackColor = System.Drawing.SystemColors.Window
		Me._AddText_11.CausesValidation = True
		Me._AddText_11.Enabled = True
		Me._AddText_11.ForeColor = System.Drawing.SystemColors.WindowText
		Me._AddText_11.HideSelection = True
		Me._AddText_11.ReadOnly = False
		Me._AddText_11.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._AddText_11.MultiLine = False
		Me._AddText_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._AddText_11.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me._AddText_11.TabStop = True
		Me._AddText_11.Visible = True
		Me._AddText_11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._AddText_11.Name = "_AddText_11"
		Me._AddText_10.AutoSize = False
		Me._AddText_10.Size = New System.Drawing.Size(49, 19)
		Me._AddText_10.Location = New System.Drawing.Point(136, 296)
		Me._AddText_10.MaxLength = 6
		Me._AddText_10.TabIndex = 23
		Me._AddText_10.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._AddText_10.AcceptsReturn = True
		Me._AddText_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		Me._AddText_10.BackColor = System.Drawing.SystemColors.Window
		Me._AddText_10.CausesValidation = True
		Me._AddText_10.Enabled = True
		Me._AddText_10.ForeColor = System.Drawing.SystemColors.WindowText
		Me._AddText_10.HideSelection = True
		Me._AddText_10.ReadOnly = False
		Me._AddText_10.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._AddText_10.MultiLine = False
		Me._AddText_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._AddText_10.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me._AddText_10.TabStop = True
		Me._AddText_10.Visible = True
		Me._AddText_10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._AddText_10.Name = "_AddText_10"
		Me._AddText_9.AutoSize = False
		Me._AddText_9.Size = New System.Drawing.Size(337, 33)
		Me._AddText_9.Location = New System.Drawing.Point(136, 224)
		Me._AddText_9.MaxLength = 40
		Me._AddText_9.MultiLine = True
		Me._AddText_9.TabIndex = 12
		Me._AddText_9.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._AddText_9.AcceptsReturn = True
		Me._AddText_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		Me._AddText_9.BackColor = System.Drawing.SystemColors.Window
		Me._AddText_9.CausesValidation = True
		Me._AddText_9.Enabled = True
		Me._AddText_9.ForeColor = System.Drawing.SystemColors.WindowText
		Me._AddText_9.HideSelection = True
		Me._AddText_9.ReadOnly = False
		Me._AddText_9.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._AddText_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._AddText_9.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me._AddText_9.TabStop = True
		Me._AddText_9.Visible = True
		Me._AddText_9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._AddText_9.Name = "_AddText_9"
		Me._AddText_8.AutoSize = False
		Me._AddText_8.Size = New System.Drawing.Size(89, 19)
		Me._AddText_8.Location = New System.Drawing.Point(136, 200)
		Me._AddText_8.MaxLength = 12
		Me._AddText_8.TabIndex = 11
		Me._AddText_8.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._AddText_8.AcceptsReturn = True
		Me._AddText_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		Me._AddText_8.BackColor = System.Drawing.SystemColors.Window
		Me._AddText_8.CausesValidation = True
		Me._AddText_8.Enabled = True
		Me._AddText_8.ForeColor = System.Drawing.SystemColors.WindowText
		Me._AddText_8.HideSelection = True
		Me._AddText_8.ReadOnly = False
		Me._AddText_8.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._AddText_8.MultiLine = False
		Me._AddText_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._AddText_8.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me._AddText_8.TabStop = True
		Me._AddText_8.Visible = True
		Me._AddText_8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._AddText_8.Name = "_AddText_8"
		Me._AddText_7.AutoSize = False
		Me._AddText_7.Size = New System.Drawing.Size(89, 19)
		Me._AddText_7.Location = New System.Drawing.Point(136, 168)
		Me._AddText_7.MaxLength = 15
		Me._AddText_7.TabIndex = 10
		Me._AddText_7.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._AddText_7.AcceptsReturn = True
		Me._AddText_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		Me._AddText_7.BackColor = System.Drawing.SystemColors.Window
		Me._AddText_7.CausesValidation = True
		Me._AddText_7.Enabled = True
		Me._AddText_7.ForeColor = System.Drawing.SystemColors.WindowText
		Me._AddText_7.HideSelection = True
		Me._AddText_7.ReadOnly = False
		Me._AddText_7.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._AddText_7.MultiLine = False
		Me._AddText_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._AddText_7.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me._AddText_7.TabStop = True
		Me._AddText_7.Visible = True
		Me._AddText_7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._AddText_7.Name = "_AddText_7"
		Me._AddText_6.AutoSize = False
		Me._AddText_6.Size = New System.Drawing.Size(57, 19)
		Me._AddText_6.Location = New System.Drawing.Point(136, 144)
		Me._AddText_6.MaxLength = 10
		Me._AddText_6.TabIndex = 9
		Me._AddText_6.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._AddText_6.AcceptsReturn = True
		Me._AddText_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		Me._AddText_6.BackColor = System.Drawing.SystemColors.Window
		Me._AddText_6.CausesValidation = True
		Me._AddText_6.Enabled = True
		Me._AddText_6.ForeColor = System.Drawing.SystemColors.WindowText
		Me._AddText_6.HideSelection = True
		Me._AddText_6.ReadOnly = False
		Me._AddText_6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._AddText_6.MultiLine = False
		Me._AddText_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._AddText_6.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me._AddText_6.TabStop = True
		Me._AddText_6.Visible = True
		Me._AddText_6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._AddText_6.Name = "_AddText_6"
		Me._AddText_5.AutoSize = False
		Me._AddText_5.Size = New System.Drawing.Size(33, 19)
		Me._AddText_5.Location = New System.Drawing.Point(352, 120)
		Me._AddText_5.MaxLength = 2
		Me._AddText_5.TabIndex = 8
		Me._AddText_5.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._AddText_5.AcceptsReturn = True
		Me._AddText_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		Me._AddText_5.BackColor = System.Drawing.SystemColors.Window
		Me._AddText_5.CausesValidation = True
		Me._AddText_5.Enabled = True
		Me._AddText_5.ForeColor = System.Drawing.SystemColors.WindowText
		Me._AddText_5.HideSelection = True
		Me._AddText_5.ReadOnly = False
		Me._AddText_5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._AddText_5.MultiLine = False
		Me._AddText_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._AddText_5.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me._AddText_5.TabStop = True
		Me._AddText_5.Visible = True
		Me._AddText_5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._AddText_5.Name = "_AddText_5"
		Me._AddText_4.AutoSize = False
		Me._AddText_4.Size = New System.Drawing.Size(121, 19)
		Me._AddText_4.Location = New System.Drawing.Point(136, 120)
		Me._AddText_4.MaxLength = 20
		Me._AddText_4.TabIndex = 7
		Me._AddText_4.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._AddText_4.AcceptsReturn = True
		Me._AddText_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		Me._AddText_4.BackColor = System.Drawing.SystemColors.Window
		Me._AddText_4.CausesValidation = True
		Me._AddText_4.Enabled = True
		Me._AddText_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me._AddText_4.HideSelection = True
		Me._AddText_4.ReadOnly = False
		Me._AddText_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._AddText_4.MultiLine = False
		Me._AddText_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._AddText_4.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me._AddText_4.TabStop = True
		Me._AddText_4.Visible = True
		Me._AddText_4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._AddText_4.Name = "_AddText_4"
		Me._AddText_3.AutoSize = False
		Me._AddText_3.Size = New System.Drawing.Size(121, 19)
		Me._AddText_3.Location = New System.Drawing.Point(352, 96)
		Me._AddText_3.MaxLength = 35
		Me._AddText_3.TabIndex = 6
		Me._AddText_3.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._AddText_3.AcceptsReturn = True
		Me._AddText_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		Me._AddText_3.BackColor = System.Drawing.SystemColors.Window
		Me._AddText_3.CausesValidation = True
		Me._AddText_3.Enabled = True
		Me._AddText_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me._AddText_3.HideSelection = True
		Me._AddText_3.ReadOnly = False
		Me._AddText_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._AddText_3.MultiLine = False
		Me._AddText_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._AddText_3.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me._AddText_3.TabStop = True
		Me._AddText_3.Visible = True
		Me._AddText_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._AddText_3.Name = "_AddText_3"
		Me._AddText_1.AutoSize = False
		Me._AddText_1.Size = New System.Drawing.Size(121, 19)
		Me._AddText_1.Location = New System.Drawing.Point(136, 72)
		Me._AddText_1.MaxLength = 30
		Me._AddText_1.TabIndex = 5
		Me._AddText_1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._AddText_1.AcceptsReturn = True
		Me._AddText_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		Me._AddText_1.BackColor = System.Drawing.SystemColors.Window
		Me._AddText_1.CausesValidation = True
		Me._AddText_1.Enabled = True
		Me._AddText_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me._AddText_1.HideSelection = True
		Me._AddText_1.ReadOnly = False
		Me._AddText_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._AddText_1.MultiLine = False
		Me._AddText_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._AddText_1.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me._AddText_1.TabStop = True
		Me._AddText_1.Visible = True
		Me._AddText_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._AddText_1.Name = "_AddText_1"
		Me._AddText_2.AutoSize = False
		Me._AddText_2.Size = New System.Drawing.Size(121, 19)
		Me._AddText_2.Location = New System.Drawing.Point(136, 96)
		Me._AddText_2.MaxLength = 35
		Me._AddText_2.TabIndex = 4
		Me._AddText_2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._AddText_2.AcceptsReturn = True
		Me._AddText_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		Me._AddText_2.BackColor = System.Drawing.SystemColors.Window
		Me._AddText_2.CausesValidation = True
		Me._AddText_2.Enabled = True
		Me._AddText_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me._AddText_2.HideSelection = True
		Me._AddText_2.ReadOnly = False
		Me._AddText_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._AddText_2.MultiLine = False
		Me._AddText_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._AddText_2.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me._AddText_2.TabStop = True
		Me._AddText_2.Visible = True
		Me._AddText_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._AddText_2.Name = "_AddText_2"
		Me._AddText_0.AutoSize = False
		Me._AddText_0.Size = New System.Drawing.Size(57, 19)
		Me._AddText_0.Location = New System.Drawing.Point(136, 40)
		Me._AddText_0.MaxLength = 10
		Me._AddText_0.TabIndex = 3
		Me._AddText_0.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._AddText_0.AcceptsReturn = True
		Me._AddText_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		Me._AddText_0.BackColor = System.Drawing.SystemColors.Window
		Me._AddText_0.CausesValidation = True
		Me._AddText_0.Enabled = True
		Me._AddText_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me._AddText_0.HideSelection = True
		Me._AddText_0.ReadOnly = False
		Me._AddText_0.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._AddText_0.MultiLine = False
		Me._AddText_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._AddText_0.ScrollBars = System.Windows.Forms.ScrollBars.None
		Me._AddText_0.TabStop = True
		Me._AddText_0.Visible = True
		Me._AddText_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._AddText_0.Name = "_AddText_0"
		Me._Command1_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._Command1_1.Text = "&Cancel"
		Me._Command1_1.Size = New System.Drawing.Size(89, 22)
		Me._Command1_1.Location = New System.Drawing.Point(384, 424)
		Me._Command1_1.TabIndex = 1
		Me._Command1_1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Command1_1.BackColor = System.Drawing.SystemColors.Control
		Me._Command1_1.CausesValidation = True
		Me._Command1_1.Enabled = True
		Me._Command1_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Command1_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Command1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Command1_1.TabStop = True
		Me._Command1_1.Name = "_Command1_1"
		Me._Command1_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._Command1_0.Text = "&Save vendor"
		Me._Command1_0.Size = New System.Drawing.Size(89, 22)
		Me._Command1_0.Location = New System.Drawing.Point(288, 424)
		Me._Command1_0.TabIndex = 0
		Me._Command1_0.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Command1_0.BackColor = System.Drawing.SystemColors.Control
		Me._Command1_0.CausesValidation = True
		Me._Command1_0.Enabled = True
		Me._Command1_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Command1_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Command1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Command1_0.TabStop = True
		Me._Command1_0.Name = "_Command1_0"
		Me._Line1_5.BackColor = System.Drawing.Color.White
		Me._Line1_5.Visible = True
		Me._Line1_5.Location = New System.Drawing.Point(96, 409)
		Me._Line1_5.Width = 376
		Me._Line1_5.Height = 1
		Me._Line1_5.Name = "_Line1_5"
		Me._Line1_4.BackColor = System.Drawing.SystemColors.WindowText
		Me._Line1_4.Visible = True
		Me._Line1_4.Location = New System.Drawing.Point(96, 408)
		Me._Line1_4.Width = 376
		Me._Line1_4.Height = 1
		Me._Line1_4.Name = "_Line1_4"
		Me._Label2_2.Text = "Action buttons"
		Me._Label2_2.Size = New System.Drawing.Size(73, 17)
		Me._Label2_2.Location = New System.Drawing.Point(16, 400)
		Me._Label2_2.TabIndex = 32
		Me._Label2_2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label2_2.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me._Label2_2.BackColor = System.Drawing.SystemColors.Control
		Me._Label2_2.Enabled = True
		Me._Label2_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label2_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_2.UseMnemonic = True
		Me._Label2_2.Visible = True
		Me._Label2_2.AutoSize = False
		Me._Label2_2.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Label2_2.Name = "_Label2_2"
		Me._Line1_3.BackColor = System.Drawing.Color.White
		Me._Line1_3.Visible = True
		Me._Line1_3.Location = New System.Drawing.Point(96, 281)
		Me._Line1_3.Width = 376
		Me._Line1_3.Height = 1
		Me._Line1_3.Name = "_Line1_3"
		Me._Line1_2.BackColor = System.Drawing.SystemColors.WindowText
		Me._Line1_2.Visible = True
		Me._Line1_2.Location = New System.Drawing.Point(96, 280)
		Me._Line1_2.Width = 376
		Me._Line1_2.Height = 1
		Me._Line1_2.Name = "_Line1_2"
		Me._Label2_1.Text = "Vendor terms"
		Me._Label2_1.Size = New System.Drawing.Size(73, 17)
		Me._Label2_1.Location = New System.Drawing.Point(16, 272)
		Me._Label2_1.TabIndex = 31
		Me._Label2_1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label2_1.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me._Label2_1.BackColor = System.Drawing.SystemColors.Control
		Me._Label2_1.Enabled = True
		Me._Label2_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label2_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_1.UseMnemonic = True
		Me._Label2_1.Visible = True
		Me._Label2_1.AutoSize = False
		Me._Label2_1.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Label2_1.Name = "_Label2_1"
		Me._Line1_1.BackColor = System.Drawing.Color.White
		Me._Line1_1.Visible = True
		Me._Line1_1.Location = New System.Drawing.Point(120, 25)
		Me._Line1_1.Width = 352
		Me._Line1_1.Height = 1
		Me._Line1_1.Name = "_Line1_1"
		Me._Line1_0.BackColor = System.Drawing.SystemColors.WindowText
		Me._Line1_0.Visible = True
		Me._Line1_0.Location = New System.Drawing.Point(120, 24)
		Me._Line1_0.Width = 352
		Me._Line1_0.Height = 1
		Me._Line1_0.Name = "_Line1_0"
		Me._Label1_13.Text = "Account:"
		Me._Label1_13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label1_13.Size = New System.Drawing.Size(49, 17)
		Me._Label1_13.Location = New System.Drawing.Point(16, 368)
		Me._Label1_13.TabIndex = 30
		Me._Label1_13.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me._Label1_13.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_13.Enabled = True
		Me._Label1_13.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label1_13.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_13.UseMnemonic = True
		Me._Label1_13.Visible = True
		Me._Label1_13.AutoSize = False
		Me._Label1_13.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Label1_13.Name = "_Label1_13"
		Me._Label1_12.Text = "Days from inv. for pay:"
		Me._Label1_12.Size = New System.Drawing.Size(113, 17)
		Me._Label1_12.Location = New System.Drawing.Point(16, 344)
		Me._Label1_12.TabIndex = 29
		Me._Label1_12.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label1_12.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me._Label1_12.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_12.Enabled = True
		Me._Label1_12.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label1_12.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_12.UseMnemonic = True
		Me._Label1_12.Visible = True
		Me._Label1_12.AutoSize = False
		Me._Label1_12.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Label1_12.Name = "_Label1_12"
		Me._Label1_11.Text = "Days from inv. for disc:"
		Me._Label1_11.Size = New System.Drawing.Size(113, 17)
		Me._Label1_11.Location = New System.Drawing.Point(16, 320)
		Me._Label1_11.TabIndex = 28
		Me._Label1_11.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label1_11.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me._Label1_11.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_11.Enabled = True
		Me._Label1_11.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label1_11.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_11.UseMnemonic = True
		Me._Label1_11.Visible = True
		Me._Label1_11.AutoSize = False
		Me._Label1_11.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Label1_11.Name = "_Label1_11"
		Me._Label1_10.Text = "% off for paying early:"
		Me._Label1_10.Size = New System.Drawing.Size(113, 17)
		Me._Label1_10.Location = New System.Drawing.Point(16, 296)
		Me._Label1_10.TabIndex = 27
		Me._Label1_10.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label1_10.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me._Label1_10.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_10.Enabled = True
		Me._Label1_10.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label1_10.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_10.UseMnemonic = True
		Me._Label1_10.Visible = True
		Me._Label1_10.AutoSize = False
		Me._Label1_10.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Label1_10.Name = "_Label1_10"
		Me._Label1_9.Text = "Description:"
		Me._Label1_9.Size = New System.Drawing.Size(57, 17)
		Me._Label1_9.Location = New System.Drawing.Point(16, 224)
		Me._Label1_9.TabIndex = 22
		Me._Label1_9.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label1_9.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me._Label1_9.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_9.Enabled = True
		Me._Label1_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label1_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_9.UseMnemonic = True
		Me._Label1_9.Visible = True
		Me._Label1_9.AutoSize = False
		Me._Label1_9.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Label1_9.Name = "_Label1_9"
		Me._Label1_8.Text = "Federal tax ID:"
		Me._Label1_8.Size = New System.Drawing.Size(81, 17)
		Me._Label1_8.Location = New System.Drawing.Point(16, 200)
		Me._Label1_8.TabIndex = 21
		Me._Label1_8.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label1_8.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me._Label1_8.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_8.Enabled = True
		Me._Label1_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label1_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_8.UseMnemonic = True
		Me._Label1_8.Visible = True
		Me._Label1_8.AutoSize = False
		Me._Label1_8.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Label1_8.Name = "_Label1_8"
		Me._Label1_7.Text = "Work phone:"
		Me._Label1_7.Size = New System.Drawing.Size(73, 17)
		Me._Label1_7.Location = New System.Drawing.Point(16, 168)
		Me._Label1_7.TabIndex = 20
		Me._Label1_7.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label1_7.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me._Label1_7.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_7.Enabled = True
		Me._Label1_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label1_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_7.UseMnemonic = True
		Me._Label1_7.Visible = True
		Me._Label1_7.AutoSize = False
		Me._Label1_7.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Label1_7.Name = "_Label1_7"
		Me._Label1_6.Text = "Zip code:"
		Me._Label1_6.Size = New System.Drawing.Size(57, 17)
		Me._Label1_6.Location = New System.Drawing.Point(16, 144)
		Me._Label1_6.TabIndex = 19
		Me._Label1_6.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label1_6.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me._Label1_6.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_6.Enabled = True
		Me._Label1_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label1_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_6.UseMnemonic = True
		Me._Label1_6.Visible = True
		Me._Label1_6.AutoSize = False
		Me._Label1_6.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Label1_6.Name = "_Label1_6"
		Me._Label1_5.Text = "State:"
		Me._Label1_5.Size = New System.Drawing.Size(57, 17)
		Me._Label1_5.Location = New System.Drawing.Point(288, 120)
		Me._Label1_5.TabIndex = 18
		Me._Label1_5.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label1_5.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me._Label1_5.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_5.Enabled = True
		Me._Label1_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label1_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_5.UseMnemonic = True
		Me._Label1_5.Visible = True
		Me._Label1_5.AutoSize = False
		Me._Label1_5.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Label1_5.Name = "_Label1_5"
		Me._Label1_4.Text = "City:"
		Me._Label1_4.Size = New System.Drawing.Size(57, 17)
		Me._Label1_4.Location = New System.Drawing.Point(16, 120)
		Me._Label1_4.TabIndex = 17
		Me._Label1_4.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label1_4.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me._Label1_4.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_4.Enabled = True
		Me._Label1_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label1_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_4.UseMnemonic = True
		Me._Label1_4.Visible = True
		Me._Label1_4.AutoSize = False
		Me._Label1_4.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Label1_4.Name = "_Label1_4"
		Me._Label1_3.Text = "Address 2:"
		Me._Label1_3.Size = New System.Drawing.Size(57, 17)
		Me._Label1_3.Location = New System.Drawing.Point(288, 96)
		Me._Label1_3.TabIndex = 16
		Me._Label1_3.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label1_3.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me._Label1_3.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_3.Enabled = True
		Me._Label1_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label1_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_3.UseMnemonic = True
		Me._Label1_3.Visible = True
		Me._Label1_3.AutoSize = False
		Me._Label1_3.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Label1_3.Name = "_Label1_3"
		Me._Label1_1.Text = "Vendor name:"
		Me._Label1_1.Size = New System.Drawing.Size(105, 17)
		Me._Label1_1.Location = New System.Drawing.Point(16, 72)
		Me._Label1_1.TabIndex = 15
		Me._Label1_1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label1_1.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me._Label1_1.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_1.Enabled = True
		Me._Label1_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label1_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_1.UseMnemonic = True
		Me._Label1_1.Visible = True
		Me._Label1_1.AutoSize = False
		Me._Label1_1.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Label1_1.Name = "_Label1_1"
		Me._Label1_2.Text = "Address 1:"
		Me._Label1_2.Size = New System.Drawing.Size(57, 17)
		Me._Label1_2.Location = New System.Drawing.Point(16, 96)
		Me._Label1_2.TabIndex = 14
		Me._Label1_2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label1_2.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me._Label1_2.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_2.Enabled = True
		Me._Label1_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label1_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_2.UseMnemonic = True
		Me._Label1_2.Visible = True
		Me._Label1_2.AutoSize = False
		Me._Label1_2.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Label1_2.Name = "_Label1_2"
		Me._Label1_0.Text = "Vendor number:"
		Me._Label1_0.Size = New System.Drawing.Size(89, 17)
		Me._Label1_0.Location = New System.Drawing.Point(16, 40)
		Me._Label1_0.TabIndex = 13
		Me._Label1_0.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label1_0.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me._Label1_0.BackColor = System.Drawing.SystemColors.Control
		Me._Label1_0.Enabled = True
		Me._Label1_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label1_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label1_0.UseMnemonic = True
		Me._Label1_0.Visible = True
		Me._Label1_0.AutoSize = False
		Me._Label1_0.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Label1_0.Name = "_Label1_0"
		Me._Label2_0.Text = "Vendor information"
		Me._Label2_0.Size = New System.Drawing.Size(97, 17)
		Me._Label2_0.Location = New System.Drawing.Point(16, 16)
		Me._Label2_0.TabIndex = 2
		Me._Label2_0.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label2_0.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me._Label2_0.BackColor = System.Drawing.SystemColors.Control
		Me._Label2_0.Enabled = True
		Me._Label2_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label2_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label2_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label2_0.UseMnemonic = True
		Me._Label2_0.Visible = True
		Me._Label2_0.AutoSize = False
		Me._Label2_0.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Label2_0.Name = "_Label2_0"
		Me.Controls.Add(_AddCombo_1)
		Me.Controls.Add(_AddText_12)
		Me.Controls.Add(_AddText_11)
		Me.Controls.Add(_AddText_10)
		Me.Controls.Add(_AddText_9)
		Me.Controls.Add(_AddText_8)
		Me.Controls.Add(_AddText_7)
		Me.Controls.Add(_AddText_6)
		Me.Controls.Add(_AddText_5)
		Me.Controls.Add(_AddText_4)
		Me.Controls.Add(_AddText_3)
		Me.Controls.Add(_AddText_1)
		Me.Controls.Add(_AddText_2)
		Me.Controls.Add(_AddText_0)
		Me.Controls.Add(_Command1_1)
		Me.Controls.Add(_Command1_0)
		Me.Controls.Add(_Line1_5)
		Me.Controls.Add(_Line1_4)
		Me.Controls.Add(_Label2_2)
		Me.Controls.Add(_Line1_3)
		Me.Controls.Add(_Line1_2)
		Me.Controls.Add(_Label2_1)
		Me.Controls.Add(_Line1_1)
		Me.Controls.Add(_Line1_0)
		Me.Controls.Add(_Label1_13)
		Me.Controls.Add(_Label1_12)
		Me.Controls.Add(_Label1_11)
		Me.Controls.Add(_Label1_10)
		Me.Controls.Add(_Label1_9)
		Me.Controls.Add(_Label1_8)
		Me.Controls.Add(_Label1_7)
		Me.Controls.Add(_Label1_6)
		Me.Controls.Add(_Label1_5)
		Me.Controls.Add(_Label1_4)
		Me.Controls.Add(_Label1_3)
		Me.Controls.Add(_Label1_1)
		Me.Controls.Add(_Label1_2)
		Me.Controls.Add(_Label1_0)
		Me.Controls.Add(_Label2_0)
	End Sub
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents _AddCombo_1 As System.Windows.Forms.ComboBox
	Public WithEvents _AddText_12 As System.Windows.Forms.TextBox
	Public WithEvents _AddText_11 As System.Windows.Forms.TextBox
	Public WithEvents _AddText_10 As System.Windows.Forms.TextBox
	Public WithEvents _AddText_9 As System.Windows.Forms.TextBox
	Public WithEvents _AddText_8 As System.Windows.Forms.TextBox
	Public WithEvents _AddText_7 As System.Windows.Forms.TextBox
	Public WithEvents _AddText_6 As System.Windows.Forms.TextBox
	Public WithEvents _AddText_5 As System.Windows.Forms.TextBox
	Public WithEvents _AddText_4 As System.Windows.Forms.TextBox
	Public WithEvents _AddText_3 As System.Windows.Forms.TextBox
	Public WithEvents _AddText_1 As System.Windows.Forms.TextBox
	Public WithEvents _AddText_2 As System.Windows.Forms.TextBox
	Public WithEvents _AddText_0 As System.Windows.Forms.TextBox
	Public WithEvents _Command1_1 As System.Windows.Forms.Button
	Public WithEvents _Command1_0 As System.Windows.Forms.Button
	Public WithEvents _Line1_5 As System.Windows.Forms.Label
	Public WithEvents _Line1_4 As System.Windows.Forms.Label
	Public WithEvents _Label2_2 As System.Windows.Forms.Label
	Public WithEvents _Line1_3 As System.Windows.Forms.Label
	Public WithEvents _Line1_2 As System.Windows.Forms.Label
	Public WithEvents _Label2_1 As System.Windows.Forms.Label
	Public WithEvents _Line1_1 As System.Windows.Forms.Label
	Public WithEvents _Line1_0 As System.Windows.Forms.Label
	Public WithEvents _Label1_13 As System.Windows.Forms.Label
	Public WithEvents _Label1_12 As System.Windows.Forms.Label
	Public WithEvents _Label1_11 As System.Windows.Forms.Label
	Public WithEvents _Label1_10 As System.Windows.Forms.Label
	Public WithEvents _Label1_9 As System.Windows.Forms.Label
	Public WithEvents _Label1_8 As System.Windows.Forms.Label
	Public WithEvents _Label1_7 As System.Windows.Forms.Label
	Public WithEvents _Label1_6 As System.Windows.Forms.Label
	Public WithEvents _Label1_5 As System.Windows.Forms.Label
	Public WithEvents _Label1_4 As System.Windows.Forms.Label
	Public WithEvents _Label1_3 As System.Windows.Forms.Label
	Public WithEvents _Label1_1 As System.Windows.Forms.Label
	Public WithEvents _Label1_2 As System.Windows.Forms.Label
	Public WithEvents _Label1_0 As System.Windows.Forms.Label
	Public WithEvents _Label2_0 As System.Windows.Forms.Label
#End Region 
End Class
