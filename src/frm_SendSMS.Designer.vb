<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_SendSMS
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_SendSMS))
        Me.lblSMSPort = New System.Windows.Forms.Label()
        Me.txtContact = New System.Windows.Forms.TextBox()
        Me.btnSend = New System.Windows.Forms.Button()
        Me.cboSMSCon = New System.Windows.Forms.ComboBox()
        Me.lblStatus = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.txtMsg = New System.Windows.Forms.TextBox()
        Me.lblLenght = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.chkAll = New System.Windows.Forms.CheckBox()
        Me.chkManual = New System.Windows.Forms.CheckBox()
        Me.chkSelected = New System.Windows.Forms.CheckBox()
        Me.cboName = New System.Windows.Forms.ComboBox()
        Me.SerialPort1 = New System.IO.Ports.SerialPort(Me.components)
        Me.SuspendLayout()
        '
        'lblSMSPort
        '
        Me.lblSMSPort.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblSMSPort.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSMSPort.ForeColor = System.Drawing.Color.Black
        Me.lblSMSPort.Location = New System.Drawing.Point(18, 42)
        Me.lblSMSPort.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblSMSPort.Name = "lblSMSPort"
        Me.lblSMSPort.Size = New System.Drawing.Size(117, 16)
        Me.lblSMSPort.TabIndex = 17
        Me.lblSMSPort.Text = "COMPORT"
        '
        'txtContact
        '
        Me.txtContact.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtContact.Location = New System.Drawing.Point(18, 177)
        Me.txtContact.Margin = New System.Windows.Forms.Padding(4)
        Me.txtContact.Name = "txtContact"
        Me.txtContact.Size = New System.Drawing.Size(264, 22)
        Me.txtContact.TabIndex = 18
        '
        'btnSend
        '
        Me.btnSend.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnSend.Location = New System.Drawing.Point(209, 363)
        Me.btnSend.Margin = New System.Windows.Forms.Padding(4)
        Me.btnSend.Name = "btnSend"
        Me.btnSend.Size = New System.Drawing.Size(76, 28)
        Me.btnSend.TabIndex = 20
        Me.btnSend.Text = "Send"
        Me.btnSend.UseVisualStyleBackColor = True
        '
        'cboSMSCon
        '
        Me.cboSMSCon.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.cboSMSCon.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSMSCon.FormattingEnabled = True
        Me.cboSMSCon.Location = New System.Drawing.Point(18, 8)
        Me.cboSMSCon.Margin = New System.Windows.Forms.Padding(4)
        Me.cboSMSCon.Name = "cboSMSCon"
        Me.cboSMSCon.Size = New System.Drawing.Size(264, 24)
        Me.cboSMSCon.TabIndex = 21
        '
        'lblStatus
        '
        Me.lblStatus.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatus.ForeColor = System.Drawing.Color.Black
        Me.lblStatus.Location = New System.Drawing.Point(162, 37)
        Me.lblStatus.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(121, 16)
        Me.lblStatus.TabIndex = 22
        Me.lblStatus.Text = "Status"
        Me.lblStatus.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 10000
        '
        'txtMsg
        '
        Me.txtMsg.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtMsg.Location = New System.Drawing.Point(19, 209)
        Me.txtMsg.Margin = New System.Windows.Forms.Padding(4)
        Me.txtMsg.Multiline = True
        Me.txtMsg.Name = "txtMsg"
        Me.txtMsg.Size = New System.Drawing.Size(264, 126)
        Me.txtMsg.TabIndex = 27
        '
        'lblLenght
        '
        Me.lblLenght.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblLenght.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLenght.ForeColor = System.Drawing.Color.Black
        Me.lblLenght.Location = New System.Drawing.Point(201, 340)
        Me.lblLenght.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblLenght.Name = "lblLenght"
        Me.lblLenght.Size = New System.Drawing.Size(84, 16)
        Me.lblLenght.TabIndex = 28
        Me.lblLenght.Text = "length"
        Me.lblLenght.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(14, 79)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(69, 16)
        Me.Label2.TabIndex = 32
        Me.Label2.Text = "Name"
        '
        'chkAll
        '
        Me.chkAll.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkAll.AutoSize = True
        Me.chkAll.Checked = True
        Me.chkAll.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkAll.ForeColor = System.Drawing.Color.Black
        Me.chkAll.Location = New System.Drawing.Point(242, 79)
        Me.chkAll.Margin = New System.Windows.Forms.Padding(4)
        Me.chkAll.Name = "chkAll"
        Me.chkAll.Size = New System.Drawing.Size(45, 21)
        Me.chkAll.TabIndex = 33
        Me.chkAll.Text = "All"
        Me.chkAll.UseVisualStyleBackColor = True
        Me.chkAll.Visible = False
        '
        'chkManual
        '
        Me.chkManual.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkManual.AutoSize = True
        Me.chkManual.ForeColor = System.Drawing.Color.Black
        Me.chkManual.Location = New System.Drawing.Point(77, 77)
        Me.chkManual.Margin = New System.Windows.Forms.Padding(4)
        Me.chkManual.Name = "chkManual"
        Me.chkManual.Size = New System.Drawing.Size(76, 21)
        Me.chkManual.TabIndex = 34
        Me.chkManual.Text = "Manual"
        Me.chkManual.UseVisualStyleBackColor = True
        Me.chkManual.Visible = False
        '
        'chkSelected
        '
        Me.chkSelected.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.chkSelected.AutoSize = True
        Me.chkSelected.ForeColor = System.Drawing.Color.Black
        Me.chkSelected.Location = New System.Drawing.Point(151, 79)
        Me.chkSelected.Margin = New System.Windows.Forms.Padding(4)
        Me.chkSelected.Name = "chkSelected"
        Me.chkSelected.Size = New System.Drawing.Size(85, 21)
        Me.chkSelected.TabIndex = 34
        Me.chkSelected.Text = "Selected"
        Me.chkSelected.UseVisualStyleBackColor = True
        Me.chkSelected.Visible = False
        '
        'cboName
        '
        Me.cboName.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.cboName.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboName.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboName.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboName.FormattingEnabled = True
        Me.cboName.Location = New System.Drawing.Point(17, 132)
        Me.cboName.Margin = New System.Windows.Forms.Padding(4)
        Me.cboName.Name = "cboName"
        Me.cboName.Size = New System.Drawing.Size(267, 37)
        Me.cboName.TabIndex = 1150
        '
        'frm_SendSMS
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(303, 396)
        Me.Controls.Add(Me.cboName)
        Me.Controls.Add(Me.chkSelected)
        Me.Controls.Add(Me.chkManual)
        Me.Controls.Add(Me.chkAll)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lblLenght)
        Me.Controls.Add(Me.txtMsg)
        Me.Controls.Add(Me.lblStatus)
        Me.Controls.Add(Me.cboSMSCon)
        Me.Controls.Add(Me.btnSend)
        Me.Controls.Add(Me.txtContact)
        Me.Controls.Add(Me.lblSMSPort)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "frm_SendSMS"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblSMSPort As System.Windows.Forms.Label
    Friend WithEvents txtContact As System.Windows.Forms.TextBox
    Friend WithEvents btnSend As System.Windows.Forms.Button
    Friend WithEvents cboSMSCon As System.Windows.Forms.ComboBox
    Friend WithEvents lblStatus As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents txtMsg As System.Windows.Forms.TextBox
    Friend WithEvents lblLenght As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents chkAll As System.Windows.Forms.CheckBox
    Friend WithEvents chkManual As System.Windows.Forms.CheckBox
    Friend WithEvents chkSelected As System.Windows.Forms.CheckBox
    Friend WithEvents cboName As System.Windows.Forms.ComboBox
    Friend WithEvents SerialPort1 As System.IO.Ports.SerialPort
End Class
