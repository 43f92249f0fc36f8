<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_Register
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ToolStrip2 = New System.Windows.Forms.ToolStrip()
        Me.btnAdd = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.btnEdit = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.txtSearch = New System.Windows.Forms.ToolStripTextBox()
        Me.btnAcDeative = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.btnRefresh = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.txtParentNo = New DevComponents.DotNetBar.Controls.MaskedTextBoxAdv()
        Me.dtpBdate = New DevComponents.Editors.DateTimeAdv.DateTimeInput()
        Me.cboGender = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ComboItem1 = New DevComponents.Editors.ComboItem()
        Me.ComboItem4 = New DevComponents.Editors.ComboItem()
        Me.cboStatus = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ComboItem7 = New DevComponents.Editors.ComboItem()
        Me.ComboItem8 = New DevComponents.Editors.ComboItem()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.txtMname = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtLname = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.cboRole = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.ComboItem5 = New DevComponents.Editors.ComboItem()
        Me.ComboItem6 = New DevComponents.Editors.ComboItem()
        Me.txtSection = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtRoom = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtIDNo = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtGrade = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtFname = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.OFD = New System.Windows.Forms.OpenFileDialog()
        Me.ComboItem2 = New DevComponents.Editors.ComboItem()
        Me.ComboItem3 = New DevComponents.Editors.ComboItem()
        Me.DGView = New System.Windows.Forms.DataGridView()
        Me.xid = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.id_no = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.fname = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.lname = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.gender = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.role = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.parent_number = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grade = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.room = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.section = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.status = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ToolStrip2.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.dtpBdate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DGView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ToolStrip2
        '
        Me.ToolStrip2.BackColor = System.Drawing.Color.White
        Me.ToolStrip2.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.ToolStrip2.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.ToolStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnAdd, Me.ToolStripSeparator3, Me.btnEdit, Me.ToolStripSeparator4, Me.txtSearch, Me.btnAcDeative, Me.ToolStripSeparator1, Me.btnRefresh, Me.ToolStripLabel1})
        Me.ToolStrip2.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip2.Name = "ToolStrip2"
        Me.ToolStrip2.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.ToolStrip2.Size = New System.Drawing.Size(1221, 39)
        Me.ToolStrip2.TabIndex = 1328
        Me.ToolStrip2.Text = "ToolStrip2"
        '
        'btnAdd
        '
        Me.btnAdd.Image = My.Resources.Resources.add
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(80, 36)
        Me.btnAdd.Text = "&Add"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 39)
        '
        'btnEdit
        '
        Me.btnEdit.Image = My.Resources.Resources.edit
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.Size = New System.Drawing.Size(79, 36)
        Me.btnEdit.Text = "&Edit"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 39)
        '
        'txtSearch
        '
        Me.txtSearch.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.txtSearch.BackColor = System.Drawing.Color.Gainsboro
        Me.txtSearch.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.txtSearch.ForeColor = System.Drawing.Color.Black
        Me.txtSearch.Name = "txtSearch"
        Me.txtSearch.Size = New System.Drawing.Size(399, 39)
        Me.txtSearch.TextBoxTextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btnAcDeative
        '
        Me.btnAcDeative.Image = My.Resources.Resources.delete
        Me.btnAcDeative.Name = "btnAcDeative"
        Me.btnAcDeative.Size = New System.Drawing.Size(96, 36)
        Me.btnAcDeative.Text = "Active"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 39)
        '
        'btnRefresh
        '
        Me.btnRefresh.Image = My.Resources.Resources._51072956_2249790792010705_7539037338270171136_n
        Me.btnRefresh.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnRefresh.Name = "btnRefresh"
        Me.btnRefresh.Size = New System.Drawing.Size(101, 36)
        Me.btnRefresh.Text = "&Cancel"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripLabel1.Image = My.Resources.Resources.search
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(97, 36)
        Me.ToolStripLabel1.Text = "Search"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.txtParentNo)
        Me.Panel2.Controls.Add(Me.dtpBdate)
        Me.Panel2.Controls.Add(Me.cboGender)
        Me.Panel2.Controls.Add(Me.cboStatus)
        Me.Panel2.Controls.Add(Me.PictureBox1)
        Me.Panel2.Controls.Add(Me.txtMname)
        Me.Panel2.Controls.Add(Me.txtLname)
        Me.Panel2.Controls.Add(Me.cboRole)
        Me.Panel2.Controls.Add(Me.txtSection)
        Me.Panel2.Controls.Add(Me.txtRoom)
        Me.Panel2.Controls.Add(Me.txtIDNo)
        Me.Panel2.Controls.Add(Me.txtGrade)
        Me.Panel2.Controls.Add(Me.txtFname)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(0, 348)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1221, 186)
        Me.Panel2.TabIndex = 1330
        '
        'txtParentNo
        '
        Me.txtParentNo.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtParentNo.BackgroundStyle.Class = "TextBoxBorder"
        Me.txtParentNo.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtParentNo.ButtonClear.Visible = True
        Me.txtParentNo.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtParentNo.FocusHighlightEnabled = True
        Me.txtParentNo.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.txtParentNo.Location = New System.Drawing.Point(804, 92)
        Me.txtParentNo.Margin = New System.Windows.Forms.Padding(4)
        Me.txtParentNo.Mask = "0000000000"
        Me.txtParentNo.Name = "txtParentNo"
        Me.txtParentNo.Size = New System.Drawing.Size(219, 33)
        Me.txtParentNo.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.txtParentNo.TabIndex = 8
        Me.txtParentNo.Text = "9"
        Me.txtParentNo.WatermarkText = "TIN"
        '
        'dtpBdate
        '
        Me.dtpBdate.Anchor = System.Windows.Forms.AnchorStyles.None
        '
        '
        '
        Me.dtpBdate.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.dtpBdate.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.dtpBdate.ButtonDropDown.Shortcut = DevComponents.DotNetBar.eShortcut.AltDown
        Me.dtpBdate.ButtonDropDown.Visible = True
        Me.dtpBdate.CustomFormat = "yyyy-MM-dd"
        Me.dtpBdate.FocusHighlightEnabled = True
        Me.dtpBdate.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.dtpBdate.Format = DevComponents.Editors.eDateTimePickerFormat.Custom
        Me.dtpBdate.IsPopupCalendarOpen = False
        Me.dtpBdate.Location = New System.Drawing.Point(574, 96)
        '
        '
        '
        Me.dtpBdate.MonthCalendar.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtpBdate.MonthCalendar.CalendarDimensions = New System.Drawing.Size(1, 1)
        Me.dtpBdate.MonthCalendar.ClearButtonVisible = True
        '
        '
        '
        Me.dtpBdate.MonthCalendar.CommandsBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.dtpBdate.MonthCalendar.CommandsBackgroundStyle.BackColorGradientAngle = 90
        Me.dtpBdate.MonthCalendar.CommandsBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.dtpBdate.MonthCalendar.CommandsBackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.dtpBdate.MonthCalendar.CommandsBackgroundStyle.BorderTopColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.dtpBdate.MonthCalendar.CommandsBackgroundStyle.BorderTopWidth = 1
        Me.dtpBdate.MonthCalendar.CommandsBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtpBdate.MonthCalendar.DisplayMonth = New Date(2019, 11, 1, 0, 0, 0, 0)
        '
        '
        '
        Me.dtpBdate.MonthCalendar.NavigationBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.dtpBdate.MonthCalendar.NavigationBackgroundStyle.BackColorGradientAngle = 90
        Me.dtpBdate.MonthCalendar.NavigationBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.dtpBdate.MonthCalendar.NavigationBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtpBdate.MonthCalendar.TodayButtonVisible = True
        Me.dtpBdate.Name = "dtpBdate"
        Me.dtpBdate.Size = New System.Drawing.Size(219, 32)
        Me.dtpBdate.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.dtpBdate.TabIndex = 7
        Me.dtpBdate.WatermarkText = "Birthday"
        '
        'cboGender
        '
        Me.cboGender.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.cboGender.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.cboGender.DisplayMember = "Text"
        Me.cboGender.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cboGender.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboGender.FocusHighlightEnabled = True
        Me.cboGender.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.cboGender.ForeColor = System.Drawing.Color.Black
        Me.cboGender.FormattingEnabled = True
        Me.cboGender.ItemHeight = 21
        Me.cboGender.Items.AddRange(New Object() {Me.ComboItem1, Me.ComboItem4})
        Me.cboGender.Location = New System.Drawing.Point(343, 98)
        Me.cboGender.Margin = New System.Windows.Forms.Padding(4)
        Me.cboGender.Name = "cboGender"
        Me.cboGender.Size = New System.Drawing.Size(219, 27)
        Me.cboGender.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cboGender.TabIndex = 6
        Me.cboGender.WatermarkText = "Gender"
        '
        'ComboItem1
        '
        Me.ComboItem1.Text = "Male"
        '
        'ComboItem4
        '
        Me.ComboItem4.Text = "Female"
        '
        'cboStatus
        '
        Me.cboStatus.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.cboStatus.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.cboStatus.DisplayMember = "Text"
        Me.cboStatus.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cboStatus.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboStatus.FocusHighlightEnabled = True
        Me.cboStatus.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.cboStatus.ForeColor = System.Drawing.Color.Black
        Me.cboStatus.FormattingEnabled = True
        Me.cboStatus.ItemHeight = 21
        Me.cboStatus.Items.AddRange(New Object() {Me.ComboItem7, Me.ComboItem8})
        Me.cboStatus.Location = New System.Drawing.Point(806, 21)
        Me.cboStatus.Margin = New System.Windows.Forms.Padding(4)
        Me.cboStatus.Name = "cboStatus"
        Me.cboStatus.Size = New System.Drawing.Size(219, 27)
        Me.cboStatus.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cboStatus.TabIndex = 2
        Me.cboStatus.WatermarkText = "Status"
        '
        'ComboItem7
        '
        Me.ComboItem7.Text = "Active"
        '
        'ComboItem8
        '
        Me.ComboItem8.Text = "Inactive"
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Image = My.Resources.Resources.No_available_image
        Me.PictureBox1.Location = New System.Drawing.Point(81, 33)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(150, 132)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 1323
        Me.PictureBox1.TabStop = False
        '
        'txtMname
        '
        Me.txtMname.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtMname.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.txtMname.Border.Class = "TextBoxBorder"
        Me.txtMname.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtMname.DisabledBackColor = System.Drawing.Color.White
        Me.txtMname.FocusHighlightEnabled = True
        Me.txtMname.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.txtMname.ForeColor = System.Drawing.Color.Black
        Me.txtMname.Location = New System.Drawing.Point(804, 56)
        Me.txtMname.Margin = New System.Windows.Forms.Padding(4)
        Me.txtMname.Name = "txtMname"
        Me.txtMname.PreventEnterBeep = True
        Me.txtMname.Size = New System.Drawing.Size(219, 32)
        Me.txtMname.TabIndex = 5
        Me.txtMname.Tag = ""
        Me.txtMname.WatermarkText = "Middlename"
        '
        'txtLname
        '
        Me.txtLname.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtLname.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.txtLname.Border.Class = "TextBoxBorder"
        Me.txtLname.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtLname.DisabledBackColor = System.Drawing.Color.White
        Me.txtLname.FocusHighlightEnabled = True
        Me.txtLname.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.txtLname.ForeColor = System.Drawing.Color.Black
        Me.txtLname.Location = New System.Drawing.Point(573, 56)
        Me.txtLname.Margin = New System.Windows.Forms.Padding(4)
        Me.txtLname.Name = "txtLname"
        Me.txtLname.PreventEnterBeep = True
        Me.txtLname.Size = New System.Drawing.Size(219, 32)
        Me.txtLname.TabIndex = 4
        Me.txtLname.Tag = ""
        Me.txtLname.WatermarkText = "Lastname"
        '
        'cboRole
        '
        Me.cboRole.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.cboRole.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.cboRole.DisplayMember = "Text"
        Me.cboRole.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cboRole.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboRole.FocusHighlightEnabled = True
        Me.cboRole.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.cboRole.ForeColor = System.Drawing.Color.Black
        Me.cboRole.FormattingEnabled = True
        Me.cboRole.ItemHeight = 21
        Me.cboRole.Items.AddRange(New Object() {Me.ComboItem5, Me.ComboItem6})
        Me.cboRole.Location = New System.Drawing.Point(573, 21)
        Me.cboRole.Margin = New System.Windows.Forms.Padding(4)
        Me.cboRole.Name = "cboRole"
        Me.cboRole.Size = New System.Drawing.Size(219, 27)
        Me.cboRole.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cboRole.TabIndex = 1
        Me.cboRole.WatermarkText = "Role"
        '
        'ComboItem5
        '
        Me.ComboItem5.Text = "Student"
        '
        'ComboItem6
        '
        Me.ComboItem6.Text = "Teacher"
        '
        'txtSection
        '
        Me.txtSection.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtSection.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.txtSection.Border.Class = "TextBoxBorder"
        Me.txtSection.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtSection.DisabledBackColor = System.Drawing.Color.White
        Me.txtSection.FocusHighlightEnabled = True
        Me.txtSection.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.txtSection.ForeColor = System.Drawing.Color.Black
        Me.txtSection.Location = New System.Drawing.Point(806, 133)
        Me.txtSection.Margin = New System.Windows.Forms.Padding(4)
        Me.txtSection.Name = "txtSection"
        Me.txtSection.PreventEnterBeep = True
        Me.txtSection.Size = New System.Drawing.Size(219, 32)
        Me.txtSection.TabIndex = 11
        Me.txtSection.Tag = ""
        Me.txtSection.WatermarkText = "Section"
        '
        'txtRoom
        '
        Me.txtRoom.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtRoom.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.txtRoom.Border.Class = "TextBoxBorder"
        Me.txtRoom.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtRoom.DisabledBackColor = System.Drawing.Color.White
        Me.txtRoom.FocusHighlightEnabled = True
        Me.txtRoom.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.txtRoom.ForeColor = System.Drawing.Color.Black
        Me.txtRoom.Location = New System.Drawing.Point(575, 133)
        Me.txtRoom.Margin = New System.Windows.Forms.Padding(4)
        Me.txtRoom.Name = "txtRoom"
        Me.txtRoom.PreventEnterBeep = True
        Me.txtRoom.Size = New System.Drawing.Size(219, 32)
        Me.txtRoom.TabIndex = 10
        Me.txtRoom.Tag = ""
        Me.txtRoom.WatermarkText = "Room"
        '
        'txtIDNo
        '
        Me.txtIDNo.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtIDNo.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.txtIDNo.Border.Class = "TextBoxBorder"
        Me.txtIDNo.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtIDNo.DisabledBackColor = System.Drawing.Color.White
        Me.txtIDNo.FocusHighlightEnabled = True
        Me.txtIDNo.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.txtIDNo.ForeColor = System.Drawing.Color.Black
        Me.txtIDNo.Location = New System.Drawing.Point(341, 18)
        Me.txtIDNo.Margin = New System.Windows.Forms.Padding(4)
        Me.txtIDNo.Name = "txtIDNo"
        Me.txtIDNo.PreventEnterBeep = True
        Me.txtIDNo.Size = New System.Drawing.Size(219, 32)
        Me.txtIDNo.TabIndex = 0
        Me.txtIDNo.Tag = ""
        Me.txtIDNo.WatermarkText = "ID No"
        '
        'txtGrade
        '
        Me.txtGrade.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtGrade.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.txtGrade.Border.Class = "TextBoxBorder"
        Me.txtGrade.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtGrade.DisabledBackColor = System.Drawing.Color.White
        Me.txtGrade.FocusHighlightEnabled = True
        Me.txtGrade.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.txtGrade.ForeColor = System.Drawing.Color.Black
        Me.txtGrade.Location = New System.Drawing.Point(341, 133)
        Me.txtGrade.Margin = New System.Windows.Forms.Padding(4)
        Me.txtGrade.Name = "txtGrade"
        Me.txtGrade.PreventEnterBeep = True
        Me.txtGrade.Size = New System.Drawing.Size(219, 32)
        Me.txtGrade.TabIndex = 9
        Me.txtGrade.Tag = ""
        Me.txtGrade.WatermarkText = "Grade"
        '
        'txtFname
        '
        Me.txtFname.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtFname.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.txtFname.Border.Class = "TextBoxBorder"
        Me.txtFname.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtFname.DisabledBackColor = System.Drawing.Color.White
        Me.txtFname.FocusHighlightEnabled = True
        Me.txtFname.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.txtFname.ForeColor = System.Drawing.Color.Black
        Me.txtFname.Location = New System.Drawing.Point(341, 56)
        Me.txtFname.Margin = New System.Windows.Forms.Padding(4)
        Me.txtFname.Name = "txtFname"
        Me.txtFname.PreventEnterBeep = True
        Me.txtFname.Size = New System.Drawing.Size(219, 32)
        Me.txtFname.TabIndex = 3
        Me.txtFname.Tag = ""
        Me.txtFname.WatermarkText = "Firstname"
        '
        'OFD
        '
        Me.OFD.FileName = "OpenFileDialog1"
        '
        'ComboItem2
        '
        Me.ComboItem2.Text = "User"
        '
        'ComboItem3
        '
        Me.ComboItem3.Text = "Admin"
        '
        'DGView
        '
        Me.DGView.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.DGView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.xid, Me.id_no, Me.fname, Me.lname, Me.gender, Me.role, Me.parent_number, Me.grade, Me.room, Me.section, Me.status})
        Me.DGView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DGView.Location = New System.Drawing.Point(0, 39)
        Me.DGView.Margin = New System.Windows.Forms.Padding(4)
        Me.DGView.Name = "DGView"
        Me.DGView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGView.Size = New System.Drawing.Size(1221, 309)
        Me.DGView.TabIndex = 1332
        '
        'xid
        '
        Me.xid.DataPropertyName = "id"
        Me.xid.HeaderText = "id"
        Me.xid.Name = "xid"
        Me.xid.Visible = False
        '
        'id_no
        '
        Me.id_no.DataPropertyName = "id_no"
        Me.id_no.HeaderText = "ID No."
        Me.id_no.Name = "id_no"
        '
        'fname
        '
        Me.fname.DataPropertyName = "fname"
        Me.fname.HeaderText = "Firstname"
        Me.fname.Name = "fname"
        '
        'lname
        '
        Me.lname.DataPropertyName = "lname"
        Me.lname.HeaderText = "Lastname"
        Me.lname.Name = "lname"
        '
        'gender
        '
        Me.gender.DataPropertyName = "gender"
        Me.gender.HeaderText = "Gender"
        Me.gender.Name = "gender"
        '
        'role
        '
        Me.role.DataPropertyName = "role"
        Me.role.HeaderText = "Role"
        Me.role.Name = "role"
        '
        'parent_number
        '
        Me.parent_number.DataPropertyName = "parent_number"
        Me.parent_number.HeaderText = "Parent No."
        Me.parent_number.Name = "parent_number"
        '
        'grade
        '
        Me.grade.DataPropertyName = "grade"
        Me.grade.HeaderText = "Grade"
        Me.grade.Name = "grade"
        '
        'room
        '
        Me.room.DataPropertyName = "room"
        Me.room.HeaderText = "Room"
        Me.room.Name = "room"
        '
        'section
        '
        Me.section.DataPropertyName = "section"
        Me.section.HeaderText = "Section"
        Me.section.Name = "section"
        '
        'status
        '
        Me.status.DataPropertyName = "status"
        Me.status.HeaderText = "Status"
        Me.status.Name = "status"
        '
        'frm_Register
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1221, 534)
        Me.Controls.Add(Me.DGView)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.ToolStrip2)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "frm_Register"
        Me.Text = "Registration"
        Me.ToolStrip2.ResumeLayout(False)
        Me.ToolStrip2.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        CType(Me.dtpBdate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DGView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private WithEvents ToolStrip2 As System.Windows.Forms.ToolStrip
    Private WithEvents btnAdd As System.Windows.Forms.ToolStripButton
    Private WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Private WithEvents btnEdit As System.Windows.Forms.ToolStripButton
    Private WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents txtSearch As System.Windows.Forms.ToolStripTextBox
    Private WithEvents btnAcDeative As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Private WithEvents btnRefresh As System.Windows.Forms.ToolStripButton
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents txtLname As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtRoom As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtGrade As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtFname As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents cboStatus As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents ComboItem7 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem8 As DevComponents.Editors.ComboItem
    Friend WithEvents OFD As System.Windows.Forms.OpenFileDialog
    Friend WithEvents cboRole As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents ComboItem2 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem3 As DevComponents.Editors.ComboItem
    Friend WithEvents txtMname As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtIDNo As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtSection As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents cboGender As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents ComboItem1 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem4 As DevComponents.Editors.ComboItem
    Friend WithEvents dtpBdate As DevComponents.Editors.DateTimeAdv.DateTimeInput
    Friend WithEvents ComboItem5 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem6 As DevComponents.Editors.ComboItem
    Friend WithEvents txtParentNo As DevComponents.DotNetBar.Controls.MaskedTextBoxAdv
    Friend WithEvents DGView As System.Windows.Forms.DataGridView
    Friend WithEvents xid As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents id_no As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents fname As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents lname As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents gender As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents role As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents parent_number As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grade As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents room As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents section As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents status As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
