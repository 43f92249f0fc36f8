<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormDesign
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
        Me.Ssave = New DevComponents.DotNetBar.ButtonX()
        Me.Scancel = New DevComponents.DotNetBar.ButtonX()
        Me.Sadd = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX11 = New DevComponents.DotNetBar.ButtonX()
        Me.MaskedTextBoxAdv2 = New DevComponents.DotNetBar.Controls.MaskedTextBoxAdv()
        Me.MaskedTextBoxAdv1 = New DevComponents.DotNetBar.Controls.MaskedTextBoxAdv()
        Me.textBoxX4 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxX5 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBoxX6 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtSearch = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.mtxtTIN = New DevComponents.DotNetBar.Controls.MaskedTextBoxAdv()
        Me.IntegerInput1 = New DevComponents.Editors.IntegerInput()
        Me.dtpDate = New DevComponents.Editors.DateTimeAdv.DateTimeInput()
        Me.DoubleInput1 = New DevComponents.Editors.DoubleInput()
        Me.cmbSelect = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.TextBoxX1 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.cboType = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.TextBoxX2 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.stcOffice2007 = New DevComponents.DotNetBar.SuperTabControl()
        Me.superTabControlPanel1 = New DevComponents.DotNetBar.SuperTabControlPanel()
        Me.LabelX10 = New DevComponents.DotNetBar.LabelX()
        Me.labelX12 = New DevComponents.DotNetBar.LabelX()
        Me.superTabItem1 = New DevComponents.DotNetBar.SuperTabItem()
        Me.SuperTabControlPanel2 = New DevComponents.DotNetBar.SuperTabControlPanel()
        Me.SuperTabItem2 = New DevComponents.DotNetBar.SuperTabItem()
        Me.superTabControlPanel7 = New DevComponents.DotNetBar.SuperTabControlPanel()
        Me.LabelX11 = New DevComponents.DotNetBar.LabelX()
        Me.superTabItem7 = New DevComponents.DotNetBar.SuperTabItem()
        Me.CollapsibleSplitContainer1 = New DevComponents.DotNetBar.Controls.CollapsibleSplitContainer()
        Me.ExpandablePanel1 = New DevComponents.DotNetBar.ExpandablePanel()
        Me.TimeSelector1 = New DevComponents.Editors.DateTimeAdv.TimeSelector()
        CType(Me.IntegerInput1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtpDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DoubleInput1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.stcOffice2007, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.stcOffice2007.SuspendLayout()
        Me.superTabControlPanel1.SuspendLayout()
        Me.superTabControlPanel7.SuspendLayout()
        CType(Me.CollapsibleSplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CollapsibleSplitContainer1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Ssave
        '
        Me.Ssave.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Ssave.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.Ssave.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ssave.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Ssave.Location = New System.Drawing.Point(136, 27)
        Me.Ssave.Name = "Ssave"
        Me.Ssave.Size = New System.Drawing.Size(85, 35)
        Me.Ssave.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.Ssave.TabIndex = 1136
        Me.Ssave.Text = "&Save"
        '
        'Scancel
        '
        Me.Scancel.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Scancel.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.Scancel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Scancel.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Scancel.Location = New System.Drawing.Point(215, 27)
        Me.Scancel.Name = "Scancel"
        Me.Scancel.Size = New System.Drawing.Size(85, 35)
        Me.Scancel.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.Scancel.TabIndex = 1134
        Me.Scancel.Text = "&Cancel"
        '
        'Sadd
        '
        Me.Sadd.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.Sadd.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.Sadd.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Sadd.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Sadd.Location = New System.Drawing.Point(45, 27)
        Me.Sadd.Name = "Sadd"
        Me.Sadd.Size = New System.Drawing.Size(85, 35)
        Me.Sadd.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.Sadd.TabIndex = 1135
        Me.Sadd.Text = "&Add"
        '
        'ButtonX11
        '
        Me.ButtonX11.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX11.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.ButtonX11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonX11.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.ButtonX11.Location = New System.Drawing.Point(299, 27)
        Me.ButtonX11.Name = "ButtonX11"
        Me.ButtonX11.Size = New System.Drawing.Size(85, 35)
        Me.ButtonX11.Style = DevComponents.DotNetBar.eDotNetBarStyle.Windows7
        Me.ButtonX11.TabIndex = 1133
        Me.ButtonX11.Text = "&Print"
        '
        'MaskedTextBoxAdv2
        '
        '
        '
        '
        Me.MaskedTextBoxAdv2.BackgroundStyle.Class = "TextBoxBorder"
        Me.MaskedTextBoxAdv2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.MaskedTextBoxAdv2.ButtonClear.Visible = True
        Me.MaskedTextBoxAdv2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.MaskedTextBoxAdv2.FocusHighlightEnabled = True
        Me.MaskedTextBoxAdv2.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.MaskedTextBoxAdv2.Location = New System.Drawing.Point(494, 378)
        Me.MaskedTextBoxAdv2.Mask = "00000000000"
        Me.MaskedTextBoxAdv2.Name = "MaskedTextBoxAdv2"
        Me.MaskedTextBoxAdv2.Size = New System.Drawing.Size(162, 27)
        Me.MaskedTextBoxAdv2.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.MaskedTextBoxAdv2.TabIndex = 1149
        Me.MaskedTextBoxAdv2.Text = "09"
        Me.MaskedTextBoxAdv2.WatermarkText = "TIN"
        '
        'MaskedTextBoxAdv1
        '
        '
        '
        '
        Me.MaskedTextBoxAdv1.BackgroundStyle.Class = "TextBoxBorder"
        Me.MaskedTextBoxAdv1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.MaskedTextBoxAdv1.ButtonClear.Visible = True
        Me.MaskedTextBoxAdv1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.MaskedTextBoxAdv1.FocusHighlightEnabled = True
        Me.MaskedTextBoxAdv1.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.MaskedTextBoxAdv1.Location = New System.Drawing.Point(494, 347)
        Me.MaskedTextBoxAdv1.Mask = "(00)000-0000"
        Me.MaskedTextBoxAdv1.Name = "MaskedTextBoxAdv1"
        Me.MaskedTextBoxAdv1.Size = New System.Drawing.Size(162, 27)
        Me.MaskedTextBoxAdv1.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.MaskedTextBoxAdv1.TabIndex = 1148
        Me.MaskedTextBoxAdv1.Text = ""
        Me.MaskedTextBoxAdv1.WatermarkText = "TIN"
        '
        'textBoxX4
        '
        Me.textBoxX4.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.textBoxX4.Border.Class = "TextBoxBorder"
        Me.textBoxX4.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.textBoxX4.DisabledBackColor = System.Drawing.Color.White
        Me.textBoxX4.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.textBoxX4.ForeColor = System.Drawing.Color.Black
        Me.textBoxX4.Location = New System.Drawing.Point(486, 60)
        Me.textBoxX4.Name = "textBoxX4"
        Me.textBoxX4.Size = New System.Drawing.Size(125, 27)
        Me.textBoxX4.TabIndex = 1147
        Me.textBoxX4.WatermarkText = "Email"
        '
        'TextBoxX5
        '
        Me.TextBoxX5.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxX5.Border.Class = "TextBoxBorder"
        Me.TextBoxX5.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxX5.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxX5.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.TextBoxX5.ForeColor = System.Drawing.Color.Black
        Me.TextBoxX5.Location = New System.Drawing.Point(490, 314)
        Me.TextBoxX5.Name = "TextBoxX5"
        Me.TextBoxX5.Size = New System.Drawing.Size(166, 27)
        Me.TextBoxX5.TabIndex = 1146
        '
        'TextBoxX6
        '
        Me.TextBoxX6.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxX6.Border.Class = "TextBoxBorder"
        Me.TextBoxX6.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxX6.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxX6.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.TextBoxX6.ForeColor = System.Drawing.Color.Black
        Me.TextBoxX6.Location = New System.Drawing.Point(490, 285)
        Me.TextBoxX6.Name = "TextBoxX6"
        Me.TextBoxX6.Size = New System.Drawing.Size(166, 27)
        Me.TextBoxX6.TabIndex = 1145
        '
        'txtSearch
        '
        Me.txtSearch.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.txtSearch.Border.Class = "TextBoxBorder"
        Me.txtSearch.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtSearch.DisabledBackColor = System.Drawing.Color.White
        Me.txtSearch.FocusHighlightEnabled = True
        Me.txtSearch.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.txtSearch.ForeColor = System.Drawing.Color.Black
        Me.txtSearch.Location = New System.Drawing.Point(490, 27)
        Me.txtSearch.Name = "txtSearch"
        Me.txtSearch.PreventEnterBeep = True
        Me.txtSearch.Size = New System.Drawing.Size(372, 27)
        Me.txtSearch.TabIndex = 1143
        Me.txtSearch.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtSearch.WatermarkText = "Search"
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.Label8.Location = New System.Drawing.Point(396, 27)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(90, 24)
        Me.Label8.TabIndex = 1144
        Me.Label8.Text = "Search"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'mtxtTIN
        '
        '
        '
        '
        Me.mtxtTIN.BackgroundStyle.Class = "TextBoxBorder"
        Me.mtxtTIN.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.mtxtTIN.ButtonClear.Visible = True
        Me.mtxtTIN.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.mtxtTIN.FocusHighlightEnabled = True
        Me.mtxtTIN.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.mtxtTIN.Location = New System.Drawing.Point(490, 218)
        Me.mtxtTIN.Mask = "000-000-000-000"
        Me.mtxtTIN.Name = "mtxtTIN"
        Me.mtxtTIN.Size = New System.Drawing.Size(162, 27)
        Me.mtxtTIN.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.mtxtTIN.TabIndex = 1142
        Me.mtxtTIN.Text = ""
        Me.mtxtTIN.WatermarkText = "TIN"
        '
        'IntegerInput1
        '
        '
        '
        '
        Me.IntegerInput1.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.IntegerInput1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.IntegerInput1.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.IntegerInput1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.IntegerInput1.FocusHighlightEnabled = True
        Me.IntegerInput1.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.IntegerInput1.Location = New System.Drawing.Point(490, 251)
        Me.IntegerInput1.Name = "IntegerInput1"
        Me.IntegerInput1.ShowUpDown = True
        Me.IntegerInput1.Size = New System.Drawing.Size(121, 27)
        Me.IntegerInput1.TabIndex = 1141
        Me.IntegerInput1.WatermarkText = "Number"
        '
        'dtpDate
        '
        '
        '
        '
        Me.dtpDate.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.dtpDate.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtpDate.ButtonDropDown.Shortcut = DevComponents.DotNetBar.eShortcut.AltDown
        Me.dtpDate.ButtonDropDown.Visible = True
        Me.dtpDate.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.dtpDate.CustomFormat = "yyyy-MM-dd"
        Me.dtpDate.FocusHighlightEnabled = True
        Me.dtpDate.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.dtpDate.ForeColor = System.Drawing.Color.Black
        Me.dtpDate.Format = DevComponents.Editors.eDateTimePickerFormat.Custom
        Me.dtpDate.IsPopupCalendarOpen = False
        Me.dtpDate.Location = New System.Drawing.Point(490, 90)
        '
        '
        '
        Me.dtpDate.MonthCalendar.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtpDate.MonthCalendar.CalendarDimensions = New System.Drawing.Size(1, 1)
        Me.dtpDate.MonthCalendar.ClearButtonVisible = True
        Me.dtpDate.MonthCalendar.CommandsBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.dtpDate.MonthCalendar.CommandsBackgroundStyle.BackColorGradientAngle = 90
        Me.dtpDate.MonthCalendar.CommandsBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.dtpDate.MonthCalendar.CommandsBackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.dtpDate.MonthCalendar.CommandsBackgroundStyle.BorderTopColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.dtpDate.MonthCalendar.CommandsBackgroundStyle.BorderTopWidth = 1
        Me.dtpDate.MonthCalendar.CommandsBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtpDate.MonthCalendar.DisplayMonth = New Date(2013, 9, 1, 0, 0, 0, 0)
        Me.dtpDate.MonthCalendar.NavigationBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.dtpDate.MonthCalendar.NavigationBackgroundStyle.BackColorGradientAngle = 90
        Me.dtpDate.MonthCalendar.NavigationBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.dtpDate.MonthCalendar.NavigationBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.dtpDate.MonthCalendar.TodayButtonVisible = True
        Me.dtpDate.Name = "dtpDate"
        Me.dtpDate.Size = New System.Drawing.Size(121, 27)
        Me.dtpDate.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.dtpDate.TabIndex = 1140
        Me.dtpDate.WatermarkText = "Date"
        '
        'DoubleInput1
        '
        '
        '
        '
        Me.DoubleInput1.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.DoubleInput1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.DoubleInput1.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.DoubleInput1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.DoubleInput1.FocusHighlightEnabled = True
        Me.DoubleInput1.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.DoubleInput1.Increment = 1.0R
        Me.DoubleInput1.Location = New System.Drawing.Point(490, 189)
        Me.DoubleInput1.Name = "DoubleInput1"
        Me.DoubleInput1.ShowUpDown = True
        Me.DoubleInput1.Size = New System.Drawing.Size(121, 27)
        Me.DoubleInput1.TabIndex = 1139
        Me.DoubleInput1.WatermarkText = "Money"
        '
        'cmbSelect
        '
        Me.cmbSelect.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.cmbSelect.DisplayMember = "Text"
        Me.cmbSelect.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cmbSelect.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSelect.FocusHighlightEnabled = True
        Me.cmbSelect.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.cmbSelect.ForeColor = System.Drawing.Color.Black
        Me.cmbSelect.FormattingEnabled = True
        Me.cmbSelect.ItemHeight = 21
        Me.cmbSelect.Location = New System.Drawing.Point(490, 156)
        Me.cmbSelect.Name = "cmbSelect"
        Me.cmbSelect.Size = New System.Drawing.Size(121, 27)
        Me.cmbSelect.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.cmbSelect.TabIndex = 1138
        Me.cmbSelect.WatermarkText = "Select"
        '
        'TextBoxX1
        '
        Me.TextBoxX1.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxX1.Border.Class = "TextBoxBorder"
        Me.TextBoxX1.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxX1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBoxX1.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxX1.FocusHighlightEnabled = True
        Me.TextBoxX1.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.TextBoxX1.ForeColor = System.Drawing.Color.Black
        Me.TextBoxX1.Location = New System.Drawing.Point(490, 123)
        Me.TextBoxX1.Name = "TextBoxX1"
        Me.TextBoxX1.PreventEnterBeep = True
        Me.TextBoxX1.Size = New System.Drawing.Size(121, 27)
        Me.TextBoxX1.TabIndex = 1137
        Me.TextBoxX1.WatermarkText = "Text"
        '
        'cboType
        '
        Me.cboType.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboType.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboType.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.cboType.DisplayMember = "Text"
        Me.cboType.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cboType.FocusHighlightEnabled = True
        Me.cboType.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!)
        Me.cboType.ForeColor = System.Drawing.Color.Black
        Me.cboType.FormattingEnabled = True
        Me.cboType.ItemHeight = 19
        Me.cboType.Location = New System.Drawing.Point(666, 170)
        Me.cboType.Name = "cboType"
        Me.cboType.Size = New System.Drawing.Size(227, 25)
        Me.cboType.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.cboType.TabIndex = 1151
        '
        'TextBoxX2
        '
        Me.TextBoxX2.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.TextBoxX2.Border.Class = "TextBoxBorder"
        Me.TextBoxX2.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TextBoxX2.DisabledBackColor = System.Drawing.Color.White
        Me.TextBoxX2.FocusHighlightEnabled = True
        Me.TextBoxX2.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.TextBoxX2.ForeColor = System.Drawing.Color.Black
        Me.TextBoxX2.Location = New System.Drawing.Point(696, 75)
        Me.TextBoxX2.Multiline = True
        Me.TextBoxX2.Name = "TextBoxX2"
        Me.TextBoxX2.PreventEnterBeep = True
        Me.TextBoxX2.Size = New System.Drawing.Size(251, 91)
        Me.TextBoxX2.TabIndex = 1150
        Me.TextBoxX2.WatermarkText = "Text"
        '
        'stcOffice2007
        '
        Me.stcOffice2007.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.stcOffice2007.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.stcOffice2007.ControlBox.CloseBox.Name = ""
        '
        '
        '
        Me.stcOffice2007.ControlBox.MenuBox.Name = ""
        Me.stcOffice2007.ControlBox.Name = ""
        Me.stcOffice2007.ControlBox.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.stcOffice2007.ControlBox.MenuBox, Me.stcOffice2007.ControlBox.CloseBox})
        Me.stcOffice2007.Controls.Add(Me.superTabControlPanel1)
        Me.stcOffice2007.Controls.Add(Me.SuperTabControlPanel2)
        Me.stcOffice2007.Controls.Add(Me.superTabControlPanel7)
        Me.stcOffice2007.ForeColor = System.Drawing.Color.Black
        Me.stcOffice2007.Location = New System.Drawing.Point(12, 123)
        Me.stcOffice2007.Name = "stcOffice2007"
        Me.stcOffice2007.ReorderTabsEnabled = True
        Me.stcOffice2007.SelectedTabFont = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.stcOffice2007.SelectedTabIndex = 0
        Me.stcOffice2007.Size = New System.Drawing.Size(411, 318)
        Me.stcOffice2007.TabFont = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stcOffice2007.TabIndex = 1152
        Me.stcOffice2007.Tabs.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.superTabItem1, Me.superTabItem7, Me.SuperTabItem2})
        Me.stcOffice2007.Text = "superTabControl1"
        '
        'superTabControlPanel1
        '
        Me.superTabControlPanel1.Controls.Add(Me.LabelX10)
        Me.superTabControlPanel1.Controls.Add(Me.labelX12)
        Me.superTabControlPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.superTabControlPanel1.Location = New System.Drawing.Point(0, 35)
        Me.superTabControlPanel1.Name = "superTabControlPanel1"
        Me.superTabControlPanel1.Size = New System.Drawing.Size(411, 283)
        Me.superTabControlPanel1.TabIndex = 1
        Me.superTabControlPanel1.TabItem = Me.superTabItem1
        '
        'LabelX10
        '
        Me.LabelX10.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX10.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX10.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelX10.ForeColor = System.Drawing.Color.Black
        Me.LabelX10.Location = New System.Drawing.Point(0, 0)
        Me.LabelX10.Name = "LabelX10"
        Me.LabelX10.Size = New System.Drawing.Size(411, 67)
        Me.LabelX10.TabIndex = 0
        Me.LabelX10.Text = "Office2007 Tab Style."
        Me.LabelX10.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'labelX12
        '
        Me.labelX12.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.labelX12.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.labelX12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.labelX12.Location = New System.Drawing.Point(0, 0)
        Me.labelX12.Name = "labelX12"
        Me.labelX12.Size = New System.Drawing.Size(411, 283)
        Me.labelX12.TabIndex = 1
        Me.labelX12.Text = "Try using Drag and Drop to rearrange the tabs."
        Me.labelX12.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'superTabItem1
        '
        Me.superTabItem1.AttachedControl = Me.superTabControlPanel1
        Me.superTabItem1.GlobalItem = False
        Me.superTabItem1.ImageIndex = 0
        Me.superTabItem1.Name = "superTabItem1"
        Me.superTabItem1.Text = "Tab1"
        '
        'SuperTabControlPanel2
        '
        Me.SuperTabControlPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel2.Location = New System.Drawing.Point(0, 35)
        Me.SuperTabControlPanel2.Name = "SuperTabControlPanel2"
        Me.SuperTabControlPanel2.Size = New System.Drawing.Size(411, 283)
        Me.SuperTabControlPanel2.TabIndex = 0
        Me.SuperTabControlPanel2.TabItem = Me.SuperTabItem2
        '
        'SuperTabItem2
        '
        Me.SuperTabItem2.AttachedControl = Me.SuperTabControlPanel2
        Me.SuperTabItem2.GlobalItem = False
        Me.SuperTabItem2.Name = "SuperTabItem2"
        Me.SuperTabItem2.Symbol = ChrW(&HF004)
        Me.SuperTabItem2.SymbolColor = System.Drawing.Color.Maroon
        Me.SuperTabItem2.Text = "SuperTabItem2"
        '
        'superTabControlPanel7
        '
        Me.superTabControlPanel7.Controls.Add(Me.LabelX11)
        Me.superTabControlPanel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.superTabControlPanel7.Location = New System.Drawing.Point(0, 35)
        Me.superTabControlPanel7.Name = "superTabControlPanel7"
        Me.superTabControlPanel7.Size = New System.Drawing.Size(411, 283)
        Me.superTabControlPanel7.TabIndex = 0
        Me.superTabControlPanel7.TabItem = Me.superTabItem7
        '
        'LabelX11
        '
        Me.LabelX11.BackColor = System.Drawing.Color.Transparent
        '
        '
        '
        Me.LabelX11.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LabelX11.Location = New System.Drawing.Point(0, 0)
        Me.LabelX11.Name = "LabelX11"
        Me.LabelX11.Size = New System.Drawing.Size(411, 283)
        Me.LabelX11.TabIndex = 6
        Me.LabelX11.Text = "This space intentionally left blank."
        Me.LabelX11.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'superTabItem7
        '
        Me.superTabItem7.AttachedControl = Me.superTabControlPanel7
        Me.superTabItem7.GlobalItem = False
        Me.superTabItem7.ImageIndex = 1
        Me.superTabItem7.Name = "superTabItem7"
        Me.superTabItem7.Text = "Tab2"
        '
        'CollapsibleSplitContainer1
        '
        Me.CollapsibleSplitContainer1.Location = New System.Drawing.Point(765, 244)
        Me.CollapsibleSplitContainer1.Name = "CollapsibleSplitContainer1"
        Me.CollapsibleSplitContainer1.Size = New System.Drawing.Size(150, 100)
        Me.CollapsibleSplitContainer1.SplitterWidth = 20
        Me.CollapsibleSplitContainer1.TabIndex = 1153
        '
        'ExpandablePanel1
        '
        Me.ExpandablePanel1.CanvasColor = System.Drawing.SystemColors.Control
        Me.ExpandablePanel1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.ExpandablePanel1.DisabledBackColor = System.Drawing.Color.Empty
        Me.ExpandablePanel1.Expanded = False
        Me.ExpandablePanel1.ExpandedBounds = New System.Drawing.Rectangle(662, 305, 306, 124)
        Me.ExpandablePanel1.HideControlsWhenCollapsed = True
        Me.ExpandablePanel1.Location = New System.Drawing.Point(662, 305)
        Me.ExpandablePanel1.Name = "ExpandablePanel1"
        Me.ExpandablePanel1.Size = New System.Drawing.Size(306, 26)
        '
        '
        '
        Me.ExpandablePanel1.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.ExpandablePanel1.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.ExpandablePanel1.Style.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.ExpandablePanel1.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.ExpandablePanel1.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.ExpandablePanel1.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.ExpandablePanel1.Style.GradientAngle = 90
        '
        '
        '
        Me.ExpandablePanel1.StyleMouseDown.Alignment = System.Drawing.StringAlignment.Center
        Me.ExpandablePanel1.StyleMouseDown.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemPressedBackground
        Me.ExpandablePanel1.StyleMouseDown.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemPressedBackground2
        Me.ExpandablePanel1.StyleMouseDown.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemPressedBorder
        Me.ExpandablePanel1.StyleMouseDown.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemPressedText
        '
        '
        '
        Me.ExpandablePanel1.StyleMouseOver.Alignment = System.Drawing.StringAlignment.Center
        Me.ExpandablePanel1.StyleMouseOver.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemHotBackground
        Me.ExpandablePanel1.StyleMouseOver.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemHotBackground2
        Me.ExpandablePanel1.StyleMouseOver.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemHotBorder
        Me.ExpandablePanel1.StyleMouseOver.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemHotText
        Me.ExpandablePanel1.TabIndex = 1154
        '
        '
        '
        Me.ExpandablePanel1.TitleStyle.Alignment = System.Drawing.StringAlignment.Center
        Me.ExpandablePanel1.TitleStyle.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.ExpandablePanel1.TitleStyle.BackColor2.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.ExpandablePanel1.TitleStyle.Border = DevComponents.DotNetBar.eBorderType.RaisedInner
        Me.ExpandablePanel1.TitleStyle.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.ExpandablePanel1.TitleStyle.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.ExpandablePanel1.TitleStyle.GradientAngle = 90
        Me.ExpandablePanel1.TitleText = "Title Bar"
        '
        'TimeSelector1
        '
        Me.TimeSelector1.AutoSize = True
        '
        '
        '
        Me.TimeSelector1.BackgroundStyle.Class = "ItemPanel"
        Me.TimeSelector1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TimeSelector1.ContainerControlProcessDialogKey = True
        Me.TimeSelector1.Location = New System.Drawing.Point(739, 402)
        Me.TimeSelector1.Name = "TimeSelector1"
        Me.TimeSelector1.Size = New System.Drawing.Size(252, 190)
        '
        'FormDesign
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(980, 460)
        Me.Controls.Add(Me.TimeSelector1)
        Me.Controls.Add(Me.ExpandablePanel1)
        Me.Controls.Add(Me.CollapsibleSplitContainer1)
        Me.Controls.Add(Me.stcOffice2007)
        Me.Controls.Add(Me.cboType)
        Me.Controls.Add(Me.TextBoxX2)
        Me.Controls.Add(Me.MaskedTextBoxAdv2)
        Me.Controls.Add(Me.MaskedTextBoxAdv1)
        Me.Controls.Add(Me.textBoxX4)
        Me.Controls.Add(Me.TextBoxX5)
        Me.Controls.Add(Me.TextBoxX6)
        Me.Controls.Add(Me.txtSearch)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.mtxtTIN)
        Me.Controls.Add(Me.IntegerInput1)
        Me.Controls.Add(Me.dtpDate)
        Me.Controls.Add(Me.DoubleInput1)
        Me.Controls.Add(Me.cmbSelect)
        Me.Controls.Add(Me.TextBoxX1)
        Me.Controls.Add(Me.Ssave)
        Me.Controls.Add(Me.Scancel)
        Me.Controls.Add(Me.Sadd)
        Me.Controls.Add(Me.ButtonX11)
        Me.Name = "FormDesign"
        Me.Text = "Form1"
        CType(Me.IntegerInput1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtpDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DoubleInput1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.stcOffice2007, System.ComponentModel.ISupportInitialize).EndInit()
        Me.stcOffice2007.ResumeLayout(False)
        Me.superTabControlPanel1.ResumeLayout(False)
        Me.superTabControlPanel7.ResumeLayout(False)
        CType(Me.CollapsibleSplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CollapsibleSplitContainer1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Ssave As DevComponents.DotNetBar.ButtonX
    Friend WithEvents Scancel As DevComponents.DotNetBar.ButtonX
    Friend WithEvents Sadd As DevComponents.DotNetBar.ButtonX
    Private WithEvents ButtonX11 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents MaskedTextBoxAdv2 As DevComponents.DotNetBar.Controls.MaskedTextBoxAdv
    Friend WithEvents MaskedTextBoxAdv1 As DevComponents.DotNetBar.Controls.MaskedTextBoxAdv
    Private WithEvents textBoxX4 As DevComponents.DotNetBar.Controls.TextBoxX
    Private WithEvents TextBoxX5 As DevComponents.DotNetBar.Controls.TextBoxX
    Private WithEvents TextBoxX6 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtSearch As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents mtxtTIN As DevComponents.DotNetBar.Controls.MaskedTextBoxAdv
    Friend WithEvents IntegerInput1 As DevComponents.Editors.IntegerInput
    Private WithEvents dtpDate As DevComponents.Editors.DateTimeAdv.DateTimeInput
    Friend WithEvents DoubleInput1 As DevComponents.Editors.DoubleInput
    Friend WithEvents cmbSelect As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents TextBoxX1 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents cboType As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents TextBoxX2 As DevComponents.DotNetBar.Controls.TextBoxX
    Private WithEvents stcOffice2007 As DevComponents.DotNetBar.SuperTabControl
    Friend WithEvents SuperTabControlPanel2 As DevComponents.DotNetBar.SuperTabControlPanel
    Friend WithEvents SuperTabItem2 As DevComponents.DotNetBar.SuperTabItem
    Private WithEvents superTabControlPanel1 As DevComponents.DotNetBar.SuperTabControlPanel
    Private WithEvents LabelX10 As DevComponents.DotNetBar.LabelX
    Private WithEvents labelX12 As DevComponents.DotNetBar.LabelX
    Private WithEvents superTabItem1 As DevComponents.DotNetBar.SuperTabItem
    Private WithEvents superTabControlPanel7 As DevComponents.DotNetBar.SuperTabControlPanel
    Private WithEvents LabelX11 As DevComponents.DotNetBar.LabelX
    Private WithEvents superTabItem7 As DevComponents.DotNetBar.SuperTabItem
    Friend WithEvents CollapsibleSplitContainer1 As DevComponents.DotNetBar.Controls.CollapsibleSplitContainer
    Friend WithEvents ExpandablePanel1 As DevComponents.DotNetBar.ExpandablePanel
    Friend WithEvents TimeSelector1 As DevComponents.Editors.DateTimeAdv.TimeSelector
End Class
