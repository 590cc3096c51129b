Partial Class Unit
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ListView1 As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Public WithEvents _Label2_0 As System.Windows.Forms.Label
    Friend WithEvents Close_Button As MyXPButton.MyXPButton
    Friend WithEvents Save_Button As MyXPButton.MyXPButton
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Public WithEvents _Label3_0 As System.Windows.Forms.Label
    Public WithEvents _Label3_1 As System.Windows.Forms.Label
    Public WithEvents _Label3_3 As System.Windows.Forms.Label
    Public WithEvents _Label3_4 As System.Windows.Forms.Label
    Public WithEvents _Label3_2 As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents _Label3_12 As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Public WithEvents _Label3_5 As System.Windows.Forms.Label
    Public WithEvents _Label3_6 As System.Windows.Forms.Label
    Public WithEvents _Label3_7 As System.Windows.Forms.Label
    Public WithEvents _Label3_8 As System.Windows.Forms.Label
    Public WithEvents _Label3_9 As System.Windows.Forms.Label
    Public WithEvents _Label3_10 As System.Windows.Forms.Label
    Public WithEvents _Label3_11 As System.Windows.Forms.Label
    Friend WithEvents Deposit As AcctControls.MaskedTextBox
    Friend WithEvents Rent As AcctControls.MaskedTextBox
    Friend WithEvents SquareFoot As AcctControls.MaskedTextBox
    Friend WithEvents Bathrooms As AcctControls.MaskedTextBox
    Friend WithEvents Bedrooms As AcctControls.MaskedTextBox
    Friend WithEvents PetDeposit As AcctControls.MaskedTextBox
    Public WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Public WithEvents Address As System.Windows.Forms.TextBox
    Public WithEvents UnitNumber As System.Windows.Forms.TextBox
    Public WithEvents Comments As System.Windows.Forms.TextBox
    Public WithEvents CarpetColor As System.Windows.Forms.TextBox
    Friend WithEvents ListView2 As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader6 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader7 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader8 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader9 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader10 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader11 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader12 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Floorplan As LumiSoft.UI.Controls.WComboBox
    Friend WithEvents Occupied As LumiSoft.UI.Controls.WComboBox
    Friend WithEvents ReadyMove As LumiSoft.UI.Controls.WComboBox
    Friend WithEvents vacateDate As LumiSoft.UI.Controls.WDatePicker.WDatePicker
    Friend WithEvents dateCarpet As LumiSoft.UI.Controls.WDatePicker.WDatePicker

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Unit))
        Me.ListView1 = New System.Windows.Forms.ListView
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader3 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader4 = New System.Windows.Forms.ColumnHeader
        Me._Label2_0 = New System.Windows.Forms.Label
        Me.Close_Button = New MyXPButton.MyXPButton
        Me.Save_Button = New MyXPButton.MyXPButton
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Floorplan = New LumiSoft.UI.Controls.WComboBox()
        Me.PetDeposit = New AcctControls.MaskedTextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Deposit = New AcctControls.MaskedTextBox
        Me.Rent = New AcctControls.MaskedTextBox
        Me.SquareFoot = New AcctControls.MaskedTextBox
        Me.Bathrooms = New AcctControls.MaskedTextBox
        Me.Bedrooms = New AcctControls.MaskedTextBox
        Me.Address = New System.Windows.Forms.TextBox
        Me.UnitNumber = New System.Windows.Forms.TextBox
        Me._Label3_0 = New System.Windows.Forms.Label
        Me._Label3_1 = New System.Windows.Forms.Label
        Me._Label3_3 = New System.Windows.Forms.Label
        Me._Label3_4 = New System.Windows.Forms.Label
        Me._Label3_2 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me._Label3_12 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.ReadyMove = New LumiSoft.UI.Controls.WComboBox()
        Me.Occupied = New LumiSoft.UI.Controls.WComboBox()
        Me.ListView2 = New System.Windows.Forms.ListView
        Me.ColumnHeader5 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader6 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader7 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader8 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader9 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader10 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader11 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader12 = New System.Windows.Forms.ColumnHeader
        Me.Comments = New System.Windows.Forms.TextBox
        Me._Label3_10 = New System.Windows.Forms.Label
        Me._Label3_11 = New System.Windows.Forms.Label
        Me.CarpetColor = New System.Windows.Forms.TextBox
        Me._Label3_5 = New System.Windows.Forms.Label
        Me._Label3_6 = New System.Windows.Forms.Label
        Me._Label3_7 = New System.Windows.Forms.Label
        Me._Label3_8 = New System.Windows.Forms.Label
        Me._Label3_9 = New System.Windows.Forms.Label
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.vacateDate = New LumiSoft.UI.Controls.WDatePicker.WDatePicker
        Me.dateCarpet = New LumiSoft.UI.Controls.WDatePicker.WDatePicker
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.Floorplan, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.ReadyMove, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Occupied, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vacateDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dateCarpet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ListView1
        '
        Me.ListView1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListView1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListView1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4})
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
        Me.ColumnHeader1.Text = "Address"
        Me.ColumnHeader1.Width = 131
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Unit"
        Me.ColumnHeader2.Width = 58
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Floorplan"
        Me.ColumnHeader3.Width = 68
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "Comments"
        Me.ColumnHeader4.Width = 253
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
        Me._Label2_0.TabIndex = 26
        Me._Label2_0.Text = "Select Unit:"
        '
        'Close_Button
        '
        Me.Close_Button.AdjustImageLocation = New System.Drawing.Point(0, 0)
        Me.Close_Button.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Close_Button.BtnShape = MyXPButton.emunType.BtnShape.Rectangle
        Me.Close_Button.BtnStyle = MyXPButton.emunType.XPStyle.XP
        Me.Close_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close_Button.Location = New System.Drawing.Point(472, 480)
        Me.Close_Button.Name = "Close_Button"
        Me.Close_Button.Size = New System.Drawing.Size(72, 24)
        Me.Close_Button.TabIndex = 20
        Me.Close_Button.Text = "Close"
        '
        'Save_Button
        '
        Me.Save_Button.AdjustImageLocation = New System.Drawing.Point(0, 0)
        Me.Save_Button.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Save_Button.BtnShape = MyXPButton.emunType.BtnShape.Rectangle
        Me.Save_Button.BtnStyle = MyXPButton.emunType.XPStyle.XP
        Me.Save_Button.Location = New System.Drawing.Point(392, 480)
        Me.Save_Button.Name = "Save_Button"
        Me.Save_Button.Size = New System.Drawing.Size(72, 24)
        Me.Save_Button.TabIndex = 19
        Me.Save_Button.Text = "Save"
        Me.Save_Button.Visible = False
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(24, 176)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(520, 288)
        Me.TabControl1.TabIndex = 2
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage1.Controls.Add(Me.Panel1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(512, 262)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Address"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Floorplan)
        Me.Panel1.Controls.Add(Me.PetDeposit)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Deposit)
        Me.Panel1.Controls.Add(Me.Rent)
        Me.Panel1.Controls.Add(Me.SquareFoot)
        Me.Panel1.Controls.Add(Me.Bathrooms)
        Me.Panel1.Controls.Add(Me.Bedrooms)
        Me.Panel1.Controls.Add(Me.Address)
        Me.Panel1.Controls.Add(Me.UnitNumber)
        Me.Panel1.Controls.Add(Me._Label3_0)
        Me.Panel1.Controls.Add(Me._Label3_1)
        Me.Panel1.Controls.Add(Me._Label3_3)
        Me.Panel1.Controls.Add(Me._Label3_4)
        Me.Panel1.Controls.Add(Me._Label3_2)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me._Label3_12)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(512, 256)
        Me.Panel1.TabIndex = 0
        '
        'Floorplan
        '
        Me.Floorplan.DropDownWidth = 48
        Me.Floorplan.Location = New System.Drawing.Point(136, 64)
        Me.Floorplan.Name = "Floorplan"
        Me.Floorplan.SelectedIndex = -1
        Me.Floorplan.Size = New System.Drawing.Size(48, 20)
        Me.Floorplan.TabIndex = 83
        Me.Floorplan.VisibleItems = 10
        '
        'PetDeposit
        '
        Me.PetDeposit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PetDeposit.Location = New System.Drawing.Point(136, 224)
        Me.PetDeposit.MaskType = AcctControls.MaskedTextBox.MaskedTypes.Currency
        Me.PetDeposit.MaxLength = 10
        Me.PetDeposit.Name = "PetDeposit"
        Me.PetDeposit.Size = New System.Drawing.Size(80, 20)
        Me.PetDeposit.TabIndex = 11
        Me.PetDeposit.Text = ""
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(8, 224)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(89, 17)
        Me.Label1.TabIndex = 82
        Me.Label1.Text = "Pet Deposit:"
        '
        'Deposit
        '
        Me.Deposit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Deposit.Location = New System.Drawing.Point(136, 200)
        Me.Deposit.MaskType = AcctControls.MaskedTextBox.MaskedTypes.Currency
        Me.Deposit.MaxLength = 10
        Me.Deposit.Name = "Deposit"
        Me.Deposit.Size = New System.Drawing.Size(80, 20)
        Me.Deposit.TabIndex = 10
        Me.Deposit.Text = ""
        '
        'Rent
        '
        Me.Rent.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Rent.Location = New System.Drawing.Point(136, 176)
        Me.Rent.MaskType = AcctControls.MaskedTextBox.MaskedTypes.Currency
        Me.Rent.MaxLength = 10
        Me.Rent.Name = "Rent"
        Me.Rent.Size = New System.Drawing.Size(80, 20)
        Me.Rent.TabIndex = 9
        Me.Rent.Text = ""
        '
        'SquareFoot
        '
        Me.SquareFoot.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SquareFoot.Location = New System.Drawing.Point(136, 152)
        Me.SquareFoot.MaskType = AcctControls.MaskedTextBox.MaskedTypes.Currency
        Me.SquareFoot.MaxLength = 10
        Me.SquareFoot.Name = "SquareFoot"
        Me.SquareFoot.Size = New System.Drawing.Size(80, 20)
        Me.SquareFoot.TabIndex = 8
        Me.SquareFoot.Text = ""
        '
        'Bathrooms
        '
        Me.Bathrooms.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Bathrooms.Location = New System.Drawing.Point(136, 120)
        Me.Bathrooms.MaskType = AcctControls.MaskedTextBox.MaskedTypes.ZipCode
        Me.Bathrooms.MaxLength = 2
        Me.Bathrooms.Name = "Bathrooms"
        Me.Bathrooms.Size = New System.Drawing.Size(40, 20)
        Me.Bathrooms.TabIndex = 7
        Me.Bathrooms.Text = ""
        '
        'Bedrooms
        '
        Me.Bedrooms.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Bedrooms.Location = New System.Drawing.Point(136, 96)
        Me.Bedrooms.MaskType = AcctControls.MaskedTextBox.MaskedTypes.ZipCode
        Me.Bedrooms.MaxLength = 2
        Me.Bedrooms.Name = "Bedrooms"
        Me.Bedrooms.Size = New System.Drawing.Size(40, 20)
        Me.Bedrooms.TabIndex = 6
        Me.Bedrooms.Text = ""
        '
        'Address
        '
        Me.Address.AcceptsReturn = True
        Me.Address.AutoSize = False
        Me.Address.BackColor = System.Drawing.SystemColors.Window
        Me.Address.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Address.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Address.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Address.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Address.Location = New System.Drawing.Point(136, 16)
        Me.Address.MaxLength = 50
        Me.Address.Name = "Address"
        Me.Address.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Address.Size = New System.Drawing.Size(184, 19)
        Me.Address.TabIndex = 3
        Me.Address.Text = ""
        '
        'UnitNumber
        '
        Me.UnitNumber.AcceptsReturn = True
        Me.UnitNumber.AutoSize = False
        Me.UnitNumber.BackColor = System.Drawing.SystemColors.Window
        Me.UnitNumber.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.UnitNumber.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.UnitNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitNumber.ForeColor = System.Drawing.SystemColors.WindowText
        Me.UnitNumber.Location = New System.Drawing.Point(136, 40)
        Me.UnitNumber.MaxLength = 15
        Me.UnitNumber.Name = "UnitNumber"
        Me.UnitNumber.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.UnitNumber.Size = New System.Drawing.Size(72, 19)
        Me.UnitNumber.TabIndex = 4
        Me.UnitNumber.Text = ""
        '
        '_Label3_0
        '
        Me._Label3_0.BackColor = System.Drawing.Color.WhiteSmoke
        Me._Label3_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label3_0.Location = New System.Drawing.Point(8, 96)
        Me._Label3_0.Name = "_Label3_0"
        Me._Label3_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_0.Size = New System.Drawing.Size(120, 17)
        Me._Label3_0.TabIndex = 76
        Me._Label3_0.Text = "Number of bedrooms:"
        '
        '_Label3_1
        '
        Me._Label3_1.BackColor = System.Drawing.Color.WhiteSmoke
        Me._Label3_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label3_1.Location = New System.Drawing.Point(8, 120)
        Me._Label3_1.Name = "_Label3_1"
        Me._Label3_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_1.Size = New System.Drawing.Size(120, 17)
        Me._Label3_1.TabIndex = 75
        Me._Label3_1.Text = "Number of bathrooms:"
        '
        '_Label3_3
        '
        Me._Label3_3.BackColor = System.Drawing.Color.WhiteSmoke
        Me._Label3_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label3_3.Location = New System.Drawing.Point(8, 152)
        Me._Label3_3.Name = "_Label3_3"
        Me._Label3_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_3.Size = New System.Drawing.Size(104, 17)
        Me._Label3_3.TabIndex = 74
        Me._Label3_3.Text = "Square footage:"
        '
        '_Label3_4
        '
        Me._Label3_4.BackColor = System.Drawing.Color.WhiteSmoke
        Me._Label3_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label3_4.Location = New System.Drawing.Point(8, 176)
        Me._Label3_4.Name = "_Label3_4"
        Me._Label3_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_4.Size = New System.Drawing.Size(89, 17)
        Me._Label3_4.TabIndex = 73
        Me._Label3_4.Text = "Rent:"
        '
        '_Label3_2
        '
        Me._Label3_2.BackColor = System.Drawing.Color.WhiteSmoke
        Me._Label3_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label3_2.Location = New System.Drawing.Point(8, 64)
        Me._Label3_2.Name = "_Label3_2"
        Me._Label3_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_2.Size = New System.Drawing.Size(57, 17)
        Me._Label3_2.TabIndex = 72
        Me._Label3_2.Text = "Floorplan:"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(8, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(65, 17)
        Me.Label2.TabIndex = 71
        Me.Label2.Text = "Address:"
        '
        '_Label3_12
        '
        Me._Label3_12.BackColor = System.Drawing.Color.WhiteSmoke
        Me._Label3_12.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_12.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label3_12.Location = New System.Drawing.Point(8, 200)
        Me._Label3_12.Name = "_Label3_12"
        Me._Label3_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_12.Size = New System.Drawing.Size(89, 17)
        Me._Label3_12.TabIndex = 70
        Me._Label3_12.Text = "Deposit:"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(8, 40)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(89, 17)
        Me.Label4.TabIndex = 69
        Me.Label4.Text = "Unit number:"
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TabPage2.Controls.Add(Me.Panel2)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(512, 262)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Misc"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.dateCarpet)
        Me.Panel2.Controls.Add(Me.vacateDate)
        Me.Panel2.Controls.Add(Me.ReadyMove)
        Me.Panel2.Controls.Add(Me.Occupied)
        Me.Panel2.Controls.Add(Me.ListView2)
        Me.Panel2.Controls.Add(Me.Comments)
        Me.Panel2.Controls.Add(Me._Label3_10)
        Me.Panel2.Controls.Add(Me._Label3_11)
        Me.Panel2.Controls.Add(Me.CarpetColor)
        Me.Panel2.Controls.Add(Me._Label3_5)
        Me.Panel2.Controls.Add(Me._Label3_6)
        Me.Panel2.Controls.Add(Me._Label3_7)
        Me.Panel2.Controls.Add(Me._Label3_8)
        Me.Panel2.Controls.Add(Me._Label3_9)
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(520, 256)
        Me.Panel2.TabIndex = 0
        '
        'ReadyMove
        '
        Me.ReadyMove.DropDownWidth = 48
        Me.ReadyMove.Location = New System.Drawing.Point(136, 64)
        Me.ReadyMove.Name = "ReadyMove"
        Me.ReadyMove.SelectedIndex = -1
        Me.ReadyMove.Size = New System.Drawing.Size(48, 20)
        Me.ReadyMove.TabIndex = 76
        Me.ReadyMove.VisibleItems = 10
        '
        'Occupied
        '
        Me.Occupied.DropDownWidth = 48
        Me.Occupied.Location = New System.Drawing.Point(136, 40)
        Me.Occupied.Name = "Occupied"
        Me.Occupied.SelectedIndex = -1
        Me.Occupied.Size = New System.Drawing.Size(48, 20)
        Me.Occupied.TabIndex = 75
        Me.Occupied.VisibleItems = 10
        '
        'ListView2
        '
        Me.ListView2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListView2.CheckBoxes = True
        Me.ListView2.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader5, Me.ColumnHeader6, Me.ColumnHeader7, Me.ColumnHeader8, Me.ColumnHeader9, Me.ColumnHeader10, Me.ColumnHeader11, Me.ColumnHeader12})
        Me.ListView2.FullRowSelect = True
        Me.ListView2.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.ListView2.Location = New System.Drawing.Point(136, 144)
        Me.ListView2.Name = "ListView2"
        Me.ListView2.Size = New System.Drawing.Size(360, 96)
        Me.ListView2.TabIndex = 18
        Me.ToolTip1.SetToolTip(Me.ListView2, "Double-click item to edit.")
        Me.ListView2.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "Included"
        Me.ColumnHeader5.Width = 120
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "Acquired"
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.Text = "Expires"
        Me.ColumnHeader7.Width = 61
        '
        'ColumnHeader8
        '
        Me.ColumnHeader8.Text = "Warranty"
        '
        'ColumnHeader9
        '
        Me.ColumnHeader9.Text = "Serial #"
        Me.ColumnHeader9.Width = 57
        '
        'ColumnHeader10
        '
        Me.ColumnHeader10.Text = "Model"
        Me.ColumnHeader10.Width = 52
        '
        'ColumnHeader11
        '
        Me.ColumnHeader11.Text = "In-house #"
        '
        'ColumnHeader12
        '
        Me.ColumnHeader12.Text = "Color"
        '
        'Comments
        '
        Me.Comments.AcceptsReturn = True
        Me.Comments.AutoSize = False
        Me.Comments.BackColor = System.Drawing.SystemColors.Window
        Me.Comments.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Comments.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Comments.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Comments.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Comments.Location = New System.Drawing.Point(312, 16)
        Me.Comments.MaxLength = 100
        Me.Comments.Multiline = True
        Me.Comments.Name = "Comments"
        Me.Comments.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Comments.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Comments.Size = New System.Drawing.Size(184, 104)
        Me.Comments.TabIndex = 17
        Me.Comments.Text = ""
        '
        '_Label3_10
        '
        Me._Label3_10.BackColor = System.Drawing.Color.WhiteSmoke
        Me._Label3_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label3_10.Location = New System.Drawing.Point(240, 16)
        Me._Label3_10.Name = "_Label3_10"
        Me._Label3_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_10.Size = New System.Drawing.Size(64, 17)
        Me._Label3_10.TabIndex = 74
        Me._Label3_10.Text = "Comments:"
        Me._Label3_10.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Label3_11
        '
        Me._Label3_11.BackColor = System.Drawing.Color.WhiteSmoke
        Me._Label3_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label3_11.Location = New System.Drawing.Point(16, 144)
        Me._Label3_11.Name = "_Label3_11"
        Me._Label3_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_11.Size = New System.Drawing.Size(112, 17)
        Me._Label3_11.TabIndex = 73
        Me._Label3_11.Text = "Included Appliances:"
        Me._Label3_11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CarpetColor
        '
        Me.CarpetColor.AcceptsReturn = True
        Me.CarpetColor.AutoSize = False
        Me.CarpetColor.BackColor = System.Drawing.SystemColors.Window
        Me.CarpetColor.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CarpetColor.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.CarpetColor.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CarpetColor.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CarpetColor.Location = New System.Drawing.Point(136, 88)
        Me.CarpetColor.MaxLength = 30
        Me.CarpetColor.Name = "CarpetColor"
        Me.CarpetColor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CarpetColor.Size = New System.Drawing.Size(112, 19)
        Me.CarpetColor.TabIndex = 15
        Me.CarpetColor.Text = ""
        '
        '_Label3_5
        '
        Me._Label3_5.BackColor = System.Drawing.Color.WhiteSmoke
        Me._Label3_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label3_5.Location = New System.Drawing.Point(16, 16)
        Me._Label3_5.Name = "_Label3_5"
        Me._Label3_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_5.Size = New System.Drawing.Size(104, 17)
        Me._Label3_5.TabIndex = 71
        Me._Label3_5.Text = "Last vacate date:"
        Me._Label3_5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_Label3_6
        '
        Me._Label3_6.BackColor = System.Drawing.Color.WhiteSmoke
        Me._Label3_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label3_6.Location = New System.Drawing.Point(16, 40)
        Me._Label3_6.Name = "_Label3_6"
        Me._Label3_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_6.Size = New System.Drawing.Size(89, 17)
        Me._Label3_6.TabIndex = 70
        Me._Label3_6.Text = "Occupied:"
        Me._Label3_6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_Label3_7
        '
        Me._Label3_7.BackColor = System.Drawing.Color.WhiteSmoke
        Me._Label3_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label3_7.Location = New System.Drawing.Point(16, 88)
        Me._Label3_7.Name = "_Label3_7"
        Me._Label3_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_7.Size = New System.Drawing.Size(89, 17)
        Me._Label3_7.TabIndex = 69
        Me._Label3_7.Text = "Carpet color:"
        Me._Label3_7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_Label3_8
        '
        Me._Label3_8.BackColor = System.Drawing.Color.WhiteSmoke
        Me._Label3_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label3_8.Location = New System.Drawing.Point(16, 112)
        Me._Label3_8.Name = "_Label3_8"
        Me._Label3_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_8.Size = New System.Drawing.Size(128, 17)
        Me._Label3_8.TabIndex = 68
        Me._Label3_8.Text = "Date carpet installed:"
        Me._Label3_8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_Label3_9
        '
        Me._Label3_9.BackColor = System.Drawing.Color.WhiteSmoke
        Me._Label3_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label3_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label3_9.Location = New System.Drawing.Point(16, 64)
        Me._Label3_9.Name = "_Label3_9"
        Me._Label3_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_9.Size = New System.Drawing.Size(112, 17)
        Me._Label3_9.TabIndex = 67
        Me._Label3_9.Text = "Ready for move-in:"
        Me._Label3_9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBox1
        '
        Me.ComboBox1.Location = New System.Drawing.Point(32, 472)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(88, 21)
        Me.ComboBox1.TabIndex = 808
        Me.ComboBox1.Text = "ComboBox1"
        Me.ComboBox1.Visible = False
        '
        'vacateDate
        '
        Me.vacateDate.Location = New System.Drawing.Point(136, 16)
        Me.vacateDate.Name = "vacateDate"
        Me.vacateDate.TabIndex = 77
        Me.vacateDate.Value = New Date(2004, 7, 27, 0, 0, 0, 0)
        '
        'dateCarpet
        '
        Me.dateCarpet.Location = New System.Drawing.Point(136, 112)
        Me.dateCarpet.Name = "dateCarpet"
        Me.dateCarpet.TabIndex = 78
        Me.dateCarpet.Value = New Date(2004, 7, 27, 0, 0, 0, 0)
        '
        'Unit
        '
        Me.AcceptButton = Me.Save_Button
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.AutoScroll = True
        Me.CancelButton = Me.Close_Button
        Me.ClientSize = New System.Drawing.Size(568, 518)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Close_Button)
        Me.Controls.Add(Me.Save_Button)
        Me.Controls.Add(Me.ListView1)
        Me.Controls.Add(Me._Label2_0)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Unit"
        Me.Text = "Unit"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        CType(Me.Floorplan, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        CType(Me.ReadyMove, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Occupied, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vacateDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateCarpet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
