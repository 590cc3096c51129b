Option Strict Off
Option Explicit On
Partial Class CorrectAdd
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
	Public WithEvents _Command_4 As System.Windows.Forms.Button
	Public WithEvents _Command_2 As System.Windows.Forms.Button
	Public WithEvents _Command_3 As System.Windows.Forms.Button
	Public WithEvents _Command_1 As System.Windows.Forms.Button
	Public WithEvents _Command_0 As System.Windows.Forms.Button
	Public WithEvents _AddText_14 As System.Windows.Forms.TextBox
	Public WithEvents _AddCombo_2 As System.Windows.Forms.ComboBox
	Public WithEvents _AddCombo_3 As System.Windows.Forms.ComboBox
	Public WithEvents _Command1_0 As System.Windows.Forms.Button
	Public WithEvents _AddText_3 As System.Windows.Forms.TextBox
	Public WithEvents _AddText_7 As System.Windows.Forms.TextBox
	Public WithEvents _Command1_1 As System.Windows.Forms.Button
	Public WithEvents _AddText_4 As System.Windows.Forms.TextBox
	Public WithEvents _AddText_8 As System.Windows.Forms.TextBox
	Public WithEvents _AddText_11 As System.Windows.Forms.TextBox
	Public WithEvents _AddText_12 As System.Windows.Forms.TextBox
	Public WithEvents _AddCombo_0 As System.Windows.Forms.ComboBox
	Public WithEvents _AddText_1 As System.Windows.Forms.TextBox
	Public WithEvents _AddText_0 As System.Windows.Forms.TextBox
	Public WithEvents _AddCombo_1 As System.Windows.Forms.ComboBox
	Public WithEvents _Line1_9 As System.Windows.Forms.Label
	Public WithEvents _Line1_8 As System.Windows.Forms.Label
	Public WithEvents _Line1_7 As System.Windows.Forms.Label
	Public WithEvents _Line1_5 As System.Windows.Forms.Label
	Public WithEvents _Line1_4 As System.Windows.Forms.Label
	Public WithEvents _Label17_4 As System.Windows.Forms.Label
	Public WithEvents Label15 As System.Windows.Forms.Label
	Public WithEvents Label12 As System.Windows.Forms.Label
	Public WithEvents Label13 As System.Windows.Forms.Label
	Public WithEvents _Line1_3 As System.Windows.Forms.Label
	Public WithEvents _Label17_3 As System.Windows.Forms.Label
	Public WithEvents _Line1_2 As System.Windows.Forms.Label
	Public WithEvents _Label17_2 As System.Windows.Forms.Label
	Public WithEvents Label6 As System.Windows.Forms.Label
	Public WithEvents Label7 As System.Windows.Forms.Label
	Public WithEvents Label10 As System.Windows.Forms.Label
	Public WithEvents Label11 As System.Windows.Forms.Label
	Public WithEvents Label3 As System.Windows.Forms.Label
	Public WithEvents Label4 As System.Windows.Forms.Label
	Public WithEvents Label1 As System.Windows.Forms.Label
	Public WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents _Line1_0 As System.Windows.Forms.Label
	Public WithEvents _Label17_0 As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(CorrectAdd))
		Me.components = New System.ComponentModel.Container()
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.ToolTip1.Active = True
		Me._Command_4 = New System.Windows.Forms.Button()
		Me._Command_2 = New System.Windows.Forms.Button()
		Me._Command_3 = New System.Windows.Forms.Button()
		Me._Command_1 = New System.Windows.Forms.Button()
		Me._Command_0 = New System.Windows.Forms.Button()
		Me._AddText_14 = New System.Windows.Forms.TextBox()
		Me._AddCombo_2 = New System.Windows.Forms.ComboBox()
		Me._AddCombo_3 = New System.Windows.Forms.ComboBox()
		Me._Command1_0 = New System.Windows.Forms.Button()
		Me._AddText_3 = New System.Windows.Forms.TextBox()
		Me._AddText_7 = New System.Windows.Forms.TextBox()
		Me._Command1_1 = New System.Windows.Forms.Button()
		Me._AddText_4 = New System.Windows.Forms.TextBox()
		Me._AddText_8 = New System.Windows.Forms.TextBox()
		Me._AddText_11 = New System.Windows.Forms.TextBox()
		Me._AddText_12 = New System.Windows.Forms.TextBox()
		Me._AddCombo_0 = New System.Windows.Forms.ComboBox()
		Me._AddText_1 = New System.Windows.Forms.TextBox()
		Me._AddText_0 = New System.Windows.Forms.TextBox()
		Me._AddCombo_1 = New System.Windows.Forms.ComboBox()
		Me._Line1_9 = New System.Windows.Forms.Label()
		Me._Line1_8 = New System.Windows.Forms.Label()
		Me._Line1_7 = New System.Windows.Forms.Label()
		Me._Line1_5 = New System.Windows.Forms.Label()
		Me._Line1_4 = New System.Windows.Forms.Label()
		Me._Label17_4 = New System.Windows.Forms.Label()
		Me.Label15 = New System.Windows.Forms.Label()
		Me.Label12 = New System.Windows.Forms.Label()
		Me.Label13 = New System.Windows.Forms.Label()
		Me._Line1_3 = New System.Windows.Forms.Label()
		Me._Label17_3 = New System.Windows.Forms.Label()
		Me._Line1_2 = New System.Windows.Forms.Label()
		Me._Label17_2 = New System.Windows.Forms.Label()
		Me.Label6 = New System.Windows.Forms.Label()
		Me.Label7 = New System.Windows.Forms.Label()
		Me.Label10 = New System.Windows.Forms.Label()
		Me.Label11 = New System.Windows.Forms.Label()
		Me.Label3 = New System.Windows.Forms.Label()
		Me.Label4 = New System.Windows.Forms.Label()
		Me.Label1 = New System.Windows.Forms.Label()
		Me.Label2 = New System.Windows.Forms.Label()
		Me._Line1_0 = New System.Windows.Forms.Label()
		Me._Label17_0 = New System.Windows.Forms.Label()
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
		Me.Text = "Add corrective order"
		Me.ClientSize = New System.Drawing.Size(527, 385)
		Me.Location = New System.Drawing.Point(4, 20)
		Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Icon = CType(resources.GetObject("CorrectAdd.Icon"), System.Drawing.Icon)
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
		Me.Name = "CorrectAdd"
		Me._Command_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._Command_4.Text = "&View Completion"
		Me._Command_4.Size = New System.Drawing.Size(105, 22)
		Me._Command_4.Location = New System.Drawing.Point(8, 352)
		Me._Command_4.TabIndex = 34
		Me._Command_4.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Command_4.BackColor = System.Drawing.SystemColors.Control
		Me._Command_4.CausesValidation = True
		Me._Command_4.Enabled = True
		Me._Command_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Command_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Command_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Command_4.TabStop = True
		Me._Command_4.Name = "_Command_4"
		Me._Command_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._Command_2.Text = "&Save order"
		Me._Command_2.Size = New System.Drawing.Size(73, 22)
		Me._Command_2.Location = New System.Drawing.Point(360, 352)
		Me._Command_2.TabIndex = 33
		Me._Command_2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Command_2.BackColor = System.Drawing.SystemColors.Control
		Me._Command_2.CausesValidation = True
		Me._Command_2.Enabled = True
		Me._Command_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Command_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Command_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Command_2.TabStop = True
		Me._Command_2.Name = "_Command_2"
		Me._Command_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._Command_3.Text = "&Close"
		Me._Command_3.Size = New System.Drawing.Size(73, 22)
		Me._Command_3.Location = New System.Drawing.Point(440, 352)
		Me._Command_3.TabIndex = 32
		Me._Command_3.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Command_3.BackColor = System.Drawing.SystemColors.Control
		Me._Command_3.CausesValidation = True
		Me._Command_3.Enabled = True
		Me._Command_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Command_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Command_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Command_3.TabStop = True
		Me._Command_3.Name = "_Command_3"
		Me._Command_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._Command_1.Text = "&Inventory"
		Me._Command_1.Size = New System.Drawing.Size(73, 22)
		Me._Command_1.Location = New System.Drawing.Point(280, 352)
		Me._Command_1.TabIndex = 31
		Me._Command_1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Command_1.BackColor = System.Drawing.SystemColors.Control
		Me._Command_1.CausesValidation = True
		Me._Command_1.Enabled = True
		Me._Command_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Command_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Command_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Command_1.TabStop = True
		Me._Command_1.Name = "_Command_1"
		Me._Command_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me._Command_0.Text = "&Print order"
		Me._Command_0.Size = New System.Drawing.Size(73, 22)
		Me._Command_0.Location = New System.Drawing.Point(184, 352)
		Me._Command_0.TabIndex = 30
		Me._Command_0.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Command_0.BackColor = System.Drawing.SystemColors.Control
		Me._Command_0.CausesValidation = True
		Me._Command_0.Enabled = True
		Me._Command_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Command_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Command_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Command_0.TabStop = True
		Me._Command_0.Name = "_Command_0"
		Me._AddText_14.AutoSize = False
		Me._AddText_14.Size = New System.Drawing.Size(385, 57)
		Me._AddText_14.Location = New System.Drawing.Point(128, 256)
		Me._AddText_14.MaxLength = 255
		Me._AddText_14.Multiline = True
		Me._AddText_14.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
		Me._AddText_14.TabIndex = 27
		ToolTip1.SetToolTip(Me._AddText_14, "Enter the description of the work needed.")
		Me._AddText_14.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._AddText_14.AcceptsReturn = True
		Me._AddText_14.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		Me._AddText_14.BackColor = System.Drawing.SystemColors.Window
		Me._AddText_14.CausesValidation = True
		Me._AddText_14.Enabled = True
		Me._AddText_14.ForeColor = System.Drawing.SystemColors.WindowText
		Me._AddText_14.HideSelection = True
		Me._AddText_14.ReadOnly = False
		Me._AddText_14.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._AddText_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._AddText_14.TabStop = True
		Me._AddText_14.Visible = True
		Me._AddText_14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me._AddText_14.Name = "_AddText_14"
		Me._AddCombo_2.Size = New System.Drawing.Size(105, 22)
		Me._AddCombo_2.Location = New System.Drawing.Point(408, 144)
		Me._AddCombo_2.Items.AddRange(New Object(){"Canceled", "Closed", "New", "Open"})
		Me._AddCombo_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._AddCombo_2.TabIndex = 24
		Me._AddCombo_2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._AddCombo_2.BackColor = System.Drawing.SystemColors.Window
		Me._AddCombo_2.CausesValidation = True
		Me._AddCombo_2.Enabled = True
		Me._AddCombo_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me._AddCombo_2.IntegralHeight = True
		Me._AddCombo_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._AddCombo_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._AddCombo_2.Sorted = False
		Me._AddCombo_2.TabStop = True
		Me._AddCombo_2.Visible = True
		Me._AddCombo_2.Name = "_AddCombo_2"
		Me._AddCombo_3.Size = New System.Drawing.Size(105, 22)
		Me._AddCombo_3.Location = New System.Drawing.Point(408, 168)
		Me._AddCombo_3.Items.AddRange(New Object(){"Low", "Normal", "High", "Urgent"})
		Me._AddCombo_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._AddCombo_3.TabIndex = 23
		Me._AddCombo_3.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._AddCombo_3.BackColor = System.Drawing.SystemColors.Window
		Me._AddCombo_3.CausesValidation = True
		Me._AddCombo_3.Enabled = True
		Me._AddCombo_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me._AddCombo_3.IntegralHeight = True
		Me._AddCombo_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._AddCombo_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._AddCombo_3.Sorted = False
		Me._AddCombo_3.TabStop = True
		Me._AddCombo_3.Visible = True
		Me._AddCombo_3.Name = "_AddCombo_3"
		Me._Command1_0.TextAlign = System.Drawing.ContentAlignment.BottomCenter
		Me._Command1_0.Size = New System.Drawing.Size(17, 19)
		Me._Command1_0.Location = New System.Drawing.Point(200, 144)
		Me._Command1_0.Image = CType(resources.GetObject("_Command1_0.Image"), System.Drawing.Image)
		Me._Command1_0.TabIndex = 16
		Me._Command1_0.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Command1_0.BackColor = System.Drawing.SystemColors.Control
		Me._Command1_0.CausesValidation = True
		Me._Command1_0.Enabled = True
		Me._Command1_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Command1_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Command1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Command1_0.TabStop = True
		Me._Command1_0.Name = "_Command1_0"
		Me._AddText_3.AutoSize = False
		Me._AddText_3.Size = New System.Drawing.Size(73, 19)
		Me._AddText_3.Location = New System.Drawing.Point(128, 144)
		Me._AddText_3.MaxLength = 10
		Me._AddText_3.TabIndex = 15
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
		Me._AddText_7.AutoSize = False
		Me._AddText_7.Size = New System.Drawing.Size(73, 19)
		Me._AddText_7.Location = New System.Drawing.Point(224, 144)
		Me._AddText_7.MaxLength = 8
		Me._AddText_7.TabIndex = 14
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
		Me._Command1_1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
		Me._Command1_1.Size = New System.Drawing.Size(17, 19)
		Me._Command1_1.Location = New System.Drawing.Point(200, 168)
		Me._Command1_1.Image = CType(resources.GetObject("_Command1_1.Image"), System.Drawing.Image)
		Me._Command1_1.TabIndex = 13
		Me._Command1_1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Command1_1.BackColor = System.Drawing.SystemColors.Control
		Me._Command1_1.CausesValidation = True
		Me._Command1_1.Enabled = True
		Me._Command1_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Command1_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Command1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Command1_1.TabStop = True
		Me._Command1_1.Name = "_Command1_1"
		Me._AddText_4.AutoSize = False
		Me._AddText_4.Size = New System.Drawing.Size(73, 19)
		Me._AddText_4.Location = New System.Drawing.Point(128, 168)
		Me._AddText_4.MaxLength = 10
		Me._AddText_4.TabIndex = 12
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
		Me._AddText_8.AutoSize = False
		Me._AddText_8.Size = New System.Drawing.Size(73, 19)
		Me._AddText_8.Location = New System.Drawing.Point(224, 168)
		Me._AddText_8.MaxLength = 8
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
		Me._AddText_11.AutoSize = False
		Me._AddText_11.Size = New System.Drawing.Size(73, 19)
		Me._AddText_11.Location = New System.Drawing.Point(128, 200)
		Me._AddText_11.MaxLength = 8
		Me._AddText_11.TabIndex = 10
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
		Me._AddText_12.AutoSize = False
		Me._AddText_12.Size = New System.Drawing.Size(73, 19)
		Me._AddText_12.Location = New System.Drawing.Point(208, 200)
		Me._AddText_12.MaxLength = 8
		Me._AddText_12.TabIndex = 9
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
		Me._AddCombo_0.Size = New System.Drawing.Size(105, 22)
		Me._AddCombo_0.Location = New System.Drawing.Point(112, 56)
		Me._AddCombo_0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._AddCombo_0.TabIndex = 4
		Me._AddCombo_0.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._AddCombo_0.BackColor = System.Drawing.SystemColors.Window
		Me._AddCombo_0.CausesValidation = True
		Me._AddCombo_0.Enabled = True
		Me._AddCombo_0.ForeColor = System.Drawing.SystemColors.WindowText
		Me._AddCombo_0.IntegralHeight = True
		Me._AddCombo_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._AddCombo_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._AddCombo_0.Sorted = False
		Me._AddCombo_0.TabStop = True
		Me._AddCombo_0.Visible = True
		Me._AddCombo_0.Name = "_AddCombo_0"
		Me._AddText_1.AutoSize = False
		Me._AddText_1.Size = New System.Drawing.Size(105, 19)
		Me._AddText_1.Location = New System.Drawing.Point(408, 32)
		Me._AddText_1.MaxLength = 60
		Me._AddText_1.TabIndex = 3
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
		Me._AddText_0.AutoSize = False
		Me._AddText_0.Enabled = False
		Me._AddText_0.Size = New System.Drawing.Size(105, 19)
		Me._AddText_0.Location = New System.Drawing.Point(112, 32)
		Me._AddText_0.MaxLength = 15
		Me._AddText_0.TabIndex = 2
		Me._AddText_0.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._AddText_0.AcceptsReturn = True
		Me._AddText_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		Me._AddText_0.BackColor = System.Drawing.SystemColors.Window
		Me._AddText_0.CausesValidation = True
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
		Me._AddCombo_1.Size = New System.Drawing.Size(145, 22)
		Me._AddCombo_1.Location = New System.Drawing.Point(112, 88)
		Me._AddCombo_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me._AddCombo_1.TabIndex = 1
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
		Me._Line1_9.BackColor = System.Drawing.Color.White
		Me._Line1_9.Visible = True
		Me._Line1_9.Location = New System.Drawing.Point(88, 337)
		Me._Line1_9.Width = 424
		Me._Line1_9.Height = 1
		Me._Line1_9.Name = "_Line1_9"
		Me._Line1_8.BackColor = System.Drawing.Color.White
		Me._Line1_8.Visible = True
		Me._Line1_8.Location = New System.Drawing.Point(112, 241)
		Me._Line1_8.Width = 400
		Me._Line1_8.Height = 1
		Me._Line1_8.Name = "_Line1_8"
		Me._Line1_7.BackColor = System.Drawing.Color.White
		Me._Line1_7.Visible = True
		Me._Line1_7.Location = New System.Drawing.Point(120, 129)
		Me._Line1_7.Width = 392
		Me._Line1_7.Height = 1
		Me._Line1_7.Name = "_Line1_7"
		Me._Line1_5.BackColor = System.Drawing.Color.White
		Me._Line1_5.Visible = True
		Me._Line1_5.Location = New System.Drawing.Point(112, 17)
		Me._Line1_5.Width = 400
		Me._Line1_5.Height = 1
		Me._Line1_5.Name = "_Line1_5"
		Me._Line1_4.BackColor = System.Drawing.SystemColors.WindowText
		Me._Line1_4.Visible = True
		Me._Line1_4.Location = New System.Drawing.Point(88, 336)
		Me._Line1_4.Width = 424
		Me._Line1_4.Height = 1
		Me._Line1_4.Name = "_Line1_4"
		Me._Label17_4.Text = "Action buttons"
		Me._Label17_4.Size = New System.Drawing.Size(73, 17)
		Me._Label17_4.Location = New System.Drawing.Point(8, 328)
		Me._Label17_4.TabIndex = 29
		Me._Label17_4.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label17_4.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me._Label17_4.BackColor = System.Drawing.SystemColors.Control
		Me._Label17_4.Enabled = True
		Me._Label17_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label17_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label17_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label17_4.UseMnemonic = True
		Me._Label17_4.Visible = True
		Me._Label17_4.AutoSize = False
		Me._Label17_4.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Label17_4.Name = "_Label17_4"
		Me.Label15.Text = "Description:"
		Me.Label15.Size = New System.Drawing.Size(57, 17)
		Me.Label15.Location = New System.Drawing.Point(8, 256)
		Me.Label15.TabIndex = 28
		Me.Label15.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label15.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.Label15.BackColor = System.Drawing.SystemColors.Control
		Me.Label15.Enabled = True
		Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label15.UseMnemonic = True
		Me.Label15.Visible = True
		Me.Label15.AutoSize = False
		Me.Label15.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Label15.Name = "Label15"
		Me.Label12.Text = "Priority:"
		Me.Label12.Size = New System.Drawing.Size(41, 17)
		Me.Label12.Location = New System.Drawing.Point(360, 168)
		Me.Label12.TabIndex = 26
		Me.Label12.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.Label12.BackColor = System.Drawing.SystemColors.Control
		Me.Label12.Enabled = True
		Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label12.UseMnemonic = True
		Me.Label12.Visible = True
		Me.Label12.AutoSize = False
		Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Label12.Name = "Label12"
		Me.Label13.Text = "Status:"
		Me.Label13.Size = New System.Drawing.Size(41, 17)
		Me.Label13.Location = New System.Drawing.Point(360, 144)
		Me.Label13.TabIndex = 25
		Me.Label13.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label13.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.Label13.BackColor = System.Drawing.SystemColors.Control
		Me.Label13.Enabled = True
		Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label13.UseMnemonic = True
		Me.Label13.Visible = True
		Me.Label13.AutoSize = False
		Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Label13.Name = "Label13"
		Me._Line1_3.BackColor = System.Drawing.SystemColors.WindowText
		Me._Line1_3.Visible = True
		Me._Line1_3.Location = New System.Drawing.Point(112, 240)
		Me._Line1_3.Width = 400
		Me._Line1_3.Height = 1
		Me._Line1_3.Name = "_Line1_3"
		Me._Label17_3.Text = "General information"
		Me._Label17_3.Size = New System.Drawing.Size(97, 17)
		Me._Label17_3.Location = New System.Drawing.Point(8, 232)
		Me._Label17_3.TabIndex = 22
		Me._Label17_3.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label17_3.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me._Label17_3.BackColor = System.Drawing.SystemColors.Control
		Me._Label17_3.Enabled = True
		Me._Label17_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label17_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label17_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label17_3.UseMnemonic = True
		Me._Label17_3.Visible = True
		Me._Label17_3.AutoSize = False
		Me._Label17_3.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Label17_3.Name = "_Label17_3"
		Me._Line1_2.BackColor = System.Drawing.SystemColors.WindowText
		Me._Line1_2.Visible = True
		Me._Line1_2.Location = New System.Drawing.Point(120, 128)
		Me._Line1_2.Width = 392
		Me._Line1_2.Height = 1
		Me._Line1_2.Name = "_Line1_2"
		Me._Label17_2.Text = "Progress information"
		Me._Label17_2.Size = New System.Drawing.Size(105, 17)
		Me._Label17_2.Location = New System.Drawing.Point(8, 120)
		Me._Label17_2.TabIndex = 21
		Me._Label17_2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label17_2.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me._Label17_2.BackColor = System.Drawing.SystemColors.Control
		Me._Label17_2.Enabled = True
		Me._Label17_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label17_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label17_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label17_2.UseMnemonic = True
		Me._Label17_2.Visible = True
		Me._Label17_2.AutoSize = False
		Me._Label17_2.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Label17_2.Name = "_Label17_2"
		Me.Label6.Text = "Date/time called:"
		Me.Label6.Size = New System.Drawing.Size(89, 17)
		Me.Label6.Location = New System.Drawing.Point(8, 144)
		Me.Label6.TabIndex = 20
		Me.Label6.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.Label6.BackColor = System.Drawing.SystemColors.Control
		Me.Label6.Enabled = True
		Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label6.UseMnemonic = True
		Me.Label6.Visible = True
		Me.Label6.AutoSize = False
		Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Label6.Name = "Label6"
		Me.Label7.Text = "Date/time scheduled:"
		Me.Label7.Size = New System.Drawing.Size(105, 17)
		Me.Label7.Location = New System.Drawing.Point(8, 168)
		Me.Label7.TabIndex = 19
		Me.Label7.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.Label7.BackColor = System.Drawing.SystemColors.Control
		Me.Label7.Enabled = True
		Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label7.UseMnemonic = True
		Me.Label7.Visible = True
		Me.Label7.AutoSize = False
		Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Label7.Name = "Label7"
		Me.Label10.Text = "Don't enter between:"
		Me.Label10.Size = New System.Drawing.Size(105, 17)
		Me.Label10.Location = New System.Drawing.Point(8, 200)
		Me.Label10.TabIndex = 18
		Me.Label10.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.Label10.BackColor = System.Drawing.SystemColors.Control
		Me.Label10.Enabled = True
		Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label10.UseMnemonic = True
		Me.Label10.Visible = True
		Me.Label10.AutoSize = False
		Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Label10.Name = "Label10"
		Me.Label11.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me.Label11.Text = "-"
		Me.Label11.Size = New System.Drawing.Size(9, 17)
		Me.Label11.Location = New System.Drawing.Point(200, 200)
		Me.Label11.TabIndex = 17
		Me.Label11.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label11.BackColor = System.Drawing.SystemColors.Control
		Me.Label11.Enabled = True
		Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label11.UseMnemonic = True
		Me.Label11.Visible = True
		Me.Label11.AutoSize = False
		Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Label11.Name = "Label11"
		Me.Label3.Text = "Unit:"
		Me.Label3.Size = New System.Drawing.Size(25, 17)
		Me.Label3.Location = New System.Drawing.Point(8, 56)
		Me.Label3.TabIndex = 8
		Me.Label3.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.Label3.BackColor = System.Drawing.SystemColors.Control
		Me.Label3.Enabled = True
		Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label3.UseMnemonic = True
		Me.Label3.Visible = True
		Me.Label3.AutoSize = False
		Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Label3.Name = "Label3"
		Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
		Me.Label4.Text = "Call received by:"
		Me.Label4.Size = New System.Drawing.Size(89, 17)
		Me.Label4.Location = New System.Drawing.Point(312, 32)
		Me.Label4.TabIndex = 7
		Me.Label4.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label4.BackColor = System.Drawing.SystemColors.Control
		Me.Label4.Enabled = True
		Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label4.UseMnemonic = True
		Me.Label4.Visible = True
		Me.Label4.AutoSize = False
		Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Label4.Name = "Label4"
		Me.Label1.Text = "Work order:"
		Me.Label1.Size = New System.Drawing.Size(65, 17)
		Me.Label1.Location = New System.Drawing.Point(8, 32)
		Me.Label1.TabIndex = 6
		Me.Label1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.Label1.BackColor = System.Drawing.SystemColors.Control
		Me.Label1.Enabled = True
		Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label1.UseMnemonic = True
		Me.Label1.Visible = True
		Me.Label1.AutoSize = False
		Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Label1.Name = "Label1"
		Me.Label2.Text = "Work type:"
		Me.Label2.Size = New System.Drawing.Size(89, 17)
		Me.Label2.Location = New System.Drawing.Point(8, 88)
		Me.Label2.TabIndex = 5
		Me.Label2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me.Label2.BackColor = System.Drawing.SystemColors.Control
		Me.Label2.Enabled = True
		Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label2.UseMnemonic = True
		Me.Label2.Visible = True
		Me.Label2.AutoSize = False
		Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.Label2.Name = "Label2"
		Me._Line1_0.BackColor = System.Drawing.SystemColors.WindowText
		Me._Line1_0.Visible = True
		Me._Line1_0.Location = New System.Drawing.Point(112, 16)
		Me._Line1_0.Width = 400
		Me._Line1_0.Height = 1
		Me._Line1_0.Name = "_Line1_0"
		Me._Label17_0.Text = "General information"
		Me._Label17_0.Size = New System.Drawing.Size(97, 17)
		Me._Label17_0.Location = New System.Drawing.Point(8, 8)
		Me._Label17_0.TabIndex = 0
		Me._Label17_0.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._Label17_0.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Me._Label17_0.BackColor = System.Drawing.SystemColors.Control
		Me._Label17_0.Enabled = True
		Me._Label17_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me._Label17_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label17_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label17_0.UseMnemonic = True
		Me._Label17_0.Visible = True
		Me._Label17_0.AutoSize = False
		Me._Label17_0.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me._Label17_0.Name = "_Label17_0"
		Me.Controls.Add(_Command_4)
		Me.Controls.Add(_Command_2)
		Me.Controls.Add(_Command_3)
		Me.Controls.Add(_Command_1)
		Me.Controls.Add(_Command_0)
		Me.Controls.Add(_AddText_14)
		Me.Controls.Add(_AddCombo_2)
		Me.Controls.Add(_AddCombo_3)
		Me.Controls.Add(_Command1_0)
		Me.Controls.Add(_AddText_3)
		Me.Controls.Add(_AddText_7)
		Me.Controls.Add(_Command1_1)
		Me.Controls.Add(_AddText_4)
		Me.Controls.Add(_AddText_8)
		Me.Controls.Add(_AddText_11)
		Me.Controls.Add(_AddText_12)
		Me.Controls.Add(_AddCombo_0)
		Me.Controls.Add(_AddText_1)
		Me.Controls.Add(_AddText_0)
		Me.Controls.Add(_AddCombo_1)
		Me.Controls.Add(_Line1_9)
		Me.Controls.Add(_Line1_8)
		Me.Controls.Add(_Line1_7)
		Me.Controls.Add(_Line1_5)
		Me.Controls.Add(_Line1_4)
		Me.Controls.Add(_Label17_4)
		Me.Controls.Add(Label15)
		Me.Controls.Add(Label12)
		Me.Controls.Add(Label13)
		Me.Controls.Add(_Line1_3)
		Me.Controls.Add(_Label17_3)
		Me.Controls.Add(_Line1_2)
		Me.Controls.Add(_Label17_2)
		Me.Controls.Add(Label6)
		Me.Controls.Add(Label7)
		Me.Controls.Add(Label10)
		Me.Controls.Add(Label11)
		Me.Controls.Add(Label3)
		Me.Controls.Add(Label4)
		Me.Controls.Add(Label1)
		Me.Controls.Add(Label2)
		Me.Controls.Add(_Line1_0)
		Me.Controls.Add(_Label17_0)
	End Sub
#End Region 
End Class
