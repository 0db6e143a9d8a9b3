Partial Class frmBackup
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

	Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
	Friend WithEvents btnOk As System.Windows.Forms.Button
	Friend WithEvents Label3 As System.Windows.Forms.Label
	Friend WithEvents btnCancel As System.Windows.Forms.Button
	Friend WithEvents btnBackupFileName As System.Windows.Forms.Button
	Friend WithEvents txtBackupFileName As System.Windows.Forms.TextBox
	Friend WithEvents rdbBkDefault As System.Windows.Forms.RadioButton
	Friend WithEvents Label2 As System.Windows.Forms.Label
	Friend WithEvents tmrExit As System.Windows.Forms.Timer
	Friend WithEvents tmrStart As System.Windows.Forms.Timer
	Friend WithEvents txtDescription As System.Windows.Forms.TextBox
	Friend WithEvents rdbBkFileName As System.Windows.Forms.RadioButton
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.  
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> _
Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmBackup))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtBackupFileName = New System.Windows.Forms.TextBox
        Me.rdbBkDefault = New System.Windows.Forms.RadioButton
        Me.btnBackupFileName = New System.Windows.Forms.Button
        Me.rdbBkFileName = New System.Windows.Forms.RadioButton
        Me.btnOk = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.txtDescription = New System.Windows.Forms.TextBox
        Me.tmrStart = New System.Windows.Forms.Timer(Me.components)
        Me.tmrExit = New System.Windows.Forms.Timer(Me.components)
        Me.Label2 = New System.Windows.Forms.Label
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.AccessibleDescription = resources.GetString("GroupBox1.AccessibleDescription")
        Me.GroupBox1.AccessibleName = resources.GetString("GroupBox1.AccessibleName")
        Me.GroupBox1.Anchor = CType(resources.GetObject("GroupBox1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.BackgroundImage = CType(resources.GetObject("GroupBox1.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.txtBackupFileName)
        Me.GroupBox1.Controls.Add(Me.rdbBkDefault)
        Me.GroupBox1.Controls.Add(Me.btnBackupFileName)
        Me.GroupBox1.Controls.Add(Me.rdbBkFileName)
        Me.GroupBox1.Dock = CType(resources.GetObject("GroupBox1.Dock"), System.Windows.Forms.DockStyle)
        Me.GroupBox1.Enabled = CType(resources.GetObject("GroupBox1.Enabled"), Boolean)
        Me.GroupBox1.Font = CType(resources.GetObject("GroupBox1.Font"), System.Drawing.Font)
        Me.GroupBox1.ImeMode = CType(resources.GetObject("GroupBox1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GroupBox1.Location = CType(resources.GetObject("GroupBox1.Location"), System.Drawing.Point)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.RightToLeft = CType(resources.GetObject("GroupBox1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GroupBox1.Size = CType(resources.GetObject("GroupBox1.Size"), System.Drawing.Size)
        Me.GroupBox1.TabIndex = CType(resources.GetObject("GroupBox1.TabIndex"), Integer)
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = resources.GetString("GroupBox1.Text")
        Me.GroupBox1.Visible = CType(resources.GetObject("GroupBox1.Visible"), Boolean)
        '
        'Label3
        '
        Me.Label3.AccessibleDescription = resources.GetString("Label3.AccessibleDescription")
        Me.Label3.AccessibleName = resources.GetString("Label3.AccessibleName")
        Me.Label3.Anchor = CType(resources.GetObject("Label3.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = CType(resources.GetObject("Label3.AutoSize"), Boolean)
        Me.Label3.Dock = CType(resources.GetObject("Label3.Dock"), System.Windows.Forms.DockStyle)
        Me.Label3.Enabled = CType(resources.GetObject("Label3.Enabled"), Boolean)
        Me.Label3.Font = CType(resources.GetObject("Label3.Font"), System.Drawing.Font)
        Me.Label3.Image = CType(resources.GetObject("Label3.Image"), System.Drawing.Image)
        Me.Label3.ImageAlign = CType(resources.GetObject("Label3.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label3.ImageIndex = CType(resources.GetObject("Label3.ImageIndex"), Integer)
        Me.Label3.ImeMode = CType(resources.GetObject("Label3.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label3.Location = CType(resources.GetObject("Label3.Location"), System.Drawing.Point)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = CType(resources.GetObject("Label3.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label3.Size = CType(resources.GetObject("Label3.Size"), System.Drawing.Size)
        Me.Label3.TabIndex = CType(resources.GetObject("Label3.TabIndex"), Integer)
        Me.Label3.Text = resources.GetString("Label3.Text")
        Me.Label3.TextAlign = CType(resources.GetObject("Label3.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label3.Visible = CType(resources.GetObject("Label3.Visible"), Boolean)
        '
        'txtBackupFileName
        '
        Me.txtBackupFileName.AccessibleDescription = resources.GetString("txtBackupFileName.AccessibleDescription")
        Me.txtBackupFileName.AccessibleName = resources.GetString("txtBackupFileName.AccessibleName")
        Me.txtBackupFileName.Anchor = CType(resources.GetObject("txtBackupFileName.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtBackupFileName.AutoSize = CType(resources.GetObject("txtBackupFileName.AutoSize"), Boolean)
        Me.txtBackupFileName.BackgroundImage = CType(resources.GetObject("txtBackupFileName.BackgroundImage"), System.Drawing.Image)
        Me.txtBackupFileName.Dock = CType(resources.GetObject("txtBackupFileName.Dock"), System.Windows.Forms.DockStyle)
        Me.txtBackupFileName.Enabled = CType(resources.GetObject("txtBackupFileName.Enabled"), Boolean)
        Me.txtBackupFileName.Font = CType(resources.GetObject("txtBackupFileName.Font"), System.Drawing.Font)
        Me.txtBackupFileName.ImeMode = CType(resources.GetObject("txtBackupFileName.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtBackupFileName.Location = CType(resources.GetObject("txtBackupFileName.Location"), System.Drawing.Point)
        Me.txtBackupFileName.MaxLength = CType(resources.GetObject("txtBackupFileName.MaxLength"), Integer)
        Me.txtBackupFileName.Multiline = CType(resources.GetObject("txtBackupFileName.Multiline"), Boolean)
        Me.txtBackupFileName.Name = "txtBackupFileName"
        Me.txtBackupFileName.PasswordChar = CType(resources.GetObject("txtBackupFileName.PasswordChar"), Char)
        Me.txtBackupFileName.RightToLeft = CType(resources.GetObject("txtBackupFileName.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtBackupFileName.ScrollBars = CType(resources.GetObject("txtBackupFileName.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtBackupFileName.Size = CType(resources.GetObject("txtBackupFileName.Size"), System.Drawing.Size)
        Me.txtBackupFileName.TabIndex = CType(resources.GetObject("txtBackupFileName.TabIndex"), Integer)
        Me.txtBackupFileName.Text = resources.GetString("txtBackupFileName.Text")
        Me.txtBackupFileName.TextAlign = CType(resources.GetObject("txtBackupFileName.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.txtBackupFileName.Visible = CType(resources.GetObject("txtBackupFileName.Visible"), Boolean)
        Me.txtBackupFileName.WordWrap = CType(resources.GetObject("txtBackupFileName.WordWrap"), Boolean)
        '
        'rdbBkDefault
        '
        Me.rdbBkDefault.AccessibleDescription = resources.GetString("rdbBkDefault.AccessibleDescription")
        Me.rdbBkDefault.AccessibleName = resources.GetString("rdbBkDefault.AccessibleName")
        Me.rdbBkDefault.Anchor = CType(resources.GetObject("rdbBkDefault.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.rdbBkDefault.Appearance = CType(resources.GetObject("rdbBkDefault.Appearance"), System.Windows.Forms.Appearance)
        Me.rdbBkDefault.BackgroundImage = CType(resources.GetObject("rdbBkDefault.BackgroundImage"), System.Drawing.Image)
        Me.rdbBkDefault.CheckAlign = CType(resources.GetObject("rdbBkDefault.CheckAlign"), System.Drawing.ContentAlignment)
        Me.rdbBkDefault.Checked = True
        Me.rdbBkDefault.Dock = CType(resources.GetObject("rdbBkDefault.Dock"), System.Windows.Forms.DockStyle)
        Me.rdbBkDefault.Enabled = CType(resources.GetObject("rdbBkDefault.Enabled"), Boolean)
        Me.rdbBkDefault.FlatStyle = CType(resources.GetObject("rdbBkDefault.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.rdbBkDefault.Font = CType(resources.GetObject("rdbBkDefault.Font"), System.Drawing.Font)
        Me.rdbBkDefault.Image = CType(resources.GetObject("rdbBkDefault.Image"), System.Drawing.Image)
        Me.rdbBkDefault.ImageAlign = CType(resources.GetObject("rdbBkDefault.ImageAlign"), System.Drawing.ContentAlignment)
        Me.rdbBkDefault.ImageIndex = CType(resources.GetObject("rdbBkDefault.ImageIndex"), Integer)
        Me.rdbBkDefault.ImeMode = CType(resources.GetObject("rdbBkDefault.ImeMode"), System.Windows.Forms.ImeMode)
        Me.rdbBkDefault.Location = CType(resources.GetObject("rdbBkDefault.Location"), System.Drawing.Point)
        Me.rdbBkDefault.Name = "rdbBkDefault"
        Me.rdbBkDefault.RightToLeft = CType(resources.GetObject("rdbBkDefault.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.rdbBkDefault.Size = CType(resources.GetObject("rdbBkDefault.Size"), System.Drawing.Size)
        Me.rdbBkDefault.TabIndex = CType(resources.GetObject("rdbBkDefault.TabIndex"), Integer)
        Me.rdbBkDefault.TabStop = True
        Me.rdbBkDefault.Text = resources.GetString("rdbBkDefault.Text")
        Me.rdbBkDefault.TextAlign = CType(resources.GetObject("rdbBkDefault.TextAlign"), System.Drawing.ContentAlignment)
        Me.rdbBkDefault.Visible = CType(resources.GetObject("rdbBkDefault.Visible"), Boolean)
        '
        'btnBackupFileName
        '
        Me.btnBackupFileName.AccessibleDescription = resources.GetString("btnBackupFileName.AccessibleDescription")
        Me.btnBackupFileName.AccessibleName = resources.GetString("btnBackupFileName.AccessibleName")
        Me.btnBackupFileName.Anchor = CType(resources.GetObject("btnBackupFileName.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnBackupFileName.BackColor = System.Drawing.Color.DarkSalmon
        Me.btnBackupFileName.BackgroundImage = CType(resources.GetObject("btnBackupFileName.BackgroundImage"), System.Drawing.Image)
        Me.btnBackupFileName.Dock = CType(resources.GetObject("btnBackupFileName.Dock"), System.Windows.Forms.DockStyle)
        Me.btnBackupFileName.Enabled = CType(resources.GetObject("btnBackupFileName.Enabled"), Boolean)
        Me.btnBackupFileName.FlatStyle = CType(resources.GetObject("btnBackupFileName.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnBackupFileName.Font = CType(resources.GetObject("btnBackupFileName.Font"), System.Drawing.Font)
        Me.btnBackupFileName.Image = CType(resources.GetObject("btnBackupFileName.Image"), System.Drawing.Image)
        Me.btnBackupFileName.ImageAlign = CType(resources.GetObject("btnBackupFileName.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnBackupFileName.ImageIndex = CType(resources.GetObject("btnBackupFileName.ImageIndex"), Integer)
        Me.btnBackupFileName.ImeMode = CType(resources.GetObject("btnBackupFileName.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnBackupFileName.Location = CType(resources.GetObject("btnBackupFileName.Location"), System.Drawing.Point)
        Me.btnBackupFileName.Name = "btnBackupFileName"
        Me.btnBackupFileName.RightToLeft = CType(resources.GetObject("btnBackupFileName.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnBackupFileName.Size = CType(resources.GetObject("btnBackupFileName.Size"), System.Drawing.Size)
        Me.btnBackupFileName.TabIndex = CType(resources.GetObject("btnBackupFileName.TabIndex"), Integer)
        Me.btnBackupFileName.Text = resources.GetString("btnBackupFileName.Text")
        Me.btnBackupFileName.TextAlign = CType(resources.GetObject("btnBackupFileName.TextAlign"), System.Drawing.ContentAlignment)
        Me.btnBackupFileName.Visible = CType(resources.GetObject("btnBackupFileName.Visible"), Boolean)
        '
        'rdbBkFileName
        '
        Me.rdbBkFileName.AccessibleDescription = resources.GetString("rdbBkFileName.AccessibleDescription")
        Me.rdbBkFileName.AccessibleName = resources.GetString("rdbBkFileName.AccessibleName")
        Me.rdbBkFileName.Anchor = CType(resources.GetObject("rdbBkFileName.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.rdbBkFileName.Appearance = CType(resources.GetObject("rdbBkFileName.Appearance"), System.Windows.Forms.Appearance)
        Me.rdbBkFileName.BackgroundImage = CType(resources.GetObject("rdbBkFileName.BackgroundImage"), System.Drawing.Image)
        Me.rdbBkFileName.CheckAlign = CType(resources.GetObject("rdbBkFileName.CheckAlign"), System.Drawing.ContentAlignment)
        Me.rdbBkFileName.Dock = CType(resources.GetObject("rdbBkFileName.Dock"), System.Windows.Forms.DockStyle)
        Me.rdbBkFileName.Enabled = CType(resources.GetObject("rdbBkFileName.Enabled"), Boolean)
        Me.rdbBkFileName.FlatStyle = CType(resources.GetObject("rdbBkFileName.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.rdbBkFileName.Font = CType(resources.GetObject("rdbBkFileName.Font"), System.Drawing.Font)
        Me.rdbBkFileName.Image = CType(resources.GetObject("rdbBkFileName.Image"), System.Drawing.Image)
        Me.rdbBkFileName.ImageAlign = CType(resources.GetObject("rdbBkFileName.ImageAlign"), System.Drawing.ContentAlignment)
        Me.rdbBkFileName.ImageIndex = CType(resources.GetObject("rdbBkFileName.ImageIndex"), Integer)
        Me.rdbBkFileName.ImeMode = CType(resources.GetObject("rdbBkFileName.ImeMode"), System.Windows.Forms.ImeMode)
        Me.rdbBkFileName.Location = CType(resources.GetObject("rdbBkFileName.Location"), System.Drawing.Point)
        Me.rdbBkFileName.Name = "rdbBkFileName"
        Me.rdbBkFileName.RightToLeft = CType(resources.GetObject("rdbBkFileName.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.rdbBkFileName.Size = CType(resources.GetObject("rdbBkFileName.Size"), System.Drawing.Size)
        Me.rdbBkFileName.TabIndex = CType(resources.GetObject("rdbBkFileName.TabIndex"), Integer)
        Me.rdbBkFileName.Text = resources.GetString("rdbBkFileName.Text")
        Me.rdbBkFileName.TextAlign = CType(resources.GetObject("rdbBkFileName.TextAlign"), System.Drawing.ContentAlignment)
        Me.rdbBkFileName.Visible = CType(resources.GetObject("rdbBkFileName.Visible"), Boolean)
        '
        'btnOk
        '
        Me.btnOk.AccessibleDescription = resources.GetString("btnOk.AccessibleDescription")
        Me.btnOk.AccessibleName = resources.GetString("btnOk.AccessibleName")
        Me.btnOk.Anchor = CType(resources.GetObject("btnOk.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnOk.BackColor = System.Drawing.Color.Aquamarine
        Me.btnOk.BackgroundImage = CType(resources.GetObject("btnOk.BackgroundImage"), System.Drawing.Image)
        Me.btnOk.Dock = CType(resources.GetObject("btnOk.Dock"), System.Windows.Forms.DockStyle)
        Me.btnOk.Enabled = CType(resources.GetObject("btnOk.Enabled"), Boolean)
        Me.btnOk.FlatStyle = CType(resources.GetObject("btnOk.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnOk.Font = CType(resources.GetObject("btnOk.Font"), System.Drawing.Font)
        Me.btnOk.Image = CType(resources.GetObject("btnOk.Image"), System.Drawing.Image)
        Me.btnOk.ImageAlign = CType(resources.GetObject("btnOk.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnOk.ImageIndex = CType(resources.GetObject("btnOk.ImageIndex"), Integer)
        Me.btnOk.ImeMode = CType(resources.GetObject("btnOk.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnOk.Location = CType(resources.GetObject("btnOk.Location"), System.Drawing.Point)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.RightToLeft = CType(resources.GetObject("btnOk.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnOk.Size = CType(resources.GetObject("btnOk.Size"), System.Drawing.Size)
        Me.btnOk.TabIndex = CType(resources.GetObject("btnOk.TabIndex"), Integer)
        Me.btnOk.Text = resources.GetString("btnOk.Text")
        Me.btnOk.TextAlign = CType(resources.GetObject("btnOk.TextAlign"), System.Drawing.ContentAlignment)
        Me.btnOk.Visible = CType(resources.GetObject("btnOk.Visible"), Boolean)
        '
        'btnCancel
        '
        Me.btnCancel.AccessibleDescription = resources.GetString("btnCancel.AccessibleDescription")
        Me.btnCancel.AccessibleName = resources.GetString("btnCancel.AccessibleName")
        Me.btnCancel.Anchor = CType(resources.GetObject("btnCancel.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.BackColor = System.Drawing.Color.DarkOrange
        Me.btnCancel.BackgroundImage = CType(resources.GetObject("btnCancel.BackgroundImage"), System.Drawing.Image)
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Dock = CType(resources.GetObject("btnCancel.Dock"), System.Windows.Forms.DockStyle)
        Me.btnCancel.Enabled = CType(resources.GetObject("btnCancel.Enabled"), Boolean)
        Me.btnCancel.FlatStyle = CType(resources.GetObject("btnCancel.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnCancel.Font = CType(resources.GetObject("btnCancel.Font"), System.Drawing.Font)
        Me.btnCancel.Image = CType(resources.GetObject("btnCancel.Image"), System.Drawing.Image)
        Me.btnCancel.ImageAlign = CType(resources.GetObject("btnCancel.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnCancel.ImageIndex = CType(resources.GetObject("btnCancel.ImageIndex"), Integer)
        Me.btnCancel.ImeMode = CType(resources.GetObject("btnCancel.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnCancel.Location = CType(resources.GetObject("btnCancel.Location"), System.Drawing.Point)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.RightToLeft = CType(resources.GetObject("btnCancel.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnCancel.Size = CType(resources.GetObject("btnCancel.Size"), System.Drawing.Size)
        Me.btnCancel.TabIndex = CType(resources.GetObject("btnCancel.TabIndex"), Integer)
        Me.btnCancel.Text = resources.GetString("btnCancel.Text")
        Me.btnCancel.TextAlign = CType(resources.GetObject("btnCancel.TextAlign"), System.Drawing.ContentAlignment)
        Me.btnCancel.Visible = CType(resources.GetObject("btnCancel.Visible"), Boolean)
        '
        'txtDescription
        '
        Me.txtDescription.AccessibleDescription = resources.GetString("txtDescription.AccessibleDescription")
        Me.txtDescription.AccessibleName = resources.GetString("txtDescription.AccessibleName")
        Me.txtDescription.Anchor = CType(resources.GetObject("txtDescription.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtDescription.AutoSize = CType(resources.GetObject("txtDescription.AutoSize"), Boolean)
        Me.txtDescription.BackgroundImage = CType(resources.GetObject("txtDescription.BackgroundImage"), System.Drawing.Image)
        Me.txtDescription.Dock = CType(resources.GetObject("txtDescription.Dock"), System.Windows.Forms.DockStyle)
        Me.txtDescription.Enabled = CType(resources.GetObject("txtDescription.Enabled"), Boolean)
        Me.txtDescription.Font = CType(resources.GetObject("txtDescription.Font"), System.Drawing.Font)
        Me.txtDescription.ImeMode = CType(resources.GetObject("txtDescription.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtDescription.Location = CType(resources.GetObject("txtDescription.Location"), System.Drawing.Point)
        Me.txtDescription.MaxLength = CType(resources.GetObject("txtDescription.MaxLength"), Integer)
        Me.txtDescription.Multiline = CType(resources.GetObject("txtDescription.Multiline"), Boolean)
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.PasswordChar = CType(resources.GetObject("txtDescription.PasswordChar"), Char)
        Me.txtDescription.RightToLeft = CType(resources.GetObject("txtDescription.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtDescription.ScrollBars = CType(resources.GetObject("txtDescription.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtDescription.Size = CType(resources.GetObject("txtDescription.Size"), System.Drawing.Size)
        Me.txtDescription.TabIndex = CType(resources.GetObject("txtDescription.TabIndex"), Integer)
        Me.txtDescription.Text = resources.GetString("txtDescription.Text")
        Me.txtDescription.TextAlign = CType(resources.GetObject("txtDescription.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.txtDescription.Visible = CType(resources.GetObject("txtDescription.Visible"), Boolean)
        Me.txtDescription.WordWrap = CType(resources.GetObject("txtDescription.WordWrap"), Boolean)
        '
        'tmrStart
        '
        Me.tmrStart.Enabled = True
        '
        'tmrExit
        '
        '
        'Label2
        '
        Me.Label2.AccessibleDescription = resources.GetString("Label2.AccessibleDescription")
        Me.Label2.AccessibleName = resources.GetString("Label2.AccessibleName")
        Me.Label2.Anchor = CType(resources.GetObject("Label2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = CType(resources.GetObject("Label2.AutoSize"), Boolean)
        Me.Label2.Dock = CType(resources.GetObject("Label2.Dock"), System.Windows.Forms.DockStyle)
        Me.Label2.Enabled = CType(resources.GetObject("Label2.Enabled"), Boolean)
        Me.Label2.Font = CType(resources.GetObject("Label2.Font"), System.Drawing.Font)
        Me.Label2.Image = CType(resources.GetObject("Label2.Image"), System.Drawing.Image)
        Me.Label2.ImageAlign = CType(resources.GetObject("Label2.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label2.ImageIndex = CType(resources.GetObject("Label2.ImageIndex"), Integer)
        Me.Label2.ImeMode = CType(resources.GetObject("Label2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label2.Location = CType(resources.GetObject("Label2.Location"), System.Drawing.Point)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = CType(resources.GetObject("Label2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label2.Size = CType(resources.GetObject("Label2.Size"), System.Drawing.Size)
        Me.Label2.TabIndex = CType(resources.GetObject("Label2.TabIndex"), Integer)
        Me.Label2.Text = resources.GetString("Label2.Text")
        Me.Label2.TextAlign = CType(resources.GetObject("Label2.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label2.Visible = CType(resources.GetObject("Label2.Visible"), Boolean)
        '
        'frmBackup
        '
        Me.AccessibleDescription = resources.GetString("$this.AccessibleDescription")
        Me.AccessibleName = resources.GetString("$this.AccessibleName")
        Me.AutoScaleBaseSize = CType(resources.GetObject("$this.AutoScaleBaseSize"), System.Drawing.Size)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = CType(resources.GetObject("$this.ClientSize"), System.Drawing.Size)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtDescription)
        Me.Controls.Add(Me.btnOk)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.GroupBox1)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.MaximizeBox = False
        Me.MaximumSize = CType(resources.GetObject("$this.MaximumSize"), System.Drawing.Size)
        Me.MinimizeBox = False
        Me.MinimumSize = CType(resources.GetObject("$this.MinimumSize"), System.Drawing.Size)
        Me.Name = "frmBackup"
        Me.Opacity = 0.5
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ShowInTaskbar = False
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
