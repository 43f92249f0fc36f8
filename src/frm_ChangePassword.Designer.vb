<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_ChangePassword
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
        Me.txtRPassword = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.txtNPassword = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.chkiShowPassword = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.lblProcess = New System.Windows.Forms.Label()
        Me.txtOPassword = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtRPassword
        '
        Me.txtRPassword.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.txtRPassword.Border.Class = "TextBoxBorder"
        Me.txtRPassword.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtRPassword.DisabledBackColor = System.Drawing.Color.White
        Me.txtRPassword.FocusHighlightEnabled = True
        Me.txtRPassword.Font = New System.Drawing.Font("Calibri", 11.25!)
        Me.txtRPassword.ForeColor = System.Drawing.Color.Black
        Me.txtRPassword.Location = New System.Drawing.Point(29, 149)
        Me.txtRPassword.Margin = New System.Windows.Forms.Padding(4)
        Me.txtRPassword.Name = "txtRPassword"
        Me.txtRPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(9679)
        Me.txtRPassword.PreventEnterBeep = True
        Me.txtRPassword.Size = New System.Drawing.Size(387, 30)
        Me.txtRPassword.TabIndex = 1308
        Me.txtRPassword.WatermarkText = "Retype Password"
        '
        'txtNPassword
        '
        Me.txtNPassword.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.txtNPassword.Border.Class = "TextBoxBorder"
        Me.txtNPassword.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtNPassword.DisabledBackColor = System.Drawing.Color.White
        Me.txtNPassword.FocusHighlightEnabled = True
        Me.txtNPassword.Font = New System.Drawing.Font("Calibri", 11.25!)
        Me.txtNPassword.ForeColor = System.Drawing.Color.Black
        Me.txtNPassword.Location = New System.Drawing.Point(29, 110)
        Me.txtNPassword.Margin = New System.Windows.Forms.Padding(4)
        Me.txtNPassword.Name = "txtNPassword"
        Me.txtNPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(9679)
        Me.txtNPassword.PreventEnterBeep = True
        Me.txtNPassword.Size = New System.Drawing.Size(385, 30)
        Me.txtNPassword.TabIndex = 1307
        Me.txtNPassword.WatermarkText = "New Password"
        '
        'chkiShowPassword
        '
        Me.chkiShowPassword.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkiShowPassword.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.chkiShowPassword.Location = New System.Drawing.Point(29, 188)
        Me.chkiShowPassword.Margin = New System.Windows.Forms.Padding(4)
        Me.chkiShowPassword.Name = "chkiShowPassword"
        Me.chkiShowPassword.Size = New System.Drawing.Size(149, 27)
        Me.chkiShowPassword.Style = CType(9, DevComponents.DotNetBar.eDotNetBarStyle)
        Me.chkiShowPassword.TabIndex = 1309
        Me.chkiShowPassword.Text = "Show Password"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.lblProcess)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(432, 47)
        Me.Panel2.TabIndex = 1310
        '
        'lblProcess
        '
        Me.lblProcess.BackColor = System.Drawing.Color.DarkCyan
        Me.lblProcess.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblProcess.Font = New System.Drawing.Font("Britannic Bold", 20.25!)
        Me.lblProcess.ForeColor = System.Drawing.Color.White
        Me.lblProcess.Location = New System.Drawing.Point(0, 0)
        Me.lblProcess.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblProcess.Name = "lblProcess"
        Me.lblProcess.Size = New System.Drawing.Size(432, 47)
        Me.lblProcess.TabIndex = 1021
        Me.lblProcess.Text = "CHANGE PASSWORD"
        Me.lblProcess.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtOPassword
        '
        Me.txtOPassword.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.txtOPassword.Border.Class = "TextBoxBorder"
        Me.txtOPassword.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtOPassword.DisabledBackColor = System.Drawing.Color.White
        Me.txtOPassword.FocusHighlightEnabled = True
        Me.txtOPassword.Font = New System.Drawing.Font("Calibri", 11.25!)
        Me.txtOPassword.ForeColor = System.Drawing.Color.Black
        Me.txtOPassword.Location = New System.Drawing.Point(29, 70)
        Me.txtOPassword.Margin = New System.Windows.Forms.Padding(4)
        Me.txtOPassword.Name = "txtOPassword"
        Me.txtOPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(9679)
        Me.txtOPassword.PreventEnterBeep = True
        Me.txtOPassword.Size = New System.Drawing.Size(385, 30)
        Me.txtOPassword.TabIndex = 1307
        Me.txtOPassword.WatermarkText = "Old Password"
        '
        'btnSave
        '
        Me.btnSave.BackColor = System.Drawing.Color.DarkCyan
        Me.btnSave.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSave.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold)
        Me.btnSave.ForeColor = System.Drawing.Color.White
        Me.btnSave.Location = New System.Drawing.Point(299, 201)
        Me.btnSave.Margin = New System.Windows.Forms.Padding(4)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(117, 48)
        Me.btnSave.TabIndex = 1313
        Me.btnSave.Text = "&Save"
        Me.btnSave.UseVisualStyleBackColor = False
        '
        'frm_ChangePassword
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(432, 263)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.txtRPassword)
        Me.Controls.Add(Me.txtOPassword)
        Me.Controls.Add(Me.txtNPassword)
        Me.Controls.Add(Me.chkiShowPassword)
        Me.Controls.Add(Me.Panel2)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "frm_ChangePassword"
        Me.Text = "frm_ChangePassword"
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents txtRPassword As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents txtNPassword As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents chkiShowPassword As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents lblProcess As System.Windows.Forms.Label
    Friend WithEvents txtOPassword As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents btnSave As System.Windows.Forms.Button
End Class
