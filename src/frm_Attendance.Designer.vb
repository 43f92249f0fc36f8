<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_Attendance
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_Attendance))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.btnINOUT = New System.Windows.Forms.Button()
        Me.txt12 = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.txthrsTARHRS = New System.Windows.Forms.TextBox()
        Me.dtpBreakIn = New System.Windows.Forms.DateTimePicker()
        Me.dtpBreakOut = New System.Windows.Forms.DateTimePicker()
        Me.dtpWorkIn = New System.Windows.Forms.DateTimePicker()
        Me.dtpLateStart = New System.Windows.Forms.DateTimePicker()
        Me.dtpWorkOut = New System.Windows.Forms.DateTimePicker()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.dtpShiftIN = New System.Windows.Forms.DateTimePicker()
        Me.txtminsUT = New System.Windows.Forms.TextBox()
        Me.txthrsTAR = New System.Windows.Forms.TextBox()
        Me.txthrsUT = New System.Windows.Forms.TextBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.txtminsTAR = New System.Windows.Forms.TextBox()
        Me.dtpShiftOUT = New System.Windows.Forms.DateTimePicker()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txthrsBreak = New System.Windows.Forms.TextBox()
        Me.txtminsBreak = New System.Windows.Forms.TextBox()
        Me.txthrsOT = New System.Windows.Forms.TextBox()
        Me.txtminsOT = New System.Windows.Forms.TextBox()
        Me.txthrs = New System.Windows.Forms.TextBox()
        Me.txtmins = New System.Windows.Forms.TextBox()
        Me.btnMinMaxScreen = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.WCCamara1 = New WebCAM.WebCam()
        Me.txtRFID = New System.Windows.Forms.TextBox()
        Me.btnConnectRFID = New System.Windows.Forms.Button()
        Me.cboRFIDCon = New System.Windows.Forms.ComboBox()
        Me.lblNo = New System.Windows.Forms.Label()
        Me.lblname = New System.Windows.Forms.Label()
        Me.lblRemarks = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.lblmonth = New System.Windows.Forms.Label()
        Me.lbldate = New System.Windows.Forms.Label()
        Me.lblday = New System.Windows.Forms.Label()
        Me.lblhour = New System.Windows.Forms.Label()
        Me.lblyear = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.btnTimeOut = New System.Windows.Forms.Button()
        Me.btnTimeIn = New System.Windows.Forms.Button()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.picFromCam = New System.Windows.Forms.PictureBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.SerialPort1 = New System.IO.Ports.SerialPort(Me.components)
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.lvLogInOut = New System.Windows.Forms.ListView()
        Me.columnHeader6 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.columnHeader7 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.columnHeader9 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Panel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel5.SuspendLayout()
        CType(Me.picFromCam, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Controls.Add(Me.btnMinMaxScreen)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.btnClose)
        Me.Panel1.Controls.Add(Me.WCCamara1)
        Me.Panel1.Controls.Add(Me.txtRFID)
        Me.Panel1.Controls.Add(Me.btnConnectRFID)
        Me.Panel1.Controls.Add(Me.cboRFIDCon)
        Me.Panel1.Controls.Add(Me.lblNo)
        Me.Panel1.Controls.Add(Me.lblname)
        Me.Panel1.Controls.Add(Me.lblRemarks)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(500, 303)
        Me.Panel1.TabIndex = 0
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.DateTimePicker1)
        Me.GroupBox1.Controls.Add(Me.btnINOUT)
        Me.GroupBox1.Controls.Add(Me.txt12)
        Me.GroupBox1.Controls.Add(Me.Button2)
        Me.GroupBox1.Controls.Add(Me.txthrsTARHRS)
        Me.GroupBox1.Controls.Add(Me.dtpBreakIn)
        Me.GroupBox1.Controls.Add(Me.dtpBreakOut)
        Me.GroupBox1.Controls.Add(Me.dtpWorkIn)
        Me.GroupBox1.Controls.Add(Me.dtpLateStart)
        Me.GroupBox1.Controls.Add(Me.dtpWorkOut)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.dtpShiftIN)
        Me.GroupBox1.Controls.Add(Me.txtminsUT)
        Me.GroupBox1.Controls.Add(Me.txthrsTAR)
        Me.GroupBox1.Controls.Add(Me.txthrsUT)
        Me.GroupBox1.Controls.Add(Me.CheckBox2)
        Me.GroupBox1.Controls.Add(Me.txtminsTAR)
        Me.GroupBox1.Controls.Add(Me.dtpShiftOUT)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.CheckBox1)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.txthrsBreak)
        Me.GroupBox1.Controls.Add(Me.txtminsBreak)
        Me.GroupBox1.Controls.Add(Me.txthrsOT)
        Me.GroupBox1.Controls.Add(Me.txtminsOT)
        Me.GroupBox1.Controls.Add(Me.txthrs)
        Me.GroupBox1.Controls.Add(Me.txtmins)
        Me.GroupBox1.Location = New System.Drawing.Point(7, 74)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox1.Size = New System.Drawing.Size(243, 0)
        Me.GroupBox1.TabIndex = 1157
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "HideMe"
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.CustomFormat = "yyyy-MM-dd"
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker1.Location = New System.Drawing.Point(247, 7)
        Me.DateTimePicker1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(100, 22)
        Me.DateTimePicker1.TabIndex = 1158
        '
        'btnINOUT
        '
        Me.btnINOUT.Location = New System.Drawing.Point(260, 32)
        Me.btnINOUT.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.btnINOUT.Name = "btnINOUT"
        Me.btnINOUT.Size = New System.Drawing.Size(80, 26)
        Me.btnINOUT.TabIndex = 1167
        Me.btnINOUT.Text = "Update INOUT"
        Me.btnINOUT.UseVisualStyleBackColor = True
        '
        'txt12
        '
        Me.txt12.Location = New System.Drawing.Point(148, 258)
        Me.txt12.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txt12.Name = "txt12"
        Me.txt12.Size = New System.Drawing.Size(100, 22)
        Me.txt12.TabIndex = 1158
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(149, 137)
        Me.Button2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(80, 26)
        Me.Button2.TabIndex = 1156
        Me.Button2.Text = "Generate Compute"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'txthrsTARHRS
        '
        Me.txthrsTARHRS.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.txthrsTARHRS.Location = New System.Drawing.Point(201, 39)
        Me.txthrsTARHRS.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txthrsTARHRS.Name = "txthrsTARHRS"
        Me.txthrsTARHRS.Size = New System.Drawing.Size(47, 28)
        Me.txthrsTARHRS.TabIndex = 1159
        '
        'dtpBreakIn
        '
        Me.dtpBreakIn.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.dtpBreakIn.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.dtpBreakIn.Location = New System.Drawing.Point(4, 261)
        Me.dtpBreakIn.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.dtpBreakIn.Name = "dtpBreakIn"
        Me.dtpBreakIn.Size = New System.Drawing.Size(117, 28)
        Me.dtpBreakIn.TabIndex = 1166
        Me.dtpBreakIn.Value = New Date(2013, 4, 28, 13, 0, 0, 0)
        '
        'dtpBreakOut
        '
        Me.dtpBreakOut.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.dtpBreakOut.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.dtpBreakOut.Location = New System.Drawing.Point(4, 226)
        Me.dtpBreakOut.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.dtpBreakOut.Name = "dtpBreakOut"
        Me.dtpBreakOut.Size = New System.Drawing.Size(117, 28)
        Me.dtpBreakOut.TabIndex = 1165
        Me.dtpBreakOut.Value = New Date(2013, 4, 28, 12, 0, 0, 0)
        '
        'dtpWorkIn
        '
        Me.dtpWorkIn.CustomFormat = "h:mm:ss tt"
        Me.dtpWorkIn.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.dtpWorkIn.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpWorkIn.Location = New System.Drawing.Point(5, 32)
        Me.dtpWorkIn.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.dtpWorkIn.Name = "dtpWorkIn"
        Me.dtpWorkIn.Size = New System.Drawing.Size(116, 28)
        Me.dtpWorkIn.TabIndex = 1162
        Me.dtpWorkIn.Value = New Date(2013, 4, 28, 8, 30, 0, 0)
        '
        'dtpLateStart
        '
        Me.dtpLateStart.CalendarFont = New System.Drawing.Font("Calibri", 10.0!)
        Me.dtpLateStart.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.dtpLateStart.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.dtpLateStart.Location = New System.Drawing.Point(4, 191)
        Me.dtpLateStart.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.dtpLateStart.Name = "dtpLateStart"
        Me.dtpLateStart.Size = New System.Drawing.Size(117, 28)
        Me.dtpLateStart.TabIndex = 1164
        Me.dtpLateStart.Value = New Date(2013, 4, 28, 9, 1, 0, 0)
        '
        'dtpWorkOut
        '
        Me.dtpWorkOut.CustomFormat = "h:mm:ss tt"
        Me.dtpWorkOut.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.dtpWorkOut.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpWorkOut.Location = New System.Drawing.Point(5, 70)
        Me.dtpWorkOut.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.dtpWorkOut.Name = "dtpWorkOut"
        Me.dtpWorkOut.Size = New System.Drawing.Size(116, 28)
        Me.dtpWorkOut.TabIndex = 1161
        Me.dtpWorkOut.Value = New Date(2013, 4, 28, 18, 0, 0, 0)
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(131, 162)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(73, 17)
        Me.Label2.TabIndex = 1157
        Me.Label2.Text = "Undertime"
        '
        'dtpShiftIN
        '
        Me.dtpShiftIN.CalendarFont = New System.Drawing.Font("Calibri", 10.0!)
        Me.dtpShiftIN.CustomFormat = "hh:mm:ss:tt"
        Me.dtpShiftIN.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.dtpShiftIN.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.dtpShiftIN.Location = New System.Drawing.Point(5, 112)
        Me.dtpShiftIN.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.dtpShiftIN.Name = "dtpShiftIN"
        Me.dtpShiftIN.Size = New System.Drawing.Size(117, 28)
        Me.dtpShiftIN.TabIndex = 1163
        Me.dtpShiftIN.Value = New Date(2013, 4, 28, 9, 0, 0, 0)
        '
        'txtminsUT
        '
        Me.txtminsUT.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.txtminsUT.Location = New System.Drawing.Point(147, 215)
        Me.txtminsUT.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtminsUT.Name = "txtminsUT"
        Me.txtminsUT.Size = New System.Drawing.Size(47, 28)
        Me.txtminsUT.TabIndex = 741
        '
        'txthrsTAR
        '
        Me.txthrsTAR.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.txthrsTAR.Location = New System.Drawing.Point(149, 39)
        Me.txthrsTAR.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txthrsTAR.Name = "txthrsTAR"
        Me.txthrsTAR.Size = New System.Drawing.Size(41, 28)
        Me.txthrsTAR.TabIndex = 758
        '
        'txthrsUT
        '
        Me.txthrsUT.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.txthrsUT.Location = New System.Drawing.Point(147, 182)
        Me.txthrsUT.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txthrsUT.Name = "txthrsUT"
        Me.txthrsUT.Size = New System.Drawing.Size(47, 28)
        Me.txthrsUT.TabIndex = 741
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.BackColor = System.Drawing.Color.White
        Me.CheckBox2.Font = New System.Drawing.Font("Cambria", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox2.ForeColor = System.Drawing.Color.Black
        Me.CheckBox2.Location = New System.Drawing.Point(125, 78)
        Me.CheckBox2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox2.TabIndex = 1160
        Me.CheckBox2.UseVisualStyleBackColor = False
        '
        'txtminsTAR
        '
        Me.txtminsTAR.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.txtminsTAR.Location = New System.Drawing.Point(149, 73)
        Me.txtminsTAR.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtminsTAR.Name = "txtminsTAR"
        Me.txtminsTAR.Size = New System.Drawing.Size(99, 28)
        Me.txtminsTAR.TabIndex = 757
        '
        'dtpShiftOUT
        '
        Me.dtpShiftOUT.CalendarFont = New System.Drawing.Font("Calibri", 10.0!)
        Me.dtpShiftOUT.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.dtpShiftOUT.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.dtpShiftOUT.Location = New System.Drawing.Point(4, 146)
        Me.dtpShiftOUT.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.dtpShiftOUT.Name = "dtpShiftOUT"
        Me.dtpShiftOUT.Size = New System.Drawing.Size(117, 28)
        Me.dtpShiftOUT.TabIndex = 1158
        Me.dtpShiftOUT.Value = New Date(2013, 4, 28, 18, 0, 0, 0)
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(159, 20)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(71, 17)
        Me.Label3.TabIndex = 1157
        Me.Label3.Text = "Tardiness"
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox1.Font = New System.Drawing.Font("Cambria", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox1.ForeColor = System.Drawing.Color.Black
        Me.CheckBox1.Location = New System.Drawing.Point(125, 47)
        Me.CheckBox1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(18, 17)
        Me.CheckBox1.TabIndex = 1159
        Me.CheckBox1.UseVisualStyleBackColor = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.Color.Red
        Me.Label5.Location = New System.Drawing.Point(9, 20)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(82, 17)
        Me.Label5.TabIndex = 1157
        Me.Label5.Text = "TIME In/Out"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(285, 62)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(41, 17)
        Me.Label4.TabIndex = 1157
        Me.Label4.Text = "Work"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(204, 162)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(65, 17)
        Me.Label1.TabIndex = 1157
        Me.Label1.Text = "Overtime"
        '
        'txthrsBreak
        '
        Me.txthrsBreak.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.txthrsBreak.Location = New System.Drawing.Point(283, 162)
        Me.txthrsBreak.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txthrsBreak.Name = "txthrsBreak"
        Me.txthrsBreak.Size = New System.Drawing.Size(48, 28)
        Me.txthrsBreak.TabIndex = 741
        '
        'txtminsBreak
        '
        Me.txtminsBreak.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.txtminsBreak.Location = New System.Drawing.Point(283, 196)
        Me.txtminsBreak.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtminsBreak.Name = "txtminsBreak"
        Me.txtminsBreak.Size = New System.Drawing.Size(48, 28)
        Me.txtminsBreak.TabIndex = 741
        '
        'txthrsOT
        '
        Me.txthrsOT.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.txthrsOT.Location = New System.Drawing.Point(207, 182)
        Me.txthrsOT.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txthrsOT.Name = "txthrsOT"
        Me.txthrsOT.Size = New System.Drawing.Size(48, 28)
        Me.txthrsOT.TabIndex = 741
        '
        'txtminsOT
        '
        Me.txtminsOT.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.txtminsOT.Location = New System.Drawing.Point(207, 215)
        Me.txtminsOT.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtminsOT.Name = "txtminsOT"
        Me.txtminsOT.Size = New System.Drawing.Size(48, 28)
        Me.txtminsOT.TabIndex = 741
        '
        'txthrs
        '
        Me.txthrs.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.txthrs.Location = New System.Drawing.Point(287, 81)
        Me.txthrs.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txthrs.Name = "txthrs"
        Me.txthrs.Size = New System.Drawing.Size(44, 28)
        Me.txthrs.TabIndex = 741
        '
        'txtmins
        '
        Me.txtmins.Font = New System.Drawing.Font("Calibri", 10.0!)
        Me.txtmins.Location = New System.Drawing.Point(287, 116)
        Me.txtmins.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtmins.Name = "txtmins"
        Me.txtmins.Size = New System.Drawing.Size(44, 28)
        Me.txtmins.TabIndex = 742
        '
        'btnMinMaxScreen
        '
        Me.btnMinMaxScreen.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnMinMaxScreen.Location = New System.Drawing.Point(33, 0)
        Me.btnMinMaxScreen.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.btnMinMaxScreen.Name = "btnMinMaxScreen"
        Me.btnMinMaxScreen.Size = New System.Drawing.Size(35, 25)
        Me.btnMinMaxScreen.TabIndex = 1152
        Me.btnMinMaxScreen.Text = "-"
        Me.btnMinMaxScreen.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(129, -36)
        Me.Button1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(100, 28)
        Me.Button1.TabIndex = 1154
        Me.Button1.Text = "Mail"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnClose.Location = New System.Drawing.Point(1, 0)
        Me.btnClose.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(35, 25)
        Me.btnClose.TabIndex = 1150
        Me.btnClose.Text = "X"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'WCCamara1
        '
        Me.WCCamara1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.WCCamara1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.WCCamara1.Imagen = Nothing
        Me.WCCamara1.Location = New System.Drawing.Point(311, 11)
        Me.WCCamara1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.WCCamara1.MilisegundosCaptura = 100
        Me.WCCamara1.Name = "WCCamara1"
        Me.WCCamara1.Size = New System.Drawing.Size(177, 155)
        Me.WCCamara1.TabIndex = 1149
        '
        'txtRFID
        '
        Me.txtRFID.Location = New System.Drawing.Point(75, 3)
        Me.txtRFID.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.txtRFID.Name = "txtRFID"
        Me.txtRFID.Size = New System.Drawing.Size(99, 22)
        Me.txtRFID.TabIndex = 1144
        '
        'btnConnectRFID
        '
        Me.btnConnectRFID.Location = New System.Drawing.Point(182, 29)
        Me.btnConnectRFID.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.btnConnectRFID.Name = "btnConnectRFID"
        Me.btnConnectRFID.Size = New System.Drawing.Size(53, 25)
        Me.btnConnectRFID.TabIndex = 1145
        Me.btnConnectRFID.Text = "&CONFIG"
        Me.btnConnectRFID.UseVisualStyleBackColor = True
        '
        'cboRFIDCon
        '
        Me.cboRFIDCon.FormattingEnabled = True
        Me.cboRFIDCon.Items.AddRange(New Object() {"COM21"})
        Me.cboRFIDCon.Location = New System.Drawing.Point(75, 29)
        Me.cboRFIDCon.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cboRFIDCon.Name = "cboRFIDCon"
        Me.cboRFIDCon.Size = New System.Drawing.Size(99, 24)
        Me.cboRFIDCon.TabIndex = 1147
        '
        'lblNo
        '
        Me.lblNo.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lblNo.Font = New System.Drawing.Font("Calibri", 30.0!, System.Drawing.FontStyle.Bold)
        Me.lblNo.ForeColor = System.Drawing.Color.Orange
        Me.lblNo.Location = New System.Drawing.Point(0, 104)
        Me.lblNo.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblNo.Name = "lblNo"
        Me.lblNo.Size = New System.Drawing.Size(500, 66)
        Me.lblNo.TabIndex = 1142
        Me.lblNo.Text = "ID"
        Me.lblNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblname
        '
        Me.lblname.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lblname.Font = New System.Drawing.Font("Calibri", 20.0!, System.Drawing.FontStyle.Bold)
        Me.lblname.ForeColor = System.Drawing.Color.BlueViolet
        Me.lblname.Location = New System.Drawing.Point(0, 170)
        Me.lblname.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblname.Name = "lblname"
        Me.lblname.Size = New System.Drawing.Size(500, 69)
        Me.lblname.TabIndex = 1143
        Me.lblname.Text = "NAME"
        Me.lblname.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblRemarks
        '
        Me.lblRemarks.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lblRemarks.Font = New System.Drawing.Font("Calibri", 20.0!, System.Drawing.FontStyle.Bold)
        Me.lblRemarks.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.lblRemarks.Location = New System.Drawing.Point(0, 239)
        Me.lblRemarks.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblRemarks.Name = "lblRemarks"
        Me.lblRemarks.Size = New System.Drawing.Size(500, 64)
        Me.lblRemarks.TabIndex = 1141
        Me.lblRemarks.Text = "REMARKS"
        Me.lblRemarks.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel2.Controls.Add(Me.TableLayoutPanel2)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel2.Location = New System.Drawing.Point(500, 0)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(763, 750)
        Me.Panel2.TabIndex = 1
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 1
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.Panel4, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.TableLayoutPanel1, 0, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Panel5, 0, 0)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 3
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 43.5638!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 35.13209!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 21.3041!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(763, 750)
        Me.TableLayoutPanel2.TabIndex = 1154
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.White
        Me.Panel4.Controls.Add(Me.lblmonth)
        Me.Panel4.Controls.Add(Me.lbldate)
        Me.Panel4.Controls.Add(Me.lblday)
        Me.Panel4.Controls.Add(Me.lblhour)
        Me.Panel4.Controls.Add(Me.lblyear)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel4.Location = New System.Drawing.Point(4, 330)
        Me.Panel4.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(755, 255)
        Me.Panel4.TabIndex = 1155
        '
        'lblmonth
        '
        Me.lblmonth.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblmonth.Font = New System.Drawing.Font("Calibri", 30.0!, System.Drawing.FontStyle.Bold)
        Me.lblmonth.ForeColor = System.Drawing.Color.Black
        Me.lblmonth.Location = New System.Drawing.Point(91, 85)
        Me.lblmonth.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblmonth.Name = "lblmonth"
        Me.lblmonth.Size = New System.Drawing.Size(605, 60)
        Me.lblmonth.TabIndex = 591
        Me.lblmonth.Text = "Month"
        Me.lblmonth.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbldate
        '
        Me.lbldate.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lbldate.Font = New System.Drawing.Font("Calibri", 45.0!, System.Drawing.FontStyle.Bold)
        Me.lbldate.ForeColor = System.Drawing.Color.Black
        Me.lbldate.Location = New System.Drawing.Point(87, 145)
        Me.lbldate.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lbldate.Name = "lbldate"
        Me.lbldate.Size = New System.Drawing.Size(619, 87)
        Me.lbldate.TabIndex = 590
        Me.lbldate.Text = "Date"
        Me.lbldate.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblday
        '
        Me.lblday.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblday.Font = New System.Drawing.Font("Calibri", 18.0!, System.Drawing.FontStyle.Bold)
        Me.lblday.ForeColor = System.Drawing.Color.Black
        Me.lblday.Location = New System.Drawing.Point(75, -20)
        Me.lblday.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblday.Name = "lblday"
        Me.lblday.Size = New System.Drawing.Size(631, 50)
        Me.lblday.TabIndex = 593
        Me.lblday.Text = "Day"
        Me.lblday.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblhour
        '
        Me.lblhour.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblhour.Font = New System.Drawing.Font("Calibri", 25.0!, System.Drawing.FontStyle.Bold)
        Me.lblhour.ForeColor = System.Drawing.Color.Black
        Me.lblhour.Location = New System.Drawing.Point(75, 31)
        Me.lblhour.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblhour.Name = "lblhour"
        Me.lblhour.Size = New System.Drawing.Size(631, 50)
        Me.lblhour.TabIndex = 594
        Me.lblhour.Text = "Hour"
        Me.lblhour.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblyear
        '
        Me.lblyear.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblyear.Font = New System.Drawing.Font("Calibri", 20.0!, System.Drawing.FontStyle.Bold)
        Me.lblyear.ForeColor = System.Drawing.Color.Black
        Me.lblyear.Location = New System.Drawing.Point(87, 233)
        Me.lblyear.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblyear.Name = "lblyear"
        Me.lblyear.Size = New System.Drawing.Size(613, 41)
        Me.lblyear.TabIndex = 592
        Me.lblyear.Text = "Year"
        Me.lblyear.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.btnTimeOut, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.btnTimeIn, 0, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(4, 593)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(755, 153)
        Me.TableLayoutPanel1.TabIndex = 1153
        '
        'btnTimeOut
        '
        Me.btnTimeOut.BackColor = System.Drawing.Color.LightGray
        Me.btnTimeOut.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnTimeOut.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnTimeOut.Enabled = False
        Me.btnTimeOut.Font = New System.Drawing.Font("Calibri", 17.0!)
        Me.btnTimeOut.Location = New System.Drawing.Point(381, 4)
        Me.btnTimeOut.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.btnTimeOut.Name = "btnTimeOut"
        Me.btnTimeOut.Size = New System.Drawing.Size(370, 145)
        Me.btnTimeOut.TabIndex = 1150
        Me.btnTimeOut.Text = "TIME OUT"
        Me.btnTimeOut.UseVisualStyleBackColor = False
        '
        'btnTimeIn
        '
        Me.btnTimeIn.BackColor = System.Drawing.Color.LightGray
        Me.btnTimeIn.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnTimeIn.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnTimeIn.Enabled = False
        Me.btnTimeIn.Font = New System.Drawing.Font("Calibri", 17.0!)
        Me.btnTimeIn.Location = New System.Drawing.Point(4, 4)
        Me.btnTimeIn.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.btnTimeIn.Name = "btnTimeIn"
        Me.btnTimeIn.Size = New System.Drawing.Size(369, 145)
        Me.btnTimeIn.TabIndex = 1149
        Me.btnTimeIn.Text = "TIME IN"
        Me.btnTimeIn.UseVisualStyleBackColor = False
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.White
        Me.Panel5.Controls.Add(Me.picFromCam)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel5.Location = New System.Drawing.Point(4, 4)
        Me.Panel5.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(755, 318)
        Me.Panel5.TabIndex = 1156
        '
        'picFromCam
        '
        Me.picFromCam.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picFromCam.Location = New System.Drawing.Point(131, 4)
        Me.picFromCam.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.picFromCam.Name = "picFromCam"
        Me.picFromCam.Size = New System.Drawing.Size(513, 314)
        Me.picFromCam.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picFromCam.TabIndex = 1149
        Me.picFromCam.TabStop = False
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        '
        'Timer2
        '
        Me.Timer2.Interval = 1000
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.lvLogInOut)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(0, 303)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(500, 447)
        Me.Panel3.TabIndex = 2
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
        Me.lvLogInOut.Location = New System.Drawing.Point(0, 0)
        Me.lvLogInOut.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.lvLogInOut.Name = "lvLogInOut"
        Me.lvLogInOut.Size = New System.Drawing.Size(500, 447)
        Me.lvLogInOut.TabIndex = 1135
        Me.lvLogInOut.UseCompatibleStateImageBehavior = False
        Me.lvLogInOut.View = System.Windows.Forms.View.Details
        '
        'columnHeader6
        '
        Me.columnHeader6.Text = "EMPLOYEE INFO"
        Me.columnHeader6.Width = 400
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
        Me.columnHeader9.Width = 150
        '
        'frm_Attendance
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1263, 750)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Name = "frm_Attendance"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "frm_Attendance"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        CType(Me.picFromCam, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents lblRemarks As System.Windows.Forms.Label
    Friend WithEvents lblname As System.Windows.Forms.Label
    Friend WithEvents lblNo As System.Windows.Forms.Label
    Friend WithEvents lblmonth As System.Windows.Forms.Label
    Friend WithEvents lbldate As System.Windows.Forms.Label
    Friend WithEvents lblhour As System.Windows.Forms.Label
    Friend WithEvents lblday As System.Windows.Forms.Label
    Friend WithEvents txtRFID As System.Windows.Forms.TextBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents cboRFIDCon As System.Windows.Forms.ComboBox
    Friend WithEvents SerialPort1 As System.IO.Ports.SerialPort
    Friend WithEvents btnConnectRFID As System.Windows.Forms.Button
    Friend WithEvents picFromCam As System.Windows.Forms.PictureBox
    Friend WithEvents WCCamara1 As WebCAM.WebCam
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents lvLogInOut As System.Windows.Forms.ListView
    Friend WithEvents columnHeader6 As System.Windows.Forms.ColumnHeader
    Friend WithEvents columnHeader7 As System.Windows.Forms.ColumnHeader
    Friend WithEvents columnHeader9 As System.Windows.Forms.ColumnHeader
    Friend WithEvents btnMinMaxScreen As System.Windows.Forms.Button
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents btnTimeOut As System.Windows.Forms.Button
    Friend WithEvents btnTimeIn As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txthrsTARHRS As System.Windows.Forms.TextBox
    Friend WithEvents dtpBreakIn As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpBreakOut As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpWorkIn As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpLateStart As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpWorkOut As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents dtpShiftIN As System.Windows.Forms.DateTimePicker
    Friend WithEvents txtminsUT As System.Windows.Forms.TextBox
    Friend WithEvents txthrsTAR As System.Windows.Forms.TextBox
    Friend WithEvents txthrsUT As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents txtminsTAR As System.Windows.Forms.TextBox
    Friend WithEvents dtpShiftOUT As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txthrsOT As System.Windows.Forms.TextBox
    Friend WithEvents txtminsOT As System.Windows.Forms.TextBox
    Friend WithEvents txthrs As System.Windows.Forms.TextBox
    Friend WithEvents txtmins As System.Windows.Forms.TextBox
    Friend WithEvents txt12 As System.Windows.Forms.TextBox
    Friend WithEvents lblyear As System.Windows.Forms.Label
    Friend WithEvents txthrsBreak As System.Windows.Forms.TextBox
    Friend WithEvents txtminsBreak As System.Windows.Forms.TextBox
    Friend WithEvents btnINOUT As System.Windows.Forms.Button
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
End Class
