Partial Class frmRestore
#Region "Windows Form Designer generated code "
	Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Friend WithEvents btnOk As System.Windows.Forms.Button
	Friend WithEvents btnCancel As System.Windows.Forms.Button
	Friend WithEvents lsvRestore As System.Windows.Forms.ListView
    Friend WithEvents txtRestoreFileName As System.Windows.Forms.TextBox
    Friend WithEvents btnRestoreFileName As System.Windows.Forms.Button
    Friend WithEvents rdbDefaultRestore As System.Windows.Forms.RadioButton
    Friend WithEvents rdbSelectedRestore As System.Windows.Forms.RadioButton
	Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents tmrStart As System.Windows.Forms.Timer
    Friend WithEvents tmrExit As System.Windows.Forms.Timer
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmRestore))
        Me.lsvRestore = New System.Windows.Forms.ListView
        Me.txtRestoreFileName = New System.Windows.Forms.TextBox
        Me.btnOk = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnRestoreFileName = New System.Windows.Forms.Button
        Me.rdbDefaultRestore = New System.Windows.Forms.RadioButton
        Me.rdbSelectedRestore = New System.Windows.Forms.RadioButton
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.tmrStart = New System.Windows.Forms.Timer(Me.components)
        Me.tmrExit = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'lsvRestore
        '
        Me.lsvRestore.AccessibleDescription = resources.GetString("lsvRestore.AccessibleDescription")
        Me.lsvRestore.AccessibleName = resources.GetString("lsvRestore.AccessibleName")
        Me.lsvRestore.Alignment = CType(resources.GetObject("lsvRestore.Alignment"), System.Windows.Forms.ListViewAlignment)
        Me.lsvRestore.Anchor = CType(resources.GetObject("lsvRestore.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lsvRestore.BackgroundImage = CType(resources.GetObject("lsvRestore.BackgroundImage"), System.Drawing.Image)
        Me.lsvRestore.Dock = CType(resources.GetObject("lsvRestore.Dock"), System.Windows.Forms.DockStyle)
        Me.lsvRestore.Enabled = CType(resources.GetObject("lsvRestore.Enabled"), Boolean)
        Me.lsvRestore.Font = CType(resources.GetObject("lsvRestore.Font"), System.Drawing.Font)
        Me.lsvRestore.FullRowSelect = True
        Me.lsvRestore.ImeMode = CType(resources.GetObject("lsvRestore.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lsvRestore.LabelWrap = CType(resources.GetObject("lsvRestore.LabelWrap"), Boolean)
        Me.lsvRestore.Location = CType(resources.GetObject("lsvRestore.Location"), System.Drawing.Point)
        Me.lsvRestore.MultiSelect = False
        Me.lsvRestore.Name = "lsvRestore"
        Me.lsvRestore.RightToLeft = CType(resources.GetObject("lsvRestore.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lsvRestore.Size = CType(resources.GetObject("lsvRestore.Size"), System.Drawing.Size)
        Me.lsvRestore.TabIndex = CType(resources.GetObject("lsvRestore.TabIndex"), Integer)
        Me.lsvRestore.Text = resources.GetString("lsvRestore.Text")
        Me.lsvRestore.View = System.Windows.Forms.View.Details
        Me.lsvRestore.Visible = CType(resources.GetObject("lsvRestore.Visible"), Boolean)
        '
        'txtRestoreFileName
        '
        Me.txtRestoreFileName.AccessibleDescription = resources.GetString("txtRestoreFileName.AccessibleDescription")
        Me.txtRestoreFileName.AccessibleName = resources.GetString("txtRestoreFileName.AccessibleName")
        Me.txtRestoreFileName.Anchor = CType(resources.GetObject("txtRestoreFileName.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtRestoreFileName.AutoSize = CType(resources.GetObject("txtRestoreFileName.AutoSize"), Boolean)
        Me.txtRestoreFileName.BackgroundImage = CType(resources.GetObject("txtRestoreFileName.BackgroundImage"), System.Drawing.Image)
        Me.txtRestoreFileName.Dock = CType(resources.GetObject("txtRestoreFileName.Dock"), System.Windows.Forms.DockStyle)
        Me.txtRestoreFileName.Enabled = CType(resources.GetObject("txtRestoreFileName.Enabled"), Boolean)
        Me.txtRestoreFileName.Font = CType(resources.GetObject("txtRestoreFileName.Font"), System.Drawing.Font)
        Me.txtRestoreFileName.ImeMode = CType(resources.GetObject("txtRestoreFileName.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtRestoreFileName.Location = CType(resources.GetObject("txtRestoreFileName.Location"), System.Drawing.Point)
        Me.txtRestoreFileName.MaxLength = CType(resources.GetObject("txtRestoreFileName.MaxLength"), Integer)
        Me.txtRestoreFileName.Multiline = CType(resources.GetObject("txtRestoreFileName.Multiline"), Boolean)
        Me.txtRestoreFileName.Name = "txtRestoreFileName"
        Me.txtRestoreFileName.PasswordChar = CType(resources.GetObject("txtRestoreFileName.PasswordChar"), Char)
        Me.txtRestoreFileName.RightToLeft = CType(resources.GetObject("txtRestoreFileName.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtRestoreFileName.ScrollBars = CType(resources.GetObject("txtRestoreFileName.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtRestoreFileName.Size = CType(resources.GetObject("txtRestoreFileName.Size"), System.Drawing.Size)
        Me.txtRestoreFileName.TabIndex = CType(resources.GetObject("txtRestoreFileName.TabIndex"), Integer)
        Me.txtRestoreFileName.Text = resources.GetString("txtRestoreFileName.Text")
        Me.txtRestoreFileName.TextAlign = CType(resources.GetObject("txtRestoreFileName.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.txtRestoreFileName.Visible = CType(resources.GetObject("txtRestoreFileName.Visible"), Boolean)
        Me.txtRestoreFileName.WordWrap = CType(resources.GetObject("txtRestoreFileName.WordWrap"), Boolean)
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
        'btnRestoreFileName
        '
        Me.btnRestoreFileName.AccessibleDescription = resources.GetString("btnRestoreFileName.AccessibleDescription")
        Me.btnRestoreFileName.AccessibleName = resources.GetString("btnRestoreFileName.AccessibleName")
        Me.btnRestoreFileName.Anchor = CType(resources.GetObject("btnRestoreFileName.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnRestoreFileName.BackColor = System.Drawing.Color.DarkSalmon
        Me.btnRestoreFileName.BackgroundImage = CType(resources.GetObject("btnRestoreFileName.BackgroundImage"), System.Drawing.Image)
        Me.btnRestoreFileName.Dock = CType(resources.GetObject("btnRestoreFileName.Dock"), System.Windows.Forms.DockStyle)
        Me.btnRestoreFileName.Enabled = CType(resources.GetObject("btnRestoreFileName.Enabled"), Boolean)
        Me.btnRestoreFileName.FlatStyle = CType(resources.GetObject("btnRestoreFileName.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnRestoreFileName.Font = CType(resources.GetObject("btnRestoreFileName.Font"), System.Drawing.Font)
        Me.btnRestoreFileName.Image = CType(resources.GetObject("btnRestoreFileName.Image"), System.Drawing.Image)
        Me.btnRestoreFileName.ImageAlign = CType(resources.GetObject("btnRestoreFileName.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnRestoreFileName.ImageIndex = CType(resources.GetObject("btnRestoreFileName.ImageIndex"), Integer)
        Me.btnRestoreFileName.ImeMode = CType(resources.GetObject("btnRestoreFileName.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnRestoreFileName.Location = CType(resources.GetObject("btnRestoreFileName.Location"), System.Drawing.Point)
        Me.btnRestoreFileName.Name = "btnRestoreFileName"
        Me.btnRestoreFileName.RightToLeft = CType(resources.GetObject("btnRestoreFileName.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnRestoreFileName.Size = CType(resources.GetObject("btnRestoreFileName.Size"), System.Drawing.Size)
        Me.btnRestoreFileName.TabIndex = CType(resources.GetObject("btnRestoreFileName.TabIndex"), Integer)
        Me.btnRestoreFileName.Text = resources.GetString("btnRestoreFileName.Text")
        Me.btnRestoreFileName.TextAlign = CType(resources.GetObject("btnRestoreFileName.TextAlign"), System.Drawing.ContentAlignment)
        Me.btnRestoreFileName.Visible = CType(resources.GetObject("btnRestoreFileName.Visible"), Boolean)
        '
        'rdbDefaultRestore
        '
        Me.rdbDefaultRestore.AccessibleDescription = resources.GetString("rdbDefaultRestore.AccessibleDescription")
        Me.rdbDefaultRestore.AccessibleName = resources.GetString("rdbDefaultRestore.AccessibleName")
        Me.rdbDefaultRestore.Anchor = CType(resources.GetObject("rdbDefaultRestore.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.rdbDefaultRestore.Appearance = CType(resources.GetObject("rdbDefaultRestore.Appearance"), System.Windows.Forms.Appearance)
        Me.rdbDefaultRestore.BackgroundImage = CType(resources.GetObject("rdbDefaultRestore.BackgroundImage"), System.Drawing.Image)
        Me.rdbDefaultRestore.CheckAlign = CType(resources.GetObject("rdbDefaultRestore.CheckAlign"), System.Drawing.ContentAlignment)
        Me.rdbDefaultRestore.Checked = True
        Me.rdbDefaultRestore.Dock = CType(resources.GetObject("rdbDefaultRestore.Dock"), System.Windows.Forms.DockStyle)
        Me.rdbDefaultRestore.Enabled = CType(resources.GetObject("rdbDefaultRestore.Enabled"), Boolean)
        Me.rdbDefaultRestore.FlatStyle = CType(resources.GetObject("rdbDefaultRestore.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.rdbDefaultRestore.Font = CType(resources.GetObject("rdbDefaultRestore.Font"), System.Drawing.Font)
        Me.rdbDefaultRestore.Image = CType(resources.GetObject("rdbDefaultRestore.Image"), System.Drawing.Image)
        Me.rdbDefaultRestore.ImageAlign = CType(resources.GetObject("rdbDefaultRestore.ImageAlign"), System.Drawing.ContentAlignment)
        Me.rdbDefaultRestore.ImageIndex = CType(resources.GetObject("rdbDefaultRestore.ImageIndex"), Integer)
        Me.rdbDefaultRestore.ImeMode = CType(resources.GetObject("rdbDefaultRestore.ImeMode"), System.Windows.Forms.ImeMode)
        Me.rdbDefaultRestore.Location = CType(resources.GetObject("rdbDefaultRestore.Location"), System.Drawing.Point)
        Me.rdbDefaultRestore.Name = "rdbDefaultRestore"
        Me.rdbDefaultRestore.RightToLeft = CType(resources.GetObject("rdbDefaultRestore.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.rdbDefaultRestore.Size = CType(resources.GetObject("rdbDefaultRestore.Size"), System.Drawing.Size)
        Me.rdbDefaultRestore.TabIndex = CType(resources.GetObject("rdbDefaultRestore.TabIndex"), Integer)
        Me.rdbDefaultRestore.TabStop = True
        Me.rdbDefaultRestore.Text = resources.GetString("rdbDefaultRestore.Text")
        Me.rdbDefaultRestore.TextAlign = CType(resources.GetObject("rdbDefaultRestore.TextAlign"), System.Drawing.ContentAlignment)
        Me.rdbDefaultRestore.Visible = CType(resources.GetObject("rdbDefaultRestore.Visible"), Boolean)
        '
        'rdbSelectedRestore
        '
        Me.rdbSelectedRestore.AccessibleDescription = resources.GetString("rdbSelectedRestore.AccessibleDescription")
        Me.rdbSelectedRestore.AccessibleName = resources.GetString("rdbSelectedRestore.AccessibleName")
        Me.rdbSelectedRestore.Anchor = CType(resources.GetObject("rdbSelectedRestore.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.rdbSelectedRestore.Appearance = CType(resources.GetObject("rdbSelectedRestore.Appearance"), System.Windows.Forms.Appearance)
        Me.rdbSelectedRestore.BackgroundImage = CType(resources.GetObject("rdbSelectedRestore.BackgroundImage"), System.Drawing.Image)
        Me.rdbSelectedRestore.CheckAlign = CType(resources.GetObject("rdbSelectedRestore.CheckAlign"), System.Drawing.ContentAlignment)
        Me.rdbSelectedRestore.Dock = CType(resources.GetObject("rdbSelectedRestore.Dock"), System.Windows.Forms.DockStyle)
        Me.rdbSelectedRestore.Enabled = CType(resources.GetObject("rdbSelectedRestore.Enabled"), Boolean)
        Me.rdbSelectedRestore.FlatStyle = CType(resources.GetObject("rdbSelectedRestore.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.rdbSelectedRestore.Font = CType(resources.GetObject("rdbSelectedRestore.Font"), System.Drawing.Font)
        Me.rdbSelectedRestore.Image = CType(resources.GetObject("rdbSelectedRestore.Image"), System.Drawing.Image)
        Me.rdbSelectedRestore.ImageAlign = CType(resources.GetObject("rdbSelectedRestore.ImageAlign"), System.Drawing.ContentAlignment)
        Me.rdbSelectedRestore.ImageIndex = CType(resources.GetObject("rdbSelectedRestore.ImageIndex"), Integer)
        Me.rdbSelectedRestore.ImeMode = CType(resources.GetObject("rdbSelectedRestore.ImeMode"), System.Windows.Forms.ImeMode)
        Me.rdbSelectedRestore.Location = CType(resources.GetObject("rdbSelectedRestore.Location"), System.Drawing.Point)
        Me.rdbSelectedRestore.Name = "rdbSelectedRestore"
        Me.rdbSelectedRestore.RightToLeft = CType(resources.GetObject("rdbSelectedRestore.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.rdbSelectedRestore.Size = CType(resources.GetObject("rdbSelectedRestore.Size"), System.Drawing.Size)
        Me.rdbSelectedRestore.TabIndex = CType(resources.GetObject("rdbSelectedRestore.TabIndex"), Integer)
        Me.rdbSelectedRestore.Text = resources.GetString("rdbSelectedRestore.Text")
        Me.rdbSelectedRestore.TextAlign = CType(resources.GetObject("rdbSelectedRestore.TextAlign"), System.Drawing.ContentAlignment)
        Me.rdbSelectedRestore.Visible = CType(resources.GetObject("rdbSelectedRestore.Visible"), Boolean)
        '
        'GroupBox1
        '
        Me.GroupBox1.AccessibleDescription = resources.GetString("GroupBox1.AccessibleDescription")
        Me.GroupBox1.AccessibleName = resources.GetString("GroupBox1.AccessibleName")
        Me.GroupBox1.Anchor = CType(resources.GetObject("GroupBox1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.BackgroundImage = CType(resources.GetObject("GroupBox1.BackgroundImage"), System.Drawing.Image)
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
        'tmrStart
        '
        Me.tmrStart.Enabled = True
        '
        'frmRestore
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
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.rdbDefaultRestore)
        Me.Controls.Add(Me.rdbSelectedRestore)
        Me.Controls.Add(Me.btnOk)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.lsvRestore)
        Me.Controls.Add(Me.txtRestoreFileName)
        Me.Controls.Add(Me.btnRestoreFileName)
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
        Me.Name = "frmRestore"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ShowInTaskbar = False
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        Me.ResumeLayout(False)

    End Sub
#End Region
End Class
