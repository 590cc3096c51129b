<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class CorrectPMEdit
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
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents Command3 As System.Windows.Forms.Button
	Public WithEvents _Command2_1 As System.Windows.Forms.Button
	Public WithEvents _Command2_0 As System.Windows.Forms.Button
	Public WithEvents _AddCombo_0 As System.Windows.Forms.ComboBox
	Public WithEvents _AddText_1 As System.Windows.Forms.TextBox
	Public WithEvents _Command1_1 As System.Windows.Forms.Button
	Public WithEvents _AddText_0 As System.Windows.Forms.TextBox
	Public WithEvents _Command1_0 As System.Windows.Forms.Button
	Public WithEvents _Label4_2 As System.Windows.Forms.Label
	Public WithEvents _Line1_4 As System.Windows.Forms.Label
	Public WithEvents _Line1_5 As System.Windows.Forms.Label
	Public WithEvents _Label4_1 As System.Windows.Forms.Label
	Public WithEvents _Line1_2 As System.Windows.Forms.Label
	Public WithEvents _Line1_3 As System.Windows.Forms.Label
	Public WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents Label3 As System.Windows.Forms.Label
	Public WithEvents Label1 As System.Windows.Forms.Label
	Public WithEvents _Label4_0 As System.Windows.Forms.Label
	Public WithEvents _Line1_0 As System.Windows.Forms.Label
	Public WithEvents _Line1_1 As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(CorrectPMEdit))
		Me.components = New System.ComponentModel.Container()
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me.ToolTip1.Active = True
		Me.Command3 = New System.Windows.Forms.Button
		Me._Command2_1 = New System.Windows.Forms.Button
		Me._Command2_0 = New System.Windows.Forms.Button
		Me._AddCombo_0 = New System.Windows.Forms.ComboBox
		Me._AddText_1 = New System.Windows.Forms.TextBox
		Me._Command1_1 = New System.Windows.Forms.Button
		Me._AddText_0 = New System.Windows.Forms.TextBox
		Me._Command1_0 = New System.Windows.Forms.Button
		Me._Label4_2 = New System.Windows.Forms.Label
		Me._Line1_4 = New System.Windows.Forms.Label
		Me._Line1_5 = New System.Windows.Forms.Label
		Me._Label4_1 = New System.Windows.Forms.Label
		Me._Line1_2 = New System.Windows.Forms.Label
		Me._Line1_3 = New System.Windows.Forms.Label
		Me.Label2 = New System.Windows.Forms.Label
		Me.Label3 = New System.Windows.Forms.Label
		Me.Label1 = New System.Windows.Forms.Label
		Me._Label4_0 = New System.Windows.Forms.Label
		Me._Line1_0 = New System.Windows.Forms.Label
		Me._Line1_1 = New System.Windows.Forms.Label
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
		Me.Text = "Edit Routine/PM Work Orders"
		Me.ClientSize = New System.Drawing.Size(562, 444)
		Me.Location = New System.Drawing.Point(3, 19)
		Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.MaximizeBox = False
		Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultBounds
		Me.ShowInTaskbar = False
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.ControlBox = True
		Me.Enabled = True
		Me.KeyPreview = False
		Me.MinimizeBox = True
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.HelpButton = False
		Me.WindowState = System.Windows.Forms.FormWindowState.Normal
		Me.Name = "CorrectPMEdit"
		Command3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Command3.Text = "&Close"
		Command3.Size = New System.Drawing.Size(73, 22)
		Command3.Location = New System.Drawing.Point(472, 408)
		Command3.TabIndex = 13
		Command3.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Command3.BackColor = System.Drawing.SystemColors.Control
		Command3.CausesValidation = True
		Command3.Enabled = True
		Command3.ForeColor = System.Drawing.SystemColors.ControlText
		Command3.Cursor = System.Windows.Forms.Cursors.Default
		Command3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Command3.TabStop = True
		Command3.Name = "Command3"
		_Command2_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		_Command2_1.Text = "C&lear"
		_Command2_1.Size = New System.Drawing.Size(65, 22)
		_Command2_1.Location = New System.Drawing.Point(480, 72)
		_Command2_1.TabIndex = 10
		_Command2_1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_Command2_1.BackColor = System.Drawing.SystemColors.Control
		_Command2_1.CausesValidation = True
		_Command2_1.Enabled = True
		_Command2_1.ForeColor = System.Drawing.SystemColors.ControlText
		_Command2_1.Cursor = System.Windows.Forms.Cursors.Default
		_Command2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Command2_1.TabStop = True
		_Command2_1.Name = "_Command2_1"
		_Command2_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		_Command2_0.Text = "&Run"
		_Command2_0.Size = New System.Drawing.Size(65, 22)
		_Command2_0.Location = New System.Drawing.Point(480, 40)
		_Command2_0.TabIndex = 9
		_Command2_0.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_Command2_0.BackColor = System.Drawing.SystemColors.Control
		_Command2_0.CausesValidation = True
		_Command2_0.Enabled = True
		_Command2_0.ForeColor = System.Drawing.SystemColors.ControlText
		_Command2_0.Cursor = System.Windows.Forms.Cursors.Default
		_Command2_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Command2_0.TabStop = True
		_Command2_0.Name = "_Command2_0"
		_AddCombo_0.Size = New System.Drawing.Size(185, 22)
		_AddCombo_0.Location = New System.Drawing.Point(88, 72)
		_AddCombo_0.Items.AddRange(New Object(){" ", "Do every week", "Do every 2 weeks", "Do every month", "Do every other month", "Do every 3 months", "Do every 6 months", "Do every year", "Routine orders - Future", "Routine orders - Urgent"})
		_AddCombo_0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		_AddCombo_0.TabIndex = 5
		_AddCombo_0.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_AddCombo_0.BackColor = System.Drawing.SystemColors.Window
		_AddCombo_0.CausesValidation = True
		_AddCombo_0.Enabled = True
		_AddCombo_0.ForeColor = System.Drawing.SystemColors.WindowText
		_AddCombo_0.IntegralHeight = True
		_AddCombo_0.Cursor = System.Windows.Forms.Cursors.Default
		_AddCombo_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		_AddCombo_0.Sorted = False
		_AddCombo_0.TabStop = True
		_AddCombo_0.Visible = True
		_AddCombo_0.Name = "_AddCombo_0"
		_AddText_1.AutoSize = False
		_AddText_1.Size = New System.Drawing.Size(73, 19)
		_AddText_1.Location = New System.Drawing.Point(184, 40)
		_AddText_1.MaxLength = 10
		_AddText_1.TabIndex = 4
		_AddText_1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_AddText_1.AcceptsReturn = True
		_AddText_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		_AddText_1.BackColor = System.Drawing.SystemColors.Window
		_AddText_1.CausesValidation = True
		_AddText_1.Enabled = True
		_AddText_1.ForeColor = System.Drawing.SystemColors.WindowText
		_AddText_1.HideSelection = True
		_AddText_1.ReadOnly = False
		_AddText_1.Cursor = System.Windows.Forms.Cursors.IBeam
		_AddText_1.MultiLine = False
		_AddText_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		_AddText_1.ScrollBars = System.Windows.Forms.ScrollBars.None
		_AddText_1.TabStop = True
		_AddText_1.Visible = True
		_AddText_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		_AddText_1.Name = "_AddText_1"
		_Command1_1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
		_Command1_1.Size = New System.Drawing.Size(17, 19)
		_Command1_1.Location = New System.Drawing.Point(256, 40)
		_Command1_1.Image = CType(resources.GetObject("_Command1_1.Image"), System.Drawing.Image)
		_Command1_1.TabIndex = 3
		_Command1_1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_Command1_1.BackColor = System.Drawing.SystemColors.Control
		_Command1_1.CausesValidation = True
		_Command1_1.Enabled = True
		_Command1_1.ForeColor = System.Drawing.SystemColors.ControlText
		_Command1_1.Cursor = System.Windows.Forms.Cursors.Default
		_Command1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Command1_1.TabStop = True
		_Command1_1.Name = "_Command1_1"
		_AddText_0.AutoSize = False
		_AddText_0.Size = New System.Drawing.Size(73, 19)
		_AddText_0.Location = New System.Drawing.Point(88, 40)
		_AddText_0.MaxLength = 10
		_AddText_0.TabIndex = 2
		_AddText_0.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_AddText_0.AcceptsReturn = True
		_AddText_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
		_AddText_0.BackColor = System.Drawing.SystemColors.Window
		_AddText_0.CausesValidation = True
		_AddText_0.Enabled = True
		_AddText_0.ForeColor = System.Drawing.SystemColors.WindowText
		_AddText_0.HideSelection = True
		_AddText_0.ReadOnly = False
		_AddText_0.Cursor = System.Windows.Forms.Cursors.IBeam
		_AddText_0.MultiLine = False
		_AddText_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		_AddText_0.ScrollBars = System.Windows.Forms.ScrollBars.None
		_AddText_0.TabStop = True
		_AddText_0.Visible = True
		_AddText_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		_AddText_0.Name = "_AddText_0"
		_Command1_0.TextAlign = System.Drawing.ContentAlignment.BottomCenter
		_Command1_0.Size = New System.Drawing.Size(17, 19)
		_Command1_0.Location = New System.Drawing.Point(160, 40)
		_Command1_0.Image = CType(resources.GetObject("_Command1_0.Image"), System.Drawing.Image)
		_Command1_0.TabIndex = 1
		_Command1_0.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_Command1_0.BackColor = System.Drawing.SystemColors.Control
		_Command1_0.CausesValidation = True
		_Command1_0.Enabled = True
		_Command1_0.ForeColor = System.Drawing.SystemColors.ControlText
		_Command1_0.Cursor = System.Windows.Forms.Cursors.Default
		_Command1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Command1_0.TabStop = True
		_Command1_0.Name = "_Command1_0"
		_Label4_2.Text = "Action button(s)"
		_Label4_2.Size = New System.Drawing.Size(81, 17)
		_Label4_2.Location = New System.Drawing.Point(16, 384)
		_Label4_2.TabIndex = 14
		_Label4_2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_Label4_2.TextAlign = System.Drawing.ContentAlignment.TopLeft
		_Label4_2.BackColor = System.Drawing.SystemColors.Control
		_Label4_2.Enabled = True
		_Label4_2.ForeColor = System.Drawing.SystemColors.ControlText
		_Label4_2.Cursor = System.Windows.Forms.Cursors.Default
		_Label4_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Label4_2.UseMnemonic = True
		_Label4_2.Visible = True
		_Label4_2.AutoSize = False
		_Label4_2.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Label4_2.Name = "_Label4_2"
		_Line1_4.BackColor = System.Drawing.SystemColors.WindowText
		_Line1_4.Visible = True
		_Line1_4.Location = New System.Drawing.Point(104, 392)
		_Line1_4.Width = 440
		_Line1_4.Height = 1
		_Line1_4.Name = "_Line1_4"
		_Line1_5.BackColor = System.Drawing.Color.White
		_Line1_5.Visible = True
		_Line1_5.Location = New System.Drawing.Point(104, 393)
		_Line1_5.Width = 440
		_Line1_5.Height = 1
		_Line1_5.Name = "_Line1_5"
		_Label4_1.Text = "Work order(s)"
		_Label4_1.Size = New System.Drawing.Size(73, 17)
		_Label4_1.Location = New System.Drawing.Point(16, 104)
		_Label4_1.TabIndex = 11
		_Label4_1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_Label4_1.TextAlign = System.Drawing.ContentAlignment.TopLeft
		_Label4_1.BackColor = System.Drawing.SystemColors.Control
		_Label4_1.Enabled = True
		_Label4_1.ForeColor = System.Drawing.SystemColors.ControlText
		_Label4_1.Cursor = System.Windows.Forms.Cursors.Default
		_Label4_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Label4_1.UseMnemonic = True
		_Label4_1.Visible = True
		_Label4_1.AutoSize = False
		_Label4_1.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Label4_1.Name = "_Label4_1"
		_Line1_2.BackColor = System.Drawing.SystemColors.WindowText
		_Line1_2.Visible = True
		_Line1_2.Location = New System.Drawing.Point(96, 112)
		_Line1_2.Width = 448
		_Line1_2.Height = 1
		_Line1_2.Name = "_Line1_2"
		_Line1_3.BackColor = System.Drawing.Color.White
		_Line1_3.Visible = True
		_Line1_3.Location = New System.Drawing.Point(96, 113)
		_Line1_3.Width = 448
		_Line1_3.Height = 1
		_Line1_3.Name = "_Line1_3"
		Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Label2.Text = "-"
		Label2.Size = New System.Drawing.Size(9, 17)
		Label2.Location = New System.Drawing.Point(176, 40)
		Label2.TabIndex = 8
		Label2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label2.BackColor = System.Drawing.SystemColors.Control
		Label2.Enabled = True
		Label2.ForeColor = System.Drawing.SystemColors.ControlText
		Label2.Cursor = System.Windows.Forms.Cursors.Default
		Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label2.UseMnemonic = True
		Label2.Visible = True
		Label2.AutoSize = False
		Label2.BorderStyle = System.Windows.Forms.BorderStyle.None
		Label2.Name = "Label2"
		Label3.Text = "Filter:"
		Label3.Size = New System.Drawing.Size(33, 17)
		Label3.Location = New System.Drawing.Point(16, 72)
		Label3.TabIndex = 7
		Label3.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label3.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Label3.BackColor = System.Drawing.SystemColors.Control
		Label3.Enabled = True
		Label3.ForeColor = System.Drawing.SystemColors.ControlText
		Label3.Cursor = System.Windows.Forms.Cursors.Default
		Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label3.UseMnemonic = True
		Label3.Visible = True
		Label3.AutoSize = False
		Label3.BorderStyle = System.Windows.Forms.BorderStyle.None
		Label3.Name = "Label3"
		Label1.Text = "Date range:"
		Label1.Size = New System.Drawing.Size(65, 17)
		Label1.Location = New System.Drawing.Point(16, 40)
		Label1.TabIndex = 6
		Label1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label1.TextAlign = System.Drawing.ContentAlignment.TopLeft
		Label1.BackColor = System.Drawing.SystemColors.Control
		Label1.Enabled = True
		Label1.ForeColor = System.Drawing.SystemColors.ControlText
		Label1.Cursor = System.Windows.Forms.Cursors.Default
		Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label1.UseMnemonic = True
		Label1.Visible = True
		Label1.AutoSize = False
		Label1.BorderStyle = System.Windows.Forms.BorderStyle.None
		Label1.Name = "Label1"
		_Label4_0.Text = "Filter information"
		_Label4_0.Size = New System.Drawing.Size(81, 17)
		_Label4_0.Location = New System.Drawing.Point(16, 16)
		_Label4_0.TabIndex = 0
		_Label4_0.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		_Label4_0.TextAlign = System.Drawing.ContentAlignment.TopLeft
		_Label4_0.BackColor = System.Drawing.SystemColors.Control
		_Label4_0.Enabled = True
		_Label4_0.ForeColor = System.Drawing.SystemColors.ControlText
		_Label4_0.Cursor = System.Windows.Forms.Cursors.Default
		_Label4_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Label4_0.UseMnemonic = True
		_Label4_0.Visible = True
		_Label4_0.AutoSize = False
		_Label4_0.BorderStyle = System.Windows.Forms.BorderStyle.None
		_Label4_0.Name = "_Label4_0"
		_Line1_0.BackColor = System.Drawing.SystemColors.WindowText
		_Line1_0.Visible = True
		_Line1_0.Location = New System.Drawing.Point(104, 24)
		_Line1_0.Width = 440
		_Line1_0.Height = 1
		_Line1_0.Name = "_Line1_0"
		_Line1_1.BackColor = System.Drawing.Color.White
		_Line1_1.Visible = True
		_Line1_1.Location = New System.Drawing.Point(104, 25)
		_Line1_1.Width = 440
		_Line1_1.Height = 1
		_Line1_1.Name = "_Line1_1"
		Me.Controls.Add(Command3)
		Me.Controls.Add(_Command2_1)
		Me.Controls.Add(_Command2_0)
		Me.Controls.Add(_AddCombo_0)
		Me.Controls.Add(_AddText_1)
		Me.Controls.Add(_Command1_1)
		Me.Controls.Add(_AddText_0)
		Me.Controls.Add(_Command1_0)
		Me.Controls.Add(_Label4_2)
		Me.Controls.Add(_Line1_4)
		Me.Controls.Add(_Line1_5)
		Me.Controls.Add(_Label4_1)
		Me.Controls.Add(_Line1_2)
		Me.Controls.Add(_Line1_3)
		Me.Controls.Add(Label2)
		Me.Controls.Add(Label3)
		Me.Controls.Add(Label1)
		Me.Controls.Add(_Label4_0)
		Me.Controls.Add(_Line1_0)
		Me.Controls.Add(_Line1_1)
	End Sub
End Class
