<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_UALT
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
        Me.tblLayoutDTable = New System.Windows.Forms.TableLayoutPanel
        Me.DGView = New System.Windows.Forms.DataGridView
        Me.xid = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.xrole = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.xfullname = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.xaction = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.xdt = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.tlpnlSearch = New System.Windows.Forms.TableLayoutPanel
        Me.pnlSearch = New System.Windows.Forms.Panel
        Me.txtSearch = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.lblSearch = New System.Windows.Forms.Label
        Me.tblLayoutDTable.SuspendLayout()
        CType(Me.DGView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tlpnlSearch.SuspendLayout()
        Me.pnlSearch.SuspendLayout()
        Me.SuspendLayout()
        '
        'tblLayoutDTable
        '
        Me.tblLayoutDTable.ColumnCount = 1
        Me.tblLayoutDTable.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblLayoutDTable.Controls.Add(Me.DGView, 0, 1)
        Me.tblLayoutDTable.Controls.Add(Me.tlpnlSearch, 0, 0)
        Me.tblLayoutDTable.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tblLayoutDTable.Location = New System.Drawing.Point(0, 0)
        Me.tblLayoutDTable.Margin = New System.Windows.Forms.Padding(4)
        Me.tblLayoutDTable.Name = "tblLayoutDTable"
        Me.tblLayoutDTable.RowCount = 2
        Me.tblLayoutDTable.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 49.0!))
        Me.tblLayoutDTable.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tblLayoutDTable.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tblLayoutDTable.Size = New System.Drawing.Size(1172, 827)
        Me.tblLayoutDTable.TabIndex = 5
        '
        'DGView
        '
        Me.DGView.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.DGView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.xid, Me.xrole, Me.xfullname, Me.xaction, Me.xdt})
        Me.DGView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DGView.Location = New System.Drawing.Point(4, 53)
        Me.DGView.Margin = New System.Windows.Forms.Padding(4)
        Me.DGView.Name = "DGView"
        Me.DGView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DGView.Size = New System.Drawing.Size(1164, 770)
        Me.DGView.TabIndex = 2
        '
        'xid
        '
        Me.xid.DataPropertyName = "id"
        Me.xid.HeaderText = "ID No"
        Me.xid.Name = "xid"
        Me.xid.Visible = False
        '
        'xrole
        '
        Me.xrole.DataPropertyName = "role"
        Me.xrole.HeaderText = "Role"
        Me.xrole.Name = "xrole"
        '
        'xfullname
        '
        Me.xfullname.DataPropertyName = "fullname"
        Me.xfullname.HeaderText = "Name"
        Me.xfullname.Name = "xfullname"
        '
        'xaction
        '
        Me.xaction.DataPropertyName = "action"
        Me.xaction.HeaderText = "Action Taken"
        Me.xaction.Name = "xaction"
        '
        'xdt
        '
        Me.xdt.DataPropertyName = "dt"
        Me.xdt.HeaderText = "Date/Time"
        Me.xdt.Name = "xdt"
        '
        'tlpnlSearch
        '
        Me.tlpnlSearch.ColumnCount = 4
        Me.tlpnlSearch.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.tlpnlSearch.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.tlpnlSearch.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpnlSearch.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpnlSearch.Controls.Add(Me.pnlSearch, 3, 0)
        Me.tlpnlSearch.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpnlSearch.Location = New System.Drawing.Point(4, 4)
        Me.tlpnlSearch.Margin = New System.Windows.Forms.Padding(4)
        Me.tlpnlSearch.Name = "tlpnlSearch"
        Me.tlpnlSearch.RowCount = 1
        Me.tlpnlSearch.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpnlSearch.Size = New System.Drawing.Size(1164, 41)
        Me.tlpnlSearch.TabIndex = 5
        '
        'pnlSearch
        '
        Me.pnlSearch.BackColor = System.Drawing.Color.Transparent
        Me.pnlSearch.Controls.Add(Me.txtSearch)
        Me.pnlSearch.Controls.Add(Me.lblSearch)
        Me.pnlSearch.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlSearch.Location = New System.Drawing.Point(626, 4)
        Me.pnlSearch.Margin = New System.Windows.Forms.Padding(4)
        Me.pnlSearch.Name = "pnlSearch"
        Me.pnlSearch.Size = New System.Drawing.Size(534, 33)
        Me.pnlSearch.TabIndex = 3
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
        Me.txtSearch.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtSearch.Font = New System.Drawing.Font("Calibri", 12.0!)
        Me.txtSearch.ForeColor = System.Drawing.Color.Black
        Me.txtSearch.Location = New System.Drawing.Point(85, 0)
        Me.txtSearch.Margin = New System.Windows.Forms.Padding(4)
        Me.txtSearch.Name = "txtSearch"
        Me.txtSearch.PreventEnterBeep = True
        Me.txtSearch.Size = New System.Drawing.Size(449, 32)
        Me.txtSearch.TabIndex = 1120
        Me.txtSearch.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtSearch.WatermarkText = "Search"
        '
        'lblSearch
        '
        Me.lblSearch.BackColor = System.Drawing.Color.Transparent
        Me.lblSearch.Dock = System.Windows.Forms.DockStyle.Left
        Me.lblSearch.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSearch.Location = New System.Drawing.Point(0, 0)
        Me.lblSearch.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblSearch.Name = "lblSearch"
        Me.lblSearch.Size = New System.Drawing.Size(85, 33)
        Me.lblSearch.TabIndex = 1
        Me.lblSearch.Text = "Search :"
        Me.lblSearch.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frm_UALT
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1172, 827)
        Me.Controls.Add(Me.tblLayoutDTable)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "frm_UALT"
        Me.Text = "frm_UALT"
        Me.tblLayoutDTable.ResumeLayout(False)
        CType(Me.DGView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tlpnlSearch.ResumeLayout(False)
        Me.pnlSearch.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tblLayoutDTable As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents DGView As System.Windows.Forms.DataGridView
    Friend WithEvents tlpnlSearch As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents pnlSearch As System.Windows.Forms.Panel
    Friend WithEvents txtSearch As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents lblSearch As System.Windows.Forms.Label
    Friend WithEvents xid As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents xrole As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents xfullname As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents xaction As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents xdt As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
