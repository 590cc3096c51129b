Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Friend Class CorrectEdit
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
    Public WithEvents _Command1_0 As System.Windows.Forms.Button
    Public WithEvents _AddText_0 As System.Windows.Forms.TextBox
    Public WithEvents _Command1_1 As System.Windows.Forms.Button
    Public WithEvents _AddText_1 As System.Windows.Forms.TextBox
    Public WithEvents _AddCombo_0 As System.Windows.Forms.ComboBox
    Public WithEvents _Command2_0 As System.Windows.Forms.Button
    Public WithEvents _Command2_1 As System.Windows.Forms.Button
	Public WithEvents Command3 As System.Windows.Forms.Button
    Public WithEvents _Line1_5 As System.Windows.Forms.Label
    Public WithEvents _Line1_4 As System.Windows.Forms.Label
    Public WithEvents _Label4_2 As System.Windows.Forms.Label
    Public WithEvents _Line1_3 As System.Windows.Forms.Label
    Public WithEvents _Line1_2 As System.Windows.Forms.Label
    Public WithEvents _Line1_1 As System.Windows.Forms.Label
    Public WithEvents _Line1_0 As System.Windows.Forms.Label
    Public WithEvents _Label4_1 As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents _Label4_0 As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(CorrectEdit))
        Me.components = New System.ComponentModel.Container
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ToolTip1.Active = True
        Me._Command1_0 = New System.Windows.Forms.Button
        Me._AddText_0 = New System.Windows.Forms.TextBox
        Me._Command1_1 = New System.Windows.Forms.Button
        Me._AddText_1 = New System.Windows.Forms.TextBox
        Me._AddCombo_0 = New System.Windows.Forms.ComboBox
        Me._Command2_0 = New System.Windows.Forms.Button
        Me._Command2_1 = New System.Windows.Forms.Button
        Me.Command3 = New System.Windows.Forms.Button
        Me._Line1_5 = New System.Windows.Forms.Label
        Me._Line1_4 = New System.Windows.Forms.Label
        Me._Label4_2 = New System.Windows.Forms.Label
        Me._Line1_3 = New System.Windows.Forms.Label
        Me._Line1_2 = New System.Windows.Forms.Label
        Me._Line1_1 = New System.Windows.Forms.Label
        Me._Line1_0 = New System.Windows.Forms.Label
        Me._Label4_1 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me._Label4_0 = New System.Windows.Forms.Label
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Text = "Work Order Edit"
        Me.ClientSize = New System.Drawing.Size(562, 445)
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
        Me.Name = "CorrectEdit"
        Me._Command1_0.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me._Command1_0.Size = New System.Drawing.Size(17, 19)
        Me._Command1_0.Location = New System.Drawing.Point(160, 40)
        Me._Command1_0.Image = CType(resources.GetObject("_Command1_0.Image"), System.Drawing.Image)
        Me._Command1_0.TabIndex = 8
        Me._Command1_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Command1_0.BackColor = System.Drawing.SystemColors.Control
        Me._Command1_0.CausesValidation = True
        Me._Command1_0.Enabled = True
        Me._Command1_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Command1_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Command1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Command1_0.TabStop = True
        Me._Command1_0.Name = "_Command1_0"
        Me._AddText_0.AutoSize = False
        Me._AddText_0.Size = New System.Drawing.Size(73, 19)
        Me._AddText_0.Location = New System.Drawing.Point(88, 40)
        Me._AddText_0.MaxLength = 10
        Me._AddText_0.TabIndex = 7
        Me._AddText_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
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
        Me._Command1_1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me._Command1_1.Size = New System.Drawing.Size(17, 19)
        Me._Command1_1.Location = New System.Drawing.Point(256, 40)
        Me._Command1_1.Image = CType(resources.GetObject("_Command1_1.Image"), System.Drawing.Image)
        Me._Command1_1.TabIndex = 6
        Me._Command1_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Command1_1.BackColor = System.Drawing.SystemColors.Control
        Me._Command1_1.CausesValidation = True
        Me._Command1_1.Enabled = True
        Me._Command1_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Command1_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Command1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Command1_1.TabStop = True
        Me._Command1_1.Name = "_Command1_1"
        Me._AddText_1.AutoSize = False
        Me._AddText_1.Size = New System.Drawing.Size(73, 19)
        Me._AddText_1.Location = New System.Drawing.Point(184, 40)
        Me._AddText_1.MaxLength = 10
        Me._AddText_1.TabIndex = 5
        Me._AddText_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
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
        Me._AddCombo_0.Size = New System.Drawing.Size(185, 22)
        Me._AddCombo_0.Location = New System.Drawing.Point(88, 72)
        Me._AddCombo_0.Items.AddRange(New Object() {" ", "Billable work orders", "Closed work orders", "Open work orders", "Urgent open orders", "Work orders not printed", "Work orders printed"})
        Me._AddCombo_0.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me._AddCombo_0.TabIndex = 4
        Me._AddCombo_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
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
        Me._Command2_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._Command2_0.Text = "&Run"
        Me._Command2_0.Size = New System.Drawing.Size(65, 22)
        Me._Command2_0.Location = New System.Drawing.Point(480, 40)
        Me._Command2_0.TabIndex = 3
        Me._Command2_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Command2_0.BackColor = System.Drawing.SystemColors.Control
        Me._Command2_0.CausesValidation = True
        Me._Command2_0.Enabled = True
        Me._Command2_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Command2_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Command2_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Command2_0.TabStop = True
        Me._Command2_0.Name = "_Command2_0"
        Me._Command2_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._Command2_1.Text = "C&lear"
        Me._Command2_1.Size = New System.Drawing.Size(65, 22)
        Me._Command2_1.Location = New System.Drawing.Point(480, 72)
        Me._Command2_1.TabIndex = 2
        Me._Command2_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Command2_1.BackColor = System.Drawing.SystemColors.Control
        Me._Command2_1.CausesValidation = True
        Me._Command2_1.Enabled = True
        Me._Command2_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Command2_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Command2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Command2_1.TabStop = True
        Me._Command2_1.Name = "_Command2_1"
        Me.Command3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Command3.Text = "&Close"
        Me.Command3.Size = New System.Drawing.Size(73, 22)
        Me.Command3.Location = New System.Drawing.Point(472, 408)
        Me.Command3.TabIndex = 0
        Me.Command3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command3.BackColor = System.Drawing.SystemColors.Control
        Me.Command3.CausesValidation = True
        Me.Command3.Enabled = True
        Me.Command3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command3.TabStop = True
        Me.Command3.Name = "Command3"
        Me._Line1_5.BackColor = System.Drawing.Color.White
        Me._Line1_5.Visible = True
        Me._Line1_5.Location = New System.Drawing.Point(104, 393)
        Me._Line1_5.Width = 440
        Me._Line1_5.Height = 1
        Me._Line1_5.Name = "_Line1_5"
        Me._Line1_4.BackColor = System.Drawing.SystemColors.WindowText
        Me._Line1_4.Visible = True
        Me._Line1_4.Location = New System.Drawing.Point(104, 392)
        Me._Line1_4.Width = 440
        Me._Line1_4.Height = 1
        Me._Line1_4.Name = "_Line1_4"
        Me._Label4_2.Text = "Action button(s)"
        Me._Label4_2.Size = New System.Drawing.Size(81, 17)
        Me._Label4_2.Location = New System.Drawing.Point(16, 384)
        Me._Label4_2.TabIndex = 13
        Me._Label4_2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label4_2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._Label4_2.BackColor = System.Drawing.SystemColors.Control
        Me._Label4_2.Enabled = True
        Me._Label4_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label4_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label4_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label4_2.UseMnemonic = True
        Me._Label4_2.Visible = True
        Me._Label4_2.AutoSize = False
        Me._Label4_2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._Label4_2.Name = "_Label4_2"
        Me._Line1_3.BackColor = System.Drawing.Color.White
        Me._Line1_3.Visible = True
        Me._Line1_3.Location = New System.Drawing.Point(96, 113)
        Me._Line1_3.Width = 448
        Me._Line1_3.Height = 1
        Me._Line1_3.Name = "_Line1_3"
        Me._Line1_2.BackColor = System.Drawing.SystemColors.WindowText
        Me._Line1_2.Visible = True
        Me._Line1_2.Location = New System.Drawing.Point(96, 112)
        Me._Line1_2.Width = 448
        Me._Line1_2.Height = 1
        Me._Line1_2.Name = "_Line1_2"
        Me._Line1_1.BackColor = System.Drawing.Color.White
        Me._Line1_1.Visible = True
        Me._Line1_1.Location = New System.Drawing.Point(104, 25)
        Me._Line1_1.Width = 440
        Me._Line1_1.Height = 1
        Me._Line1_1.Name = "_Line1_1"
        Me._Line1_0.BackColor = System.Drawing.SystemColors.WindowText
        Me._Line1_0.Visible = True
        Me._Line1_0.Location = New System.Drawing.Point(104, 24)
        Me._Line1_0.Width = 440
        Me._Line1_0.Height = 1
        Me._Line1_0.Name = "_Line1_0"
        Me._Label4_1.Text = "Work order(s)"
        Me._Label4_1.Size = New System.Drawing.Size(73, 17)
        Me._Label4_1.Location = New System.Drawing.Point(16, 104)
        Me._Label4_1.TabIndex = 12
        Me._Label4_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label4_1.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._Label4_1.BackColor = System.Drawing.SystemColors.Control
        Me._Label4_1.Enabled = True
        Me._Label4_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label4_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label4_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label4_1.UseMnemonic = True
        Me._Label4_1.Visible = True
        Me._Label4_1.AutoSize = False
        Me._Label4_1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._Label4_1.Name = "_Label4_1"
        Me.Label1.Text = "Date range:"
        Me.Label1.Size = New System.Drawing.Size(65, 17)
        Me.Label1.Location = New System.Drawing.Point(16, 40)
        Me.Label1.TabIndex = 11
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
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
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label2.Text = "-"
        Me.Label2.Size = New System.Drawing.Size(9, 17)
        Me.Label2.Location = New System.Drawing.Point(176, 40)
        Me.Label2.TabIndex = 10
        Me.Label2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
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
        Me.Label3.Text = "Filter:"
        Me.Label3.Size = New System.Drawing.Size(33, 17)
        Me.Label3.Location = New System.Drawing.Point(16, 72)
        Me.Label3.TabIndex = 9
        Me.Label3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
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
        Me._Label4_0.Text = "Filter information"
        Me._Label4_0.Size = New System.Drawing.Size(81, 17)
        Me._Label4_0.Location = New System.Drawing.Point(16, 16)
        Me._Label4_0.TabIndex = 1
        Me._Label4_0.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label4_0.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me._Label4_0.BackColor = System.Drawing.SystemColors.Control
        Me._Label4_0.Enabled = True
        Me._Label4_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label4_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label4_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label4_0.UseMnemonic = True
        Me._Label4_0.Visible = True
        Me._Label4_0.AutoSize = False
        Me._Label4_0.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me._Label4_0.Name = "_Label4_0"
        Me.Controls.Add(_Command1_0)
        Me.Controls.Add(_AddText_0)
        Me.Controls.Add(_Command1_1)
        Me.Controls.Add(_AddText_1)
        Me.Controls.Add(_AddCombo_0)
        Me.Controls.Add(_Command2_0)
        Me.Controls.Add(_Command2_1)
        Me.Controls.Add(Command3)
        Me.Controls.Add(_Line1_5)
        Me.Controls.Add(_Line1_4)
        Me.Controls.Add(_Label4_2)
        Me.Controls.Add(_Line1_3)
        Me.Controls.Add(_Line1_2)
        Me.Controls.Add(_Line1_1)
        Me.Controls.Add(_Line1_0)
        Me.Controls.Add(_Label4_1)
        Me.Controls.Add(Label1)
        Me.Controls.Add(Label2)
        Me.Controls.Add(Label3)
        Me.Controls.Add(_Label4_0)
    End Sub
#End Region 
End Class
