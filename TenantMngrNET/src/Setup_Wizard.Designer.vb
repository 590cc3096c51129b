Partial Class Setup_Wizard
    Inherits System.Windows.Forms.Form

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents XpGradientPanel1 As mdobler.XPCommonControls.XPGradientPanel
    Friend WithEvents Close_Button As MyXPButton.MyXPButton
    Friend WithEvents Password As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LateDay As System.Windows.Forms.NumericUpDown
    Friend WithEvents CoEmail As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents blnLogon As System.Windows.Forms.CheckBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents XpTaskPanel1 As mdobler.XPCommonControls.XPTaskPanel
    Friend WithEvents CoName As System.Windows.Forms.TextBox
    Friend WithEvents CoAddr1 As System.Windows.Forms.TextBox
    Friend WithEvents CoAddr2 As System.Windows.Forms.TextBox
    Friend WithEvents CoCity As System.Windows.Forms.TextBox
    Friend WithEvents ZipCode As AcctControls.MaskedTextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents CoPhone As AcctControls.MaskedTextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents CoFax As AcctControls.MaskedTextBox
    Friend WithEvents NextButton As MyXPButton.MyXPButton
    Friend WithEvents LateAmt As AcctControls.MaskedTextBox
    Friend WithEvents objState As LumiSoft.UI.Controls.WComboBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents UserName As System.Windows.Forms.TextBox

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Setup_Wizard))
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.NextButton = New MyXPButton.MyXPButton
        Me.Close_Button = New MyXPButton.MyXPButton
        Me.LateAmt = New AcctControls.MaskedTextBox
        Me.objState = New LumiSoft.UI.Controls.WComboBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.CoFax = New AcctControls.MaskedTextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.CoPhone = New AcctControls.MaskedTextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.ZipCode = New AcctControls.MaskedTextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.CoCity = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.CoAddr2 = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.CoAddr1 = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.CoName = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.XpTaskPanel1 = New mdobler.XPCommonControls.XPTaskPanel
        Me.blnLogon = New System.Windows.Forms.CheckBox
        Me.Password = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.UserName = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.CoEmail = New System.Windows.Forms.TextBox
        Me.XpGradientPanel1 = New mdobler.XPCommonControls.XPGradientPanel
        Me.LateDay = New System.Windows.Forms.NumericUpDown
        CType(Me.objState, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XpTaskPanel1.SuspendLayout()
        Me.XpGradientPanel1.SuspendLayout()
        CType(Me.LateDay, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(8, 288)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(136, 16)
        Me.Label11.TabIndex = 1
        Me.Label11.Text = "Late Charge Day Begins:"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(8, 264)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(136, 16)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "Late Charge Amount:"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'NextButton
        '
        Me.NextButton.AdjustImageLocation = New System.Drawing.Point(0, 0)
        Me.NextButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NextButton.BtnShape = MyXPButton.emunType.BtnShape.Rectangle
        Me.NextButton.BtnStyle = MyXPButton.emunType.XPStyle.Default
        Me.NextButton.Location = New System.Drawing.Point(400, 328)
        Me.NextButton.Name = "NextButton"
        Me.NextButton.Size = New System.Drawing.Size(80, 24)
        Me.NextButton.TabIndex = 19
        Me.NextButton.Text = "Save"
        '
        'Close_Button
        '
        Me.Close_Button.AdjustImageLocation = New System.Drawing.Point(0, 0)
        Me.Close_Button.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Close_Button.BtnShape = MyXPButton.emunType.BtnShape.Rectangle
        Me.Close_Button.BtnStyle = MyXPButton.emunType.XPStyle.Default
        Me.Close_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close_Button.Location = New System.Drawing.Point(488, 328)
        Me.Close_Button.Name = "Close_Button"
        Me.Close_Button.Size = New System.Drawing.Size(80, 24)
        Me.Close_Button.TabIndex = 20
        Me.Close_Button.Text = "&Cancel"
        '
        'LateAmt
        '
        Me.LateAmt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LateAmt.Location = New System.Drawing.Point(152, 264)
        Me.LateAmt.MaskType = AcctControls.MaskedTextBox.MaskedTypes.Currency
        Me.LateAmt.MaxLength = 10
        Me.LateAmt.Name = "LateAmt"
        Me.LateAmt.TabIndex = 10
        Me.LateAmt.Text = ""
        '
        'objState
        '
        Me.objState.DropDownWidth = 72
        Me.objState.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.objState.Location = New System.Drawing.Point(152, 112)
        Me.objState.Name = "objState"
        Me.objState.SelectedIndex = -1
        Me.objState.Size = New System.Drawing.Size(72, 20)
        Me.objState.TabIndex = 5
        Me.objState.VisibleItems = 10
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(40, 224)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(104, 16)
        Me.Label9.TabIndex = 158
        Me.Label9.Text = "Email:"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'CoFax
        '
        Me.CoFax.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CoFax.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CoFax.Location = New System.Drawing.Point(152, 192)
        Me.CoFax.MaskType = AcctControls.MaskedTextBox.MaskedTypes.Phone
        Me.CoFax.MaxLength = 15
        Me.CoFax.Name = "CoFax"
        Me.CoFax.Size = New System.Drawing.Size(112, 20)
        Me.CoFax.TabIndex = 8
        Me.CoFax.Text = ""
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(40, 192)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(104, 16)
        Me.Label8.TabIndex = 156
        Me.Label8.Text = "Fax Number:"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'CoPhone
        '
        Me.CoPhone.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CoPhone.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CoPhone.Location = New System.Drawing.Point(152, 168)
        Me.CoPhone.MaskType = AcctControls.MaskedTextBox.MaskedTypes.Phone
        Me.CoPhone.MaxLength = 15
        Me.CoPhone.Name = "CoPhone"
        Me.CoPhone.Size = New System.Drawing.Size(112, 20)
        Me.CoPhone.TabIndex = 7
        Me.CoPhone.Text = ""
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(40, 168)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(104, 16)
        Me.Label7.TabIndex = 153
        Me.Label7.Text = "Phone Number:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ZipCode
        '
        Me.ZipCode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ZipCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZipCode.Location = New System.Drawing.Point(152, 136)
        Me.ZipCode.MaskType = AcctControls.MaskedTextBox.MaskedTypes.ZipCode
        Me.ZipCode.Name = "ZipCode"
        Me.ZipCode.Size = New System.Drawing.Size(88, 20)
        Me.ZipCode.TabIndex = 6
        Me.ZipCode.Text = ""
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(80, 136)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(64, 16)
        Me.Label6.TabIndex = 147
        Me.Label6.Text = "Zip Code:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(40, 112)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(104, 16)
        Me.Label5.TabIndex = 146
        Me.Label5.Text = "State:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'CoCity
        '
        Me.CoCity.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CoCity.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CoCity.Location = New System.Drawing.Point(152, 88)
        Me.CoCity.MaxLength = 15
        Me.CoCity.Name = "CoCity"
        Me.CoCity.Size = New System.Drawing.Size(144, 20)
        Me.CoCity.TabIndex = 4
        Me.CoCity.Text = ""
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(40, 88)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(104, 16)
        Me.Label4.TabIndex = 145
        Me.Label4.Text = "City:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'CoAddr2
        '
        Me.CoAddr2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CoAddr2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CoAddr2.Location = New System.Drawing.Point(152, 64)
        Me.CoAddr2.MaxLength = 20
        Me.CoAddr2.Name = "CoAddr2"
        Me.CoAddr2.Size = New System.Drawing.Size(144, 20)
        Me.CoAddr2.TabIndex = 3
        Me.CoAddr2.Text = ""
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(40, 64)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(104, 16)
        Me.Label3.TabIndex = 144
        Me.Label3.Text = "Address 2:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'CoAddr1
        '
        Me.CoAddr1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CoAddr1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CoAddr1.Location = New System.Drawing.Point(152, 40)
        Me.CoAddr1.MaxLength = 30
        Me.CoAddr1.Name = "CoAddr1"
        Me.CoAddr1.Size = New System.Drawing.Size(144, 20)
        Me.CoAddr1.TabIndex = 2
        Me.CoAddr1.Text = ""
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(40, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(104, 16)
        Me.Label2.TabIndex = 143
        Me.Label2.Text = "Address 1:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'CoName
        '
        Me.CoName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CoName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CoName.Location = New System.Drawing.Point(152, 16)
        Me.CoName.MaxLength = 40
        Me.CoName.Name = "CoName"
        Me.CoName.Size = New System.Drawing.Size(176, 20)
        Me.CoName.TabIndex = 1
        Me.CoName.Text = ""
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(40, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(104, 16)
        Me.Label1.TabIndex = 142
        Me.Label1.Text = "Company Name:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'XpTaskPanel1
        '
        Me.XpTaskPanel1.AutoScroll = True
        Me.XpTaskPanel1.BackColor = System.Drawing.Color.Transparent
        Me.XpTaskPanel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.XpTaskPanel1.Controls.Add(Me.blnLogon)
        Me.XpTaskPanel1.Controls.Add(Me.Password)
        Me.XpTaskPanel1.Controls.Add(Me.Label13)
        Me.XpTaskPanel1.Controls.Add(Me.UserName)
        Me.XpTaskPanel1.Controls.Add(Me.Label14)
        Me.XpTaskPanel1.DockPadding.Bottom = 8
        Me.XpTaskPanel1.DockPadding.Left = 8
        Me.XpTaskPanel1.DockPadding.Right = 8
        Me.XpTaskPanel1.Location = New System.Drawing.Point(336, 24)
        Me.XpTaskPanel1.Name = "XpTaskPanel1"
        Me.XpTaskPanel1.Size = New System.Drawing.Size(232, 96)
        Me.XpTaskPanel1.TabIndex = 404
        '
        'blnLogon
        '
        Me.blnLogon.BackColor = System.Drawing.Color.Transparent
        Me.blnLogon.Checked = True
        Me.blnLogon.CheckState = System.Windows.Forms.CheckState.Checked
        Me.blnLogon.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.blnLogon.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.blnLogon.ForeColor = System.Drawing.Color.Black
        Me.blnLogon.Location = New System.Drawing.Point(80, 56)
        Me.blnLogon.Name = "blnLogon"
        Me.blnLogon.Size = New System.Drawing.Size(128, 16)
        Me.blnLogon.TabIndex = 14
        Me.blnLogon.Text = "Require user to logon"
        '
        'Password
        '
        Me.Password.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Password.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Password.Location = New System.Drawing.Point(80, 32)
        Me.Password.MaxLength = 12
        Me.Password.Name = "Password"
        Me.Password.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.Password.Size = New System.Drawing.Size(112, 20)
        Me.Password.TabIndex = 13
        Me.Password.Text = ""
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.White
        Me.Label13.Location = New System.Drawing.Point(8, 32)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(72, 16)
        Me.Label13.TabIndex = 209
        Me.Label13.Text = "Password:"
        '
        'UserName
        '
        Me.UserName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.UserName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UserName.Location = New System.Drawing.Point(80, 8)
        Me.UserName.MaxLength = 12
        Me.UserName.Name = "UserName"
        Me.UserName.Size = New System.Drawing.Size(112, 20)
        Me.UserName.TabIndex = 12
        Me.UserName.Text = ""
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.White
        Me.Label14.Location = New System.Drawing.Point(8, 8)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(72, 16)
        Me.Label14.TabIndex = 208
        Me.Label14.Text = "Username:"
        '
        'CoEmail
        '
        Me.CoEmail.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CoEmail.Location = New System.Drawing.Point(152, 224)
        Me.CoEmail.MaxLength = 150
        Me.CoEmail.Name = "CoEmail"
        Me.CoEmail.Size = New System.Drawing.Size(176, 21)
        Me.CoEmail.TabIndex = 9
        Me.CoEmail.Text = ""
        '
        'XpGradientPanel1
        '
        Me.XpGradientPanel1.Controls.Add(Me.LateDay)
        Me.XpGradientPanel1.Controls.Add(Me.Label11)
        Me.XpGradientPanel1.Controls.Add(Me.Close_Button)
        Me.XpGradientPanel1.Controls.Add(Me.Label10)
        Me.XpGradientPanel1.Controls.Add(Me.NextButton)
        Me.XpGradientPanel1.Controls.Add(Me.LateAmt)
        Me.XpGradientPanel1.Controls.Add(Me.CoEmail)
        Me.XpGradientPanel1.Controls.Add(Me.objState)
        Me.XpGradientPanel1.Controls.Add(Me.Label9)
        Me.XpGradientPanel1.Controls.Add(Me.Label8)
        Me.XpGradientPanel1.Controls.Add(Me.CoPhone)
        Me.XpGradientPanel1.Controls.Add(Me.ZipCode)
        Me.XpGradientPanel1.Controls.Add(Me.Label6)
        Me.XpGradientPanel1.Controls.Add(Me.Label5)
        Me.XpGradientPanel1.Controls.Add(Me.CoCity)
        Me.XpGradientPanel1.Controls.Add(Me.Label4)
        Me.XpGradientPanel1.Controls.Add(Me.CoFax)
        Me.XpGradientPanel1.Controls.Add(Me.CoAddr2)
        Me.XpGradientPanel1.Controls.Add(Me.Label3)
        Me.XpGradientPanel1.Controls.Add(Me.CoAddr1)
        Me.XpGradientPanel1.Controls.Add(Me.Label1)
        Me.XpGradientPanel1.Controls.Add(Me.Label2)
        Me.XpGradientPanel1.Controls.Add(Me.CoName)
        Me.XpGradientPanel1.Controls.Add(Me.Label7)
        Me.XpGradientPanel1.Controls.Add(Me.XpTaskPanel1)
        Me.XpGradientPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XpGradientPanel1.Location = New System.Drawing.Point(0, 0)
        Me.XpGradientPanel1.Name = "XpGradientPanel1"
        Me.XpGradientPanel1.Size = New System.Drawing.Size(586, 360)
        Me.XpGradientPanel1.TabIndex = 405
        '
        'LateDay
        '
        Me.LateDay.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LateDay.Location = New System.Drawing.Point(152, 288)
        Me.LateDay.Maximum = New Decimal(New Integer() {31, 0, 0, 0})
        Me.LateDay.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.LateDay.Name = "LateDay"
        Me.LateDay.Size = New System.Drawing.Size(40, 21)
        Me.LateDay.TabIndex = 405
        Me.LateDay.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Setup_Wizard
        '
        Me.AcceptButton = Me.NextButton
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 14)
        Me.CancelButton = Me.Close_Button
        Me.ClientSize = New System.Drawing.Size(586, 360)
        Me.Controls.Add(Me.XpGradientPanel1)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Setup_Wizard"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Setup "
        CType(Me.objState, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XpTaskPanel1.ResumeLayout(False)
        Me.XpGradientPanel1.ResumeLayout(False)
        CType(Me.LateDay, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
