Option Strict Off
Option Explicit On
Partial Class Floorplan
#Region "Windows Form Designer generated code"
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Floorplan))
        Me.Comments = New System.Windows.Forms.TextBox
        Me._Label1_1 = New System.Windows.Forms.Label
        Me._Label1_2 = New System.Windows.Forms.Label
        Me._Label1_3 = New System.Windows.Forms.Label
        Me._Label1_4 = New System.Windows.Forms.Label
        Me._Label1_5 = New System.Windows.Forms.Label
        Me._Label2_1 = New System.Windows.Forms.Label
        Me._Label2_0 = New System.Windows.Forms.Label
        Me.Save_Button = New MyXPButton.MyXPButton()
        Me.Close_Button = New MyXPButton.MyXPButton()
        Me.ListView1 = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader3 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader4 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader5 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader7 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader6 = New System.Windows.Forms.ColumnHeader()
        Me.Bedrooms = New AcctControls.MaskedTextBox
        Me.Bathrooms = New AcctControls.MaskedTextBox
        Me.SquareFoot = New AcctControls.MaskedTextBox
        Me.Rent = New AcctControls.MaskedTextBox
        Me.FloorplanName = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Deposit = New AcctControls.MaskedTextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.BalloonTip1 = New DevComponents.DotNetBar.BalloonTip
        Me.SuspendLayout()
        '
        'Comments
        '
        Me.Comments.AcceptsReturn = True
        Me.Comments.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Comments.AutoSize = False
        Me.Comments.BackColor = System.Drawing.SystemColors.Window
        Me.BalloonTip1.SetBalloonCaption(Me.Comments, "Comments")
        Me.BalloonTip1.SetBalloonText(Me.Comments, "Enter in the comments associated with this floorplan.")
        Me.Comments.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Comments.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Comments.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Comments.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Comments.Location = New System.Drawing.Point(312, 200)
        Me.Comments.MaxLength = 1000
        Me.Comments.Multiline = True
        Me.Comments.Name = "Comments"
        Me.Comments.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Comments.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Comments.Size = New System.Drawing.Size(232, 152)
        Me.Comments.TabIndex = 8
        Me.Comments.Text = ""
        '
        '_Label1_1
        '
        Me._Label1_1.BackColor = System.Drawing.SystemColors.Control
        Me._Label1_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_1.Location = New System.Drawing.Point(24, 224)
        Me._Label1_1.Name = "_Label1_1"
        Me._Label1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_1.Size = New System.Drawing.Size(57, 17)
        Me._Label1_1.TabIndex = 36
        Me._Label1_1.Text = "Bedrooms:"
        '
        '_Label1_2
        '
        Me._Label1_2.BackColor = System.Drawing.SystemColors.Control
        Me._Label1_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_2.Location = New System.Drawing.Point(24, 248)
        Me._Label1_2.Name = "_Label1_2"
        Me._Label1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_2.Size = New System.Drawing.Size(57, 17)
        Me._Label1_2.TabIndex = 35
        Me._Label1_2.Text = "Bathrooms:"
        '
        '_Label1_3
        '
        Me._Label1_3.BackColor = System.Drawing.SystemColors.Control
        Me._Label1_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_3.Location = New System.Drawing.Point(24, 280)
        Me._Label1_3.Name = "_Label1_3"
        Me._Label1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_3.Size = New System.Drawing.Size(96, 17)
        Me._Label1_3.TabIndex = 34
        Me._Label1_3.Text = "Square footage:"
        '
        '_Label1_4
        '
        Me._Label1_4.BackColor = System.Drawing.SystemColors.Control
        Me._Label1_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_4.Location = New System.Drawing.Point(24, 304)
        Me._Label1_4.Name = "_Label1_4"
        Me._Label1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_4.Size = New System.Drawing.Size(57, 17)
        Me._Label1_4.TabIndex = 33
        Me._Label1_4.Text = "Rent:"
        '
        '_Label1_5
        '
        Me._Label1_5.BackColor = System.Drawing.SystemColors.Control
        Me._Label1_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label1_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label1_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label1_5.Location = New System.Drawing.Point(248, 200)
        Me._Label1_5.Name = "_Label1_5"
        Me._Label1_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label1_5.Size = New System.Drawing.Size(64, 17)
        Me._Label1_5.TabIndex = 32
        Me._Label1_5.Text = "Comments:"
        '
        '_Label2_1
        '
        Me._Label2_1.BackColor = System.Drawing.SystemColors.Control
        Me._Label2_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label2_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label2_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label2_1.Location = New System.Drawing.Point(24, 184)
        Me._Label2_1.Name = "_Label2_1"
        Me._Label2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label2_1.Size = New System.Drawing.Size(152, 17)
        Me._Label2_1.TabIndex = 25
        Me._Label2_1.Text = "Floorplan information"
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
        Me._Label2_0.Size = New System.Drawing.Size(136, 17)
        Me._Label2_0.TabIndex = 24
        Me._Label2_0.Text = "Select Floorplan:"
        '
        'Save_Button
        '
        Me.Save_Button.AdjustImageLocation = New System.Drawing.Point(0, 0)
        Me.Save_Button.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BalloonTip1.SetBalloonCaption(Me.Save_Button, "Save Button")
        Me.BalloonTip1.SetBalloonText(Me.Save_Button, "Click on this button to save the changes made for this particular floorplan.")
        Me.Save_Button.BtnShape = MyXPButton.emunType.BtnShape.Rectangle
        Me.Save_Button.BtnStyle = MyXPButton.emunType.XPStyle.Default
        Me.Save_Button.Location = New System.Drawing.Point(392, 368)
        Me.Save_Button.Name = "Save_Button"
        Me.Save_Button.Size = New System.Drawing.Size(72, 24)
        Me.Save_Button.TabIndex = 9
        Me.Save_Button.Text = "Save"
        Me.Save_Button.Visible = False
        '
        'Close_Button
        '
        Me.Close_Button.AdjustImageLocation = New System.Drawing.Point(0, 0)
        Me.Close_Button.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BalloonTip1.SetBalloonCaption(Me.Close_Button, "Cancel/Close Button")
        Me.BalloonTip1.SetBalloonText(Me.Close_Button, "Click on this button to cancel the changes made or to close the window.")
        Me.Close_Button.BtnShape = MyXPButton.emunType.BtnShape.Rectangle
        Me.Close_Button.BtnStyle = MyXPButton.emunType.XPStyle.Default
        Me.Close_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close_Button.Location = New System.Drawing.Point(472, 368)
        Me.Close_Button.Name = "Close_Button"
        Me.Close_Button.Size = New System.Drawing.Size(72, 24)
        Me.Close_Button.TabIndex = 10
        Me.Close_Button.Text = "Close"
        '
        'ListView1
        '
        Me.ListView1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BalloonTip1.SetBalloonCaption(Me.ListView1, "Select Floorplan")
        Me.BalloonTip1.SetBalloonText(Me.ListView1, "Click on the floorplan you wish to edit or delete.  A menu will appear allowing y" & _
                "ou to add, edit, or delete a floorplan.")
        Me.ListView1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListView1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4, Me.ColumnHeader5, Me.ColumnHeader7, Me.ColumnHeader6})
        Me.ListView1.FullRowSelect = True
        Me.ListView1.GridLines = True
        Me.ListView1.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.ListView1.Location = New System.Drawing.Point(24, 32)
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(520, 128)
        Me.ListView1.TabIndex = 1
        Me.ListView1.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Floorplan"
        Me.ColumnHeader1.Width = 66
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Bedrooms"
        Me.ColumnHeader2.Width = 73
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Bathrooms"
        Me.ColumnHeader3.Width = 83
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "Square Foot"
        Me.ColumnHeader4.Width = 70
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "Rent"
        Me.ColumnHeader5.Width = 52
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.Text = "Deposit"
        Me.ColumnHeader7.Width = 57
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "Comments"
        Me.ColumnHeader6.Width = 109
        '
        'Bedrooms
        '
        Me.BalloonTip1.SetBalloonCaption(Me.Bedrooms, "Bedrooms")
        Me.BalloonTip1.SetBalloonText(Me.Bedrooms, "Enter in the number of bedrooms associated with this floorplan.")
        Me.Bedrooms.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Bedrooms.Location = New System.Drawing.Point(120, 224)
        Me.Bedrooms.MaskType = AcctControls.MaskedTextBox.MaskedTypes.Digit
        Me.Bedrooms.MaxLength = 2
        Me.Bedrooms.Name = "Bedrooms"
        Me.Bedrooms.Size = New System.Drawing.Size(40, 20)
        Me.Bedrooms.TabIndex = 3
        Me.Bedrooms.Text = ""
        '
        'Bathrooms
        '
        Me.BalloonTip1.SetBalloonCaption(Me.Bathrooms, "Bathrooms")
        Me.BalloonTip1.SetBalloonText(Me.Bathrooms, "Enter in the number of bathrooms associated with this floorplan.")
        Me.Bathrooms.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Bathrooms.Location = New System.Drawing.Point(120, 248)
        Me.Bathrooms.MaskType = AcctControls.MaskedTextBox.MaskedTypes.Digit
        Me.Bathrooms.MaxLength = 2
        Me.Bathrooms.Name = "Bathrooms"
        Me.Bathrooms.Size = New System.Drawing.Size(40, 20)
        Me.Bathrooms.TabIndex = 4
        Me.Bathrooms.Text = ""
        '
        'SquareFoot
        '
        Me.BalloonTip1.SetBalloonCaption(Me.SquareFoot, "Square Footage")
        Me.BalloonTip1.SetBalloonText(Me.SquareFoot, "Enter in the square footage associated with this floorplan.")
        Me.SquareFoot.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SquareFoot.Location = New System.Drawing.Point(120, 280)
        Me.SquareFoot.MaskType = AcctControls.MaskedTextBox.MaskedTypes.Number
        Me.SquareFoot.MaxLength = 10
        Me.SquareFoot.Name = "SquareFoot"
        Me.SquareFoot.Size = New System.Drawing.Size(80, 20)
        Me.SquareFoot.TabIndex = 5
        Me.SquareFoot.Text = ""
        '
        'Rent
        '
        Me.BalloonTip1.SetBalloonCaption(Me.Rent, "Rent")
        Me.BalloonTip1.SetBalloonText(Me.Rent, "Enter in the rent associated with this floorplan.")
        Me.Rent.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Rent.Location = New System.Drawing.Point(120, 304)
        Me.Rent.MaskType = AcctControls.MaskedTextBox.MaskedTypes.Currency
        Me.Rent.MaxLength = 10
        Me.Rent.Name = "Rent"
        Me.Rent.Size = New System.Drawing.Size(80, 20)
        Me.Rent.TabIndex = 6
        Me.Rent.Text = ""
        '
        'FloorplanName
        '
        Me.BalloonTip1.SetBalloonCaption(Me.FloorplanName, "Floorplan Name")
        Me.BalloonTip1.SetBalloonText(Me.FloorplanName, "Enter in the name that you wish to call the floorplan.")
        Me.FloorplanName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FloorplanName.Location = New System.Drawing.Point(120, 200)
        Me.FloorplanName.MaxLength = 30
        Me.FloorplanName.Name = "FloorplanName"
        Me.FloorplanName.TabIndex = 2
        Me.FloorplanName.Text = ""
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(24, 200)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(88, 17)
        Me.Label1.TabIndex = 81
        Me.Label1.Text = "Floorplan Name:"
        '
        'Deposit
        '
        Me.BalloonTip1.SetBalloonCaption(Me.Deposit, "Deposit")
        Me.BalloonTip1.SetBalloonText(Me.Deposit, "Enter in the deposit associated with this floorplan.")
        Me.Deposit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Deposit.Location = New System.Drawing.Point(120, 328)
        Me.Deposit.MaskType = AcctControls.MaskedTextBox.MaskedTypes.Currency
        Me.Deposit.MaxLength = 10
        Me.Deposit.Name = "Deposit"
        Me.Deposit.Size = New System.Drawing.Size(80, 20)
        Me.Deposit.TabIndex = 7
        Me.Deposit.Text = ""
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(24, 328)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(57, 17)
        Me.Label2.TabIndex = 82
        Me.Label2.Text = "Deposit:"
        '
        'Floorplan
        '
        Me.AcceptButton = Me.Save_Button
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.AutoScroll = True
        Me.CancelButton = Me.Close_Button
        Me.ClientSize = New System.Drawing.Size(568, 406)
        Me.Controls.Add(Me.Deposit)
        Me.Controls.Add(Me.FloorplanName)
        Me.Controls.Add(Me.Rent)
        Me.Controls.Add(Me.SquareFoot)
        Me.Controls.Add(Me.Bathrooms)
        Me.Controls.Add(Me.Bedrooms)
        Me.Controls.Add(Me.Comments)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ListView1)
        Me.Controls.Add(Me.Close_Button)
        Me.Controls.Add(Me.Save_Button)
        Me.Controls.Add(Me._Label1_1)
        Me.Controls.Add(Me._Label1_2)
        Me.Controls.Add(Me._Label1_3)
        Me.Controls.Add(Me._Label1_4)
        Me.Controls.Add(Me._Label1_5)
        Me.Controls.Add(Me._Label2_1)
        Me.Controls.Add(Me._Label2_0)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Floorplan"
        Me.Text = "Floorplan"
        Me.ResumeLayout(False)

    End Sub

    Public WithEvents _Label1_1 As System.Windows.Forms.Label
    Public WithEvents _Label1_2 As System.Windows.Forms.Label
    Public WithEvents _Label1_3 As System.Windows.Forms.Label
    Public WithEvents _Label1_4 As System.Windows.Forms.Label
    Public WithEvents _Label1_5 As System.Windows.Forms.Label
    Public WithEvents _Label2_1 As System.Windows.Forms.Label
    Public WithEvents _Label2_0 As System.Windows.Forms.Label
    Friend WithEvents ListView1 As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Bedrooms As AcctControls.MaskedTextBox
    Friend WithEvents Bathrooms As AcctControls.MaskedTextBox
    Friend WithEvents Rent As AcctControls.MaskedTextBox
    Friend WithEvents FloorplanName As System.Windows.Forms.TextBox
    Public WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader6 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Deposit As AcctControls.MaskedTextBox
    Public WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ColumnHeader7 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Save_Button As MyXPButton.MyXPButton
    Friend WithEvents Close_Button As MyXPButton.MyXPButton
    Public WithEvents Comments As System.Windows.Forms.TextBox
    Friend WithEvents SquareFoot As AcctControls.MaskedTextBox
    Friend WithEvents BalloonTip1 As DevComponents.DotNetBar.BalloonTip

#End Region
End Class
