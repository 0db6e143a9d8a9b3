Partial Class frmEquation
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmEquation))
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.lblIngredient = New System.Windows.Forms.Label
        Me.lstIngredient = New System.Windows.Forms.ListBox
        Me.btnAddIngredient = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.lblEquation = New System.Windows.Forms.Label
        Me.txtDescription = New System.Windows.Forms.TextBox
        Me.lblEqDescription = New System.Windows.Forms.Label
        Me.cboUnit = New System.Windows.Forms.ComboBox
        Me.lblEqUnit = New System.Windows.Forms.Label
        Me.txtEqName = New System.Windows.Forms.TextBox
        Me.lblEqName = New System.Windows.Forms.Label
        Me.txtEquation = New System.Windows.Forms.TextBox
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.btnE = New System.Windows.Forms.Button
        Me.btnPlus = New System.Windows.Forms.Button
        Me.btnMinus = New System.Windows.Forms.Button
        Me.btnMultiply = New System.Windows.Forms.Button
        Me.btnOpenParenthesis = New System.Windows.Forms.Button
        Me.btnPower = New System.Windows.Forms.Button
        Me.btnDivide = New System.Windows.Forms.Button
        Me.btnSquareRoot = New System.Windows.Forms.Button
        Me.btnCloseParenthesis = New System.Windows.Forms.Button
        Me.btnPoint = New System.Windows.Forms.Button
        Me.btnDigit0 = New System.Windows.Forms.Button
        Me.btnDigit3 = New System.Windows.Forms.Button
        Me.btnDigit2 = New System.Windows.Forms.Button
        Me.btnDigit1 = New System.Windows.Forms.Button
        Me.btnDigit6 = New System.Windows.Forms.Button
        Me.btnDigit5 = New System.Windows.Forms.Button
        Me.btnDigit4 = New System.Windows.Forms.Button
        Me.btnDigit9 = New System.Windows.Forms.Button
        Me.btnDigit8 = New System.Windows.Forms.Button
        Me.btnDigit7 = New System.Windows.Forms.Button
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.btnSave = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnReset = New System.Windows.Forms.Button
        Me.btnAddNutrient = New System.Windows.Forms.Button
        Me.lstEquation = New System.Windows.Forms.ListBox
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.lblNutrient = New System.Windows.Forms.Label
        Me.lstNutrient = New System.Windows.Forms.ListBox
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.lblEqList = New System.Windows.Forms.Label
        Me.btnClose = New System.Windows.Forms.Button
        Me.Panel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.AccessibleDescription = resources.GetString("Panel1.AccessibleDescription")
        Me.Panel1.AccessibleName = resources.GetString("Panel1.AccessibleName")
        Me.Panel1.Anchor = CType(resources.GetObject("Panel1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Panel1.AutoScroll = CType(resources.GetObject("Panel1.AutoScroll"), Boolean)
        Me.Panel1.AutoScrollMargin = CType(resources.GetObject("Panel1.AutoScrollMargin"), System.Drawing.Size)
        Me.Panel1.AutoScrollMinSize = CType(resources.GetObject("Panel1.AutoScrollMinSize"), System.Drawing.Size)
        Me.Panel1.BackgroundImage = CType(resources.GetObject("Panel1.BackgroundImage"), System.Drawing.Image)
        Me.Panel1.Controls.Add(Me.lblIngredient)
        Me.Panel1.Controls.Add(Me.lstIngredient)
        Me.Panel1.Controls.Add(Me.btnAddIngredient)
        Me.Panel1.Dock = CType(resources.GetObject("Panel1.Dock"), System.Windows.Forms.DockStyle)
        Me.Panel1.Enabled = CType(resources.GetObject("Panel1.Enabled"), Boolean)
        Me.Panel1.Font = CType(resources.GetObject("Panel1.Font"), System.Drawing.Font)
        Me.Panel1.ImeMode = CType(resources.GetObject("Panel1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Panel1.Location = CType(resources.GetObject("Panel1.Location"), System.Drawing.Point)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.RightToLeft = CType(resources.GetObject("Panel1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Panel1.Size = CType(resources.GetObject("Panel1.Size"), System.Drawing.Size)
        Me.Panel1.TabIndex = CType(resources.GetObject("Panel1.TabIndex"), Integer)
        Me.Panel1.Text = resources.GetString("Panel1.Text")
        Me.ToolTip1.SetToolTip(Me.Panel1, resources.GetString("Panel1.ToolTip"))
        Me.Panel1.Visible = CType(resources.GetObject("Panel1.Visible"), Boolean)
        '
        'lblIngredient
        '
        Me.lblIngredient.AccessibleDescription = resources.GetString("lblIngredient.AccessibleDescription")
        Me.lblIngredient.AccessibleName = resources.GetString("lblIngredient.AccessibleName")
        Me.lblIngredient.Anchor = CType(resources.GetObject("lblIngredient.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lblIngredient.AutoSize = CType(resources.GetObject("lblIngredient.AutoSize"), Boolean)
        Me.lblIngredient.Dock = CType(resources.GetObject("lblIngredient.Dock"), System.Windows.Forms.DockStyle)
        Me.lblIngredient.Enabled = CType(resources.GetObject("lblIngredient.Enabled"), Boolean)
        Me.lblIngredient.Font = CType(resources.GetObject("lblIngredient.Font"), System.Drawing.Font)
        Me.lblIngredient.Image = CType(resources.GetObject("lblIngredient.Image"), System.Drawing.Image)
        Me.lblIngredient.ImageAlign = CType(resources.GetObject("lblIngredient.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lblIngredient.ImageIndex = CType(resources.GetObject("lblIngredient.ImageIndex"), Integer)
        Me.lblIngredient.ImeMode = CType(resources.GetObject("lblIngredient.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lblIngredient.Location = CType(resources.GetObject("lblIngredient.Location"), System.Drawing.Point)
        Me.lblIngredient.Name = "lblIngredient"
        Me.lblIngredient.RightToLeft = CType(resources.GetObject("lblIngredient.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lblIngredient.Size = CType(resources.GetObject("lblIngredient.Size"), System.Drawing.Size)
        Me.lblIngredient.TabIndex = CType(resources.GetObject("lblIngredient.TabIndex"), Integer)
        Me.lblIngredient.Text = resources.GetString("lblIngredient.Text")
        Me.lblIngredient.TextAlign = CType(resources.GetObject("lblIngredient.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.lblIngredient, resources.GetString("lblIngredient.ToolTip"))
        Me.lblIngredient.Visible = CType(resources.GetObject("lblIngredient.Visible"), Boolean)
        '
        'lstIngredient
        '
        Me.lstIngredient.AccessibleDescription = resources.GetString("lstIngredient.AccessibleDescription")
        Me.lstIngredient.AccessibleName = resources.GetString("lstIngredient.AccessibleName")
        Me.lstIngredient.Anchor = CType(resources.GetObject("lstIngredient.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lstIngredient.BackgroundImage = CType(resources.GetObject("lstIngredient.BackgroundImage"), System.Drawing.Image)
        Me.lstIngredient.ColumnWidth = CType(resources.GetObject("lstIngredient.ColumnWidth"), Integer)
        Me.lstIngredient.Dock = CType(resources.GetObject("lstIngredient.Dock"), System.Windows.Forms.DockStyle)
        Me.lstIngredient.Enabled = CType(resources.GetObject("lstIngredient.Enabled"), Boolean)
        Me.lstIngredient.Font = CType(resources.GetObject("lstIngredient.Font"), System.Drawing.Font)
        Me.lstIngredient.HorizontalExtent = CType(resources.GetObject("lstIngredient.HorizontalExtent"), Integer)
        Me.lstIngredient.HorizontalScrollbar = CType(resources.GetObject("lstIngredient.HorizontalScrollbar"), Boolean)
        Me.lstIngredient.ImeMode = CType(resources.GetObject("lstIngredient.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lstIngredient.IntegralHeight = CType(resources.GetObject("lstIngredient.IntegralHeight"), Boolean)
        Me.lstIngredient.ItemHeight = CType(resources.GetObject("lstIngredient.ItemHeight"), Integer)
        Me.lstIngredient.Location = CType(resources.GetObject("lstIngredient.Location"), System.Drawing.Point)
        Me.lstIngredient.Name = "lstIngredient"
        Me.lstIngredient.RightToLeft = CType(resources.GetObject("lstIngredient.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lstIngredient.ScrollAlwaysVisible = CType(resources.GetObject("lstIngredient.ScrollAlwaysVisible"), Boolean)
        Me.lstIngredient.Size = CType(resources.GetObject("lstIngredient.Size"), System.Drawing.Size)
        Me.lstIngredient.TabIndex = CType(resources.GetObject("lstIngredient.TabIndex"), Integer)
        Me.ToolTip1.SetToolTip(Me.lstIngredient, resources.GetString("lstIngredient.ToolTip"))
        Me.lstIngredient.Visible = CType(resources.GetObject("lstIngredient.Visible"), Boolean)
        '
        'btnAddIngredient
        '
        Me.btnAddIngredient.AccessibleDescription = resources.GetString("btnAddIngredient.AccessibleDescription")
        Me.btnAddIngredient.AccessibleName = resources.GetString("btnAddIngredient.AccessibleName")
        Me.btnAddIngredient.Anchor = CType(resources.GetObject("btnAddIngredient.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnAddIngredient.BackColor = System.Drawing.Color.Bisque
        Me.btnAddIngredient.BackgroundImage = CType(resources.GetObject("btnAddIngredient.BackgroundImage"), System.Drawing.Image)
        Me.btnAddIngredient.Dock = CType(resources.GetObject("btnAddIngredient.Dock"), System.Windows.Forms.DockStyle)
        Me.btnAddIngredient.Enabled = CType(resources.GetObject("btnAddIngredient.Enabled"), Boolean)
        Me.btnAddIngredient.FlatStyle = CType(resources.GetObject("btnAddIngredient.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnAddIngredient.Font = CType(resources.GetObject("btnAddIngredient.Font"), System.Drawing.Font)
        Me.btnAddIngredient.Image = CType(resources.GetObject("btnAddIngredient.Image"), System.Drawing.Image)
        Me.btnAddIngredient.ImageAlign = CType(resources.GetObject("btnAddIngredient.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnAddIngredient.ImageIndex = CType(resources.GetObject("btnAddIngredient.ImageIndex"), Integer)
        Me.btnAddIngredient.ImeMode = CType(resources.GetObject("btnAddIngredient.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnAddIngredient.Location = CType(resources.GetObject("btnAddIngredient.Location"), System.Drawing.Point)
        Me.btnAddIngredient.Name = "btnAddIngredient"
        Me.btnAddIngredient.RightToLeft = CType(resources.GetObject("btnAddIngredient.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnAddIngredient.Size = CType(resources.GetObject("btnAddIngredient.Size"), System.Drawing.Size)
        Me.btnAddIngredient.TabIndex = CType(resources.GetObject("btnAddIngredient.TabIndex"), Integer)
        Me.btnAddIngredient.Text = resources.GetString("btnAddIngredient.Text")
        Me.btnAddIngredient.TextAlign = CType(resources.GetObject("btnAddIngredient.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.btnAddIngredient, resources.GetString("btnAddIngredient.ToolTip"))
        Me.btnAddIngredient.Visible = CType(resources.GetObject("btnAddIngredient.Visible"), Boolean)
        '
        'GroupBox1
        '
        Me.GroupBox1.AccessibleDescription = resources.GetString("GroupBox1.AccessibleDescription")
        Me.GroupBox1.AccessibleName = resources.GetString("GroupBox1.AccessibleName")
        Me.GroupBox1.Anchor = CType(resources.GetObject("GroupBox1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.BackgroundImage = CType(resources.GetObject("GroupBox1.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox1.Controls.Add(Me.lblEquation)
        Me.GroupBox1.Controls.Add(Me.txtDescription)
        Me.GroupBox1.Controls.Add(Me.lblEqDescription)
        Me.GroupBox1.Controls.Add(Me.cboUnit)
        Me.GroupBox1.Controls.Add(Me.lblEqUnit)
        Me.GroupBox1.Controls.Add(Me.txtEqName)
        Me.GroupBox1.Controls.Add(Me.lblEqName)
        Me.GroupBox1.Controls.Add(Me.txtEquation)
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
        Me.ToolTip1.SetToolTip(Me.GroupBox1, resources.GetString("GroupBox1.ToolTip"))
        Me.GroupBox1.Visible = CType(resources.GetObject("GroupBox1.Visible"), Boolean)
        '
        'lblEquation
        '
        Me.lblEquation.AccessibleDescription = resources.GetString("lblEquation.AccessibleDescription")
        Me.lblEquation.AccessibleName = resources.GetString("lblEquation.AccessibleName")
        Me.lblEquation.Anchor = CType(resources.GetObject("lblEquation.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lblEquation.AutoSize = CType(resources.GetObject("lblEquation.AutoSize"), Boolean)
        Me.lblEquation.Dock = CType(resources.GetObject("lblEquation.Dock"), System.Windows.Forms.DockStyle)
        Me.lblEquation.Enabled = CType(resources.GetObject("lblEquation.Enabled"), Boolean)
        Me.lblEquation.Font = CType(resources.GetObject("lblEquation.Font"), System.Drawing.Font)
        Me.lblEquation.Image = CType(resources.GetObject("lblEquation.Image"), System.Drawing.Image)
        Me.lblEquation.ImageAlign = CType(resources.GetObject("lblEquation.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lblEquation.ImageIndex = CType(resources.GetObject("lblEquation.ImageIndex"), Integer)
        Me.lblEquation.ImeMode = CType(resources.GetObject("lblEquation.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lblEquation.Location = CType(resources.GetObject("lblEquation.Location"), System.Drawing.Point)
        Me.lblEquation.Name = "lblEquation"
        Me.lblEquation.RightToLeft = CType(resources.GetObject("lblEquation.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lblEquation.Size = CType(resources.GetObject("lblEquation.Size"), System.Drawing.Size)
        Me.lblEquation.TabIndex = CType(resources.GetObject("lblEquation.TabIndex"), Integer)
        Me.lblEquation.Text = resources.GetString("lblEquation.Text")
        Me.lblEquation.TextAlign = CType(resources.GetObject("lblEquation.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.lblEquation, resources.GetString("lblEquation.ToolTip"))
        Me.lblEquation.Visible = CType(resources.GetObject("lblEquation.Visible"), Boolean)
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
        Me.ToolTip1.SetToolTip(Me.txtDescription, resources.GetString("txtDescription.ToolTip"))
        Me.txtDescription.Visible = CType(resources.GetObject("txtDescription.Visible"), Boolean)
        Me.txtDescription.WordWrap = CType(resources.GetObject("txtDescription.WordWrap"), Boolean)
        '
        'lblEqDescription
        '
        Me.lblEqDescription.AccessibleDescription = resources.GetString("lblEqDescription.AccessibleDescription")
        Me.lblEqDescription.AccessibleName = resources.GetString("lblEqDescription.AccessibleName")
        Me.lblEqDescription.Anchor = CType(resources.GetObject("lblEqDescription.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lblEqDescription.AutoSize = CType(resources.GetObject("lblEqDescription.AutoSize"), Boolean)
        Me.lblEqDescription.Dock = CType(resources.GetObject("lblEqDescription.Dock"), System.Windows.Forms.DockStyle)
        Me.lblEqDescription.Enabled = CType(resources.GetObject("lblEqDescription.Enabled"), Boolean)
        Me.lblEqDescription.Font = CType(resources.GetObject("lblEqDescription.Font"), System.Drawing.Font)
        Me.lblEqDescription.Image = CType(resources.GetObject("lblEqDescription.Image"), System.Drawing.Image)
        Me.lblEqDescription.ImageAlign = CType(resources.GetObject("lblEqDescription.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lblEqDescription.ImageIndex = CType(resources.GetObject("lblEqDescription.ImageIndex"), Integer)
        Me.lblEqDescription.ImeMode = CType(resources.GetObject("lblEqDescription.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lblEqDescription.Location = CType(resources.GetObject("lblEqDescription.Location"), System.Drawing.Point)
        Me.lblEqDescription.Name = "lblEqDescription"
        Me.lblEqDescription.RightToLeft = CType(resources.GetObject("lblEqDescription.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lblEqDescription.Size = CType(resources.GetObject("lblEqDescription.Size"), System.Drawing.Size)
        Me.lblEqDescription.TabIndex = CType(resources.GetObject("lblEqDescription.TabIndex"), Integer)
        Me.lblEqDescription.Text = resources.GetString("lblEqDescription.Text")
        Me.lblEqDescription.TextAlign = CType(resources.GetObject("lblEqDescription.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.lblEqDescription, resources.GetString("lblEqDescription.ToolTip"))
        Me.lblEqDescription.Visible = CType(resources.GetObject("lblEqDescription.Visible"), Boolean)
        '
        'cboUnit
        '
        Me.cboUnit.AccessibleDescription = resources.GetString("cboUnit.AccessibleDescription")
        Me.cboUnit.AccessibleName = resources.GetString("cboUnit.AccessibleName")
        Me.cboUnit.Anchor = CType(resources.GetObject("cboUnit.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.cboUnit.BackgroundImage = CType(resources.GetObject("cboUnit.BackgroundImage"), System.Drawing.Image)
        Me.cboUnit.Dock = CType(resources.GetObject("cboUnit.Dock"), System.Windows.Forms.DockStyle)
        Me.cboUnit.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboUnit.Enabled = CType(resources.GetObject("cboUnit.Enabled"), Boolean)
        Me.cboUnit.Font = CType(resources.GetObject("cboUnit.Font"), System.Drawing.Font)
        Me.cboUnit.ImeMode = CType(resources.GetObject("cboUnit.ImeMode"), System.Windows.Forms.ImeMode)
        Me.cboUnit.IntegralHeight = CType(resources.GetObject("cboUnit.IntegralHeight"), Boolean)
        Me.cboUnit.ItemHeight = CType(resources.GetObject("cboUnit.ItemHeight"), Integer)
        Me.cboUnit.Location = CType(resources.GetObject("cboUnit.Location"), System.Drawing.Point)
        Me.cboUnit.MaxDropDownItems = CType(resources.GetObject("cboUnit.MaxDropDownItems"), Integer)
        Me.cboUnit.MaxLength = CType(resources.GetObject("cboUnit.MaxLength"), Integer)
        Me.cboUnit.Name = "cboUnit"
        Me.cboUnit.RightToLeft = CType(resources.GetObject("cboUnit.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.cboUnit.Size = CType(resources.GetObject("cboUnit.Size"), System.Drawing.Size)
        Me.cboUnit.TabIndex = CType(resources.GetObject("cboUnit.TabIndex"), Integer)
        Me.cboUnit.Text = resources.GetString("cboUnit.Text")
        Me.ToolTip1.SetToolTip(Me.cboUnit, resources.GetString("cboUnit.ToolTip"))
        Me.cboUnit.Visible = CType(resources.GetObject("cboUnit.Visible"), Boolean)
        '
        'lblEqUnit
        '
        Me.lblEqUnit.AccessibleDescription = resources.GetString("lblEqUnit.AccessibleDescription")
        Me.lblEqUnit.AccessibleName = resources.GetString("lblEqUnit.AccessibleName")
        Me.lblEqUnit.Anchor = CType(resources.GetObject("lblEqUnit.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lblEqUnit.AutoSize = CType(resources.GetObject("lblEqUnit.AutoSize"), Boolean)
        Me.lblEqUnit.Dock = CType(resources.GetObject("lblEqUnit.Dock"), System.Windows.Forms.DockStyle)
        Me.lblEqUnit.Enabled = CType(resources.GetObject("lblEqUnit.Enabled"), Boolean)
        Me.lblEqUnit.Font = CType(resources.GetObject("lblEqUnit.Font"), System.Drawing.Font)
        Me.lblEqUnit.Image = CType(resources.GetObject("lblEqUnit.Image"), System.Drawing.Image)
        Me.lblEqUnit.ImageAlign = CType(resources.GetObject("lblEqUnit.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lblEqUnit.ImageIndex = CType(resources.GetObject("lblEqUnit.ImageIndex"), Integer)
        Me.lblEqUnit.ImeMode = CType(resources.GetObject("lblEqUnit.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lblEqUnit.Location = CType(resources.GetObject("lblEqUnit.Location"), System.Drawing.Point)
        Me.lblEqUnit.Name = "lblEqUnit"
        Me.lblEqUnit.RightToLeft = CType(resources.GetObject("lblEqUnit.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lblEqUnit.Size = CType(resources.GetObject("lblEqUnit.Size"), System.Drawing.Size)
        Me.lblEqUnit.TabIndex = CType(resources.GetObject("lblEqUnit.TabIndex"), Integer)
        Me.lblEqUnit.Text = resources.GetString("lblEqUnit.Text")
        Me.lblEqUnit.TextAlign = CType(resources.GetObject("lblEqUnit.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.lblEqUnit, resources.GetString("lblEqUnit.ToolTip"))
        Me.lblEqUnit.Visible = CType(resources.GetObject("lblEqUnit.Visible"), Boolean)
        '
        'txtEqName
        '
        Me.txtEqName.AccessibleDescription = resources.GetString("txtEqName.AccessibleDescription")
        Me.txtEqName.AccessibleName = resources.GetString("txtEqName.AccessibleName")
        Me.txtEqName.Anchor = CType(resources.GetObject("txtEqName.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtEqName.AutoSize = CType(resources.GetObject("txtEqName.AutoSize"), Boolean)
        Me.txtEqName.BackgroundImage = CType(resources.GetObject("txtEqName.BackgroundImage"), System.Drawing.Image)
        Me.txtEqName.Dock = CType(resources.GetObject("txtEqName.Dock"), System.Windows.Forms.DockStyle)
        Me.txtEqName.Enabled = CType(resources.GetObject("txtEqName.Enabled"), Boolean)
        Me.txtEqName.Font = CType(resources.GetObject("txtEqName.Font"), System.Drawing.Font)
        Me.txtEqName.ImeMode = CType(resources.GetObject("txtEqName.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtEqName.Location = CType(resources.GetObject("txtEqName.Location"), System.Drawing.Point)
        Me.txtEqName.MaxLength = CType(resources.GetObject("txtEqName.MaxLength"), Integer)
        Me.txtEqName.Multiline = CType(resources.GetObject("txtEqName.Multiline"), Boolean)
        Me.txtEqName.Name = "txtEqName"
        Me.txtEqName.PasswordChar = CType(resources.GetObject("txtEqName.PasswordChar"), Char)
        Me.txtEqName.RightToLeft = CType(resources.GetObject("txtEqName.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtEqName.ScrollBars = CType(resources.GetObject("txtEqName.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtEqName.Size = CType(resources.GetObject("txtEqName.Size"), System.Drawing.Size)
        Me.txtEqName.TabIndex = CType(resources.GetObject("txtEqName.TabIndex"), Integer)
        Me.txtEqName.Text = resources.GetString("txtEqName.Text")
        Me.txtEqName.TextAlign = CType(resources.GetObject("txtEqName.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ToolTip1.SetToolTip(Me.txtEqName, resources.GetString("txtEqName.ToolTip"))
        Me.txtEqName.Visible = CType(resources.GetObject("txtEqName.Visible"), Boolean)
        Me.txtEqName.WordWrap = CType(resources.GetObject("txtEqName.WordWrap"), Boolean)
        '
        'lblEqName
        '
        Me.lblEqName.AccessibleDescription = resources.GetString("lblEqName.AccessibleDescription")
        Me.lblEqName.AccessibleName = resources.GetString("lblEqName.AccessibleName")
        Me.lblEqName.Anchor = CType(resources.GetObject("lblEqName.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lblEqName.AutoSize = CType(resources.GetObject("lblEqName.AutoSize"), Boolean)
        Me.lblEqName.Dock = CType(resources.GetObject("lblEqName.Dock"), System.Windows.Forms.DockStyle)
        Me.lblEqName.Enabled = CType(resources.GetObject("lblEqName.Enabled"), Boolean)
        Me.lblEqName.Font = CType(resources.GetObject("lblEqName.Font"), System.Drawing.Font)
        Me.lblEqName.Image = CType(resources.GetObject("lblEqName.Image"), System.Drawing.Image)
        Me.lblEqName.ImageAlign = CType(resources.GetObject("lblEqName.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lblEqName.ImageIndex = CType(resources.GetObject("lblEqName.ImageIndex"), Integer)
        Me.lblEqName.ImeMode = CType(resources.GetObject("lblEqName.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lblEqName.Location = CType(resources.GetObject("lblEqName.Location"), System.Drawing.Point)
        Me.lblEqName.Name = "lblEqName"
        Me.lblEqName.RightToLeft = CType(resources.GetObject("lblEqName.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lblEqName.Size = CType(resources.GetObject("lblEqName.Size"), System.Drawing.Size)
        Me.lblEqName.TabIndex = CType(resources.GetObject("lblEqName.TabIndex"), Integer)
        Me.lblEqName.Text = resources.GetString("lblEqName.Text")
        Me.lblEqName.TextAlign = CType(resources.GetObject("lblEqName.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.lblEqName, resources.GetString("lblEqName.ToolTip"))
        Me.lblEqName.Visible = CType(resources.GetObject("lblEqName.Visible"), Boolean)
        '
        'txtEquation
        '
        Me.txtEquation.AccessibleDescription = resources.GetString("txtEquation.AccessibleDescription")
        Me.txtEquation.AccessibleName = resources.GetString("txtEquation.AccessibleName")
        Me.txtEquation.AllowDrop = True
        Me.txtEquation.Anchor = CType(resources.GetObject("txtEquation.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtEquation.AutoSize = CType(resources.GetObject("txtEquation.AutoSize"), Boolean)
        Me.txtEquation.BackgroundImage = CType(resources.GetObject("txtEquation.BackgroundImage"), System.Drawing.Image)
        Me.txtEquation.Dock = CType(resources.GetObject("txtEquation.Dock"), System.Windows.Forms.DockStyle)
        Me.txtEquation.Enabled = CType(resources.GetObject("txtEquation.Enabled"), Boolean)
        Me.txtEquation.Font = CType(resources.GetObject("txtEquation.Font"), System.Drawing.Font)
        Me.txtEquation.ImeMode = CType(resources.GetObject("txtEquation.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtEquation.Location = CType(resources.GetObject("txtEquation.Location"), System.Drawing.Point)
        Me.txtEquation.MaxLength = CType(resources.GetObject("txtEquation.MaxLength"), Integer)
        Me.txtEquation.Multiline = CType(resources.GetObject("txtEquation.Multiline"), Boolean)
        Me.txtEquation.Name = "txtEquation"
        Me.txtEquation.PasswordChar = CType(resources.GetObject("txtEquation.PasswordChar"), Char)
        Me.txtEquation.RightToLeft = CType(resources.GetObject("txtEquation.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtEquation.ScrollBars = CType(resources.GetObject("txtEquation.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtEquation.Size = CType(resources.GetObject("txtEquation.Size"), System.Drawing.Size)
        Me.txtEquation.TabIndex = CType(resources.GetObject("txtEquation.TabIndex"), Integer)
        Me.txtEquation.Text = resources.GetString("txtEquation.Text")
        Me.txtEquation.TextAlign = CType(resources.GetObject("txtEquation.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ToolTip1.SetToolTip(Me.txtEquation, resources.GetString("txtEquation.ToolTip"))
        Me.txtEquation.Visible = CType(resources.GetObject("txtEquation.Visible"), Boolean)
        Me.txtEquation.WordWrap = CType(resources.GetObject("txtEquation.WordWrap"), Boolean)
        '
        'Panel2
        '
        Me.Panel2.AccessibleDescription = resources.GetString("Panel2.AccessibleDescription")
        Me.Panel2.AccessibleName = resources.GetString("Panel2.AccessibleName")
        Me.Panel2.Anchor = CType(resources.GetObject("Panel2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Panel2.AutoScroll = CType(resources.GetObject("Panel2.AutoScroll"), Boolean)
        Me.Panel2.AutoScrollMargin = CType(resources.GetObject("Panel2.AutoScrollMargin"), System.Drawing.Size)
        Me.Panel2.AutoScrollMinSize = CType(resources.GetObject("Panel2.AutoScrollMinSize"), System.Drawing.Size)
        Me.Panel2.BackgroundImage = CType(resources.GetObject("Panel2.BackgroundImage"), System.Drawing.Image)
        Me.Panel2.Controls.Add(Me.btnE)
        Me.Panel2.Controls.Add(Me.btnPlus)
        Me.Panel2.Controls.Add(Me.btnMinus)
        Me.Panel2.Controls.Add(Me.btnMultiply)
        Me.Panel2.Controls.Add(Me.btnOpenParenthesis)
        Me.Panel2.Controls.Add(Me.btnPower)
        Me.Panel2.Controls.Add(Me.btnDivide)
        Me.Panel2.Controls.Add(Me.btnSquareRoot)
        Me.Panel2.Controls.Add(Me.btnCloseParenthesis)
        Me.Panel2.Controls.Add(Me.btnPoint)
        Me.Panel2.Controls.Add(Me.btnDigit0)
        Me.Panel2.Controls.Add(Me.btnDigit3)
        Me.Panel2.Controls.Add(Me.btnDigit2)
        Me.Panel2.Controls.Add(Me.btnDigit1)
        Me.Panel2.Controls.Add(Me.btnDigit6)
        Me.Panel2.Controls.Add(Me.btnDigit5)
        Me.Panel2.Controls.Add(Me.btnDigit4)
        Me.Panel2.Controls.Add(Me.btnDigit9)
        Me.Panel2.Controls.Add(Me.btnDigit8)
        Me.Panel2.Controls.Add(Me.btnDigit7)
        Me.Panel2.Dock = CType(resources.GetObject("Panel2.Dock"), System.Windows.Forms.DockStyle)
        Me.Panel2.Enabled = CType(resources.GetObject("Panel2.Enabled"), Boolean)
        Me.Panel2.Font = CType(resources.GetObject("Panel2.Font"), System.Drawing.Font)
        Me.Panel2.ImeMode = CType(resources.GetObject("Panel2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Panel2.Location = CType(resources.GetObject("Panel2.Location"), System.Drawing.Point)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.RightToLeft = CType(resources.GetObject("Panel2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Panel2.Size = CType(resources.GetObject("Panel2.Size"), System.Drawing.Size)
        Me.Panel2.TabIndex = CType(resources.GetObject("Panel2.TabIndex"), Integer)
        Me.Panel2.Text = resources.GetString("Panel2.Text")
        Me.ToolTip1.SetToolTip(Me.Panel2, resources.GetString("Panel2.ToolTip"))
        Me.Panel2.Visible = CType(resources.GetObject("Panel2.Visible"), Boolean)
        '
        'btnE
        '
        Me.btnE.AccessibleDescription = resources.GetString("btnE.AccessibleDescription")
        Me.btnE.AccessibleName = resources.GetString("btnE.AccessibleName")
        Me.btnE.Anchor = CType(resources.GetObject("btnE.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnE.BackColor = System.Drawing.Color.Cyan
        Me.btnE.BackgroundImage = CType(resources.GetObject("btnE.BackgroundImage"), System.Drawing.Image)
        Me.btnE.Dock = CType(resources.GetObject("btnE.Dock"), System.Windows.Forms.DockStyle)
        Me.btnE.Enabled = CType(resources.GetObject("btnE.Enabled"), Boolean)
        Me.btnE.FlatStyle = CType(resources.GetObject("btnE.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnE.Font = CType(resources.GetObject("btnE.Font"), System.Drawing.Font)
        Me.btnE.Image = CType(resources.GetObject("btnE.Image"), System.Drawing.Image)
        Me.btnE.ImageAlign = CType(resources.GetObject("btnE.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnE.ImageIndex = CType(resources.GetObject("btnE.ImageIndex"), Integer)
        Me.btnE.ImeMode = CType(resources.GetObject("btnE.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnE.Location = CType(resources.GetObject("btnE.Location"), System.Drawing.Point)
        Me.btnE.Name = "btnE"
        Me.btnE.RightToLeft = CType(resources.GetObject("btnE.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnE.Size = CType(resources.GetObject("btnE.Size"), System.Drawing.Size)
        Me.btnE.TabIndex = CType(resources.GetObject("btnE.TabIndex"), Integer)
        Me.btnE.Text = resources.GetString("btnE.Text")
        Me.btnE.TextAlign = CType(resources.GetObject("btnE.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.btnE, resources.GetString("btnE.ToolTip"))
        Me.btnE.Visible = CType(resources.GetObject("btnE.Visible"), Boolean)
        '
        'btnPlus
        '
        Me.btnPlus.AccessibleDescription = resources.GetString("btnPlus.AccessibleDescription")
        Me.btnPlus.AccessibleName = resources.GetString("btnPlus.AccessibleName")
        Me.btnPlus.Anchor = CType(resources.GetObject("btnPlus.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnPlus.BackColor = System.Drawing.Color.Cyan
        Me.btnPlus.BackgroundImage = CType(resources.GetObject("btnPlus.BackgroundImage"), System.Drawing.Image)
        Me.btnPlus.Dock = CType(resources.GetObject("btnPlus.Dock"), System.Windows.Forms.DockStyle)
        Me.btnPlus.Enabled = CType(resources.GetObject("btnPlus.Enabled"), Boolean)
        Me.btnPlus.FlatStyle = CType(resources.GetObject("btnPlus.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnPlus.Font = CType(resources.GetObject("btnPlus.Font"), System.Drawing.Font)
        Me.btnPlus.Image = CType(resources.GetObject("btnPlus.Image"), System.Drawing.Image)
        Me.btnPlus.ImageAlign = CType(resources.GetObject("btnPlus.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnPlus.ImageIndex = CType(resources.GetObject("btnPlus.ImageIndex"), Integer)
        Me.btnPlus.ImeMode = CType(resources.GetObject("btnPlus.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnPlus.Location = CType(resources.GetObject("btnPlus.Location"), System.Drawing.Point)
        Me.btnPlus.Name = "btnPlus"
        Me.btnPlus.RightToLeft = CType(resources.GetObject("btnPlus.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnPlus.Size = CType(resources.GetObject("btnPlus.Size"), System.Drawing.Size)
        Me.btnPlus.TabIndex = CType(resources.GetObject("btnPlus.TabIndex"), Integer)
        Me.btnPlus.Text = resources.GetString("btnPlus.Text")
        Me.btnPlus.TextAlign = CType(resources.GetObject("btnPlus.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.btnPlus, resources.GetString("btnPlus.ToolTip"))
        Me.btnPlus.Visible = CType(resources.GetObject("btnPlus.Visible"), Boolean)
        '
        'btnMinus
        '
        Me.btnMinus.AccessibleDescription = resources.GetString("btnMinus.AccessibleDescription")
        Me.btnMinus.AccessibleName = resources.GetString("btnMinus.AccessibleName")
        Me.btnMinus.Anchor = CType(resources.GetObject("btnMinus.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnMinus.BackColor = System.Drawing.Color.Cyan
        Me.btnMinus.BackgroundImage = CType(resources.GetObject("btnMinus.BackgroundImage"), System.Drawing.Image)
        Me.btnMinus.Dock = CType(resources.GetObject("btnMinus.Dock"), System.Windows.Forms.DockStyle)
        Me.btnMinus.Enabled = CType(resources.GetObject("btnMinus.Enabled"), Boolean)
        Me.btnMinus.FlatStyle = CType(resources.GetObject("btnMinus.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnMinus.Font = CType(resources.GetObject("btnMinus.Font"), System.Drawing.Font)
        Me.btnMinus.Image = CType(resources.GetObject("btnMinus.Image"), System.Drawing.Image)
        Me.btnMinus.ImageAlign = CType(resources.GetObject("btnMinus.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnMinus.ImageIndex = CType(resources.GetObject("btnMinus.ImageIndex"), Integer)
        Me.btnMinus.ImeMode = CType(resources.GetObject("btnMinus.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnMinus.Location = CType(resources.GetObject("btnMinus.Location"), System.Drawing.Point)
        Me.btnMinus.Name = "btnMinus"
        Me.btnMinus.RightToLeft = CType(resources.GetObject("btnMinus.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnMinus.Size = CType(resources.GetObject("btnMinus.Size"), System.Drawing.Size)
        Me.btnMinus.TabIndex = CType(resources.GetObject("btnMinus.TabIndex"), Integer)
        Me.btnMinus.Text = resources.GetString("btnMinus.Text")
        Me.btnMinus.TextAlign = CType(resources.GetObject("btnMinus.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.btnMinus, resources.GetString("btnMinus.ToolTip"))
        Me.btnMinus.Visible = CType(resources.GetObject("btnMinus.Visible"), Boolean)
        '
        'btnMultiply
        '
        Me.btnMultiply.AccessibleDescription = resources.GetString("btnMultiply.AccessibleDescription")
        Me.btnMultiply.AccessibleName = resources.GetString("btnMultiply.AccessibleName")
        Me.btnMultiply.Anchor = CType(resources.GetObject("btnMultiply.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnMultiply.BackColor = System.Drawing.Color.Cyan
        Me.btnMultiply.BackgroundImage = CType(resources.GetObject("btnMultiply.BackgroundImage"), System.Drawing.Image)
        Me.btnMultiply.Dock = CType(resources.GetObject("btnMultiply.Dock"), System.Windows.Forms.DockStyle)
        Me.btnMultiply.Enabled = CType(resources.GetObject("btnMultiply.Enabled"), Boolean)
        Me.btnMultiply.FlatStyle = CType(resources.GetObject("btnMultiply.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnMultiply.Font = CType(resources.GetObject("btnMultiply.Font"), System.Drawing.Font)
        Me.btnMultiply.Image = CType(resources.GetObject("btnMultiply.Image"), System.Drawing.Image)
        Me.btnMultiply.ImageAlign = CType(resources.GetObject("btnMultiply.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnMultiply.ImageIndex = CType(resources.GetObject("btnMultiply.ImageIndex"), Integer)
        Me.btnMultiply.ImeMode = CType(resources.GetObject("btnMultiply.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnMultiply.Location = CType(resources.GetObject("btnMultiply.Location"), System.Drawing.Point)
        Me.btnMultiply.Name = "btnMultiply"
        Me.btnMultiply.RightToLeft = CType(resources.GetObject("btnMultiply.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnMultiply.Size = CType(resources.GetObject("btnMultiply.Size"), System.Drawing.Size)
        Me.btnMultiply.TabIndex = CType(resources.GetObject("btnMultiply.TabIndex"), Integer)
        Me.btnMultiply.Text = resources.GetString("btnMultiply.Text")
        Me.btnMultiply.TextAlign = CType(resources.GetObject("btnMultiply.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.btnMultiply, resources.GetString("btnMultiply.ToolTip"))
        Me.btnMultiply.Visible = CType(resources.GetObject("btnMultiply.Visible"), Boolean)
        '
        'btnOpenParenthesis
        '
        Me.btnOpenParenthesis.AccessibleDescription = resources.GetString("btnOpenParenthesis.AccessibleDescription")
        Me.btnOpenParenthesis.AccessibleName = resources.GetString("btnOpenParenthesis.AccessibleName")
        Me.btnOpenParenthesis.Anchor = CType(resources.GetObject("btnOpenParenthesis.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnOpenParenthesis.BackColor = System.Drawing.Color.Cyan
        Me.btnOpenParenthesis.BackgroundImage = CType(resources.GetObject("btnOpenParenthesis.BackgroundImage"), System.Drawing.Image)
        Me.btnOpenParenthesis.Dock = CType(resources.GetObject("btnOpenParenthesis.Dock"), System.Windows.Forms.DockStyle)
        Me.btnOpenParenthesis.Enabled = CType(resources.GetObject("btnOpenParenthesis.Enabled"), Boolean)
        Me.btnOpenParenthesis.FlatStyle = CType(resources.GetObject("btnOpenParenthesis.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnOpenParenthesis.Font = CType(resources.GetObject("btnOpenParenthesis.Font"), System.Drawing.Font)
        Me.btnOpenParenthesis.Image = CType(resources.GetObject("btnOpenParenthesis.Image"), System.Drawing.Image)
        Me.btnOpenParenthesis.ImageAlign = CType(resources.GetObject("btnOpenParenthesis.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnOpenParenthesis.ImageIndex = CType(resources.GetObject("btnOpenParenthesis.ImageIndex"), Integer)
        Me.btnOpenParenthesis.ImeMode = CType(resources.GetObject("btnOpenParenthesis.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnOpenParenthesis.Location = CType(resources.GetObject("btnOpenParenthesis.Location"), System.Drawing.Point)
        Me.btnOpenParenthesis.Name = "btnOpenParenthesis"
        Me.btnOpenParenthesis.RightToLeft = CType(resources.GetObject("btnOpenParenthesis.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnOpenParenthesis.Size = CType(resources.GetObject("btnOpenParenthesis.Size"), System.Drawing.Size)
        Me.btnOpenParenthesis.TabIndex = CType(resources.GetObject("btnOpenParenthesis.TabIndex"), Integer)
        Me.btnOpenParenthesis.Text = resources.GetString("btnOpenParenthesis.Text")
        Me.btnOpenParenthesis.TextAlign = CType(resources.GetObject("btnOpenParenthesis.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.btnOpenParenthesis, resources.GetString("btnOpenParenthesis.ToolTip"))
        Me.btnOpenParenthesis.Visible = CType(resources.GetObject("btnOpenParenthesis.Visible"), Boolean)
        '
        'btnPower
        '
        Me.btnPower.AccessibleDescription = resources.GetString("btnPower.AccessibleDescription")
        Me.btnPower.AccessibleName = resources.GetString("btnPower.AccessibleName")
        Me.btnPower.Anchor = CType(resources.GetObject("btnPower.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnPower.BackColor = System.Drawing.Color.Cyan
        Me.btnPower.BackgroundImage = CType(resources.GetObject("btnPower.BackgroundImage"), System.Drawing.Image)
        Me.btnPower.Dock = CType(resources.GetObject("btnPower.Dock"), System.Windows.Forms.DockStyle)
        Me.btnPower.Enabled = CType(resources.GetObject("btnPower.Enabled"), Boolean)
        Me.btnPower.FlatStyle = CType(resources.GetObject("btnPower.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnPower.Font = CType(resources.GetObject("btnPower.Font"), System.Drawing.Font)
        Me.btnPower.Image = CType(resources.GetObject("btnPower.Image"), System.Drawing.Image)
        Me.btnPower.ImageAlign = CType(resources.GetObject("btnPower.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnPower.ImageIndex = CType(resources.GetObject("btnPower.ImageIndex"), Integer)
        Me.btnPower.ImeMode = CType(resources.GetObject("btnPower.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnPower.Location = CType(resources.GetObject("btnPower.Location"), System.Drawing.Point)
        Me.btnPower.Name = "btnPower"
        Me.btnPower.RightToLeft = CType(resources.GetObject("btnPower.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnPower.Size = CType(resources.GetObject("btnPower.Size"), System.Drawing.Size)
        Me.btnPower.TabIndex = CType(resources.GetObject("btnPower.TabIndex"), Integer)
        Me.btnPower.Text = resources.GetString("btnPower.Text")
        Me.btnPower.TextAlign = CType(resources.GetObject("btnPower.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.btnPower, resources.GetString("btnPower.ToolTip"))
        Me.btnPower.Visible = CType(resources.GetObject("btnPower.Visible"), Boolean)
        '
        'btnDivide
        '
        Me.btnDivide.AccessibleDescription = resources.GetString("btnDivide.AccessibleDescription")
        Me.btnDivide.AccessibleName = resources.GetString("btnDivide.AccessibleName")
        Me.btnDivide.Anchor = CType(resources.GetObject("btnDivide.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnDivide.BackColor = System.Drawing.Color.Cyan
        Me.btnDivide.BackgroundImage = CType(resources.GetObject("btnDivide.BackgroundImage"), System.Drawing.Image)
        Me.btnDivide.Dock = CType(resources.GetObject("btnDivide.Dock"), System.Windows.Forms.DockStyle)
        Me.btnDivide.Enabled = CType(resources.GetObject("btnDivide.Enabled"), Boolean)
        Me.btnDivide.FlatStyle = CType(resources.GetObject("btnDivide.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnDivide.Font = CType(resources.GetObject("btnDivide.Font"), System.Drawing.Font)
        Me.btnDivide.Image = CType(resources.GetObject("btnDivide.Image"), System.Drawing.Image)
        Me.btnDivide.ImageAlign = CType(resources.GetObject("btnDivide.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnDivide.ImageIndex = CType(resources.GetObject("btnDivide.ImageIndex"), Integer)
        Me.btnDivide.ImeMode = CType(resources.GetObject("btnDivide.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnDivide.Location = CType(resources.GetObject("btnDivide.Location"), System.Drawing.Point)
        Me.btnDivide.Name = "btnDivide"
        Me.btnDivide.RightToLeft = CType(resources.GetObject("btnDivide.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnDivide.Size = CType(resources.GetObject("btnDivide.Size"), System.Drawing.Size)
        Me.btnDivide.TabIndex = CType(resources.GetObject("btnDivide.TabIndex"), Integer)
        Me.btnDivide.Text = resources.GetString("btnDivide.Text")
        Me.btnDivide.TextAlign = CType(resources.GetObject("btnDivide.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.btnDivide, resources.GetString("btnDivide.ToolTip"))
        Me.btnDivide.Visible = CType(resources.GetObject("btnDivide.Visible"), Boolean)
        '
        'btnSquareRoot
        '
        Me.btnSquareRoot.AccessibleDescription = resources.GetString("btnSquareRoot.AccessibleDescription")
        Me.btnSquareRoot.AccessibleName = resources.GetString("btnSquareRoot.AccessibleName")
        Me.btnSquareRoot.Anchor = CType(resources.GetObject("btnSquareRoot.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnSquareRoot.BackColor = System.Drawing.Color.Cyan
        Me.btnSquareRoot.BackgroundImage = CType(resources.GetObject("btnSquareRoot.BackgroundImage"), System.Drawing.Image)
        Me.btnSquareRoot.Dock = CType(resources.GetObject("btnSquareRoot.Dock"), System.Windows.Forms.DockStyle)
        Me.btnSquareRoot.Enabled = CType(resources.GetObject("btnSquareRoot.Enabled"), Boolean)
        Me.btnSquareRoot.FlatStyle = CType(resources.GetObject("btnSquareRoot.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnSquareRoot.Font = CType(resources.GetObject("btnSquareRoot.Font"), System.Drawing.Font)
        Me.btnSquareRoot.Image = CType(resources.GetObject("btnSquareRoot.Image"), System.Drawing.Image)
        Me.btnSquareRoot.ImageAlign = CType(resources.GetObject("btnSquareRoot.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnSquareRoot.ImageIndex = CType(resources.GetObject("btnSquareRoot.ImageIndex"), Integer)
        Me.btnSquareRoot.ImeMode = CType(resources.GetObject("btnSquareRoot.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnSquareRoot.Location = CType(resources.GetObject("btnSquareRoot.Location"), System.Drawing.Point)
        Me.btnSquareRoot.Name = "btnSquareRoot"
        Me.btnSquareRoot.RightToLeft = CType(resources.GetObject("btnSquareRoot.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnSquareRoot.Size = CType(resources.GetObject("btnSquareRoot.Size"), System.Drawing.Size)
        Me.btnSquareRoot.TabIndex = CType(resources.GetObject("btnSquareRoot.TabIndex"), Integer)
        Me.btnSquareRoot.Text = resources.GetString("btnSquareRoot.Text")
        Me.btnSquareRoot.TextAlign = CType(resources.GetObject("btnSquareRoot.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.btnSquareRoot, resources.GetString("btnSquareRoot.ToolTip"))
        Me.btnSquareRoot.Visible = CType(resources.GetObject("btnSquareRoot.Visible"), Boolean)
        '
        'btnCloseParenthesis
        '
        Me.btnCloseParenthesis.AccessibleDescription = resources.GetString("btnCloseParenthesis.AccessibleDescription")
        Me.btnCloseParenthesis.AccessibleName = resources.GetString("btnCloseParenthesis.AccessibleName")
        Me.btnCloseParenthesis.Anchor = CType(resources.GetObject("btnCloseParenthesis.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnCloseParenthesis.BackColor = System.Drawing.Color.Cyan
        Me.btnCloseParenthesis.BackgroundImage = CType(resources.GetObject("btnCloseParenthesis.BackgroundImage"), System.Drawing.Image)
        Me.btnCloseParenthesis.Dock = CType(resources.GetObject("btnCloseParenthesis.Dock"), System.Windows.Forms.DockStyle)
        Me.btnCloseParenthesis.Enabled = CType(resources.GetObject("btnCloseParenthesis.Enabled"), Boolean)
        Me.btnCloseParenthesis.FlatStyle = CType(resources.GetObject("btnCloseParenthesis.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnCloseParenthesis.Font = CType(resources.GetObject("btnCloseParenthesis.Font"), System.Drawing.Font)
        Me.btnCloseParenthesis.Image = CType(resources.GetObject("btnCloseParenthesis.Image"), System.Drawing.Image)
        Me.btnCloseParenthesis.ImageAlign = CType(resources.GetObject("btnCloseParenthesis.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnCloseParenthesis.ImageIndex = CType(resources.GetObject("btnCloseParenthesis.ImageIndex"), Integer)
        Me.btnCloseParenthesis.ImeMode = CType(resources.GetObject("btnCloseParenthesis.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnCloseParenthesis.Location = CType(resources.GetObject("btnCloseParenthesis.Location"), System.Drawing.Point)
        Me.btnCloseParenthesis.Name = "btnCloseParenthesis"
        Me.btnCloseParenthesis.RightToLeft = CType(resources.GetObject("btnCloseParenthesis.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnCloseParenthesis.Size = CType(resources.GetObject("btnCloseParenthesis.Size"), System.Drawing.Size)
        Me.btnCloseParenthesis.TabIndex = CType(resources.GetObject("btnCloseParenthesis.TabIndex"), Integer)
        Me.btnCloseParenthesis.Text = resources.GetString("btnCloseParenthesis.Text")
        Me.btnCloseParenthesis.TextAlign = CType(resources.GetObject("btnCloseParenthesis.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.btnCloseParenthesis, resources.GetString("btnCloseParenthesis.ToolTip"))
        Me.btnCloseParenthesis.Visible = CType(resources.GetObject("btnCloseParenthesis.Visible"), Boolean)
        '
        'btnPoint
        '
        Me.btnPoint.AccessibleDescription = resources.GetString("btnPoint.AccessibleDescription")
        Me.btnPoint.AccessibleName = resources.GetString("btnPoint.AccessibleName")
        Me.btnPoint.Anchor = CType(resources.GetObject("btnPoint.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnPoint.BackColor = System.Drawing.Color.Cyan
        Me.btnPoint.BackgroundImage = CType(resources.GetObject("btnPoint.BackgroundImage"), System.Drawing.Image)
        Me.btnPoint.Dock = CType(resources.GetObject("btnPoint.Dock"), System.Windows.Forms.DockStyle)
        Me.btnPoint.Enabled = CType(resources.GetObject("btnPoint.Enabled"), Boolean)
        Me.btnPoint.FlatStyle = CType(resources.GetObject("btnPoint.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnPoint.Font = CType(resources.GetObject("btnPoint.Font"), System.Drawing.Font)
        Me.btnPoint.Image = CType(resources.GetObject("btnPoint.Image"), System.Drawing.Image)
        Me.btnPoint.ImageAlign = CType(resources.GetObject("btnPoint.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnPoint.ImageIndex = CType(resources.GetObject("btnPoint.ImageIndex"), Integer)
        Me.btnPoint.ImeMode = CType(resources.GetObject("btnPoint.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnPoint.Location = CType(resources.GetObject("btnPoint.Location"), System.Drawing.Point)
        Me.btnPoint.Name = "btnPoint"
        Me.btnPoint.RightToLeft = CType(resources.GetObject("btnPoint.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnPoint.Size = CType(resources.GetObject("btnPoint.Size"), System.Drawing.Size)
        Me.btnPoint.TabIndex = CType(resources.GetObject("btnPoint.TabIndex"), Integer)
        Me.btnPoint.Text = resources.GetString("btnPoint.Text")
        Me.btnPoint.TextAlign = CType(resources.GetObject("btnPoint.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.btnPoint, resources.GetString("btnPoint.ToolTip"))
        Me.btnPoint.Visible = CType(resources.GetObject("btnPoint.Visible"), Boolean)
        '
        'btnDigit0
        '
        Me.btnDigit0.AccessibleDescription = resources.GetString("btnDigit0.AccessibleDescription")
        Me.btnDigit0.AccessibleName = resources.GetString("btnDigit0.AccessibleName")
        Me.btnDigit0.Anchor = CType(resources.GetObject("btnDigit0.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnDigit0.BackColor = System.Drawing.Color.Cyan
        Me.btnDigit0.BackgroundImage = CType(resources.GetObject("btnDigit0.BackgroundImage"), System.Drawing.Image)
        Me.btnDigit0.Dock = CType(resources.GetObject("btnDigit0.Dock"), System.Windows.Forms.DockStyle)
        Me.btnDigit0.Enabled = CType(resources.GetObject("btnDigit0.Enabled"), Boolean)
        Me.btnDigit0.FlatStyle = CType(resources.GetObject("btnDigit0.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnDigit0.Font = CType(resources.GetObject("btnDigit0.Font"), System.Drawing.Font)
        Me.btnDigit0.Image = CType(resources.GetObject("btnDigit0.Image"), System.Drawing.Image)
        Me.btnDigit0.ImageAlign = CType(resources.GetObject("btnDigit0.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnDigit0.ImageIndex = CType(resources.GetObject("btnDigit0.ImageIndex"), Integer)
        Me.btnDigit0.ImeMode = CType(resources.GetObject("btnDigit0.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnDigit0.Location = CType(resources.GetObject("btnDigit0.Location"), System.Drawing.Point)
        Me.btnDigit0.Name = "btnDigit0"
        Me.btnDigit0.RightToLeft = CType(resources.GetObject("btnDigit0.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnDigit0.Size = CType(resources.GetObject("btnDigit0.Size"), System.Drawing.Size)
        Me.btnDigit0.TabIndex = CType(resources.GetObject("btnDigit0.TabIndex"), Integer)
        Me.btnDigit0.Text = resources.GetString("btnDigit0.Text")
        Me.btnDigit0.TextAlign = CType(resources.GetObject("btnDigit0.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.btnDigit0, resources.GetString("btnDigit0.ToolTip"))
        Me.btnDigit0.Visible = CType(resources.GetObject("btnDigit0.Visible"), Boolean)
        '
        'btnDigit3
        '
        Me.btnDigit3.AccessibleDescription = resources.GetString("btnDigit3.AccessibleDescription")
        Me.btnDigit3.AccessibleName = resources.GetString("btnDigit3.AccessibleName")
        Me.btnDigit3.Anchor = CType(resources.GetObject("btnDigit3.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnDigit3.BackColor = System.Drawing.Color.Cyan
        Me.btnDigit3.BackgroundImage = CType(resources.GetObject("btnDigit3.BackgroundImage"), System.Drawing.Image)
        Me.btnDigit3.Dock = CType(resources.GetObject("btnDigit3.Dock"), System.Windows.Forms.DockStyle)
        Me.btnDigit3.Enabled = CType(resources.GetObject("btnDigit3.Enabled"), Boolean)
        Me.btnDigit3.FlatStyle = CType(resources.GetObject("btnDigit3.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnDigit3.Font = CType(resources.GetObject("btnDigit3.Font"), System.Drawing.Font)
        Me.btnDigit3.Image = CType(resources.GetObject("btnDigit3.Image"), System.Drawing.Image)
        Me.btnDigit3.ImageAlign = CType(resources.GetObject("btnDigit3.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnDigit3.ImageIndex = CType(resources.GetObject("btnDigit3.ImageIndex"), Integer)
        Me.btnDigit3.ImeMode = CType(resources.GetObject("btnDigit3.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnDigit3.Location = CType(resources.GetObject("btnDigit3.Location"), System.Drawing.Point)
        Me.btnDigit3.Name = "btnDigit3"
        Me.btnDigit3.RightToLeft = CType(resources.GetObject("btnDigit3.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnDigit3.Size = CType(resources.GetObject("btnDigit3.Size"), System.Drawing.Size)
        Me.btnDigit3.TabIndex = CType(resources.GetObject("btnDigit3.TabIndex"), Integer)
        Me.btnDigit3.Text = resources.GetString("btnDigit3.Text")
        Me.btnDigit3.TextAlign = CType(resources.GetObject("btnDigit3.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.btnDigit3, resources.GetString("btnDigit3.ToolTip"))
        Me.btnDigit3.Visible = CType(resources.GetObject("btnDigit3.Visible"), Boolean)
        '
        'btnDigit2
        '
        Me.btnDigit2.AccessibleDescription = resources.GetString("btnDigit2.AccessibleDescription")
        Me.btnDigit2.AccessibleName = resources.GetString("btnDigit2.AccessibleName")
        Me.btnDigit2.Anchor = CType(resources.GetObject("btnDigit2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnDigit2.BackColor = System.Drawing.Color.Cyan
        Me.btnDigit2.BackgroundImage = CType(resources.GetObject("btnDigit2.BackgroundImage"), System.Drawing.Image)
        Me.btnDigit2.Dock = CType(resources.GetObject("btnDigit2.Dock"), System.Windows.Forms.DockStyle)
        Me.btnDigit2.Enabled = CType(resources.GetObject("btnDigit2.Enabled"), Boolean)
        Me.btnDigit2.FlatStyle = CType(resources.GetObject("btnDigit2.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnDigit2.Font = CType(resources.GetObject("btnDigit2.Font"), System.Drawing.Font)
        Me.btnDigit2.Image = CType(resources.GetObject("btnDigit2.Image"), System.Drawing.Image)
        Me.btnDigit2.ImageAlign = CType(resources.GetObject("btnDigit2.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnDigit2.ImageIndex = CType(resources.GetObject("btnDigit2.ImageIndex"), Integer)
        Me.btnDigit2.ImeMode = CType(resources.GetObject("btnDigit2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnDigit2.Location = CType(resources.GetObject("btnDigit2.Location"), System.Drawing.Point)
        Me.btnDigit2.Name = "btnDigit2"
        Me.btnDigit2.RightToLeft = CType(resources.GetObject("btnDigit2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnDigit2.Size = CType(resources.GetObject("btnDigit2.Size"), System.Drawing.Size)
        Me.btnDigit2.TabIndex = CType(resources.GetObject("btnDigit2.TabIndex"), Integer)
        Me.btnDigit2.Text = resources.GetString("btnDigit2.Text")
        Me.btnDigit2.TextAlign = CType(resources.GetObject("btnDigit2.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.btnDigit2, resources.GetString("btnDigit2.ToolTip"))
        Me.btnDigit2.Visible = CType(resources.GetObject("btnDigit2.Visible"), Boolean)
        '
        'btnDigit1
        '
        Me.btnDigit1.AccessibleDescription = resources.GetString("btnDigit1.AccessibleDescription")
        Me.btnDigit1.AccessibleName = resources.GetString("btnDigit1.AccessibleName")
        Me.btnDigit1.Anchor = CType(resources.GetObject("btnDigit1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnDigit1.BackColor = System.Drawing.Color.Cyan
        Me.btnDigit1.BackgroundImage = CType(resources.GetObject("btnDigit1.BackgroundImage"), System.Drawing.Image)
        Me.btnDigit1.Dock = CType(resources.GetObject("btnDigit1.Dock"), System.Windows.Forms.DockStyle)
        Me.btnDigit1.Enabled = CType(resources.GetObject("btnDigit1.Enabled"), Boolean)
        Me.btnDigit1.FlatStyle = CType(resources.GetObject("btnDigit1.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnDigit1.Font = CType(resources.GetObject("btnDigit1.Font"), System.Drawing.Font)
        Me.btnDigit1.Image = CType(resources.GetObject("btnDigit1.Image"), System.Drawing.Image)
        Me.btnDigit1.ImageAlign = CType(resources.GetObject("btnDigit1.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnDigit1.ImageIndex = CType(resources.GetObject("btnDigit1.ImageIndex"), Integer)
        Me.btnDigit1.ImeMode = CType(resources.GetObject("btnDigit1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnDigit1.Location = CType(resources.GetObject("btnDigit1.Location"), System.Drawing.Point)
        Me.btnDigit1.Name = "btnDigit1"
        Me.btnDigit1.RightToLeft = CType(resources.GetObject("btnDigit1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnDigit1.Size = CType(resources.GetObject("btnDigit1.Size"), System.Drawing.Size)
        Me.btnDigit1.TabIndex = CType(resources.GetObject("btnDigit1.TabIndex"), Integer)
        Me.btnDigit1.Text = resources.GetString("btnDigit1.Text")
        Me.btnDigit1.TextAlign = CType(resources.GetObject("btnDigit1.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.btnDigit1, resources.GetString("btnDigit1.ToolTip"))
        Me.btnDigit1.Visible = CType(resources.GetObject("btnDigit1.Visible"), Boolean)
        '
        'btnDigit6
        '
        Me.btnDigit6.AccessibleDescription = resources.GetString("btnDigit6.AccessibleDescription")
        Me.btnDigit6.AccessibleName = resources.GetString("btnDigit6.AccessibleName")
        Me.btnDigit6.Anchor = CType(resources.GetObject("btnDigit6.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnDigit6.BackColor = System.Drawing.Color.Cyan
        Me.btnDigit6.BackgroundImage = CType(resources.GetObject("btnDigit6.BackgroundImage"), System.Drawing.Image)
        Me.btnDigit6.Dock = CType(resources.GetObject("btnDigit6.Dock"), System.Windows.Forms.DockStyle)
        Me.btnDigit6.Enabled = CType(resources.GetObject("btnDigit6.Enabled"), Boolean)
        Me.btnDigit6.FlatStyle = CType(resources.GetObject("btnDigit6.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnDigit6.Font = CType(resources.GetObject("btnDigit6.Font"), System.Drawing.Font)
        Me.btnDigit6.Image = CType(resources.GetObject("btnDigit6.Image"), System.Drawing.Image)
        Me.btnDigit6.ImageAlign = CType(resources.GetObject("btnDigit6.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnDigit6.ImageIndex = CType(resources.GetObject("btnDigit6.ImageIndex"), Integer)
        Me.btnDigit6.ImeMode = CType(resources.GetObject("btnDigit6.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnDigit6.Location = CType(resources.GetObject("btnDigit6.Location"), System.Drawing.Point)
        Me.btnDigit6.Name = "btnDigit6"
        Me.btnDigit6.RightToLeft = CType(resources.GetObject("btnDigit6.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnDigit6.Size = CType(resources.GetObject("btnDigit6.Size"), System.Drawing.Size)
        Me.btnDigit6.TabIndex = CType(resources.GetObject("btnDigit6.TabIndex"), Integer)
        Me.btnDigit6.Text = resources.GetString("btnDigit6.Text")
        Me.btnDigit6.TextAlign = CType(resources.GetObject("btnDigit6.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.btnDigit6, resources.GetString("btnDigit6.ToolTip"))
        Me.btnDigit6.Visible = CType(resources.GetObject("btnDigit6.Visible"), Boolean)
        '
        'btnDigit5
        '
        Me.btnDigit5.AccessibleDescription = resources.GetString("btnDigit5.AccessibleDescription")
        Me.btnDigit5.AccessibleName = resources.GetString("btnDigit5.AccessibleName")
        Me.btnDigit5.Anchor = CType(resources.GetObject("btnDigit5.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnDigit5.BackColor = System.Drawing.Color.Cyan
        Me.btnDigit5.BackgroundImage = CType(resources.GetObject("btnDigit5.BackgroundImage"), System.Drawing.Image)
        Me.btnDigit5.Dock = CType(resources.GetObject("btnDigit5.Dock"), System.Windows.Forms.DockStyle)
        Me.btnDigit5.Enabled = CType(resources.GetObject("btnDigit5.Enabled"), Boolean)
        Me.btnDigit5.FlatStyle = CType(resources.GetObject("btnDigit5.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnDigit5.Font = CType(resources.GetObject("btnDigit5.Font"), System.Drawing.Font)
        Me.btnDigit5.Image = CType(resources.GetObject("btnDigit5.Image"), System.Drawing.Image)
        Me.btnDigit5.ImageAlign = CType(resources.GetObject("btnDigit5.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnDigit5.ImageIndex = CType(resources.GetObject("btnDigit5.ImageIndex"), Integer)
        Me.btnDigit5.ImeMode = CType(resources.GetObject("btnDigit5.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnDigit5.Location = CType(resources.GetObject("btnDigit5.Location"), System.Drawing.Point)
        Me.btnDigit5.Name = "btnDigit5"
        Me.btnDigit5.RightToLeft = CType(resources.GetObject("btnDigit5.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnDigit5.Size = CType(resources.GetObject("btnDigit5.Size"), System.Drawing.Size)
        Me.btnDigit5.TabIndex = CType(resources.GetObject("btnDigit5.TabIndex"), Integer)
        Me.btnDigit5.Text = resources.GetString("btnDigit5.Text")
        Me.btnDigit5.TextAlign = CType(resources.GetObject("btnDigit5.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.btnDigit5, resources.GetString("btnDigit5.ToolTip"))
        Me.btnDigit5.Visible = CType(resources.GetObject("btnDigit5.Visible"), Boolean)
        '
        'btnDigit4
        '
        Me.btnDigit4.AccessibleDescription = resources.GetString("btnDigit4.AccessibleDescription")
        Me.btnDigit4.AccessibleName = resources.GetString("btnDigit4.AccessibleName")
        Me.btnDigit4.Anchor = CType(resources.GetObject("btnDigit4.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnDigit4.BackColor = System.Drawing.Color.Cyan
        Me.btnDigit4.BackgroundImage = CType(resources.GetObject("btnDigit4.BackgroundImage"), System.Drawing.Image)
        Me.btnDigit4.Dock = CType(resources.GetObject("btnDigit4.Dock"), System.Windows.Forms.DockStyle)
        Me.btnDigit4.Enabled = CType(resources.GetObject("btnDigit4.Enabled"), Boolean)
        Me.btnDigit4.FlatStyle = CType(resources.GetObject("btnDigit4.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnDigit4.Font = CType(resources.GetObject("btnDigit4.Font"), System.Drawing.Font)
        Me.btnDigit4.Image = CType(resources.GetObject("btnDigit4.Image"), System.Drawing.Image)
        Me.btnDigit4.ImageAlign = CType(resources.GetObject("btnDigit4.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnDigit4.ImageIndex = CType(resources.GetObject("btnDigit4.ImageIndex"), Integer)
        Me.btnDigit4.ImeMode = CType(resources.GetObject("btnDigit4.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnDigit4.Location = CType(resources.GetObject("btnDigit4.Location"), System.Drawing.Point)
        Me.btnDigit4.Name = "btnDigit4"
        Me.btnDigit4.RightToLeft = CType(resources.GetObject("btnDigit4.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnDigit4.Size = CType(resources.GetObject("btnDigit4.Size"), System.Drawing.Size)
        Me.btnDigit4.TabIndex = CType(resources.GetObject("btnDigit4.TabIndex"), Integer)
        Me.btnDigit4.Text = resources.GetString("btnDigit4.Text")
        Me.btnDigit4.TextAlign = CType(resources.GetObject("btnDigit4.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.btnDigit4, resources.GetString("btnDigit4.ToolTip"))
        Me.btnDigit4.Visible = CType(resources.GetObject("btnDigit4.Visible"), Boolean)
        '
        'btnDigit9
        '
        Me.btnDigit9.AccessibleDescription = resources.GetString("btnDigit9.AccessibleDescription")
        Me.btnDigit9.AccessibleName = resources.GetString("btnDigit9.AccessibleName")
        Me.btnDigit9.Anchor = CType(resources.GetObject("btnDigit9.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnDigit9.BackColor = System.Drawing.Color.Cyan
        Me.btnDigit9.BackgroundImage = CType(resources.GetObject("btnDigit9.BackgroundImage"), System.Drawing.Image)
        Me.btnDigit9.Dock = CType(resources.GetObject("btnDigit9.Dock"), System.Windows.Forms.DockStyle)
        Me.btnDigit9.Enabled = CType(resources.GetObject("btnDigit9.Enabled"), Boolean)
        Me.btnDigit9.FlatStyle = CType(resources.GetObject("btnDigit9.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnDigit9.Font = CType(resources.GetObject("btnDigit9.Font"), System.Drawing.Font)
        Me.btnDigit9.Image = CType(resources.GetObject("btnDigit9.Image"), System.Drawing.Image)
        Me.btnDigit9.ImageAlign = CType(resources.GetObject("btnDigit9.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnDigit9.ImageIndex = CType(resources.GetObject("btnDigit9.ImageIndex"), Integer)
        Me.btnDigit9.ImeMode = CType(resources.GetObject("btnDigit9.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnDigit9.Location = CType(resources.GetObject("btnDigit9.Location"), System.Drawing.Point)
        Me.btnDigit9.Name = "btnDigit9"
        Me.btnDigit9.RightToLeft = CType(resources.GetObject("btnDigit9.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnDigit9.Size = CType(resources.GetObject("btnDigit9.Size"), System.Drawing.Size)
        Me.btnDigit9.TabIndex = CType(resources.GetObject("btnDigit9.TabIndex"), Integer)
        Me.btnDigit9.Text = resources.GetString("btnDigit9.Text")
        Me.btnDigit9.TextAlign = CType(resources.GetObject("btnDigit9.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.btnDigit9, resources.GetString("btnDigit9.ToolTip"))
        Me.btnDigit9.Visible = CType(resources.GetObject("btnDigit9.Visible"), Boolean)
        '
        'btnDigit8
        '
        Me.btnDigit8.AccessibleDescription = resources.GetString("btnDigit8.AccessibleDescription")
        Me.btnDigit8.AccessibleName = resources.GetString("btnDigit8.AccessibleName")
        Me.btnDigit8.Anchor = CType(resources.GetObject("btnDigit8.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnDigit8.BackColor = System.Drawing.Color.Cyan
        Me.btnDigit8.BackgroundImage = CType(resources.GetObject("btnDigit8.BackgroundImage"), System.Drawing.Image)
        Me.btnDigit8.Dock = CType(resources.GetObject("btnDigit8.Dock"), System.Windows.Forms.DockStyle)
        Me.btnDigit8.Enabled = CType(resources.GetObject("btnDigit8.Enabled"), Boolean)
        Me.btnDigit8.FlatStyle = CType(resources.GetObject("btnDigit8.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnDigit8.Font = CType(resources.GetObject("btnDigit8.Font"), System.Drawing.Font)
        Me.btnDigit8.Image = CType(resources.GetObject("btnDigit8.Image"), System.Drawing.Image)
        Me.btnDigit8.ImageAlign = CType(resources.GetObject("btnDigit8.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnDigit8.ImageIndex = CType(resources.GetObject("btnDigit8.ImageIndex"), Integer)
        Me.btnDigit8.ImeMode = CType(resources.GetObject("btnDigit8.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnDigit8.Location = CType(resources.GetObject("btnDigit8.Location"), System.Drawing.Point)
        Me.btnDigit8.Name = "btnDigit8"
        Me.btnDigit8.RightToLeft = CType(resources.GetObject("btnDigit8.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnDigit8.Size = CType(resources.GetObject("btnDigit8.Size"), System.Drawing.Size)
        Me.btnDigit8.TabIndex = CType(resources.GetObject("btnDigit8.TabIndex"), Integer)
        Me.btnDigit8.Text = resources.GetString("btnDigit8.Text")
        Me.btnDigit8.TextAlign = CType(resources.GetObject("btnDigit8.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.btnDigit8, resources.GetString("btnDigit8.ToolTip"))
        Me.btnDigit8.Visible = CType(resources.GetObject("btnDigit8.Visible"), Boolean)
        '
        'btnDigit7
        '
        Me.btnDigit7.AccessibleDescription = resources.GetString("btnDigit7.AccessibleDescription")
        Me.btnDigit7.AccessibleName = resources.GetString("btnDigit7.AccessibleName")
        Me.btnDigit7.Anchor = CType(resources.GetObject("btnDigit7.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnDigit7.BackColor = System.Drawing.Color.Cyan
        Me.btnDigit7.BackgroundImage = CType(resources.GetObject("btnDigit7.BackgroundImage"), System.Drawing.Image)
        Me.btnDigit7.Dock = CType(resources.GetObject("btnDigit7.Dock"), System.Windows.Forms.DockStyle)
        Me.btnDigit7.Enabled = CType(resources.GetObject("btnDigit7.Enabled"), Boolean)
        Me.btnDigit7.FlatStyle = CType(resources.GetObject("btnDigit7.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnDigit7.Font = CType(resources.GetObject("btnDigit7.Font"), System.Drawing.Font)
        Me.btnDigit7.Image = CType(resources.GetObject("btnDigit7.Image"), System.Drawing.Image)
        Me.btnDigit7.ImageAlign = CType(resources.GetObject("btnDigit7.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnDigit7.ImageIndex = CType(resources.GetObject("btnDigit7.ImageIndex"), Integer)
        Me.btnDigit7.ImeMode = CType(resources.GetObject("btnDigit7.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnDigit7.Location = CType(resources.GetObject("btnDigit7.Location"), System.Drawing.Point)
        Me.btnDigit7.Name = "btnDigit7"
        Me.btnDigit7.RightToLeft = CType(resources.GetObject("btnDigit7.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnDigit7.Size = CType(resources.GetObject("btnDigit7.Size"), System.Drawing.Size)
        Me.btnDigit7.TabIndex = CType(resources.GetObject("btnDigit7.TabIndex"), Integer)
        Me.btnDigit7.Text = resources.GetString("btnDigit7.Text")
        Me.btnDigit7.TextAlign = CType(resources.GetObject("btnDigit7.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.btnDigit7, resources.GetString("btnDigit7.ToolTip"))
        Me.btnDigit7.Visible = CType(resources.GetObject("btnDigit7.Visible"), Boolean)
        '
        'btnSave
        '
        Me.btnSave.AccessibleDescription = resources.GetString("btnSave.AccessibleDescription")
        Me.btnSave.AccessibleName = resources.GetString("btnSave.AccessibleName")
        Me.btnSave.Anchor = CType(resources.GetObject("btnSave.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnSave.BackColor = System.Drawing.Color.SpringGreen
        Me.btnSave.BackgroundImage = CType(resources.GetObject("btnSave.BackgroundImage"), System.Drawing.Image)
        Me.btnSave.Dock = CType(resources.GetObject("btnSave.Dock"), System.Windows.Forms.DockStyle)
        Me.btnSave.Enabled = CType(resources.GetObject("btnSave.Enabled"), Boolean)
        Me.btnSave.FlatStyle = CType(resources.GetObject("btnSave.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnSave.Font = CType(resources.GetObject("btnSave.Font"), System.Drawing.Font)
        Me.btnSave.Image = CType(resources.GetObject("btnSave.Image"), System.Drawing.Image)
        Me.btnSave.ImageAlign = CType(resources.GetObject("btnSave.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnSave.ImageIndex = CType(resources.GetObject("btnSave.ImageIndex"), Integer)
        Me.btnSave.ImeMode = CType(resources.GetObject("btnSave.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnSave.Location = CType(resources.GetObject("btnSave.Location"), System.Drawing.Point)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.RightToLeft = CType(resources.GetObject("btnSave.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnSave.Size = CType(resources.GetObject("btnSave.Size"), System.Drawing.Size)
        Me.btnSave.TabIndex = CType(resources.GetObject("btnSave.TabIndex"), Integer)
        Me.btnSave.Text = resources.GetString("btnSave.Text")
        Me.btnSave.TextAlign = CType(resources.GetObject("btnSave.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.btnSave, resources.GetString("btnSave.ToolTip"))
        Me.btnSave.Visible = CType(resources.GetObject("btnSave.Visible"), Boolean)
        '
        'btnCancel
        '
        Me.btnCancel.AccessibleDescription = resources.GetString("btnCancel.AccessibleDescription")
        Me.btnCancel.AccessibleName = resources.GetString("btnCancel.AccessibleName")
        Me.btnCancel.Anchor = CType(resources.GetObject("btnCancel.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.BackColor = System.Drawing.Color.GreenYellow
        Me.btnCancel.BackgroundImage = CType(resources.GetObject("btnCancel.BackgroundImage"), System.Drawing.Image)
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
        Me.ToolTip1.SetToolTip(Me.btnCancel, resources.GetString("btnCancel.ToolTip"))
        Me.btnCancel.Visible = CType(resources.GetObject("btnCancel.Visible"), Boolean)
        '
        'btnReset
        '
        Me.btnReset.AccessibleDescription = resources.GetString("btnReset.AccessibleDescription")
        Me.btnReset.AccessibleName = resources.GetString("btnReset.AccessibleName")
        Me.btnReset.Anchor = CType(resources.GetObject("btnReset.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnReset.BackColor = System.Drawing.Color.SpringGreen
        Me.btnReset.BackgroundImage = CType(resources.GetObject("btnReset.BackgroundImage"), System.Drawing.Image)
        Me.btnReset.Dock = CType(resources.GetObject("btnReset.Dock"), System.Windows.Forms.DockStyle)
        Me.btnReset.Enabled = CType(resources.GetObject("btnReset.Enabled"), Boolean)
        Me.btnReset.FlatStyle = CType(resources.GetObject("btnReset.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnReset.Font = CType(resources.GetObject("btnReset.Font"), System.Drawing.Font)
        Me.btnReset.Image = CType(resources.GetObject("btnReset.Image"), System.Drawing.Image)
        Me.btnReset.ImageAlign = CType(resources.GetObject("btnReset.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnReset.ImageIndex = CType(resources.GetObject("btnReset.ImageIndex"), Integer)
        Me.btnReset.ImeMode = CType(resources.GetObject("btnReset.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnReset.Location = CType(resources.GetObject("btnReset.Location"), System.Drawing.Point)
        Me.btnReset.Name = "btnReset"
        Me.btnReset.RightToLeft = CType(resources.GetObject("btnReset.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnReset.Size = CType(resources.GetObject("btnReset.Size"), System.Drawing.Size)
        Me.btnReset.TabIndex = CType(resources.GetObject("btnReset.TabIndex"), Integer)
        Me.btnReset.Text = resources.GetString("btnReset.Text")
        Me.btnReset.TextAlign = CType(resources.GetObject("btnReset.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.btnReset, resources.GetString("btnReset.ToolTip"))
        Me.btnReset.Visible = CType(resources.GetObject("btnReset.Visible"), Boolean)
        '
        'btnAddNutrient
        '
        Me.btnAddNutrient.AccessibleDescription = resources.GetString("btnAddNutrient.AccessibleDescription")
        Me.btnAddNutrient.AccessibleName = resources.GetString("btnAddNutrient.AccessibleName")
        Me.btnAddNutrient.Anchor = CType(resources.GetObject("btnAddNutrient.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnAddNutrient.BackColor = System.Drawing.Color.Bisque
        Me.btnAddNutrient.BackgroundImage = CType(resources.GetObject("btnAddNutrient.BackgroundImage"), System.Drawing.Image)
        Me.btnAddNutrient.Dock = CType(resources.GetObject("btnAddNutrient.Dock"), System.Windows.Forms.DockStyle)
        Me.btnAddNutrient.Enabled = CType(resources.GetObject("btnAddNutrient.Enabled"), Boolean)
        Me.btnAddNutrient.FlatStyle = CType(resources.GetObject("btnAddNutrient.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnAddNutrient.Font = CType(resources.GetObject("btnAddNutrient.Font"), System.Drawing.Font)
        Me.btnAddNutrient.Image = CType(resources.GetObject("btnAddNutrient.Image"), System.Drawing.Image)
        Me.btnAddNutrient.ImageAlign = CType(resources.GetObject("btnAddNutrient.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnAddNutrient.ImageIndex = CType(resources.GetObject("btnAddNutrient.ImageIndex"), Integer)
        Me.btnAddNutrient.ImeMode = CType(resources.GetObject("btnAddNutrient.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnAddNutrient.Location = CType(resources.GetObject("btnAddNutrient.Location"), System.Drawing.Point)
        Me.btnAddNutrient.Name = "btnAddNutrient"
        Me.btnAddNutrient.RightToLeft = CType(resources.GetObject("btnAddNutrient.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnAddNutrient.Size = CType(resources.GetObject("btnAddNutrient.Size"), System.Drawing.Size)
        Me.btnAddNutrient.TabIndex = CType(resources.GetObject("btnAddNutrient.TabIndex"), Integer)
        Me.btnAddNutrient.Text = resources.GetString("btnAddNutrient.Text")
        Me.btnAddNutrient.TextAlign = CType(resources.GetObject("btnAddNutrient.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.btnAddNutrient, resources.GetString("btnAddNutrient.ToolTip"))
        Me.btnAddNutrient.Visible = CType(resources.GetObject("btnAddNutrient.Visible"), Boolean)
        '
        'lstEquation
        '
        Me.lstEquation.AccessibleDescription = resources.GetString("lstEquation.AccessibleDescription")
        Me.lstEquation.AccessibleName = resources.GetString("lstEquation.AccessibleName")
        Me.lstEquation.Anchor = CType(resources.GetObject("lstEquation.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lstEquation.BackgroundImage = CType(resources.GetObject("lstEquation.BackgroundImage"), System.Drawing.Image)
        Me.lstEquation.ColumnWidth = CType(resources.GetObject("lstEquation.ColumnWidth"), Integer)
        Me.lstEquation.Dock = CType(resources.GetObject("lstEquation.Dock"), System.Windows.Forms.DockStyle)
        Me.lstEquation.Enabled = CType(resources.GetObject("lstEquation.Enabled"), Boolean)
        Me.lstEquation.Font = CType(resources.GetObject("lstEquation.Font"), System.Drawing.Font)
        Me.lstEquation.HorizontalExtent = CType(resources.GetObject("lstEquation.HorizontalExtent"), Integer)
        Me.lstEquation.HorizontalScrollbar = CType(resources.GetObject("lstEquation.HorizontalScrollbar"), Boolean)
        Me.lstEquation.ImeMode = CType(resources.GetObject("lstEquation.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lstEquation.IntegralHeight = CType(resources.GetObject("lstEquation.IntegralHeight"), Boolean)
        Me.lstEquation.ItemHeight = CType(resources.GetObject("lstEquation.ItemHeight"), Integer)
        Me.lstEquation.Location = CType(resources.GetObject("lstEquation.Location"), System.Drawing.Point)
        Me.lstEquation.Name = "lstEquation"
        Me.lstEquation.RightToLeft = CType(resources.GetObject("lstEquation.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lstEquation.ScrollAlwaysVisible = CType(resources.GetObject("lstEquation.ScrollAlwaysVisible"), Boolean)
        Me.lstEquation.Size = CType(resources.GetObject("lstEquation.Size"), System.Drawing.Size)
        Me.lstEquation.TabIndex = CType(resources.GetObject("lstEquation.TabIndex"), Integer)
        Me.ToolTip1.SetToolTip(Me.lstEquation, resources.GetString("lstEquation.ToolTip"))
        Me.lstEquation.Visible = CType(resources.GetObject("lstEquation.Visible"), Boolean)
        '
        'Panel3
        '
        Me.Panel3.AccessibleDescription = resources.GetString("Panel3.AccessibleDescription")
        Me.Panel3.AccessibleName = resources.GetString("Panel3.AccessibleName")
        Me.Panel3.Anchor = CType(resources.GetObject("Panel3.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Panel3.AutoScroll = CType(resources.GetObject("Panel3.AutoScroll"), Boolean)
        Me.Panel3.AutoScrollMargin = CType(resources.GetObject("Panel3.AutoScrollMargin"), System.Drawing.Size)
        Me.Panel3.AutoScrollMinSize = CType(resources.GetObject("Panel3.AutoScrollMinSize"), System.Drawing.Size)
        Me.Panel3.BackgroundImage = CType(resources.GetObject("Panel3.BackgroundImage"), System.Drawing.Image)
        Me.Panel3.Controls.Add(Me.lblNutrient)
        Me.Panel3.Controls.Add(Me.lstNutrient)
        Me.Panel3.Controls.Add(Me.btnAddNutrient)
        Me.Panel3.Dock = CType(resources.GetObject("Panel3.Dock"), System.Windows.Forms.DockStyle)
        Me.Panel3.Enabled = CType(resources.GetObject("Panel3.Enabled"), Boolean)
        Me.Panel3.Font = CType(resources.GetObject("Panel3.Font"), System.Drawing.Font)
        Me.Panel3.ImeMode = CType(resources.GetObject("Panel3.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Panel3.Location = CType(resources.GetObject("Panel3.Location"), System.Drawing.Point)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.RightToLeft = CType(resources.GetObject("Panel3.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Panel3.Size = CType(resources.GetObject("Panel3.Size"), System.Drawing.Size)
        Me.Panel3.TabIndex = CType(resources.GetObject("Panel3.TabIndex"), Integer)
        Me.Panel3.Text = resources.GetString("Panel3.Text")
        Me.ToolTip1.SetToolTip(Me.Panel3, resources.GetString("Panel3.ToolTip"))
        Me.Panel3.Visible = CType(resources.GetObject("Panel3.Visible"), Boolean)
        '
        'lblNutrient
        '
        Me.lblNutrient.AccessibleDescription = resources.GetString("lblNutrient.AccessibleDescription")
        Me.lblNutrient.AccessibleName = resources.GetString("lblNutrient.AccessibleName")
        Me.lblNutrient.Anchor = CType(resources.GetObject("lblNutrient.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lblNutrient.AutoSize = CType(resources.GetObject("lblNutrient.AutoSize"), Boolean)
        Me.lblNutrient.Dock = CType(resources.GetObject("lblNutrient.Dock"), System.Windows.Forms.DockStyle)
        Me.lblNutrient.Enabled = CType(resources.GetObject("lblNutrient.Enabled"), Boolean)
        Me.lblNutrient.Font = CType(resources.GetObject("lblNutrient.Font"), System.Drawing.Font)
        Me.lblNutrient.Image = CType(resources.GetObject("lblNutrient.Image"), System.Drawing.Image)
        Me.lblNutrient.ImageAlign = CType(resources.GetObject("lblNutrient.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lblNutrient.ImageIndex = CType(resources.GetObject("lblNutrient.ImageIndex"), Integer)
        Me.lblNutrient.ImeMode = CType(resources.GetObject("lblNutrient.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lblNutrient.Location = CType(resources.GetObject("lblNutrient.Location"), System.Drawing.Point)
        Me.lblNutrient.Name = "lblNutrient"
        Me.lblNutrient.RightToLeft = CType(resources.GetObject("lblNutrient.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lblNutrient.Size = CType(resources.GetObject("lblNutrient.Size"), System.Drawing.Size)
        Me.lblNutrient.TabIndex = CType(resources.GetObject("lblNutrient.TabIndex"), Integer)
        Me.lblNutrient.Text = resources.GetString("lblNutrient.Text")
        Me.lblNutrient.TextAlign = CType(resources.GetObject("lblNutrient.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.lblNutrient, resources.GetString("lblNutrient.ToolTip"))
        Me.lblNutrient.Visible = CType(resources.GetObject("lblNutrient.Visible"), Boolean)
        '
        'lstNutrient
        '
        Me.lstNutrient.AccessibleDescription = resources.GetString("lstNutrient.AccessibleDescription")
        Me.lstNutrient.AccessibleName = resources.GetString("lstNutrient.AccessibleName")
        Me.lstNutrient.Anchor = CType(resources.GetObject("lstNutrient.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lstNutrient.BackgroundImage = CType(resources.GetObject("lstNutrient.BackgroundImage"), System.Drawing.Image)
        Me.lstNutrient.ColumnWidth = CType(resources.GetObject("lstNutrient.ColumnWidth"), Integer)
        Me.lstNutrient.Dock = CType(resources.GetObject("lstNutrient.Dock"), System.Windows.Forms.DockStyle)
        Me.lstNutrient.Enabled = CType(resources.GetObject("lstNutrient.Enabled"), Boolean)
        Me.lstNutrient.Font = CType(resources.GetObject("lstNutrient.Font"), System.Drawing.Font)
        Me.lstNutrient.HorizontalExtent = CType(resources.GetObject("lstNutrient.HorizontalExtent"), Integer)
        Me.lstNutrient.HorizontalScrollbar = CType(resources.GetObject("lstNutrient.HorizontalScrollbar"), Boolean)
        Me.lstNutrient.ImeMode = CType(resources.GetObject("lstNutrient.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lstNutrient.IntegralHeight = CType(resources.GetObject("lstNutrient.IntegralHeight"), Boolean)
        Me.lstNutrient.ItemHeight = CType(resources.GetObject("lstNutrient.ItemHeight"), Integer)
        Me.lstNutrient.Location = CType(resources.GetObject("lstNutrient.Location"), System.Drawing.Point)
        Me.lstNutrient.Name = "lstNutrient"
        Me.lstNutrient.RightToLeft = CType(resources.GetObject("lstNutrient.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lstNutrient.ScrollAlwaysVisible = CType(resources.GetObject("lstNutrient.ScrollAlwaysVisible"), Boolean)
        Me.lstNutrient.Size = CType(resources.GetObject("lstNutrient.Size"), System.Drawing.Size)
        Me.lstNutrient.TabIndex = CType(resources.GetObject("lstNutrient.TabIndex"), Integer)
        Me.ToolTip1.SetToolTip(Me.lstNutrient, resources.GetString("lstNutrient.ToolTip"))
        Me.lstNutrient.Visible = CType(resources.GetObject("lstNutrient.Visible"), Boolean)
        '
        'Panel4
        '
        Me.Panel4.AccessibleDescription = resources.GetString("Panel4.AccessibleDescription")
        Me.Panel4.AccessibleName = resources.GetString("Panel4.AccessibleName")
        Me.Panel4.Anchor = CType(resources.GetObject("Panel4.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Panel4.AutoScroll = CType(resources.GetObject("Panel4.AutoScroll"), Boolean)
        Me.Panel4.AutoScrollMargin = CType(resources.GetObject("Panel4.AutoScrollMargin"), System.Drawing.Size)
        Me.Panel4.AutoScrollMinSize = CType(resources.GetObject("Panel4.AutoScrollMinSize"), System.Drawing.Size)
        Me.Panel4.BackgroundImage = CType(resources.GetObject("Panel4.BackgroundImage"), System.Drawing.Image)
        Me.Panel4.Controls.Add(Me.lstEquation)
        Me.Panel4.Controls.Add(Me.lblEqList)
        Me.Panel4.Dock = CType(resources.GetObject("Panel4.Dock"), System.Windows.Forms.DockStyle)
        Me.Panel4.Enabled = CType(resources.GetObject("Panel4.Enabled"), Boolean)
        Me.Panel4.Font = CType(resources.GetObject("Panel4.Font"), System.Drawing.Font)
        Me.Panel4.ImeMode = CType(resources.GetObject("Panel4.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Panel4.Location = CType(resources.GetObject("Panel4.Location"), System.Drawing.Point)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.RightToLeft = CType(resources.GetObject("Panel4.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Panel4.Size = CType(resources.GetObject("Panel4.Size"), System.Drawing.Size)
        Me.Panel4.TabIndex = CType(resources.GetObject("Panel4.TabIndex"), Integer)
        Me.Panel4.Text = resources.GetString("Panel4.Text")
        Me.ToolTip1.SetToolTip(Me.Panel4, resources.GetString("Panel4.ToolTip"))
        Me.Panel4.Visible = CType(resources.GetObject("Panel4.Visible"), Boolean)
        '
        'lblEqList
        '
        Me.lblEqList.AccessibleDescription = resources.GetString("lblEqList.AccessibleDescription")
        Me.lblEqList.AccessibleName = resources.GetString("lblEqList.AccessibleName")
        Me.lblEqList.Anchor = CType(resources.GetObject("lblEqList.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lblEqList.AutoSize = CType(resources.GetObject("lblEqList.AutoSize"), Boolean)
        Me.lblEqList.Dock = CType(resources.GetObject("lblEqList.Dock"), System.Windows.Forms.DockStyle)
        Me.lblEqList.Enabled = CType(resources.GetObject("lblEqList.Enabled"), Boolean)
        Me.lblEqList.Font = CType(resources.GetObject("lblEqList.Font"), System.Drawing.Font)
        Me.lblEqList.Image = CType(resources.GetObject("lblEqList.Image"), System.Drawing.Image)
        Me.lblEqList.ImageAlign = CType(resources.GetObject("lblEqList.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lblEqList.ImageIndex = CType(resources.GetObject("lblEqList.ImageIndex"), Integer)
        Me.lblEqList.ImeMode = CType(resources.GetObject("lblEqList.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lblEqList.Location = CType(resources.GetObject("lblEqList.Location"), System.Drawing.Point)
        Me.lblEqList.Name = "lblEqList"
        Me.lblEqList.RightToLeft = CType(resources.GetObject("lblEqList.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lblEqList.Size = CType(resources.GetObject("lblEqList.Size"), System.Drawing.Size)
        Me.lblEqList.TabIndex = CType(resources.GetObject("lblEqList.TabIndex"), Integer)
        Me.lblEqList.Text = resources.GetString("lblEqList.Text")
        Me.lblEqList.TextAlign = CType(resources.GetObject("lblEqList.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.lblEqList, resources.GetString("lblEqList.ToolTip"))
        Me.lblEqList.Visible = CType(resources.GetObject("lblEqList.Visible"), Boolean)
        '
        'btnClose
        '
        Me.btnClose.AccessibleDescription = resources.GetString("btnClose.AccessibleDescription")
        Me.btnClose.AccessibleName = resources.GetString("btnClose.AccessibleName")
        Me.btnClose.Anchor = CType(resources.GetObject("btnClose.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnClose.BackColor = System.Drawing.Color.Goldenrod
        Me.btnClose.BackgroundImage = CType(resources.GetObject("btnClose.BackgroundImage"), System.Drawing.Image)
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Dock = CType(resources.GetObject("btnClose.Dock"), System.Windows.Forms.DockStyle)
        Me.btnClose.Enabled = CType(resources.GetObject("btnClose.Enabled"), Boolean)
        Me.btnClose.FlatStyle = CType(resources.GetObject("btnClose.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnClose.Font = CType(resources.GetObject("btnClose.Font"), System.Drawing.Font)
        Me.btnClose.Image = CType(resources.GetObject("btnClose.Image"), System.Drawing.Image)
        Me.btnClose.ImageAlign = CType(resources.GetObject("btnClose.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnClose.ImageIndex = CType(resources.GetObject("btnClose.ImageIndex"), Integer)
        Me.btnClose.ImeMode = CType(resources.GetObject("btnClose.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnClose.Location = CType(resources.GetObject("btnClose.Location"), System.Drawing.Point)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.RightToLeft = CType(resources.GetObject("btnClose.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnClose.Size = CType(resources.GetObject("btnClose.Size"), System.Drawing.Size)
        Me.btnClose.TabIndex = CType(resources.GetObject("btnClose.TabIndex"), Integer)
        Me.btnClose.Text = resources.GetString("btnClose.Text")
        Me.btnClose.TextAlign = CType(resources.GetObject("btnClose.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.btnClose, resources.GetString("btnClose.ToolTip"))
        Me.btnClose.Visible = CType(resources.GetObject("btnClose.Visible"), Boolean)
        '
        'frmEquation
        '
        Me.AccessibleDescription = resources.GetString("$this.AccessibleDescription")
        Me.AccessibleName = resources.GetString("$this.AccessibleName")
        Me.AutoScaleBaseSize = CType(resources.GetObject("$this.AutoScaleBaseSize"), System.Drawing.Size)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.CancelButton = Me.btnClose
        Me.ClientSize = CType(resources.GetObject("$this.ClientSize"), System.Drawing.Size)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.btnReset)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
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
        Me.Name = "frmEquation"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        Me.ToolTip1.SetToolTip(Me, resources.GetString("$this.ToolTip"))
        Me.Panel1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
