<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_attendanceNew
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
        Me.components = New System.ComponentModel.Container()
        Dim ClockStyleData1 As DevComponents.DotNetBar.Controls.ClockStyleData = New DevComponents.DotNetBar.Controls.ClockStyleData()
        Dim ColorData1 As DevComponents.DotNetBar.Controls.ColorData = New DevComponents.DotNetBar.Controls.ColorData()
        Dim ColorData2 As DevComponents.DotNetBar.Controls.ColorData = New DevComponents.DotNetBar.Controls.ColorData()
        Dim ColorData3 As DevComponents.DotNetBar.Controls.ColorData = New DevComponents.DotNetBar.Controls.ColorData()
        Dim ClockHandStyleData1 As DevComponents.DotNetBar.Controls.ClockHandStyleData = New DevComponents.DotNetBar.Controls.ClockHandStyleData()
        Dim ColorData4 As DevComponents.DotNetBar.Controls.ColorData = New DevComponents.DotNetBar.Controls.ColorData()
        Dim ColorData5 As DevComponents.DotNetBar.Controls.ColorData = New DevComponents.DotNetBar.Controls.ColorData()
        Dim ClockHandStyleData2 As DevComponents.DotNetBar.Controls.ClockHandStyleData = New DevComponents.DotNetBar.Controls.ClockHandStyleData()
        Dim ColorData6 As DevComponents.DotNetBar.Controls.ColorData = New DevComponents.DotNetBar.Controls.ColorData()
        Dim ClockHandStyleData3 As DevComponents.DotNetBar.Controls.ClockHandStyleData = New DevComponents.DotNetBar.Controls.ClockHandStyleData()
        Dim ColorData7 As DevComponents.DotNetBar.Controls.ColorData = New DevComponents.DotNetBar.Controls.ColorData()
        Dim ColorData8 As DevComponents.DotNetBar.Controls.ColorData = New DevComponents.DotNetBar.Controls.ColorData()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.PanelLeft = New System.Windows.Forms.Panel()
        Me.lvLogInOut = New System.Windows.Forms.ListView()
        Me.columnHeader6 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.columnHeader7 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.columnHeader9 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lblStatus = New System.Windows.Forms.Label()
        Me.cboSMSCon = New System.Windows.Forms.ComboBox()
        Me.lblSMSPort = New System.Windows.Forms.Label()
        Me.txtRFID = New System.Windows.Forms.TextBox()
        Me.btnConnectRFID = New System.Windows.Forms.Button()
        Me.cboINOUT = New System.Windows.Forms.ComboBox()
        Me.cboRFIDCon = New System.Windows.Forms.ComboBox()
        Me.lblNo = New System.Windows.Forms.Label()
        Me.lblname = New System.Windows.Forms.Label()
        Me.picFromCam = New System.Windows.Forms.PictureBox()
        Me.lblRemarks = New System.Windows.Forms.Label()
        Me.lblDateTime = New System.Windows.Forms.Label()
        Me.PanelRight = New System.Windows.Forms.Panel()
        Me.AnalogClockControl1 = New DevComponents.DotNetBar.Controls.AnalogClockControl()
        Me.lblmonth = New System.Windows.Forms.Label()
        Me.lbldate = New System.Windows.Forms.Label()
        Me.lblday = New System.Windows.Forms.Label()
        Me.lblhour = New System.Windows.Forms.Label()
        Me.lblyear = New System.Windows.Forms.Label()
        Me.btnMinMaxScreen = New System.Windows.Forms.Button()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.SerialPort1 = New System.IO.Ports.SerialPort(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.PanelLeft.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.picFromCam, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelRight.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 60.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.PanelLeft, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.PanelRight, 1, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(985, 653)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'PanelLeft
        '
        Me.PanelLeft.Controls.Add(Me.lvLogInOut)
        Me.PanelLeft.Controls.Add(Me.Panel1)
        Me.PanelLeft.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelLeft.Location = New System.Drawing.Point(3, 3)
        Me.PanelLeft.Name = "PanelLeft"
        Me.PanelLeft.Size = New System.Drawing.Size(585, 647)
        Me.PanelLeft.TabIndex = 1
        '
        'lvLogInOut
        '
        Me.lvLogInOut.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.lvLogInOut.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lvLogInOut.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.columnHeader6, Me.columnHeader7, Me.columnHeader9})
        Me.lvLogInOut.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lvLogInOut.Font = New System.Drawing.Font("Calibri", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lvLogInOut.FullRowSelect = True
        Me.lvLogInOut.GridLines = True
        Me.lvLogInOut.Location = New System.Drawing.Point(0, 378)
        Me.lvLogInOut.Margin = New System.Windows.Forms.Padding(4)
        Me.lvLogInOut.Name = "lvLogInOut"
        Me.lvLogInOut.Size = New System.Drawing.Size(585, 269)
        Me.lvLogInOut.TabIndex = 1136
        Me.lvLogInOut.UseCompatibleStateImageBehavior = False
        Me.lvLogInOut.View = System.Windows.Forms.View.Details
        '
        'columnHeader6
        '
        Me.columnHeader6.Text = "INFORMATIONS"
        Me.columnHeader6.Width = 300
        '
        'columnHeader7
        '
        Me.columnHeader7.Text = "TIME"
        Me.columnHeader7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.columnHeader7.Width = 150
        '
        'columnHeader9
        '
        Me.columnHeader9.Text = "ACTION"
        Me.columnHeader9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.columnHeader9.Width = 120
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.lblNo)
        Me.Panel1.Controls.Add(Me.lblname)
        Me.Panel1.Controls.Add(Me.picFromCam)
        Me.Panel1.Controls.Add(Me.lblRemarks)
        Me.Panel1.Controls.Add(Me.lblDateTime)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(585, 378)
        Me.Panel1.TabIndex = 1137
        '
        'lblStatus
        '
        Me.lblStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatus.ForeColor = System.Drawing.Color.Black
        Me.lblStatus.Location = New System.Drawing.Point(28, 161)
        Me.lblStatus.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(71, 16)
        Me.lblStatus.TabIndex = 1157
        Me.lblStatus.Text = "Status"
        Me.lblStatus.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cboSMSCon
        '
        Me.cboSMSCon.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSMSCon.FormattingEnabled = True
        Me.cboSMSCon.Location = New System.Drawing.Point(0, 111)
        Me.cboSMSCon.Margin = New System.Windows.Forms.Padding(4)
        Me.cboSMSCon.Name = "cboSMSCon"
        Me.cboSMSCon.Size = New System.Drawing.Size(99, 24)
        Me.cboSMSCon.TabIndex = 1156
        '
        'lblSMSPort
        '
        Me.lblSMSPort.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSMSPort.ForeColor = System.Drawing.Color.Black
        Me.lblSMSPort.Location = New System.Drawing.Point(0, 145)
        Me.lblSMSPort.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblSMSPort.Name = "lblSMSPort"
        Me.lblSMSPort.Size = New System.Drawing.Size(117, 16)
        Me.lblSMSPort.TabIndex = 1155
        Me.lblSMSPort.Text = "COMPORT"
        '
        'txtRFID
        '
        Me.txtRFID.Location = New System.Drawing.Point(0, 29)
        Me.txtRFID.Margin = New System.Windows.Forms.Padding(4)
        Me.txtRFID.Name = "txtRFID"
        Me.txtRFID.Size = New System.Drawing.Size(99, 22)
        Me.txtRFID.TabIndex = 1152
        '
        'btnConnectRFID
        '
        Me.btnConnectRFID.Location = New System.Drawing.Point(0, 78)
        Me.btnConnectRFID.Margin = New System.Windows.Forms.Padding(4)
        Me.btnConnectRFID.Name = "btnConnectRFID"
        Me.btnConnectRFID.Size = New System.Drawing.Size(99, 25)
        Me.btnConnectRFID.TabIndex = 1153
        Me.btnConnectRFID.Text = "&CONFIG"
        Me.btnConnectRFID.UseVisualStyleBackColor = True
        '
        'cboINOUT
        '
        Me.cboINOUT.FormattingEnabled = True
        Me.cboINOUT.Items.AddRange(New Object() {"IN", "OUT"})
        Me.cboINOUT.Location = New System.Drawing.Point(0, 5)
        Me.cboINOUT.Margin = New System.Windows.Forms.Padding(4)
        Me.cboINOUT.Name = "cboINOUT"
        Me.cboINOUT.Size = New System.Drawing.Size(99, 24)
        Me.cboINOUT.TabIndex = 1154
        '
        'cboRFIDCon
        '
        Me.cboRFIDCon.FormattingEnabled = True
        Me.cboRFIDCon.Items.AddRange(New Object() {"COM21"})
        Me.cboRFIDCon.Location = New System.Drawing.Point(0, 51)
        Me.cboRFIDCon.Margin = New System.Windows.Forms.Padding(4)
        Me.cboRFIDCon.Name = "cboRFIDCon"
        Me.cboRFIDCon.Size = New System.Drawing.Size(99, 24)
        Me.cboRFIDCon.TabIndex = 1154
        '
        'lblNo
        '
        Me.lblNo.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lblNo.Font = New System.Drawing.Font("Calibri", 20.0!, System.Drawing.FontStyle.Bold)
        Me.lblNo.ForeColor = System.Drawing.Color.Orange
        Me.lblNo.Location = New System.Drawing.Point(0, 211)
        Me.lblNo.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblNo.Name = "lblNo"
        Me.lblNo.Size = New System.Drawing.Size(585, 39)
        Me.lblNo.TabIndex = 1145
        Me.lblNo.Text = "ID"
        Me.lblNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblname
        '
        Me.lblname.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lblname.Font = New System.Drawing.Font("Calibri", 20.0!, System.Drawing.FontStyle.Bold)
        Me.lblname.ForeColor = System.Drawing.Color.BlueViolet
        Me.lblname.Location = New System.Drawing.Point(0, 250)
        Me.lblname.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblname.Name = "lblname"
        Me.lblname.Size = New System.Drawing.Size(585, 49)
        Me.lblname.TabIndex = 1146
        Me.lblname.Text = "NAME"
        Me.lblname.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'picFromCam
        '
        Me.picFromCam.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.picFromCam.Location = New System.Drawing.Point(180, 10)
        Me.picFromCam.Margin = New System.Windows.Forms.Padding(4)
        Me.picFromCam.Name = "picFromCam"
        Me.picFromCam.Size = New System.Drawing.Size(213, 196)
        Me.picFromCam.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picFromCam.TabIndex = 1150
        Me.picFromCam.TabStop = False
        '
        'lblRemarks
        '
        Me.lblRemarks.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lblRemarks.Font = New System.Drawing.Font("Calibri", 20.0!, System.Drawing.FontStyle.Bold)
        Me.lblRemarks.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.lblRemarks.Location = New System.Drawing.Point(0, 299)
        Me.lblRemarks.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblRemarks.Name = "lblRemarks"
        Me.lblRemarks.Size = New System.Drawing.Size(585, 48)
        Me.lblRemarks.TabIndex = 1144
        Me.lblRemarks.Text = "REMARKS"
        Me.lblRemarks.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDateTime
        '
        Me.lblDateTime.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lblDateTime.Font = New System.Drawing.Font("Calibri", 15.0!, System.Drawing.FontStyle.Bold)
        Me.lblDateTime.ForeColor = System.Drawing.Color.Black
        Me.lblDateTime.Location = New System.Drawing.Point(0, 347)
        Me.lblDateTime.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblDateTime.Name = "lblDateTime"
        Me.lblDateTime.Size = New System.Drawing.Size(585, 31)
        Me.lblDateTime.TabIndex = 1151
        Me.lblDateTime.Text = "DateTime"
        Me.lblDateTime.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PanelRight
        '
        Me.PanelRight.Controls.Add(Me.AnalogClockControl1)
        Me.PanelRight.Controls.Add(Me.lblmonth)
        Me.PanelRight.Controls.Add(Me.lbldate)
        Me.PanelRight.Controls.Add(Me.lblday)
        Me.PanelRight.Controls.Add(Me.lblhour)
        Me.PanelRight.Controls.Add(Me.lblyear)
        Me.PanelRight.Controls.Add(Me.btnMinMaxScreen)
        Me.PanelRight.Controls.Add(Me.btnClose)
        Me.PanelRight.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelRight.Location = New System.Drawing.Point(594, 3)
        Me.PanelRight.Name = "PanelRight"
        Me.PanelRight.Size = New System.Drawing.Size(388, 647)
        Me.PanelRight.TabIndex = 0
        '
        'AnalogClockControl1
        '
        Me.AnalogClockControl1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.AnalogClockControl1.ClockStyle = CType(2, DevComponents.DotNetBar.Controls.eClockStyles)
        ColorData1.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        ColorData1.BrushAngle = 90.0!
        ColorData1.BrushSBSScale = 1.0!
        ColorData1.BrushType = CType(1, DevComponents.DotNetBar.Controls.eBrushTypes)
        ColorData1.Color1 = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        ColorData1.Color2 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        ClockStyleData1.BezelColor = ColorData1
        ColorData2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        ColorData2.BorderWidth = 0.01!
        ColorData2.BrushSBSScale = 1.0!
        ColorData2.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        ColorData2.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        ClockStyleData1.CapColor = ColorData2
        ClockStyleData1.CapSize = 0.1!
        ColorData3.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        ColorData3.BrushAngle = 90.0!
        ColorData3.BrushSBSScale = 1.0!
        ColorData3.BrushType = CType(2, DevComponents.DotNetBar.Controls.eBrushTypes)
        ColorData3.Color1 = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(225, Byte), Integer))
        ColorData3.Color2 = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        ClockStyleData1.FaceColor = ColorData3
        ClockStyleData1.GlassAngle = 0
        ColorData4.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        ColorData4.BorderWidth = 0.01!
        ColorData4.BrushAngle = 90.0!
        ColorData4.BrushSBSScale = 1.0!
        ColorData4.BrushType = CType(1, DevComponents.DotNetBar.Controls.eBrushTypes)
        ColorData4.Color1 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        ColorData4.Color2 = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        ClockHandStyleData1.HandColor = ColorData4
        ClockHandStyleData1.HandStyle = CType(2, DevComponents.DotNetBar.Controls.eHandStyles)
        ClockHandStyleData1.Length = 0.45!
        ClockHandStyleData1.Width = 0.175!
        ClockStyleData1.HourHandStyle = ClockHandStyleData1
        ColorData5.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        ColorData5.BorderWidth = 0.01!
        ColorData5.BrushSBSScale = 1.0!
        ColorData5.Color1 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        ColorData5.Color2 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        ClockStyleData1.LargeTickColor = ColorData5
        ClockStyleData1.LargeTickWidth = 0.01!
        ColorData6.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        ColorData6.BorderWidth = 0.01!
        ColorData6.BrushAngle = 90.0!
        ColorData6.BrushSBSScale = 1.0!
        ColorData6.BrushType = CType(1, DevComponents.DotNetBar.Controls.eBrushTypes)
        ColorData6.Color1 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        ColorData6.Color2 = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer))
        ClockHandStyleData2.HandColor = ColorData6
        ClockHandStyleData2.HandStyle = CType(2, DevComponents.DotNetBar.Controls.eHandStyles)
        ClockHandStyleData2.Length = 0.75!
        ClockHandStyleData2.Width = 0.175!
        ClockStyleData1.MinuteHandStyle = ClockHandStyleData2
        ClockStyleData1.NumberColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        ClockStyleData1.NumberFont = New System.Drawing.Font("Trebuchet MS", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        ClockHandStyleData3.DrawOverCap = True
        ColorData7.BorderColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        ColorData7.BorderWidth = 0.01!
        ColorData7.BrushSBSScale = 1.0!
        ColorData7.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        ColorData7.Color2 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        ClockHandStyleData3.HandColor = ColorData7
        ClockHandStyleData3.HandStyle = CType(3, DevComponents.DotNetBar.Controls.eHandStyles)
        ClockHandStyleData3.Length = 0.9!
        ClockHandStyleData3.Width = 0.01!
        ClockStyleData1.SecondHandStyle = ClockHandStyleData3
        ColorData8.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        ColorData8.BorderWidth = 0.01!
        ColorData8.BrushSBSScale = 1.0!
        ColorData8.Color1 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        ColorData8.Color2 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        ClockStyleData1.SmallTickColor = ColorData8
        ClockStyleData1.SmallTickLength = 0.01!
        ClockStyleData1.SmallTickWidth = 0.01!
        ClockStyleData1.Style = CType(2, DevComponents.DotNetBar.Controls.eClockStyles)
        Me.AnalogClockControl1.ClockStyleData = ClockStyleData1
        Me.AnalogClockControl1.IndicatorStyle = CType(1, DevComponents.DotNetBar.Controls.eClockIndicatorStyles)
        Me.AnalogClockControl1.Location = New System.Drawing.Point(25, 8)
        Me.AnalogClockControl1.Name = "AnalogClockControl1"
        Me.AnalogClockControl1.Size = New System.Drawing.Size(338, 338)
        Me.AnalogClockControl1.TabIndex = 52
        Me.AnalogClockControl1.Text = "AnalogClockControl1"
        Me.AnalogClockControl1.Value = New Date(2016, 8, 28, 22, 20, 54, 689)
        '
        'lblmonth
        '
        Me.lblmonth.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblmonth.Font = New System.Drawing.Font("Calibri", 30.0!, System.Drawing.FontStyle.Bold)
        Me.lblmonth.ForeColor = System.Drawing.Color.Black
        Me.lblmonth.Location = New System.Drawing.Point(-104, 496)
        Me.lblmonth.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblmonth.Name = "lblmonth"
        Me.lblmonth.Size = New System.Drawing.Size(605, 60)
        Me.lblmonth.TabIndex = 1158
        Me.lblmonth.Text = "Month"
        Me.lblmonth.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbldate
        '
        Me.lbldate.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lbldate.Font = New System.Drawing.Font("Calibri", 45.0!, System.Drawing.FontStyle.Bold)
        Me.lbldate.ForeColor = System.Drawing.Color.Black
        Me.lbldate.Location = New System.Drawing.Point(-108, 558)
        Me.lbldate.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbldate.Name = "lbldate"
        Me.lbldate.Size = New System.Drawing.Size(619, 87)
        Me.lbldate.TabIndex = 1157
        Me.lbldate.Text = "Date"
        Me.lbldate.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblday
        '
        Me.lblday.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblday.Font = New System.Drawing.Font("Calibri", 18.0!, System.Drawing.FontStyle.Bold)
        Me.lblday.ForeColor = System.Drawing.Color.Black
        Me.lblday.Location = New System.Drawing.Point(-120, 393)
        Me.lblday.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblday.Name = "lblday"
        Me.lblday.Size = New System.Drawing.Size(631, 50)
        Me.lblday.TabIndex = 1160
        Me.lblday.Text = "Day"
        Me.lblday.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblhour
        '
        Me.lblhour.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblhour.Font = New System.Drawing.Font("Calibri", 25.0!, System.Drawing.FontStyle.Bold)
        Me.lblhour.ForeColor = System.Drawing.Color.Black
        Me.lblhour.Location = New System.Drawing.Point(-120, 444)
        Me.lblhour.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblhour.Name = "lblhour"
        Me.lblhour.Size = New System.Drawing.Size(631, 50)
        Me.lblhour.TabIndex = 1161
        Me.lblhour.Text = "Hour"
        Me.lblhour.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblyear
        '
        Me.lblyear.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblyear.Font = New System.Drawing.Font("Calibri", 20.0!, System.Drawing.FontStyle.Bold)
        Me.lblyear.ForeColor = System.Drawing.Color.Black
        Me.lblyear.Location = New System.Drawing.Point(-108, 646)
        Me.lblyear.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblyear.Name = "lblyear"
        Me.lblyear.Size = New System.Drawing.Size(613, 41)
        Me.lblyear.TabIndex = 1159
        Me.lblyear.Text = "Year"
        Me.lblyear.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnMinMaxScreen
        '
        Me.btnMinMaxScreen.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnMinMaxScreen.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnMinMaxScreen.Location = New System.Drawing.Point(319, 4)
        Me.btnMinMaxScreen.Margin = New System.Windows.Forms.Padding(4)
        Me.btnMinMaxScreen.Name = "btnMinMaxScreen"
        Me.btnMinMaxScreen.Size = New System.Drawing.Size(35, 25)
        Me.btnMinMaxScreen.TabIndex = 1156
        Me.btnMinMaxScreen.Text = "-"
        Me.btnMinMaxScreen.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnClose.Location = New System.Drawing.Point(351, 4)
        Me.btnClose.Margin = New System.Windows.Forms.Padding(4)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(35, 25)
        Me.btnClose.TabIndex = 1155
        Me.btnClose.Text = "X"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        '
        'Timer2
        '
        Me.Timer2.Interval = 1000
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.cboINOUT)
        Me.Panel2.Controls.Add(Me.lblStatus)
        Me.Panel2.Controls.Add(Me.cboRFIDCon)
        Me.Panel2.Controls.Add(Me.cboSMSCon)
        Me.Panel2.Controls.Add(Me.btnConnectRFID)
        Me.Panel2.Controls.Add(Me.lblSMSPort)
        Me.Panel2.Controls.Add(Me.txtRFID)
        Me.Panel2.Location = New System.Drawing.Point(11, 13)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(115, 195)
        Me.Panel2.TabIndex = 1158
        '
        'frm_attendanceNew
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(985, 653)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Name = "frm_attendanceNew"
        Me.Text = "frm_attendanceNew"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.PanelLeft.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        CType(Me.picFromCam, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelRight.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents PanelRight As System.Windows.Forms.Panel
    Friend WithEvents PanelLeft As System.Windows.Forms.Panel
    Friend WithEvents lvLogInOut As System.Windows.Forms.ListView
    Friend WithEvents columnHeader6 As System.Windows.Forms.ColumnHeader
    Friend WithEvents columnHeader7 As System.Windows.Forms.ColumnHeader
    Friend WithEvents columnHeader9 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lblNo As System.Windows.Forms.Label
    Friend WithEvents lblname As System.Windows.Forms.Label
    Friend WithEvents lblRemarks As System.Windows.Forms.Label
    Friend WithEvents picFromCam As System.Windows.Forms.PictureBox
    Friend WithEvents lblDateTime As System.Windows.Forms.Label
    Friend WithEvents txtRFID As System.Windows.Forms.TextBox
    Friend WithEvents btnConnectRFID As System.Windows.Forms.Button
    Friend WithEvents cboRFIDCon As System.Windows.Forms.ComboBox
    Friend WithEvents btnMinMaxScreen As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents lblmonth As System.Windows.Forms.Label
    Friend WithEvents lbldate As System.Windows.Forms.Label
    Friend WithEvents lblday As System.Windows.Forms.Label
    Friend WithEvents lblhour As System.Windows.Forms.Label
    Friend WithEvents lblyear As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents SerialPort1 As System.IO.Ports.SerialPort
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents cboINOUT As System.Windows.Forms.ComboBox
    Friend WithEvents AnalogClockControl1 As DevComponents.DotNetBar.Controls.AnalogClockControl
    Friend WithEvents lblStatus As System.Windows.Forms.Label
    Friend WithEvents cboSMSCon As System.Windows.Forms.ComboBox
    Friend WithEvents lblSMSPort As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
End Class
