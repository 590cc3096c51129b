<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CommentCard
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents XpGradientPanel1 As mdobler.XPCommonControls.XPGradientPanel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents firstname As System.Windows.Forms.TextBox
    Friend WithEvents lastname As System.Windows.Forms.TextBox
    Friend WithEvents phonenumber As AcctControls.MaskedTextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Employ As LumiSoft.UI.Controls.WComboBox
    Friend WithEvents ReasonMove As LumiSoft.UI.Controls.WComboBox
    Friend WithEvents MovedFrom As LumiSoft.UI.Controls.WComboBox
    Friend WithEvents MediaSource As LumiSoft.UI.Controls.WComboBox
    Friend WithEvents Income As LumiSoft.UI.Controls.WComboBox
    Friend WithEvents Age As LumiSoft.UI.Controls.WComboBox
    Friend WithEvents TenantType As LumiSoft.UI.Controls.WComboBox
    Public WithEvents _Label1_27 As System.Windows.Forms.Label
    Public WithEvents _Label1_26 As System.Windows.Forms.Label
    Public WithEvents _Label1_25 As System.Windows.Forms.Label
    Public WithEvents _Label1_22 As System.Windows.Forms.Label
    Public WithEvents _Label1_21 As System.Windows.Forms.Label
    Public WithEvents _Label1_20 As System.Windows.Forms.Label
    Public WithEvents _Label1_12 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Close_Button As MyXPButton.MyXPButton
    Friend WithEvents Save_Button As MyXPButton.MyXPButton
    Friend WithEvents dateneeded As LumiSoft.UI.Controls.WDatePicker.WDatePicker
    Friend WithEvents BalloonTip1 As DevComponents.DotNetBar.BalloonTip
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(CommentCard))
        Me.XpGradientPanel1 = New mdobler.XPCommonControls.XPGradientPanel
        Close_Button = New MyXPButton.MyXPButton
        Save_Button = New MyXPButton.MyXPButton
        dateneeded = New LumiSoft.UI.Controls.WDatePicker.WDatePicker
        Label4 = New System.Windows.Forms.Label
        Employ = New LumiSoft.UI.Controls.WComboBox
        ReasonMove = New LumiSoft.UI.Controls.WComboBox
        MovedFrom = New LumiSoft.UI.Controls.WComboBox
        MediaSource = New LumiSoft.UI.Controls.WComboBox
        Income = New LumiSoft.UI.Controls.WComboBox
        Age = New LumiSoft.UI.Controls.WComboBox
        TenantType = New LumiSoft.UI.Controls.WComboBox
        Me._Label1_27 = New System.Windows.Forms.Label
        Me._Label1_26 = New System.Windows.Forms.Label
        Me._Label1_25 = New System.Windows.Forms.Label
        Me._Label1_22 = New System.Windows.Forms.Label
        Me._Label1_21 = New System.Windows.Forms.Label
        Me._Label1_20 = New System.Windows.Forms.Label
        Me._Label1_12 = New System.Windows.Forms.Label
        Label3 = New System.Windows.Forms.Label
        phonenumber = New AcctControls.MaskedTextBox
        lastname = New System.Windows.Forms.TextBox
        Label2 = New System.Windows.Forms.Label
        firstname = New System.Windows.Forms.TextBox
        Label1 = New System.Windows.Forms.Label
        BalloonTip1 = New DevComponents.DotNetBar.BalloonTip
        Me.XpGradientPanel1.SuspendLayout()
        CType(dateneeded, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Employ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(ReasonMove, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(MovedFrom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(MediaSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Income, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Age, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(TenantType, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'XpGradientPanel1
        '
        Me.XpGradientPanel1.Controls.Add(Close_Button)
        Me.XpGradientPanel1.Controls.Add(Save_Button)
        Me.XpGradientPanel1.Controls.Add(dateneeded)
        Me.XpGradientPanel1.Controls.Add(Label4)
        Me.XpGradientPanel1.Controls.Add(Employ)
        Me.XpGradientPanel1.Controls.Add(ReasonMove)
        Me.XpGradientPanel1.Controls.Add(MovedFrom)
        Me.XpGradientPanel1.Controls.Add(MediaSource)
        Me.XpGradientPanel1.Controls.Add(Income)
        Me.XpGradientPanel1.Controls.Add(Age)
        Me.XpGradientPanel1.Controls.Add(TenantType)
        Me.XpGradientPanel1.Controls.Add(Me._Label1_27)
        Me.XpGradientPanel1.Controls.Add(Me._Label1_26)
        Me.XpGradientPanel1.Controls.Add(Me._Label1_25)
        Me.XpGradientPanel1.Controls.Add(Me._Label1_22)
        Me.XpGradientPanel1.Controls.Add(Me._Label1_21)
        Me.XpGradientPanel1.Controls.Add(Me._Label1_20)
        Me.XpGradientPanel1.Controls.Add(Me._Label1_12)
        Me.XpGradientPanel1.Controls.Add(Label3)
        Me.XpGradientPanel1.Controls.Add(phonenumber)
        Me.XpGradientPanel1.Controls.Add(lastname)
        Me.XpGradientPanel1.Controls.Add(Label2)
        Me.XpGradientPanel1.Controls.Add(firstname)
        Me.XpGradientPanel1.Controls.Add(Label1)
        Me.XpGradientPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XpGradientPanel1.Location = New System.Drawing.Point(0, 0)
        Me.XpGradientPanel1.Name = "XpGradientPanel1"
        Me.XpGradientPanel1.Size = New System.Drawing.Size(336, 366)
        Me.XpGradientPanel1.TabIndex = 0
        '
        'Close_Button
        '
        Close_Button.AdjustImageLocation = New System.Drawing.Point(0, 0)
        Close_Button.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.BalloonTip1.SetBalloonCaption(Close_Button, "Close Button")
        Me.BalloonTip1.SetBalloonText(Close_Button, "Click on this button to close the window without saving the changes.")
        Close_Button.BtnShape = MyXPButton.emunType.BtnShape.Rectangle
        Close_Button.BtnStyle = MyXPButton.emunType.XPStyle.Default
        Close_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Close_Button.Location = New System.Drawing.Point(240, 328)
        Close_Button.Name = "Close_Button"
        Close_Button.Size = New System.Drawing.Size(80, 24)
        Close_Button.TabIndex = 331
        Close_Button.Text = "Close"
        '
        'Save_Button
        '
        Save_Button.AdjustImageLocation = New System.Drawing.Point(0, 0)
        Save_Button.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.BalloonTip1.SetBalloonCaption(Save_Button, "Save Button")
        Me.BalloonTip1.SetBalloonText(Save_Button, "Click on this button to save the changes you have made.  The saved changed will " & _
                "be available through a report.")
        Save_Button.BtnShape = MyXPButton.emunType.BtnShape.Rectangle
        Save_Button.BtnStyle = MyXPButton.emunType.XPStyle.Default
        Save_Button.Location = New System.Drawing.Point(152, 328)
        Save_Button.Name = "Save_Button"
        Save_Button.Size = New System.Drawing.Size(80, 24)
        Save_Button.TabIndex = 332
        Save_Button.Text = "Save"
        '
        'dateneeded
        '
        Me.BalloonTip1.SetBalloonCaption(dateneeded, "Date Needed")
        Me.BalloonTip1.SetBalloonText(dateneeded, "Enter in the date that a property is needed by the individual.")
        dateneeded.Location = New System.Drawing.Point(136, 88)
        dateneeded.Name = "dateneeded"
        dateneeded.TabIndex = 330
        dateneeded.Value = New Date(2004, 9, 11, 0, 0, 0, 0)
        '
        'Label4
        '
        Label4.BackColor = System.Drawing.Color.Transparent
        Label4.Location = New System.Drawing.Point(32, 88)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(100, 16)
        Label4.TabIndex = 329
        Label4.Text = "Date needed:"
        Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Employ
        '
        Me.BalloonTip1.SetBalloonCaption(Employ, "Employment, Optional")
        Me.BalloonTip1.SetBalloonText(Employ, "Select the type of employment this individual performs.")
        Employ.DropDownWidth = 184
        Employ.Location = New System.Drawing.Point(136, 289)
        Employ.Name = "Employ"
        Employ.SelectedIndex = -1
        Employ.Size = New System.Drawing.Size(184, 20)
        Employ.TabIndex = 328
        Employ.VisibleItems = 10
        '
        'ReasonMove
        '
        Me.BalloonTip1.SetBalloonCaption(ReasonMove, "Reason For Move-In, Optional")
        Me.BalloonTip1.SetBalloonText(ReasonMove, "Select the reason why this individual is moving in.")
        ReasonMove.DropDownWidth = 184
        ReasonMove.Location = New System.Drawing.Point(136, 265)
        ReasonMove.Name = "ReasonMove"
        ReasonMove.SelectedIndex = -1
        ReasonMove.Size = New System.Drawing.Size(184, 20)
        ReasonMove.TabIndex = 327
        ReasonMove.VisibleItems = 10
        '
        'MovedFrom
        '
        Me.BalloonTip1.SetBalloonCaption(MovedFrom, "Moved From, Optional")
        Me.BalloonTip1.SetBalloonText(MovedFrom, "Select where this individual moved from.")
        MovedFrom.DropDownWidth = 184
        MovedFrom.Location = New System.Drawing.Point(136, 241)
        MovedFrom.Name = "MovedFrom"
        MovedFrom.SelectedIndex = -1
        MovedFrom.Size = New System.Drawing.Size(184, 20)
        MovedFrom.TabIndex = 326
        MovedFrom.VisibleItems = 10
        '
        'MediaSource
        '
        Me.BalloonTip1.SetBalloonCaption(MediaSource, "Media Source, Optional")
        Me.BalloonTip1.SetBalloonText(MediaSource, "Select the media source where this individual heard of you.")
        MediaSource.DropDownWidth = 184
        MediaSource.Location = New System.Drawing.Point(136, 217)
        MediaSource.Name = "MediaSource"
        MediaSource.SelectedIndex = -1
        MediaSource.Size = New System.Drawing.Size(184, 20)
        MediaSource.TabIndex = 325
        MediaSource.VisibleItems = 10
        '
        'Income
        '
        Me.BalloonTip1.SetBalloonCaption(Income, "Income range, Optional")
        Me.BalloonTip1.SetBalloonText(Income, "Select the income range.")
        Income.DropDownWidth = 184
        Income.Location = New System.Drawing.Point(136, 193)
        Income.Name = "Income"
        Income.SelectedIndex = -1
        Income.Size = New System.Drawing.Size(184, 20)
        Income.TabIndex = 324
        Income.VisibleItems = 10
        '
        'Age
        '
        Me.BalloonTip1.SetBalloonCaption(Age, "Age Range, Optional")
        Me.BalloonTip1.SetBalloonText(Age, "Select the age range.")
        Age.DropDownWidth = 184
        Age.Location = New System.Drawing.Point(136, 169)
        Age.Name = "Age"
        Age.SelectedIndex = -1
        Age.Size = New System.Drawing.Size(184, 20)
        Age.TabIndex = 323
        Age.VisibleItems = 10
        '
        'TenantType
        '
        Me.BalloonTip1.SetBalloonCaption(TenantType, "Tenant Type, Optional")
        Me.BalloonTip1.SetBalloonText(TenantType, "Select the tenant type.")
        TenantType.DropDownWidth = 184
        TenantType.Location = New System.Drawing.Point(136, 137)
        TenantType.Name = "TenantType"
        TenantType.SelectedIndex = -1
        TenantType.Size = New System.Drawing.Size(184, 20)
        TenantType.TabIndex = 322
        TenantType.VisibleItems = 10
        '
        '_Label1_27
        '
        Me._Label1_27.BackColor = System.Drawing.Color.Transparent
        Me._Label1_27.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_27.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_27.Location = New System.Drawing.Point(56, 137)
        Me._Label1_27.Name = "_Label1_27"
        Me._Label1_27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_27.Size = New System.Drawing.Size(73, 17)
        Me._Label1_27.TabIndex = 321
        Me._Label1_27.Text = "Tenant Type:"
        Me._Label1_27.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label1_26
        '
        Me._Label1_26.BackColor = System.Drawing.Color.Transparent
        Me._Label1_26.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_26.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_26.Location = New System.Drawing.Point(72, 169)
        Me._Label1_26.Name = "_Label1_26"
        Me._Label1_26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_26.Size = New System.Drawing.Size(56, 17)
        Me._Label1_26.TabIndex = 320
        Me._Label1_26.Text = "Age:"
        Me._Label1_26.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label1_25
        '
        Me._Label1_25.BackColor = System.Drawing.Color.Transparent
        Me._Label1_25.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_25.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_25.Location = New System.Drawing.Point(64, 193)
        Me._Label1_25.Name = "_Label1_25"
        Me._Label1_25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_25.Size = New System.Drawing.Size(64, 17)
        Me._Label1_25.TabIndex = 319
        Me._Label1_25.Text = "Income:"
        Me._Label1_25.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label1_22
        '
        Me._Label1_22.BackColor = System.Drawing.Color.Transparent
        Me._Label1_22.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_22.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_22.Location = New System.Drawing.Point(32, 217)
        Me._Label1_22.Name = "_Label1_22"
        Me._Label1_22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_22.Size = New System.Drawing.Size(96, 17)
        Me._Label1_22.TabIndex = 318
        Me._Label1_22.Text = "Media Source:"
        Me._Label1_22.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label1_21
        '
        Me._Label1_21.BackColor = System.Drawing.Color.Transparent
        Me._Label1_21.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_21.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_21.Location = New System.Drawing.Point(40, 241)
        Me._Label1_21.Name = "_Label1_21"
        Me._Label1_21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_21.Size = New System.Drawing.Size(88, 17)
        Me._Label1_21.TabIndex = 317
        Me._Label1_21.Text = "Moved From:"
        Me._Label1_21.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label1_20
        '
        Me._Label1_20.BackColor = System.Drawing.Color.Transparent
        Me._Label1_20.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_20.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_20.Location = New System.Drawing.Point(8, 265)
        Me._Label1_20.Name = "_Label1_20"
        Me._Label1_20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_20.Size = New System.Drawing.Size(120, 17)
        Me._Label1_20.TabIndex = 316
        Me._Label1_20.Text = "Reason for MoveIn:"
        Me._Label1_20.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label1_12
        '
        Me._Label1_12.BackColor = System.Drawing.Color.Transparent
        Me._Label1_12.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_12.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_12.Location = New System.Drawing.Point(40, 289)
        Me._Label1_12.Name = "_Label1_12"
        Me._Label1_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_12.Size = New System.Drawing.Size(88, 17)
        Me._Label1_12.TabIndex = 315
        Me._Label1_12.Text = "Employment:"
        Me._Label1_12.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label3
        '
        Label3.BackColor = System.Drawing.Color.Transparent
        Label3.Location = New System.Drawing.Point(32, 64)
        Label3.Name = "Label3"
        Label3.TabIndex = 8
        Label3.Text = "Phone number:"
        Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'phonenumber
        '
        Me.BalloonTip1.SetBalloonCaption(phonenumber, "Phone Number")
        Me.BalloonTip1.SetBalloonText(phonenumber, "Enter in the phone number of the individual.")
        phonenumber.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        phonenumber.Location = New System.Drawing.Point(136, 64)
        phonenumber.MaskType = AcctControls.MaskedTextBox.MaskedTypes.Phone
        phonenumber.MaxLength = 15
        phonenumber.Name = "phonenumber"
        phonenumber.Size = New System.Drawing.Size(112, 20)
        phonenumber.TabIndex = 7
        phonenumber.Text = ""
        '
        'lastname
        '
        Me.BalloonTip1.SetBalloonCaption(lastname, "Last Name")
        Me.BalloonTip1.SetBalloonText(lastname, "Enter in the last name of the individual.")
        lastname.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lastname.Location = New System.Drawing.Point(136, 40)
        lastname.MaxLength = 50
        lastname.Name = "lastname"
        lastname.Size = New System.Drawing.Size(152, 20)
        lastname.TabIndex = 3
        lastname.Text = ""
        '
        'Label2
        '
        Label2.BackColor = System.Drawing.Color.Transparent
        Label2.Location = New System.Drawing.Point(32, 40)
        Label2.Name = "Label2"
        Label2.TabIndex = 2
        Label2.Text = "Lastname:"
        Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'firstname
        '
        Me.BalloonTip1.SetBalloonCaption(firstname, "First Name")
        Me.BalloonTip1.SetBalloonText(firstname, "Enter in the first name of the individual.")
        firstname.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        firstname.Location = New System.Drawing.Point(136, 16)
        firstname.MaxLength = 50
        firstname.Name = "firstname"
        firstname.Size = New System.Drawing.Size(152, 20)
        firstname.TabIndex = 1
        firstname.Text = ""
        '
        'Label1
        '
        Label1.BackColor = System.Drawing.Color.Transparent
        Label1.Location = New System.Drawing.Point(32, 16)
        Label1.Name = "Label1"
        Label1.TabIndex = 0
        Label1.Text = "Firstname:"
        Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CommentCard
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(336, 366)
        Me.Controls.Add(Me.XpGradientPanel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "CommentCard"
        Me.Text = "Comment Card"
        Me.XpGradientPanel1.ResumeLayout(False)
        CType(dateneeded, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Employ, System.ComponentModel.ISupportInitialize).EndInit()
        CType(ReasonMove, System.ComponentModel.ISupportInitialize).EndInit()
        CType(MovedFrom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(MediaSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Income, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Age, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TenantType, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
