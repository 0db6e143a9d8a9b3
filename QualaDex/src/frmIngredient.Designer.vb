Partial Public Class frmIngredient
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmIngredient))
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.imlToolbar = New System.Windows.Forms.ImageList(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.btnSortIDDes = New System.Windows.Forms.Button
        Me.btnSortDes = New System.Windows.Forms.Button
        Me.btnSortIDAsc = New System.Windows.Forms.Button
        Me.btnSortAsc = New System.Windows.Forms.Button
        Me.cboUnit = New System.Windows.Forms.ComboBox
        Me.txtIngLimitMin = New System.Windows.Forms.TextBox
        Me.txtIngPrice = New System.Windows.Forms.TextBox
        Me.txtIngLimitMax = New System.Windows.Forms.TextBox
        Me.txtIngSize = New System.Windows.Forms.TextBox
        Me.txtNote = New System.Windows.Forms.TextBox
        Me.lblIngredientID = New System.Windows.Forms.Label
        Me.cboIngGroup = New System.Windows.Forms.ComboBox
        Me.lsvIngNutrient = New System.Windows.Forms.ListView
        Me.txtNutrientValue = New System.Windows.Forms.TextBox
        Me.cmdAdd = New System.Windows.Forms.Button
        Me.cmdNutrientList = New System.Windows.Forms.Button
        Me.txtNutrientID = New System.Windows.Forms.TextBox
        Me.cmdEdit = New System.Windows.Forms.Button
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.cmdSave = New System.Windows.Forms.Button
        Me.Label11 = New System.Windows.Forms.Label
        Me.txtMoisture = New System.Windows.Forms.TextBox
        Me.txtQuantStart = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.btnClose = New System.Windows.Forms.Button
        Me.btnEdit = New System.Windows.Forms.Button
        Me.btnAdd = New System.Windows.Forms.Button
        Me.btnSave = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.tabIngredient = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.lstIngredient = New System.Windows.Forms.ListBox
        Me.lblTotalRec = New System.Windows.Forms.Label
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.tvwIngredient = New System.Windows.Forms.TreeView
        Me.imlTreeView = New System.Windows.Forms.ImageList(Me.components)
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.IngDetailsGroupBox = New System.Windows.Forms.GroupBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtIngName = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.lblTotalNut = New System.Windows.Forms.Label
        Me.IngNutGroupBox = New System.Windows.Forms.GroupBox
        Me.cboNutUnit = New System.Windows.Forms.ComboBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.lblNutrientName = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.btnDuplicate = New System.Windows.Forms.Button
        Me.cmnIngredient = New System.Windows.Forms.ContextMenu
        Me.cmnIngNutAdd = New System.Windows.Forms.MenuItem
        Me.cmnIngNutEdit = New System.Windows.Forms.MenuItem
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.cmnIngNutDelete = New System.Windows.Forms.MenuItem
        Me.Panel1.SuspendLayout()
        Me.tabIngredient.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.IngDetailsGroupBox.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.IngNutGroupBox.SuspendLayout()
        Me.SuspendLayout()
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        '
        'imlToolbar
        '
        Me.imlToolbar.ImageSize = CType(resources.GetObject("imlToolbar.ImageSize"), System.Drawing.Size)
        Me.imlToolbar.ImageStream = CType(resources.GetObject("imlToolbar.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imlToolbar.TransparentColor = System.Drawing.Color.Transparent
        '
        'btnSortIDDes
        '
        Me.btnSortIDDes.AccessibleDescription = resources.GetString("btnSortIDDes.AccessibleDescription")
        Me.btnSortIDDes.AccessibleName = resources.GetString("btnSortIDDes.AccessibleName")
        Me.btnSortIDDes.Anchor = CType(resources.GetObject("btnSortIDDes.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnSortIDDes.BackColor = System.Drawing.Color.Honeydew
        Me.btnSortIDDes.BackgroundImage = CType(resources.GetObject("btnSortIDDes.BackgroundImage"), System.Drawing.Image)
        Me.btnSortIDDes.Dock = CType(resources.GetObject("btnSortIDDes.Dock"), System.Windows.Forms.DockStyle)
        Me.btnSortIDDes.Enabled = CType(resources.GetObject("btnSortIDDes.Enabled"), Boolean)
        Me.btnSortIDDes.FlatStyle = CType(resources.GetObject("btnSortIDDes.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnSortIDDes.Font = CType(resources.GetObject("btnSortIDDes.Font"), System.Drawing.Font)
        Me.btnSortIDDes.Image = CType(resources.GetObject("btnSortIDDes.Image"), System.Drawing.Image)
        Me.btnSortIDDes.ImageAlign = CType(resources.GetObject("btnSortIDDes.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnSortIDDes.ImageIndex = CType(resources.GetObject("btnSortIDDes.ImageIndex"), Integer)
        Me.btnSortIDDes.ImeMode = CType(resources.GetObject("btnSortIDDes.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnSortIDDes.Location = CType(resources.GetObject("btnSortIDDes.Location"), System.Drawing.Point)
        Me.btnSortIDDes.Name = "btnSortIDDes"
        Me.btnSortIDDes.RightToLeft = CType(resources.GetObject("btnSortIDDes.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnSortIDDes.Size = CType(resources.GetObject("btnSortIDDes.Size"), System.Drawing.Size)
        Me.btnSortIDDes.TabIndex = CType(resources.GetObject("btnSortIDDes.TabIndex"), Integer)
        Me.btnSortIDDes.Text = resources.GetString("btnSortIDDes.Text")
        Me.btnSortIDDes.TextAlign = CType(resources.GetObject("btnSortIDDes.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.btnSortIDDes, resources.GetString("btnSortIDDes.ToolTip"))
        Me.btnSortIDDes.Visible = CType(resources.GetObject("btnSortIDDes.Visible"), Boolean)
        '
        'btnSortDes
        '
        Me.btnSortDes.AccessibleDescription = resources.GetString("btnSortDes.AccessibleDescription")
        Me.btnSortDes.AccessibleName = resources.GetString("btnSortDes.AccessibleName")
        Me.btnSortDes.Anchor = CType(resources.GetObject("btnSortDes.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnSortDes.BackColor = System.Drawing.Color.Honeydew
        Me.btnSortDes.BackgroundImage = CType(resources.GetObject("btnSortDes.BackgroundImage"), System.Drawing.Image)
        Me.btnSortDes.Dock = CType(resources.GetObject("btnSortDes.Dock"), System.Windows.Forms.DockStyle)
        Me.btnSortDes.Enabled = CType(resources.GetObject("btnSortDes.Enabled"), Boolean)
        Me.btnSortDes.FlatStyle = CType(resources.GetObject("btnSortDes.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnSortDes.Font = CType(resources.GetObject("btnSortDes.Font"), System.Drawing.Font)
        Me.btnSortDes.Image = CType(resources.GetObject("btnSortDes.Image"), System.Drawing.Image)
        Me.btnSortDes.ImageAlign = CType(resources.GetObject("btnSortDes.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnSortDes.ImageIndex = CType(resources.GetObject("btnSortDes.ImageIndex"), Integer)
        Me.btnSortDes.ImeMode = CType(resources.GetObject("btnSortDes.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnSortDes.Location = CType(resources.GetObject("btnSortDes.Location"), System.Drawing.Point)
        Me.btnSortDes.Name = "btnSortDes"
        Me.btnSortDes.RightToLeft = CType(resources.GetObject("btnSortDes.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnSortDes.Size = CType(resources.GetObject("btnSortDes.Size"), System.Drawing.Size)
        Me.btnSortDes.TabIndex = CType(resources.GetObject("btnSortDes.TabIndex"), Integer)
        Me.btnSortDes.Text = resources.GetString("btnSortDes.Text")
        Me.btnSortDes.TextAlign = CType(resources.GetObject("btnSortDes.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.btnSortDes, resources.GetString("btnSortDes.ToolTip"))
        Me.btnSortDes.Visible = CType(resources.GetObject("btnSortDes.Visible"), Boolean)
        '
        'btnSortIDAsc
        '
        Me.btnSortIDAsc.AccessibleDescription = resources.GetString("btnSortIDAsc.AccessibleDescription")
        Me.btnSortIDAsc.AccessibleName = resources.GetString("btnSortIDAsc.AccessibleName")
        Me.btnSortIDAsc.Anchor = CType(resources.GetObject("btnSortIDAsc.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnSortIDAsc.BackColor = System.Drawing.Color.Honeydew
        Me.btnSortIDAsc.BackgroundImage = CType(resources.GetObject("btnSortIDAsc.BackgroundImage"), System.Drawing.Image)
        Me.btnSortIDAsc.Dock = CType(resources.GetObject("btnSortIDAsc.Dock"), System.Windows.Forms.DockStyle)
        Me.btnSortIDAsc.Enabled = CType(resources.GetObject("btnSortIDAsc.Enabled"), Boolean)
        Me.btnSortIDAsc.FlatStyle = CType(resources.GetObject("btnSortIDAsc.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnSortIDAsc.Font = CType(resources.GetObject("btnSortIDAsc.Font"), System.Drawing.Font)
        Me.btnSortIDAsc.Image = CType(resources.GetObject("btnSortIDAsc.Image"), System.Drawing.Image)
        Me.btnSortIDAsc.ImageAlign = CType(resources.GetObject("btnSortIDAsc.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnSortIDAsc.ImageIndex = CType(resources.GetObject("btnSortIDAsc.ImageIndex"), Integer)
        Me.btnSortIDAsc.ImeMode = CType(resources.GetObject("btnSortIDAsc.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnSortIDAsc.Location = CType(resources.GetObject("btnSortIDAsc.Location"), System.Drawing.Point)
        Me.btnSortIDAsc.Name = "btnSortIDAsc"
        Me.btnSortIDAsc.RightToLeft = CType(resources.GetObject("btnSortIDAsc.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnSortIDAsc.Size = CType(resources.GetObject("btnSortIDAsc.Size"), System.Drawing.Size)
        Me.btnSortIDAsc.TabIndex = CType(resources.GetObject("btnSortIDAsc.TabIndex"), Integer)
        Me.btnSortIDAsc.Text = resources.GetString("btnSortIDAsc.Text")
        Me.btnSortIDAsc.TextAlign = CType(resources.GetObject("btnSortIDAsc.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.btnSortIDAsc, resources.GetString("btnSortIDAsc.ToolTip"))
        Me.btnSortIDAsc.Visible = CType(resources.GetObject("btnSortIDAsc.Visible"), Boolean)
        '
        'btnSortAsc
        '
        Me.btnSortAsc.AccessibleDescription = resources.GetString("btnSortAsc.AccessibleDescription")
        Me.btnSortAsc.AccessibleName = resources.GetString("btnSortAsc.AccessibleName")
        Me.btnSortAsc.Anchor = CType(resources.GetObject("btnSortAsc.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnSortAsc.BackColor = System.Drawing.Color.Honeydew
        Me.btnSortAsc.BackgroundImage = CType(resources.GetObject("btnSortAsc.BackgroundImage"), System.Drawing.Image)
        Me.btnSortAsc.Dock = CType(resources.GetObject("btnSortAsc.Dock"), System.Windows.Forms.DockStyle)
        Me.btnSortAsc.Enabled = CType(resources.GetObject("btnSortAsc.Enabled"), Boolean)
        Me.btnSortAsc.FlatStyle = CType(resources.GetObject("btnSortAsc.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnSortAsc.Font = CType(resources.GetObject("btnSortAsc.Font"), System.Drawing.Font)
        Me.btnSortAsc.Image = CType(resources.GetObject("btnSortAsc.Image"), System.Drawing.Image)
        Me.btnSortAsc.ImageAlign = CType(resources.GetObject("btnSortAsc.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnSortAsc.ImageIndex = CType(resources.GetObject("btnSortAsc.ImageIndex"), Integer)
        Me.btnSortAsc.ImeMode = CType(resources.GetObject("btnSortAsc.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnSortAsc.Location = CType(resources.GetObject("btnSortAsc.Location"), System.Drawing.Point)
        Me.btnSortAsc.Name = "btnSortAsc"
        Me.btnSortAsc.RightToLeft = CType(resources.GetObject("btnSortAsc.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnSortAsc.Size = CType(resources.GetObject("btnSortAsc.Size"), System.Drawing.Size)
        Me.btnSortAsc.TabIndex = CType(resources.GetObject("btnSortAsc.TabIndex"), Integer)
        Me.btnSortAsc.Text = resources.GetString("btnSortAsc.Text")
        Me.btnSortAsc.TextAlign = CType(resources.GetObject("btnSortAsc.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.btnSortAsc, resources.GetString("btnSortAsc.ToolTip"))
        Me.btnSortAsc.Visible = CType(resources.GetObject("btnSortAsc.Visible"), Boolean)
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
        'txtIngLimitMin
        '
        Me.txtIngLimitMin.AccessibleDescription = resources.GetString("txtIngLimitMin.AccessibleDescription")
        Me.txtIngLimitMin.AccessibleName = resources.GetString("txtIngLimitMin.AccessibleName")
        Me.txtIngLimitMin.Anchor = CType(resources.GetObject("txtIngLimitMin.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtIngLimitMin.AutoSize = CType(resources.GetObject("txtIngLimitMin.AutoSize"), Boolean)
        Me.txtIngLimitMin.BackgroundImage = CType(resources.GetObject("txtIngLimitMin.BackgroundImage"), System.Drawing.Image)
        Me.txtIngLimitMin.Dock = CType(resources.GetObject("txtIngLimitMin.Dock"), System.Windows.Forms.DockStyle)
        Me.txtIngLimitMin.Enabled = CType(resources.GetObject("txtIngLimitMin.Enabled"), Boolean)
        Me.txtIngLimitMin.Font = CType(resources.GetObject("txtIngLimitMin.Font"), System.Drawing.Font)
        Me.txtIngLimitMin.ImeMode = CType(resources.GetObject("txtIngLimitMin.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtIngLimitMin.Location = CType(resources.GetObject("txtIngLimitMin.Location"), System.Drawing.Point)
        Me.txtIngLimitMin.MaxLength = CType(resources.GetObject("txtIngLimitMin.MaxLength"), Integer)
        Me.txtIngLimitMin.Multiline = CType(resources.GetObject("txtIngLimitMin.Multiline"), Boolean)
        Me.txtIngLimitMin.Name = "txtIngLimitMin"
        Me.txtIngLimitMin.PasswordChar = CType(resources.GetObject("txtIngLimitMin.PasswordChar"), Char)
        Me.txtIngLimitMin.RightToLeft = CType(resources.GetObject("txtIngLimitMin.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtIngLimitMin.ScrollBars = CType(resources.GetObject("txtIngLimitMin.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtIngLimitMin.Size = CType(resources.GetObject("txtIngLimitMin.Size"), System.Drawing.Size)
        Me.txtIngLimitMin.TabIndex = CType(resources.GetObject("txtIngLimitMin.TabIndex"), Integer)
        Me.txtIngLimitMin.Text = resources.GetString("txtIngLimitMin.Text")
        Me.txtIngLimitMin.TextAlign = CType(resources.GetObject("txtIngLimitMin.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ToolTip1.SetToolTip(Me.txtIngLimitMin, resources.GetString("txtIngLimitMin.ToolTip"))
        Me.txtIngLimitMin.Visible = CType(resources.GetObject("txtIngLimitMin.Visible"), Boolean)
        Me.txtIngLimitMin.WordWrap = CType(resources.GetObject("txtIngLimitMin.WordWrap"), Boolean)
        '
        'txtIngPrice
        '
        Me.txtIngPrice.AccessibleDescription = resources.GetString("txtIngPrice.AccessibleDescription")
        Me.txtIngPrice.AccessibleName = resources.GetString("txtIngPrice.AccessibleName")
        Me.txtIngPrice.Anchor = CType(resources.GetObject("txtIngPrice.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtIngPrice.AutoSize = CType(resources.GetObject("txtIngPrice.AutoSize"), Boolean)
        Me.txtIngPrice.BackgroundImage = CType(resources.GetObject("txtIngPrice.BackgroundImage"), System.Drawing.Image)
        Me.txtIngPrice.Dock = CType(resources.GetObject("txtIngPrice.Dock"), System.Windows.Forms.DockStyle)
        Me.txtIngPrice.Enabled = CType(resources.GetObject("txtIngPrice.Enabled"), Boolean)
        Me.txtIngPrice.Font = CType(resources.GetObject("txtIngPrice.Font"), System.Drawing.Font)
        Me.txtIngPrice.ImeMode = CType(resources.GetObject("txtIngPrice.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtIngPrice.Location = CType(resources.GetObject("txtIngPrice.Location"), System.Drawing.Point)
        Me.txtIngPrice.MaxLength = CType(resources.GetObject("txtIngPrice.MaxLength"), Integer)
        Me.txtIngPrice.Multiline = CType(resources.GetObject("txtIngPrice.Multiline"), Boolean)
        Me.txtIngPrice.Name = "txtIngPrice"
        Me.txtIngPrice.PasswordChar = CType(resources.GetObject("txtIngPrice.PasswordChar"), Char)
        Me.txtIngPrice.RightToLeft = CType(resources.GetObject("txtIngPrice.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtIngPrice.ScrollBars = CType(resources.GetObject("txtIngPrice.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtIngPrice.Size = CType(resources.GetObject("txtIngPrice.Size"), System.Drawing.Size)
        Me.txtIngPrice.TabIndex = CType(resources.GetObject("txtIngPrice.TabIndex"), Integer)
        Me.txtIngPrice.Text = resources.GetString("txtIngPrice.Text")
        Me.txtIngPrice.TextAlign = CType(resources.GetObject("txtIngPrice.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ToolTip1.SetToolTip(Me.txtIngPrice, resources.GetString("txtIngPrice.ToolTip"))
        Me.txtIngPrice.Visible = CType(resources.GetObject("txtIngPrice.Visible"), Boolean)
        Me.txtIngPrice.WordWrap = CType(resources.GetObject("txtIngPrice.WordWrap"), Boolean)
        '
        'txtIngLimitMax
        '
        Me.txtIngLimitMax.AccessibleDescription = resources.GetString("txtIngLimitMax.AccessibleDescription")
        Me.txtIngLimitMax.AccessibleName = resources.GetString("txtIngLimitMax.AccessibleName")
        Me.txtIngLimitMax.Anchor = CType(resources.GetObject("txtIngLimitMax.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtIngLimitMax.AutoSize = CType(resources.GetObject("txtIngLimitMax.AutoSize"), Boolean)
        Me.txtIngLimitMax.BackgroundImage = CType(resources.GetObject("txtIngLimitMax.BackgroundImage"), System.Drawing.Image)
        Me.txtIngLimitMax.Dock = CType(resources.GetObject("txtIngLimitMax.Dock"), System.Windows.Forms.DockStyle)
        Me.txtIngLimitMax.Enabled = CType(resources.GetObject("txtIngLimitMax.Enabled"), Boolean)
        Me.txtIngLimitMax.Font = CType(resources.GetObject("txtIngLimitMax.Font"), System.Drawing.Font)
        Me.txtIngLimitMax.ImeMode = CType(resources.GetObject("txtIngLimitMax.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtIngLimitMax.Location = CType(resources.GetObject("txtIngLimitMax.Location"), System.Drawing.Point)
        Me.txtIngLimitMax.MaxLength = CType(resources.GetObject("txtIngLimitMax.MaxLength"), Integer)
        Me.txtIngLimitMax.Multiline = CType(resources.GetObject("txtIngLimitMax.Multiline"), Boolean)
        Me.txtIngLimitMax.Name = "txtIngLimitMax"
        Me.txtIngLimitMax.PasswordChar = CType(resources.GetObject("txtIngLimitMax.PasswordChar"), Char)
        Me.txtIngLimitMax.RightToLeft = CType(resources.GetObject("txtIngLimitMax.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtIngLimitMax.ScrollBars = CType(resources.GetObject("txtIngLimitMax.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtIngLimitMax.Size = CType(resources.GetObject("txtIngLimitMax.Size"), System.Drawing.Size)
        Me.txtIngLimitMax.TabIndex = CType(resources.GetObject("txtIngLimitMax.TabIndex"), Integer)
        Me.txtIngLimitMax.Text = resources.GetString("txtIngLimitMax.Text")
        Me.txtIngLimitMax.TextAlign = CType(resources.GetObject("txtIngLimitMax.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ToolTip1.SetToolTip(Me.txtIngLimitMax, resources.GetString("txtIngLimitMax.ToolTip"))
        Me.txtIngLimitMax.Visible = CType(resources.GetObject("txtIngLimitMax.Visible"), Boolean)
        Me.txtIngLimitMax.WordWrap = CType(resources.GetObject("txtIngLimitMax.WordWrap"), Boolean)
        '
        'txtIngSize
        '
        Me.txtIngSize.AccessibleDescription = resources.GetString("txtIngSize.AccessibleDescription")
        Me.txtIngSize.AccessibleName = resources.GetString("txtIngSize.AccessibleName")
        Me.txtIngSize.Anchor = CType(resources.GetObject("txtIngSize.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtIngSize.AutoSize = CType(resources.GetObject("txtIngSize.AutoSize"), Boolean)
        Me.txtIngSize.BackgroundImage = CType(resources.GetObject("txtIngSize.BackgroundImage"), System.Drawing.Image)
        Me.txtIngSize.Dock = CType(resources.GetObject("txtIngSize.Dock"), System.Windows.Forms.DockStyle)
        Me.txtIngSize.Enabled = CType(resources.GetObject("txtIngSize.Enabled"), Boolean)
        Me.txtIngSize.Font = CType(resources.GetObject("txtIngSize.Font"), System.Drawing.Font)
        Me.txtIngSize.ImeMode = CType(resources.GetObject("txtIngSize.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtIngSize.Location = CType(resources.GetObject("txtIngSize.Location"), System.Drawing.Point)
        Me.txtIngSize.MaxLength = CType(resources.GetObject("txtIngSize.MaxLength"), Integer)
        Me.txtIngSize.Multiline = CType(resources.GetObject("txtIngSize.Multiline"), Boolean)
        Me.txtIngSize.Name = "txtIngSize"
        Me.txtIngSize.PasswordChar = CType(resources.GetObject("txtIngSize.PasswordChar"), Char)
        Me.txtIngSize.RightToLeft = CType(resources.GetObject("txtIngSize.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtIngSize.ScrollBars = CType(resources.GetObject("txtIngSize.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtIngSize.Size = CType(resources.GetObject("txtIngSize.Size"), System.Drawing.Size)
        Me.txtIngSize.TabIndex = CType(resources.GetObject("txtIngSize.TabIndex"), Integer)
        Me.txtIngSize.Text = resources.GetString("txtIngSize.Text")
        Me.txtIngSize.TextAlign = CType(resources.GetObject("txtIngSize.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ToolTip1.SetToolTip(Me.txtIngSize, resources.GetString("txtIngSize.ToolTip"))
        Me.txtIngSize.Visible = CType(resources.GetObject("txtIngSize.Visible"), Boolean)
        Me.txtIngSize.WordWrap = CType(resources.GetObject("txtIngSize.WordWrap"), Boolean)
        '
        'txtNote
        '
        Me.txtNote.AccessibleDescription = resources.GetString("txtNote.AccessibleDescription")
        Me.txtNote.AccessibleName = resources.GetString("txtNote.AccessibleName")
        Me.txtNote.Anchor = CType(resources.GetObject("txtNote.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtNote.AutoSize = CType(resources.GetObject("txtNote.AutoSize"), Boolean)
        Me.txtNote.BackgroundImage = CType(resources.GetObject("txtNote.BackgroundImage"), System.Drawing.Image)
        Me.txtNote.Dock = CType(resources.GetObject("txtNote.Dock"), System.Windows.Forms.DockStyle)
        Me.txtNote.Enabled = CType(resources.GetObject("txtNote.Enabled"), Boolean)
        Me.txtNote.Font = CType(resources.GetObject("txtNote.Font"), System.Drawing.Font)
        Me.txtNote.ImeMode = CType(resources.GetObject("txtNote.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtNote.Location = CType(resources.GetObject("txtNote.Location"), System.Drawing.Point)
        Me.txtNote.MaxLength = CType(resources.GetObject("txtNote.MaxLength"), Integer)
        Me.txtNote.Multiline = CType(resources.GetObject("txtNote.Multiline"), Boolean)
        Me.txtNote.Name = "txtNote"
        Me.txtNote.PasswordChar = CType(resources.GetObject("txtNote.PasswordChar"), Char)
        Me.txtNote.RightToLeft = CType(resources.GetObject("txtNote.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtNote.ScrollBars = CType(resources.GetObject("txtNote.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtNote.Size = CType(resources.GetObject("txtNote.Size"), System.Drawing.Size)
        Me.txtNote.TabIndex = CType(resources.GetObject("txtNote.TabIndex"), Integer)
        Me.txtNote.Text = resources.GetString("txtNote.Text")
        Me.txtNote.TextAlign = CType(resources.GetObject("txtNote.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ToolTip1.SetToolTip(Me.txtNote, resources.GetString("txtNote.ToolTip"))
        Me.txtNote.Visible = CType(resources.GetObject("txtNote.Visible"), Boolean)
        Me.txtNote.WordWrap = CType(resources.GetObject("txtNote.WordWrap"), Boolean)
        '
        'lblIngredientID
        '
        Me.lblIngredientID.AccessibleDescription = resources.GetString("lblIngredientID.AccessibleDescription")
        Me.lblIngredientID.AccessibleName = resources.GetString("lblIngredientID.AccessibleName")
        Me.lblIngredientID.Anchor = CType(resources.GetObject("lblIngredientID.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lblIngredientID.AutoSize = CType(resources.GetObject("lblIngredientID.AutoSize"), Boolean)
        Me.lblIngredientID.BackColor = System.Drawing.Color.PeachPuff
        Me.lblIngredientID.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblIngredientID.Dock = CType(resources.GetObject("lblIngredientID.Dock"), System.Windows.Forms.DockStyle)
        Me.lblIngredientID.Enabled = CType(resources.GetObject("lblIngredientID.Enabled"), Boolean)
        Me.lblIngredientID.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.lblIngredientID.Font = CType(resources.GetObject("lblIngredientID.Font"), System.Drawing.Font)
        Me.lblIngredientID.Image = CType(resources.GetObject("lblIngredientID.Image"), System.Drawing.Image)
        Me.lblIngredientID.ImageAlign = CType(resources.GetObject("lblIngredientID.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lblIngredientID.ImageIndex = CType(resources.GetObject("lblIngredientID.ImageIndex"), Integer)
        Me.lblIngredientID.ImeMode = CType(resources.GetObject("lblIngredientID.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lblIngredientID.Location = CType(resources.GetObject("lblIngredientID.Location"), System.Drawing.Point)
        Me.lblIngredientID.Name = "lblIngredientID"
        Me.lblIngredientID.RightToLeft = CType(resources.GetObject("lblIngredientID.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lblIngredientID.Size = CType(resources.GetObject("lblIngredientID.Size"), System.Drawing.Size)
        Me.lblIngredientID.TabIndex = CType(resources.GetObject("lblIngredientID.TabIndex"), Integer)
        Me.lblIngredientID.Text = resources.GetString("lblIngredientID.Text")
        Me.lblIngredientID.TextAlign = CType(resources.GetObject("lblIngredientID.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.lblIngredientID, resources.GetString("lblIngredientID.ToolTip"))
        Me.lblIngredientID.Visible = CType(resources.GetObject("lblIngredientID.Visible"), Boolean)
        '
        'cboIngGroup
        '
        Me.cboIngGroup.AccessibleDescription = resources.GetString("cboIngGroup.AccessibleDescription")
        Me.cboIngGroup.AccessibleName = resources.GetString("cboIngGroup.AccessibleName")
        Me.cboIngGroup.Anchor = CType(resources.GetObject("cboIngGroup.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.cboIngGroup.BackgroundImage = CType(resources.GetObject("cboIngGroup.BackgroundImage"), System.Drawing.Image)
        Me.cboIngGroup.Dock = CType(resources.GetObject("cboIngGroup.Dock"), System.Windows.Forms.DockStyle)
        Me.cboIngGroup.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboIngGroup.Enabled = CType(resources.GetObject("cboIngGroup.Enabled"), Boolean)
        Me.cboIngGroup.Font = CType(resources.GetObject("cboIngGroup.Font"), System.Drawing.Font)
        Me.cboIngGroup.ImeMode = CType(resources.GetObject("cboIngGroup.ImeMode"), System.Windows.Forms.ImeMode)
        Me.cboIngGroup.IntegralHeight = CType(resources.GetObject("cboIngGroup.IntegralHeight"), Boolean)
        Me.cboIngGroup.ItemHeight = CType(resources.GetObject("cboIngGroup.ItemHeight"), Integer)
        Me.cboIngGroup.Location = CType(resources.GetObject("cboIngGroup.Location"), System.Drawing.Point)
        Me.cboIngGroup.MaxDropDownItems = CType(resources.GetObject("cboIngGroup.MaxDropDownItems"), Integer)
        Me.cboIngGroup.MaxLength = CType(resources.GetObject("cboIngGroup.MaxLength"), Integer)
        Me.cboIngGroup.Name = "cboIngGroup"
        Me.cboIngGroup.RightToLeft = CType(resources.GetObject("cboIngGroup.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.cboIngGroup.Size = CType(resources.GetObject("cboIngGroup.Size"), System.Drawing.Size)
        Me.cboIngGroup.TabIndex = CType(resources.GetObject("cboIngGroup.TabIndex"), Integer)
        Me.cboIngGroup.Text = resources.GetString("cboIngGroup.Text")
        Me.ToolTip1.SetToolTip(Me.cboIngGroup, resources.GetString("cboIngGroup.ToolTip"))
        Me.cboIngGroup.Visible = CType(resources.GetObject("cboIngGroup.Visible"), Boolean)
        '
        'lsvIngNutrient
        '
        Me.lsvIngNutrient.AccessibleDescription = resources.GetString("lsvIngNutrient.AccessibleDescription")
        Me.lsvIngNutrient.AccessibleName = resources.GetString("lsvIngNutrient.AccessibleName")
        Me.lsvIngNutrient.Alignment = CType(resources.GetObject("lsvIngNutrient.Alignment"), System.Windows.Forms.ListViewAlignment)
        Me.lsvIngNutrient.Anchor = CType(resources.GetObject("lsvIngNutrient.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lsvIngNutrient.BackgroundImage = CType(resources.GetObject("lsvIngNutrient.BackgroundImage"), System.Drawing.Image)
        Me.lsvIngNutrient.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lsvIngNutrient.Dock = CType(resources.GetObject("lsvIngNutrient.Dock"), System.Windows.Forms.DockStyle)
        Me.lsvIngNutrient.Enabled = CType(resources.GetObject("lsvIngNutrient.Enabled"), Boolean)
        Me.lsvIngNutrient.Font = CType(resources.GetObject("lsvIngNutrient.Font"), System.Drawing.Font)
        Me.lsvIngNutrient.FullRowSelect = True
        Me.lsvIngNutrient.ImeMode = CType(resources.GetObject("lsvIngNutrient.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lsvIngNutrient.LabelWrap = CType(resources.GetObject("lsvIngNutrient.LabelWrap"), Boolean)
        Me.lsvIngNutrient.Location = CType(resources.GetObject("lsvIngNutrient.Location"), System.Drawing.Point)
        Me.lsvIngNutrient.MultiSelect = False
        Me.lsvIngNutrient.Name = "lsvIngNutrient"
        Me.lsvIngNutrient.RightToLeft = CType(resources.GetObject("lsvIngNutrient.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lsvIngNutrient.Size = CType(resources.GetObject("lsvIngNutrient.Size"), System.Drawing.Size)
        Me.lsvIngNutrient.TabIndex = CType(resources.GetObject("lsvIngNutrient.TabIndex"), Integer)
        Me.lsvIngNutrient.Text = resources.GetString("lsvIngNutrient.Text")
        Me.ToolTip1.SetToolTip(Me.lsvIngNutrient, resources.GetString("lsvIngNutrient.ToolTip"))
        Me.lsvIngNutrient.View = System.Windows.Forms.View.Details
        Me.lsvIngNutrient.Visible = CType(resources.GetObject("lsvIngNutrient.Visible"), Boolean)
        '
        'txtNutrientValue
        '
        Me.txtNutrientValue.AccessibleDescription = resources.GetString("txtNutrientValue.AccessibleDescription")
        Me.txtNutrientValue.AccessibleName = resources.GetString("txtNutrientValue.AccessibleName")
        Me.txtNutrientValue.Anchor = CType(resources.GetObject("txtNutrientValue.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtNutrientValue.AutoSize = CType(resources.GetObject("txtNutrientValue.AutoSize"), Boolean)
        Me.txtNutrientValue.BackgroundImage = CType(resources.GetObject("txtNutrientValue.BackgroundImage"), System.Drawing.Image)
        Me.txtNutrientValue.Dock = CType(resources.GetObject("txtNutrientValue.Dock"), System.Windows.Forms.DockStyle)
        Me.txtNutrientValue.Enabled = CType(resources.GetObject("txtNutrientValue.Enabled"), Boolean)
        Me.txtNutrientValue.Font = CType(resources.GetObject("txtNutrientValue.Font"), System.Drawing.Font)
        Me.txtNutrientValue.ImeMode = CType(resources.GetObject("txtNutrientValue.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtNutrientValue.Location = CType(resources.GetObject("txtNutrientValue.Location"), System.Drawing.Point)
        Me.txtNutrientValue.MaxLength = CType(resources.GetObject("txtNutrientValue.MaxLength"), Integer)
        Me.txtNutrientValue.Multiline = CType(resources.GetObject("txtNutrientValue.Multiline"), Boolean)
        Me.txtNutrientValue.Name = "txtNutrientValue"
        Me.txtNutrientValue.PasswordChar = CType(resources.GetObject("txtNutrientValue.PasswordChar"), Char)
        Me.txtNutrientValue.RightToLeft = CType(resources.GetObject("txtNutrientValue.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtNutrientValue.ScrollBars = CType(resources.GetObject("txtNutrientValue.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtNutrientValue.Size = CType(resources.GetObject("txtNutrientValue.Size"), System.Drawing.Size)
        Me.txtNutrientValue.TabIndex = CType(resources.GetObject("txtNutrientValue.TabIndex"), Integer)
        Me.txtNutrientValue.Text = resources.GetString("txtNutrientValue.Text")
        Me.txtNutrientValue.TextAlign = CType(resources.GetObject("txtNutrientValue.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ToolTip1.SetToolTip(Me.txtNutrientValue, resources.GetString("txtNutrientValue.ToolTip"))
        Me.txtNutrientValue.Visible = CType(resources.GetObject("txtNutrientValue.Visible"), Boolean)
        Me.txtNutrientValue.WordWrap = CType(resources.GetObject("txtNutrientValue.WordWrap"), Boolean)
        '
        'cmdAdd
        '
        Me.cmdAdd.AccessibleDescription = resources.GetString("cmdAdd.AccessibleDescription")
        Me.cmdAdd.AccessibleName = resources.GetString("cmdAdd.AccessibleName")
        Me.cmdAdd.Anchor = CType(resources.GetObject("cmdAdd.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.cmdAdd.BackColor = System.Drawing.Color.Honeydew
        Me.cmdAdd.BackgroundImage = CType(resources.GetObject("cmdAdd.BackgroundImage"), System.Drawing.Image)
        Me.cmdAdd.Dock = CType(resources.GetObject("cmdAdd.Dock"), System.Windows.Forms.DockStyle)
        Me.cmdAdd.Enabled = CType(resources.GetObject("cmdAdd.Enabled"), Boolean)
        Me.cmdAdd.FlatStyle = CType(resources.GetObject("cmdAdd.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.cmdAdd.Font = CType(resources.GetObject("cmdAdd.Font"), System.Drawing.Font)
        Me.cmdAdd.Image = CType(resources.GetObject("cmdAdd.Image"), System.Drawing.Image)
        Me.cmdAdd.ImageAlign = CType(resources.GetObject("cmdAdd.ImageAlign"), System.Drawing.ContentAlignment)
        Me.cmdAdd.ImageIndex = CType(resources.GetObject("cmdAdd.ImageIndex"), Integer)
        Me.cmdAdd.ImeMode = CType(resources.GetObject("cmdAdd.ImeMode"), System.Windows.Forms.ImeMode)
        Me.cmdAdd.Location = CType(resources.GetObject("cmdAdd.Location"), System.Drawing.Point)
        Me.cmdAdd.Name = "cmdAdd"
        Me.cmdAdd.RightToLeft = CType(resources.GetObject("cmdAdd.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.cmdAdd.Size = CType(resources.GetObject("cmdAdd.Size"), System.Drawing.Size)
        Me.cmdAdd.TabIndex = CType(resources.GetObject("cmdAdd.TabIndex"), Integer)
        Me.cmdAdd.Text = resources.GetString("cmdAdd.Text")
        Me.cmdAdd.TextAlign = CType(resources.GetObject("cmdAdd.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.cmdAdd, resources.GetString("cmdAdd.ToolTip"))
        Me.cmdAdd.Visible = CType(resources.GetObject("cmdAdd.Visible"), Boolean)
        '
        'cmdNutrientList
        '
        Me.cmdNutrientList.AccessibleDescription = resources.GetString("cmdNutrientList.AccessibleDescription")
        Me.cmdNutrientList.AccessibleName = resources.GetString("cmdNutrientList.AccessibleName")
        Me.cmdNutrientList.Anchor = CType(resources.GetObject("cmdNutrientList.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.cmdNutrientList.BackColor = System.Drawing.Color.Honeydew
        Me.cmdNutrientList.BackgroundImage = CType(resources.GetObject("cmdNutrientList.BackgroundImage"), System.Drawing.Image)
        Me.cmdNutrientList.Dock = CType(resources.GetObject("cmdNutrientList.Dock"), System.Windows.Forms.DockStyle)
        Me.cmdNutrientList.Enabled = CType(resources.GetObject("cmdNutrientList.Enabled"), Boolean)
        Me.cmdNutrientList.FlatStyle = CType(resources.GetObject("cmdNutrientList.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.cmdNutrientList.Font = CType(resources.GetObject("cmdNutrientList.Font"), System.Drawing.Font)
        Me.cmdNutrientList.Image = CType(resources.GetObject("cmdNutrientList.Image"), System.Drawing.Image)
        Me.cmdNutrientList.ImageAlign = CType(resources.GetObject("cmdNutrientList.ImageAlign"), System.Drawing.ContentAlignment)
        Me.cmdNutrientList.ImageIndex = CType(resources.GetObject("cmdNutrientList.ImageIndex"), Integer)
        Me.cmdNutrientList.ImeMode = CType(resources.GetObject("cmdNutrientList.ImeMode"), System.Windows.Forms.ImeMode)
        Me.cmdNutrientList.Location = CType(resources.GetObject("cmdNutrientList.Location"), System.Drawing.Point)
        Me.cmdNutrientList.Name = "cmdNutrientList"
        Me.cmdNutrientList.RightToLeft = CType(resources.GetObject("cmdNutrientList.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.cmdNutrientList.Size = CType(resources.GetObject("cmdNutrientList.Size"), System.Drawing.Size)
        Me.cmdNutrientList.TabIndex = CType(resources.GetObject("cmdNutrientList.TabIndex"), Integer)
        Me.cmdNutrientList.Text = resources.GetString("cmdNutrientList.Text")
        Me.cmdNutrientList.TextAlign = CType(resources.GetObject("cmdNutrientList.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.cmdNutrientList, resources.GetString("cmdNutrientList.ToolTip"))
        Me.cmdNutrientList.Visible = CType(resources.GetObject("cmdNutrientList.Visible"), Boolean)
        '
        'txtNutrientID
        '
        Me.txtNutrientID.AccessibleDescription = resources.GetString("txtNutrientID.AccessibleDescription")
        Me.txtNutrientID.AccessibleName = resources.GetString("txtNutrientID.AccessibleName")
        Me.txtNutrientID.Anchor = CType(resources.GetObject("txtNutrientID.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtNutrientID.AutoSize = CType(resources.GetObject("txtNutrientID.AutoSize"), Boolean)
        Me.txtNutrientID.BackgroundImage = CType(resources.GetObject("txtNutrientID.BackgroundImage"), System.Drawing.Image)
        Me.txtNutrientID.Dock = CType(resources.GetObject("txtNutrientID.Dock"), System.Windows.Forms.DockStyle)
        Me.txtNutrientID.Enabled = CType(resources.GetObject("txtNutrientID.Enabled"), Boolean)
        Me.txtNutrientID.Font = CType(resources.GetObject("txtNutrientID.Font"), System.Drawing.Font)
        Me.txtNutrientID.ImeMode = CType(resources.GetObject("txtNutrientID.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtNutrientID.Location = CType(resources.GetObject("txtNutrientID.Location"), System.Drawing.Point)
        Me.txtNutrientID.MaxLength = CType(resources.GetObject("txtNutrientID.MaxLength"), Integer)
        Me.txtNutrientID.Multiline = CType(resources.GetObject("txtNutrientID.Multiline"), Boolean)
        Me.txtNutrientID.Name = "txtNutrientID"
        Me.txtNutrientID.PasswordChar = CType(resources.GetObject("txtNutrientID.PasswordChar"), Char)
        Me.txtNutrientID.RightToLeft = CType(resources.GetObject("txtNutrientID.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtNutrientID.ScrollBars = CType(resources.GetObject("txtNutrientID.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtNutrientID.Size = CType(resources.GetObject("txtNutrientID.Size"), System.Drawing.Size)
        Me.txtNutrientID.TabIndex = CType(resources.GetObject("txtNutrientID.TabIndex"), Integer)
        Me.txtNutrientID.Text = resources.GetString("txtNutrientID.Text")
        Me.txtNutrientID.TextAlign = CType(resources.GetObject("txtNutrientID.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ToolTip1.SetToolTip(Me.txtNutrientID, resources.GetString("txtNutrientID.ToolTip"))
        Me.txtNutrientID.Visible = CType(resources.GetObject("txtNutrientID.Visible"), Boolean)
        Me.txtNutrientID.WordWrap = CType(resources.GetObject("txtNutrientID.WordWrap"), Boolean)
        '
        'cmdEdit
        '
        Me.cmdEdit.AccessibleDescription = resources.GetString("cmdEdit.AccessibleDescription")
        Me.cmdEdit.AccessibleName = resources.GetString("cmdEdit.AccessibleName")
        Me.cmdEdit.Anchor = CType(resources.GetObject("cmdEdit.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.cmdEdit.BackColor = System.Drawing.Color.Honeydew
        Me.cmdEdit.BackgroundImage = CType(resources.GetObject("cmdEdit.BackgroundImage"), System.Drawing.Image)
        Me.cmdEdit.Dock = CType(resources.GetObject("cmdEdit.Dock"), System.Windows.Forms.DockStyle)
        Me.cmdEdit.Enabled = CType(resources.GetObject("cmdEdit.Enabled"), Boolean)
        Me.cmdEdit.FlatStyle = CType(resources.GetObject("cmdEdit.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.cmdEdit.Font = CType(resources.GetObject("cmdEdit.Font"), System.Drawing.Font)
        Me.cmdEdit.Image = CType(resources.GetObject("cmdEdit.Image"), System.Drawing.Image)
        Me.cmdEdit.ImageAlign = CType(resources.GetObject("cmdEdit.ImageAlign"), System.Drawing.ContentAlignment)
        Me.cmdEdit.ImageIndex = CType(resources.GetObject("cmdEdit.ImageIndex"), Integer)
        Me.cmdEdit.ImeMode = CType(resources.GetObject("cmdEdit.ImeMode"), System.Windows.Forms.ImeMode)
        Me.cmdEdit.Location = CType(resources.GetObject("cmdEdit.Location"), System.Drawing.Point)
        Me.cmdEdit.Name = "cmdEdit"
        Me.cmdEdit.RightToLeft = CType(resources.GetObject("cmdEdit.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.cmdEdit.Size = CType(resources.GetObject("cmdEdit.Size"), System.Drawing.Size)
        Me.cmdEdit.TabIndex = CType(resources.GetObject("cmdEdit.TabIndex"), Integer)
        Me.cmdEdit.Text = resources.GetString("cmdEdit.Text")
        Me.cmdEdit.TextAlign = CType(resources.GetObject("cmdEdit.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.cmdEdit, resources.GetString("cmdEdit.ToolTip"))
        Me.cmdEdit.Visible = CType(resources.GetObject("cmdEdit.Visible"), Boolean)
        '
        'cmdCancel
        '
        Me.cmdCancel.AccessibleDescription = resources.GetString("cmdCancel.AccessibleDescription")
        Me.cmdCancel.AccessibleName = resources.GetString("cmdCancel.AccessibleName")
        Me.cmdCancel.Anchor = CType(resources.GetObject("cmdCancel.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.cmdCancel.BackColor = System.Drawing.Color.Honeydew
        Me.cmdCancel.BackgroundImage = CType(resources.GetObject("cmdCancel.BackgroundImage"), System.Drawing.Image)
        Me.cmdCancel.Dock = CType(resources.GetObject("cmdCancel.Dock"), System.Windows.Forms.DockStyle)
        Me.cmdCancel.Enabled = CType(resources.GetObject("cmdCancel.Enabled"), Boolean)
        Me.cmdCancel.FlatStyle = CType(resources.GetObject("cmdCancel.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.cmdCancel.Font = CType(resources.GetObject("cmdCancel.Font"), System.Drawing.Font)
        Me.cmdCancel.Image = CType(resources.GetObject("cmdCancel.Image"), System.Drawing.Image)
        Me.cmdCancel.ImageAlign = CType(resources.GetObject("cmdCancel.ImageAlign"), System.Drawing.ContentAlignment)
        Me.cmdCancel.ImageIndex = CType(resources.GetObject("cmdCancel.ImageIndex"), Integer)
        Me.cmdCancel.ImeMode = CType(resources.GetObject("cmdCancel.ImeMode"), System.Windows.Forms.ImeMode)
        Me.cmdCancel.Location = CType(resources.GetObject("cmdCancel.Location"), System.Drawing.Point)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.RightToLeft = CType(resources.GetObject("cmdCancel.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.cmdCancel.Size = CType(resources.GetObject("cmdCancel.Size"), System.Drawing.Size)
        Me.cmdCancel.TabIndex = CType(resources.GetObject("cmdCancel.TabIndex"), Integer)
        Me.cmdCancel.Text = resources.GetString("cmdCancel.Text")
        Me.cmdCancel.TextAlign = CType(resources.GetObject("cmdCancel.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.cmdCancel, resources.GetString("cmdCancel.ToolTip"))
        Me.cmdCancel.Visible = CType(resources.GetObject("cmdCancel.Visible"), Boolean)
        '
        'cmdSave
        '
        Me.cmdSave.AccessibleDescription = resources.GetString("cmdSave.AccessibleDescription")
        Me.cmdSave.AccessibleName = resources.GetString("cmdSave.AccessibleName")
        Me.cmdSave.Anchor = CType(resources.GetObject("cmdSave.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.cmdSave.BackColor = System.Drawing.Color.Honeydew
        Me.cmdSave.BackgroundImage = CType(resources.GetObject("cmdSave.BackgroundImage"), System.Drawing.Image)
        Me.cmdSave.Dock = CType(resources.GetObject("cmdSave.Dock"), System.Windows.Forms.DockStyle)
        Me.cmdSave.Enabled = CType(resources.GetObject("cmdSave.Enabled"), Boolean)
        Me.cmdSave.FlatStyle = CType(resources.GetObject("cmdSave.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.cmdSave.Font = CType(resources.GetObject("cmdSave.Font"), System.Drawing.Font)
        Me.cmdSave.Image = CType(resources.GetObject("cmdSave.Image"), System.Drawing.Image)
        Me.cmdSave.ImageAlign = CType(resources.GetObject("cmdSave.ImageAlign"), System.Drawing.ContentAlignment)
        Me.cmdSave.ImageIndex = CType(resources.GetObject("cmdSave.ImageIndex"), Integer)
        Me.cmdSave.ImeMode = CType(resources.GetObject("cmdSave.ImeMode"), System.Windows.Forms.ImeMode)
        Me.cmdSave.Location = CType(resources.GetObject("cmdSave.Location"), System.Drawing.Point)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.RightToLeft = CType(resources.GetObject("cmdSave.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.cmdSave.Size = CType(resources.GetObject("cmdSave.Size"), System.Drawing.Size)
        Me.cmdSave.TabIndex = CType(resources.GetObject("cmdSave.TabIndex"), Integer)
        Me.cmdSave.Text = resources.GetString("cmdSave.Text")
        Me.cmdSave.TextAlign = CType(resources.GetObject("cmdSave.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.cmdSave, resources.GetString("cmdSave.ToolTip"))
        Me.cmdSave.Visible = CType(resources.GetObject("cmdSave.Visible"), Boolean)
        '
        'Label11
        '
        Me.Label11.AccessibleDescription = resources.GetString("Label11.AccessibleDescription")
        Me.Label11.AccessibleName = resources.GetString("Label11.AccessibleName")
        Me.Label11.Anchor = CType(resources.GetObject("Label11.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label11.AutoSize = CType(resources.GetObject("Label11.AutoSize"), Boolean)
        Me.Label11.Dock = CType(resources.GetObject("Label11.Dock"), System.Windows.Forms.DockStyle)
        Me.Label11.Enabled = CType(resources.GetObject("Label11.Enabled"), Boolean)
        Me.Label11.Font = CType(resources.GetObject("Label11.Font"), System.Drawing.Font)
        Me.Label11.Image = CType(resources.GetObject("Label11.Image"), System.Drawing.Image)
        Me.Label11.ImageAlign = CType(resources.GetObject("Label11.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label11.ImageIndex = CType(resources.GetObject("Label11.ImageIndex"), Integer)
        Me.Label11.ImeMode = CType(resources.GetObject("Label11.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label11.Location = CType(resources.GetObject("Label11.Location"), System.Drawing.Point)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = CType(resources.GetObject("Label11.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label11.Size = CType(resources.GetObject("Label11.Size"), System.Drawing.Size)
        Me.Label11.TabIndex = CType(resources.GetObject("Label11.TabIndex"), Integer)
        Me.Label11.Text = resources.GetString("Label11.Text")
        Me.Label11.TextAlign = CType(resources.GetObject("Label11.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.Label11, resources.GetString("Label11.ToolTip"))
        Me.Label11.Visible = CType(resources.GetObject("Label11.Visible"), Boolean)
        '
        'txtMoisture
        '
        Me.txtMoisture.AccessibleDescription = resources.GetString("txtMoisture.AccessibleDescription")
        Me.txtMoisture.AccessibleName = resources.GetString("txtMoisture.AccessibleName")
        Me.txtMoisture.Anchor = CType(resources.GetObject("txtMoisture.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtMoisture.AutoSize = CType(resources.GetObject("txtMoisture.AutoSize"), Boolean)
        Me.txtMoisture.BackgroundImage = CType(resources.GetObject("txtMoisture.BackgroundImage"), System.Drawing.Image)
        Me.txtMoisture.Dock = CType(resources.GetObject("txtMoisture.Dock"), System.Windows.Forms.DockStyle)
        Me.txtMoisture.Enabled = CType(resources.GetObject("txtMoisture.Enabled"), Boolean)
        Me.txtMoisture.Font = CType(resources.GetObject("txtMoisture.Font"), System.Drawing.Font)
        Me.txtMoisture.ImeMode = CType(resources.GetObject("txtMoisture.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtMoisture.Location = CType(resources.GetObject("txtMoisture.Location"), System.Drawing.Point)
        Me.txtMoisture.MaxLength = CType(resources.GetObject("txtMoisture.MaxLength"), Integer)
        Me.txtMoisture.Multiline = CType(resources.GetObject("txtMoisture.Multiline"), Boolean)
        Me.txtMoisture.Name = "txtMoisture"
        Me.txtMoisture.PasswordChar = CType(resources.GetObject("txtMoisture.PasswordChar"), Char)
        Me.txtMoisture.RightToLeft = CType(resources.GetObject("txtMoisture.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtMoisture.ScrollBars = CType(resources.GetObject("txtMoisture.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtMoisture.Size = CType(resources.GetObject("txtMoisture.Size"), System.Drawing.Size)
        Me.txtMoisture.TabIndex = CType(resources.GetObject("txtMoisture.TabIndex"), Integer)
        Me.txtMoisture.Text = resources.GetString("txtMoisture.Text")
        Me.txtMoisture.TextAlign = CType(resources.GetObject("txtMoisture.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ToolTip1.SetToolTip(Me.txtMoisture, resources.GetString("txtMoisture.ToolTip"))
        Me.txtMoisture.Visible = CType(resources.GetObject("txtMoisture.Visible"), Boolean)
        Me.txtMoisture.WordWrap = CType(resources.GetObject("txtMoisture.WordWrap"), Boolean)
        '
        'txtQuantStart
        '
        Me.txtQuantStart.AccessibleDescription = resources.GetString("txtQuantStart.AccessibleDescription")
        Me.txtQuantStart.AccessibleName = resources.GetString("txtQuantStart.AccessibleName")
        Me.txtQuantStart.Anchor = CType(resources.GetObject("txtQuantStart.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtQuantStart.AutoSize = CType(resources.GetObject("txtQuantStart.AutoSize"), Boolean)
        Me.txtQuantStart.BackgroundImage = CType(resources.GetObject("txtQuantStart.BackgroundImage"), System.Drawing.Image)
        Me.txtQuantStart.Dock = CType(resources.GetObject("txtQuantStart.Dock"), System.Windows.Forms.DockStyle)
        Me.txtQuantStart.Enabled = CType(resources.GetObject("txtQuantStart.Enabled"), Boolean)
        Me.txtQuantStart.Font = CType(resources.GetObject("txtQuantStart.Font"), System.Drawing.Font)
        Me.txtQuantStart.ImeMode = CType(resources.GetObject("txtQuantStart.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtQuantStart.Location = CType(resources.GetObject("txtQuantStart.Location"), System.Drawing.Point)
        Me.txtQuantStart.MaxLength = CType(resources.GetObject("txtQuantStart.MaxLength"), Integer)
        Me.txtQuantStart.Multiline = CType(resources.GetObject("txtQuantStart.Multiline"), Boolean)
        Me.txtQuantStart.Name = "txtQuantStart"
        Me.txtQuantStart.PasswordChar = CType(resources.GetObject("txtQuantStart.PasswordChar"), Char)
        Me.txtQuantStart.RightToLeft = CType(resources.GetObject("txtQuantStart.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtQuantStart.ScrollBars = CType(resources.GetObject("txtQuantStart.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtQuantStart.Size = CType(resources.GetObject("txtQuantStart.Size"), System.Drawing.Size)
        Me.txtQuantStart.TabIndex = CType(resources.GetObject("txtQuantStart.TabIndex"), Integer)
        Me.txtQuantStart.Text = resources.GetString("txtQuantStart.Text")
        Me.txtQuantStart.TextAlign = CType(resources.GetObject("txtQuantStart.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ToolTip1.SetToolTip(Me.txtQuantStart, resources.GetString("txtQuantStart.ToolTip"))
        Me.txtQuantStart.Visible = CType(resources.GetObject("txtQuantStart.Visible"), Boolean)
        Me.txtQuantStart.WordWrap = CType(resources.GetObject("txtQuantStart.WordWrap"), Boolean)
        '
        'Label8
        '
        Me.Label8.AccessibleDescription = resources.GetString("Label8.AccessibleDescription")
        Me.Label8.AccessibleName = resources.GetString("Label8.AccessibleName")
        Me.Label8.Anchor = CType(resources.GetObject("Label8.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label8.AutoSize = CType(resources.GetObject("Label8.AutoSize"), Boolean)
        Me.Label8.Dock = CType(resources.GetObject("Label8.Dock"), System.Windows.Forms.DockStyle)
        Me.Label8.Enabled = CType(resources.GetObject("Label8.Enabled"), Boolean)
        Me.Label8.Font = CType(resources.GetObject("Label8.Font"), System.Drawing.Font)
        Me.Label8.Image = CType(resources.GetObject("Label8.Image"), System.Drawing.Image)
        Me.Label8.ImageAlign = CType(resources.GetObject("Label8.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label8.ImageIndex = CType(resources.GetObject("Label8.ImageIndex"), Integer)
        Me.Label8.ImeMode = CType(resources.GetObject("Label8.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label8.Location = CType(resources.GetObject("Label8.Location"), System.Drawing.Point)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = CType(resources.GetObject("Label8.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label8.Size = CType(resources.GetObject("Label8.Size"), System.Drawing.Size)
        Me.Label8.TabIndex = CType(resources.GetObject("Label8.TabIndex"), Integer)
        Me.Label8.Text = resources.GetString("Label8.Text")
        Me.Label8.TextAlign = CType(resources.GetObject("Label8.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.Label8, resources.GetString("Label8.ToolTip"))
        Me.Label8.Visible = CType(resources.GetObject("Label8.Visible"), Boolean)
        '
        'btnClose
        '
        Me.btnClose.AccessibleDescription = resources.GetString("btnClose.AccessibleDescription")
        Me.btnClose.AccessibleName = resources.GetString("btnClose.AccessibleName")
        Me.btnClose.Anchor = CType(resources.GetObject("btnClose.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnClose.BackColor = System.Drawing.Color.Orange
        Me.btnClose.BackgroundImage = CType(resources.GetObject("btnClose.BackgroundImage"), System.Drawing.Image)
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
        'btnEdit
        '
        Me.btnEdit.AccessibleDescription = resources.GetString("btnEdit.AccessibleDescription")
        Me.btnEdit.AccessibleName = resources.GetString("btnEdit.AccessibleName")
        Me.btnEdit.Anchor = CType(resources.GetObject("btnEdit.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnEdit.BackColor = System.Drawing.Color.Ivory
        Me.btnEdit.BackgroundImage = CType(resources.GetObject("btnEdit.BackgroundImage"), System.Drawing.Image)
        Me.btnEdit.Dock = CType(resources.GetObject("btnEdit.Dock"), System.Windows.Forms.DockStyle)
        Me.btnEdit.Enabled = CType(resources.GetObject("btnEdit.Enabled"), Boolean)
        Me.btnEdit.FlatStyle = CType(resources.GetObject("btnEdit.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnEdit.Font = CType(resources.GetObject("btnEdit.Font"), System.Drawing.Font)
        Me.btnEdit.Image = CType(resources.GetObject("btnEdit.Image"), System.Drawing.Image)
        Me.btnEdit.ImageAlign = CType(resources.GetObject("btnEdit.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnEdit.ImageIndex = CType(resources.GetObject("btnEdit.ImageIndex"), Integer)
        Me.btnEdit.ImeMode = CType(resources.GetObject("btnEdit.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnEdit.Location = CType(resources.GetObject("btnEdit.Location"), System.Drawing.Point)
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.RightToLeft = CType(resources.GetObject("btnEdit.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnEdit.Size = CType(resources.GetObject("btnEdit.Size"), System.Drawing.Size)
        Me.btnEdit.TabIndex = CType(resources.GetObject("btnEdit.TabIndex"), Integer)
        Me.btnEdit.Text = resources.GetString("btnEdit.Text")
        Me.btnEdit.TextAlign = CType(resources.GetObject("btnEdit.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.btnEdit, resources.GetString("btnEdit.ToolTip"))
        Me.btnEdit.Visible = CType(resources.GetObject("btnEdit.Visible"), Boolean)
        '
        'btnAdd
        '
        Me.btnAdd.AccessibleDescription = resources.GetString("btnAdd.AccessibleDescription")
        Me.btnAdd.AccessibleName = resources.GetString("btnAdd.AccessibleName")
        Me.btnAdd.Anchor = CType(resources.GetObject("btnAdd.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnAdd.BackColor = System.Drawing.Color.Bisque
        Me.btnAdd.BackgroundImage = CType(resources.GetObject("btnAdd.BackgroundImage"), System.Drawing.Image)
        Me.btnAdd.Dock = CType(resources.GetObject("btnAdd.Dock"), System.Windows.Forms.DockStyle)
        Me.btnAdd.Enabled = CType(resources.GetObject("btnAdd.Enabled"), Boolean)
        Me.btnAdd.FlatStyle = CType(resources.GetObject("btnAdd.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnAdd.Font = CType(resources.GetObject("btnAdd.Font"), System.Drawing.Font)
        Me.btnAdd.Image = CType(resources.GetObject("btnAdd.Image"), System.Drawing.Image)
        Me.btnAdd.ImageAlign = CType(resources.GetObject("btnAdd.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnAdd.ImageIndex = CType(resources.GetObject("btnAdd.ImageIndex"), Integer)
        Me.btnAdd.ImeMode = CType(resources.GetObject("btnAdd.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnAdd.Location = CType(resources.GetObject("btnAdd.Location"), System.Drawing.Point)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.RightToLeft = CType(resources.GetObject("btnAdd.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnAdd.Size = CType(resources.GetObject("btnAdd.Size"), System.Drawing.Size)
        Me.btnAdd.TabIndex = CType(resources.GetObject("btnAdd.TabIndex"), Integer)
        Me.btnAdd.Text = resources.GetString("btnAdd.Text")
        Me.btnAdd.TextAlign = CType(resources.GetObject("btnAdd.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.btnAdd, resources.GetString("btnAdd.ToolTip"))
        Me.btnAdd.Visible = CType(resources.GetObject("btnAdd.Visible"), Boolean)
        '
        'btnSave
        '
        Me.btnSave.AccessibleDescription = resources.GetString("btnSave.AccessibleDescription")
        Me.btnSave.AccessibleName = resources.GetString("btnSave.AccessibleName")
        Me.btnSave.Anchor = CType(resources.GetObject("btnSave.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnSave.BackColor = System.Drawing.Color.LightYellow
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
        Me.btnCancel.BackColor = System.Drawing.Color.Khaki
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
        'Panel1
        '
        Me.Panel1.AccessibleDescription = resources.GetString("Panel1.AccessibleDescription")
        Me.Panel1.AccessibleName = resources.GetString("Panel1.AccessibleName")
        Me.Panel1.Anchor = CType(resources.GetObject("Panel1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Panel1.AutoScroll = CType(resources.GetObject("Panel1.AutoScroll"), Boolean)
        Me.Panel1.AutoScrollMargin = CType(resources.GetObject("Panel1.AutoScrollMargin"), System.Drawing.Size)
        Me.Panel1.AutoScrollMinSize = CType(resources.GetObject("Panel1.AutoScrollMinSize"), System.Drawing.Size)
        Me.Panel1.BackgroundImage = CType(resources.GetObject("Panel1.BackgroundImage"), System.Drawing.Image)
        Me.Panel1.Controls.Add(Me.tabIngredient)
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
        'tabIngredient
        '
        Me.tabIngredient.AccessibleDescription = resources.GetString("tabIngredient.AccessibleDescription")
        Me.tabIngredient.AccessibleName = resources.GetString("tabIngredient.AccessibleName")
        Me.tabIngredient.Alignment = CType(resources.GetObject("tabIngredient.Alignment"), System.Windows.Forms.TabAlignment)
        Me.tabIngredient.Anchor = CType(resources.GetObject("tabIngredient.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.tabIngredient.Appearance = CType(resources.GetObject("tabIngredient.Appearance"), System.Windows.Forms.TabAppearance)
        Me.tabIngredient.BackgroundImage = CType(resources.GetObject("tabIngredient.BackgroundImage"), System.Drawing.Image)
        Me.tabIngredient.Controls.Add(Me.TabPage1)
        Me.tabIngredient.Controls.Add(Me.TabPage2)
        Me.tabIngredient.Dock = CType(resources.GetObject("tabIngredient.Dock"), System.Windows.Forms.DockStyle)
        Me.tabIngredient.Enabled = CType(resources.GetObject("tabIngredient.Enabled"), Boolean)
        Me.tabIngredient.Font = CType(resources.GetObject("tabIngredient.Font"), System.Drawing.Font)
        Me.tabIngredient.HotTrack = True
        Me.tabIngredient.ImeMode = CType(resources.GetObject("tabIngredient.ImeMode"), System.Windows.Forms.ImeMode)
        Me.tabIngredient.ItemSize = CType(resources.GetObject("tabIngredient.ItemSize"), System.Drawing.Size)
        Me.tabIngredient.Location = CType(resources.GetObject("tabIngredient.Location"), System.Drawing.Point)
        Me.tabIngredient.Name = "tabIngredient"
        Me.tabIngredient.Padding = CType(resources.GetObject("tabIngredient.Padding"), System.Drawing.Point)
        Me.tabIngredient.RightToLeft = CType(resources.GetObject("tabIngredient.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.tabIngredient.SelectedIndex = 0
        Me.tabIngredient.ShowToolTips = CType(resources.GetObject("tabIngredient.ShowToolTips"), Boolean)
        Me.tabIngredient.Size = CType(resources.GetObject("tabIngredient.Size"), System.Drawing.Size)
        Me.tabIngredient.TabIndex = CType(resources.GetObject("tabIngredient.TabIndex"), Integer)
        Me.tabIngredient.Text = resources.GetString("tabIngredient.Text")
        Me.ToolTip1.SetToolTip(Me.tabIngredient, resources.GetString("tabIngredient.ToolTip"))
        Me.tabIngredient.Visible = CType(resources.GetObject("tabIngredient.Visible"), Boolean)
        '
        'TabPage1
        '
        Me.TabPage1.AccessibleDescription = resources.GetString("TabPage1.AccessibleDescription")
        Me.TabPage1.AccessibleName = resources.GetString("TabPage1.AccessibleName")
        Me.TabPage1.Anchor = CType(resources.GetObject("TabPage1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TabPage1.AutoScroll = CType(resources.GetObject("TabPage1.AutoScroll"), Boolean)
        Me.TabPage1.AutoScrollMargin = CType(resources.GetObject("TabPage1.AutoScrollMargin"), System.Drawing.Size)
        Me.TabPage1.AutoScrollMinSize = CType(resources.GetObject("TabPage1.AutoScrollMinSize"), System.Drawing.Size)
        Me.TabPage1.BackgroundImage = CType(resources.GetObject("TabPage1.BackgroundImage"), System.Drawing.Image)
        Me.TabPage1.Controls.Add(Me.btnSortIDDes)
        Me.TabPage1.Controls.Add(Me.btnSortDes)
        Me.TabPage1.Controls.Add(Me.btnSortIDAsc)
        Me.TabPage1.Controls.Add(Me.btnSortAsc)
        Me.TabPage1.Controls.Add(Me.lstIngredient)
        Me.TabPage1.Controls.Add(Me.lblTotalRec)
        Me.TabPage1.Dock = CType(resources.GetObject("TabPage1.Dock"), System.Windows.Forms.DockStyle)
        Me.TabPage1.Enabled = CType(resources.GetObject("TabPage1.Enabled"), Boolean)
        Me.TabPage1.Font = CType(resources.GetObject("TabPage1.Font"), System.Drawing.Font)
        Me.TabPage1.ImageIndex = CType(resources.GetObject("TabPage1.ImageIndex"), Integer)
        Me.TabPage1.ImeMode = CType(resources.GetObject("TabPage1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TabPage1.Location = CType(resources.GetObject("TabPage1.Location"), System.Drawing.Point)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.RightToLeft = CType(resources.GetObject("TabPage1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TabPage1.Size = CType(resources.GetObject("TabPage1.Size"), System.Drawing.Size)
        Me.TabPage1.TabIndex = CType(resources.GetObject("TabPage1.TabIndex"), Integer)
        Me.TabPage1.Text = resources.GetString("TabPage1.Text")
        Me.ToolTip1.SetToolTip(Me.TabPage1, resources.GetString("TabPage1.ToolTip"))
        Me.TabPage1.ToolTipText = resources.GetString("TabPage1.ToolTipText")
        Me.TabPage1.Visible = CType(resources.GetObject("TabPage1.Visible"), Boolean)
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
        'lblTotalRec
        '
        Me.lblTotalRec.AccessibleDescription = resources.GetString("lblTotalRec.AccessibleDescription")
        Me.lblTotalRec.AccessibleName = resources.GetString("lblTotalRec.AccessibleName")
        Me.lblTotalRec.Anchor = CType(resources.GetObject("lblTotalRec.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lblTotalRec.AutoSize = CType(resources.GetObject("lblTotalRec.AutoSize"), Boolean)
        Me.lblTotalRec.BackColor = System.Drawing.Color.Blue
        Me.lblTotalRec.Dock = CType(resources.GetObject("lblTotalRec.Dock"), System.Windows.Forms.DockStyle)
        Me.lblTotalRec.Enabled = CType(resources.GetObject("lblTotalRec.Enabled"), Boolean)
        Me.lblTotalRec.Font = CType(resources.GetObject("lblTotalRec.Font"), System.Drawing.Font)
        Me.lblTotalRec.ForeColor = System.Drawing.Color.Yellow
        Me.lblTotalRec.Image = CType(resources.GetObject("lblTotalRec.Image"), System.Drawing.Image)
        Me.lblTotalRec.ImageAlign = CType(resources.GetObject("lblTotalRec.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lblTotalRec.ImageIndex = CType(resources.GetObject("lblTotalRec.ImageIndex"), Integer)
        Me.lblTotalRec.ImeMode = CType(resources.GetObject("lblTotalRec.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lblTotalRec.Location = CType(resources.GetObject("lblTotalRec.Location"), System.Drawing.Point)
        Me.lblTotalRec.Name = "lblTotalRec"
        Me.lblTotalRec.RightToLeft = CType(resources.GetObject("lblTotalRec.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lblTotalRec.Size = CType(resources.GetObject("lblTotalRec.Size"), System.Drawing.Size)
        Me.lblTotalRec.TabIndex = CType(resources.GetObject("lblTotalRec.TabIndex"), Integer)
        Me.lblTotalRec.Text = resources.GetString("lblTotalRec.Text")
        Me.lblTotalRec.TextAlign = CType(resources.GetObject("lblTotalRec.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.lblTotalRec, resources.GetString("lblTotalRec.ToolTip"))
        Me.lblTotalRec.Visible = CType(resources.GetObject("lblTotalRec.Visible"), Boolean)
        '
        'TabPage2
        '
        Me.TabPage2.AccessibleDescription = resources.GetString("TabPage2.AccessibleDescription")
        Me.TabPage2.AccessibleName = resources.GetString("TabPage2.AccessibleName")
        Me.TabPage2.Anchor = CType(resources.GetObject("TabPage2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TabPage2.AutoScroll = CType(resources.GetObject("TabPage2.AutoScroll"), Boolean)
        Me.TabPage2.AutoScrollMargin = CType(resources.GetObject("TabPage2.AutoScrollMargin"), System.Drawing.Size)
        Me.TabPage2.AutoScrollMinSize = CType(resources.GetObject("TabPage2.AutoScrollMinSize"), System.Drawing.Size)
        Me.TabPage2.BackgroundImage = CType(resources.GetObject("TabPage2.BackgroundImage"), System.Drawing.Image)
        Me.TabPage2.Controls.Add(Me.tvwIngredient)
        Me.TabPage2.Dock = CType(resources.GetObject("TabPage2.Dock"), System.Windows.Forms.DockStyle)
        Me.TabPage2.Enabled = CType(resources.GetObject("TabPage2.Enabled"), Boolean)
        Me.TabPage2.Font = CType(resources.GetObject("TabPage2.Font"), System.Drawing.Font)
        Me.TabPage2.ImageIndex = CType(resources.GetObject("TabPage2.ImageIndex"), Integer)
        Me.TabPage2.ImeMode = CType(resources.GetObject("TabPage2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TabPage2.Location = CType(resources.GetObject("TabPage2.Location"), System.Drawing.Point)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.RightToLeft = CType(resources.GetObject("TabPage2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TabPage2.Size = CType(resources.GetObject("TabPage2.Size"), System.Drawing.Size)
        Me.TabPage2.TabIndex = CType(resources.GetObject("TabPage2.TabIndex"), Integer)
        Me.TabPage2.Text = resources.GetString("TabPage2.Text")
        Me.ToolTip1.SetToolTip(Me.TabPage2, resources.GetString("TabPage2.ToolTip"))
        Me.TabPage2.ToolTipText = resources.GetString("TabPage2.ToolTipText")
        Me.TabPage2.Visible = CType(resources.GetObject("TabPage2.Visible"), Boolean)
        '
        'tvwIngredient
        '
        Me.tvwIngredient.AccessibleDescription = resources.GetString("tvwIngredient.AccessibleDescription")
        Me.tvwIngredient.AccessibleName = resources.GetString("tvwIngredient.AccessibleName")
        Me.tvwIngredient.Anchor = CType(resources.GetObject("tvwIngredient.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.tvwIngredient.BackgroundImage = CType(resources.GetObject("tvwIngredient.BackgroundImage"), System.Drawing.Image)
        Me.tvwIngredient.Dock = CType(resources.GetObject("tvwIngredient.Dock"), System.Windows.Forms.DockStyle)
        Me.tvwIngredient.Enabled = CType(resources.GetObject("tvwIngredient.Enabled"), Boolean)
        Me.tvwIngredient.Font = CType(resources.GetObject("tvwIngredient.Font"), System.Drawing.Font)
        Me.tvwIngredient.ImageIndex = CType(resources.GetObject("tvwIngredient.ImageIndex"), Integer)
        Me.tvwIngredient.ImageList = Me.imlTreeView
        Me.tvwIngredient.ImeMode = CType(resources.GetObject("tvwIngredient.ImeMode"), System.Windows.Forms.ImeMode)
        Me.tvwIngredient.Indent = CType(resources.GetObject("tvwIngredient.Indent"), Integer)
        Me.tvwIngredient.ItemHeight = CType(resources.GetObject("tvwIngredient.ItemHeight"), Integer)
        Me.tvwIngredient.Location = CType(resources.GetObject("tvwIngredient.Location"), System.Drawing.Point)
        Me.tvwIngredient.Name = "tvwIngredient"
        Me.tvwIngredient.RightToLeft = CType(resources.GetObject("tvwIngredient.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.tvwIngredient.SelectedImageIndex = CType(resources.GetObject("tvwIngredient.SelectedImageIndex"), Integer)
        Me.tvwIngredient.Size = CType(resources.GetObject("tvwIngredient.Size"), System.Drawing.Size)
        Me.tvwIngredient.TabIndex = CType(resources.GetObject("tvwIngredient.TabIndex"), Integer)
        Me.tvwIngredient.Text = resources.GetString("tvwIngredient.Text")
        Me.ToolTip1.SetToolTip(Me.tvwIngredient, resources.GetString("tvwIngredient.ToolTip"))
        Me.tvwIngredient.Visible = CType(resources.GetObject("tvwIngredient.Visible"), Boolean)
        '
        'imlTreeView
        '
        Me.imlTreeView.ImageSize = CType(resources.GetObject("imlTreeView.ImageSize"), System.Drawing.Size)
        Me.imlTreeView.ImageStream = CType(resources.GetObject("imlTreeView.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imlTreeView.TransparentColor = System.Drawing.Color.Transparent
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
        Me.Panel2.Controls.Add(Me.IngDetailsGroupBox)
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
        'IngDetailsGroupBox
        '
        Me.IngDetailsGroupBox.AccessibleDescription = resources.GetString("IngDetailsGroupBox.AccessibleDescription")
        Me.IngDetailsGroupBox.AccessibleName = resources.GetString("IngDetailsGroupBox.AccessibleName")
        Me.IngDetailsGroupBox.Anchor = CType(resources.GetObject("IngDetailsGroupBox.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.IngDetailsGroupBox.BackgroundImage = CType(resources.GetObject("IngDetailsGroupBox.BackgroundImage"), System.Drawing.Image)
        Me.IngDetailsGroupBox.Controls.Add(Me.txtQuantStart)
        Me.IngDetailsGroupBox.Controls.Add(Me.Label15)
        Me.IngDetailsGroupBox.Controls.Add(Me.txtMoisture)
        Me.IngDetailsGroupBox.Controls.Add(Me.Label14)
        Me.IngDetailsGroupBox.Controls.Add(Me.cboUnit)
        Me.IngDetailsGroupBox.Controls.Add(Me.txtIngLimitMin)
        Me.IngDetailsGroupBox.Controls.Add(Me.txtIngPrice)
        Me.IngDetailsGroupBox.Controls.Add(Me.txtIngLimitMax)
        Me.IngDetailsGroupBox.Controls.Add(Me.txtIngSize)
        Me.IngDetailsGroupBox.Controls.Add(Me.Label11)
        Me.IngDetailsGroupBox.Controls.Add(Me.Label8)
        Me.IngDetailsGroupBox.Controls.Add(Me.Label7)
        Me.IngDetailsGroupBox.Controls.Add(Me.Label6)
        Me.IngDetailsGroupBox.Controls.Add(Me.txtNote)
        Me.IngDetailsGroupBox.Controls.Add(Me.Label5)
        Me.IngDetailsGroupBox.Controls.Add(Me.lblIngredientID)
        Me.IngDetailsGroupBox.Controls.Add(Me.Label4)
        Me.IngDetailsGroupBox.Controls.Add(Me.cboIngGroup)
        Me.IngDetailsGroupBox.Controls.Add(Me.Label3)
        Me.IngDetailsGroupBox.Controls.Add(Me.txtIngName)
        Me.IngDetailsGroupBox.Controls.Add(Me.Label2)
        Me.IngDetailsGroupBox.Controls.Add(Me.Label1)
        Me.IngDetailsGroupBox.Dock = CType(resources.GetObject("IngDetailsGroupBox.Dock"), System.Windows.Forms.DockStyle)
        Me.IngDetailsGroupBox.Enabled = CType(resources.GetObject("IngDetailsGroupBox.Enabled"), Boolean)
        Me.IngDetailsGroupBox.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.IngDetailsGroupBox.Font = CType(resources.GetObject("IngDetailsGroupBox.Font"), System.Drawing.Font)
        Me.IngDetailsGroupBox.ImeMode = CType(resources.GetObject("IngDetailsGroupBox.ImeMode"), System.Windows.Forms.ImeMode)
        Me.IngDetailsGroupBox.Location = CType(resources.GetObject("IngDetailsGroupBox.Location"), System.Drawing.Point)
        Me.IngDetailsGroupBox.Name = "IngDetailsGroupBox"
        Me.IngDetailsGroupBox.RightToLeft = CType(resources.GetObject("IngDetailsGroupBox.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.IngDetailsGroupBox.Size = CType(resources.GetObject("IngDetailsGroupBox.Size"), System.Drawing.Size)
        Me.IngDetailsGroupBox.TabIndex = CType(resources.GetObject("IngDetailsGroupBox.TabIndex"), Integer)
        Me.IngDetailsGroupBox.TabStop = False
        Me.IngDetailsGroupBox.Text = resources.GetString("IngDetailsGroupBox.Text")
        Me.ToolTip1.SetToolTip(Me.IngDetailsGroupBox, resources.GetString("IngDetailsGroupBox.ToolTip"))
        Me.IngDetailsGroupBox.Visible = CType(resources.GetObject("IngDetailsGroupBox.Visible"), Boolean)
        '
        'Label15
        '
        Me.Label15.AccessibleDescription = resources.GetString("Label15.AccessibleDescription")
        Me.Label15.AccessibleName = resources.GetString("Label15.AccessibleName")
        Me.Label15.Anchor = CType(resources.GetObject("Label15.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label15.AutoSize = CType(resources.GetObject("Label15.AutoSize"), Boolean)
        Me.Label15.Dock = CType(resources.GetObject("Label15.Dock"), System.Windows.Forms.DockStyle)
        Me.Label15.Enabled = CType(resources.GetObject("Label15.Enabled"), Boolean)
        Me.Label15.Font = CType(resources.GetObject("Label15.Font"), System.Drawing.Font)
        Me.Label15.Image = CType(resources.GetObject("Label15.Image"), System.Drawing.Image)
        Me.Label15.ImageAlign = CType(resources.GetObject("Label15.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label15.ImageIndex = CType(resources.GetObject("Label15.ImageIndex"), Integer)
        Me.Label15.ImeMode = CType(resources.GetObject("Label15.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label15.Location = CType(resources.GetObject("Label15.Location"), System.Drawing.Point)
        Me.Label15.Name = "Label15"
        Me.Label15.RightToLeft = CType(resources.GetObject("Label15.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label15.Size = CType(resources.GetObject("Label15.Size"), System.Drawing.Size)
        Me.Label15.TabIndex = CType(resources.GetObject("Label15.TabIndex"), Integer)
        Me.Label15.Text = resources.GetString("Label15.Text")
        Me.Label15.TextAlign = CType(resources.GetObject("Label15.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.Label15, resources.GetString("Label15.ToolTip"))
        Me.Label15.Visible = CType(resources.GetObject("Label15.Visible"), Boolean)
        '
        'Label14
        '
        Me.Label14.AccessibleDescription = resources.GetString("Label14.AccessibleDescription")
        Me.Label14.AccessibleName = resources.GetString("Label14.AccessibleName")
        Me.Label14.Anchor = CType(resources.GetObject("Label14.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label14.AutoSize = CType(resources.GetObject("Label14.AutoSize"), Boolean)
        Me.Label14.Dock = CType(resources.GetObject("Label14.Dock"), System.Windows.Forms.DockStyle)
        Me.Label14.Enabled = CType(resources.GetObject("Label14.Enabled"), Boolean)
        Me.Label14.Font = CType(resources.GetObject("Label14.Font"), System.Drawing.Font)
        Me.Label14.Image = CType(resources.GetObject("Label14.Image"), System.Drawing.Image)
        Me.Label14.ImageAlign = CType(resources.GetObject("Label14.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label14.ImageIndex = CType(resources.GetObject("Label14.ImageIndex"), Integer)
        Me.Label14.ImeMode = CType(resources.GetObject("Label14.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label14.Location = CType(resources.GetObject("Label14.Location"), System.Drawing.Point)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = CType(resources.GetObject("Label14.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label14.Size = CType(resources.GetObject("Label14.Size"), System.Drawing.Size)
        Me.Label14.TabIndex = CType(resources.GetObject("Label14.TabIndex"), Integer)
        Me.Label14.Text = resources.GetString("Label14.Text")
        Me.Label14.TextAlign = CType(resources.GetObject("Label14.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.Label14, resources.GetString("Label14.ToolTip"))
        Me.Label14.Visible = CType(resources.GetObject("Label14.Visible"), Boolean)
        '
        'Label7
        '
        Me.Label7.AccessibleDescription = resources.GetString("Label7.AccessibleDescription")
        Me.Label7.AccessibleName = resources.GetString("Label7.AccessibleName")
        Me.Label7.Anchor = CType(resources.GetObject("Label7.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label7.AutoSize = CType(resources.GetObject("Label7.AutoSize"), Boolean)
        Me.Label7.Dock = CType(resources.GetObject("Label7.Dock"), System.Windows.Forms.DockStyle)
        Me.Label7.Enabled = CType(resources.GetObject("Label7.Enabled"), Boolean)
        Me.Label7.Font = CType(resources.GetObject("Label7.Font"), System.Drawing.Font)
        Me.Label7.Image = CType(resources.GetObject("Label7.Image"), System.Drawing.Image)
        Me.Label7.ImageAlign = CType(resources.GetObject("Label7.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label7.ImageIndex = CType(resources.GetObject("Label7.ImageIndex"), Integer)
        Me.Label7.ImeMode = CType(resources.GetObject("Label7.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label7.Location = CType(resources.GetObject("Label7.Location"), System.Drawing.Point)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = CType(resources.GetObject("Label7.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label7.Size = CType(resources.GetObject("Label7.Size"), System.Drawing.Size)
        Me.Label7.TabIndex = CType(resources.GetObject("Label7.TabIndex"), Integer)
        Me.Label7.Text = resources.GetString("Label7.Text")
        Me.Label7.TextAlign = CType(resources.GetObject("Label7.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.Label7, resources.GetString("Label7.ToolTip"))
        Me.Label7.Visible = CType(resources.GetObject("Label7.Visible"), Boolean)
        '
        'Label6
        '
        Me.Label6.AccessibleDescription = resources.GetString("Label6.AccessibleDescription")
        Me.Label6.AccessibleName = resources.GetString("Label6.AccessibleName")
        Me.Label6.Anchor = CType(resources.GetObject("Label6.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label6.AutoSize = CType(resources.GetObject("Label6.AutoSize"), Boolean)
        Me.Label6.Dock = CType(resources.GetObject("Label6.Dock"), System.Windows.Forms.DockStyle)
        Me.Label6.Enabled = CType(resources.GetObject("Label6.Enabled"), Boolean)
        Me.Label6.Font = CType(resources.GetObject("Label6.Font"), System.Drawing.Font)
        Me.Label6.Image = CType(resources.GetObject("Label6.Image"), System.Drawing.Image)
        Me.Label6.ImageAlign = CType(resources.GetObject("Label6.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label6.ImageIndex = CType(resources.GetObject("Label6.ImageIndex"), Integer)
        Me.Label6.ImeMode = CType(resources.GetObject("Label6.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label6.Location = CType(resources.GetObject("Label6.Location"), System.Drawing.Point)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = CType(resources.GetObject("Label6.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label6.Size = CType(resources.GetObject("Label6.Size"), System.Drawing.Size)
        Me.Label6.TabIndex = CType(resources.GetObject("Label6.TabIndex"), Integer)
        Me.Label6.Text = resources.GetString("Label6.Text")
        Me.Label6.TextAlign = CType(resources.GetObject("Label6.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.Label6, resources.GetString("Label6.ToolTip"))
        Me.Label6.Visible = CType(resources.GetObject("Label6.Visible"), Boolean)
        '
        'Label5
        '
        Me.Label5.AccessibleDescription = resources.GetString("Label5.AccessibleDescription")
        Me.Label5.AccessibleName = resources.GetString("Label5.AccessibleName")
        Me.Label5.Anchor = CType(resources.GetObject("Label5.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = CType(resources.GetObject("Label5.AutoSize"), Boolean)
        Me.Label5.Dock = CType(resources.GetObject("Label5.Dock"), System.Windows.Forms.DockStyle)
        Me.Label5.Enabled = CType(resources.GetObject("Label5.Enabled"), Boolean)
        Me.Label5.Font = CType(resources.GetObject("Label5.Font"), System.Drawing.Font)
        Me.Label5.Image = CType(resources.GetObject("Label5.Image"), System.Drawing.Image)
        Me.Label5.ImageAlign = CType(resources.GetObject("Label5.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label5.ImageIndex = CType(resources.GetObject("Label5.ImageIndex"), Integer)
        Me.Label5.ImeMode = CType(resources.GetObject("Label5.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label5.Location = CType(resources.GetObject("Label5.Location"), System.Drawing.Point)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = CType(resources.GetObject("Label5.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label5.Size = CType(resources.GetObject("Label5.Size"), System.Drawing.Size)
        Me.Label5.TabIndex = CType(resources.GetObject("Label5.TabIndex"), Integer)
        Me.Label5.Text = resources.GetString("Label5.Text")
        Me.Label5.TextAlign = CType(resources.GetObject("Label5.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.Label5, resources.GetString("Label5.ToolTip"))
        Me.Label5.Visible = CType(resources.GetObject("Label5.Visible"), Boolean)
        '
        'Label4
        '
        Me.Label4.AccessibleDescription = resources.GetString("Label4.AccessibleDescription")
        Me.Label4.AccessibleName = resources.GetString("Label4.AccessibleName")
        Me.Label4.Anchor = CType(resources.GetObject("Label4.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = CType(resources.GetObject("Label4.AutoSize"), Boolean)
        Me.Label4.Dock = CType(resources.GetObject("Label4.Dock"), System.Windows.Forms.DockStyle)
        Me.Label4.Enabled = CType(resources.GetObject("Label4.Enabled"), Boolean)
        Me.Label4.Font = CType(resources.GetObject("Label4.Font"), System.Drawing.Font)
        Me.Label4.Image = CType(resources.GetObject("Label4.Image"), System.Drawing.Image)
        Me.Label4.ImageAlign = CType(resources.GetObject("Label4.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label4.ImageIndex = CType(resources.GetObject("Label4.ImageIndex"), Integer)
        Me.Label4.ImeMode = CType(resources.GetObject("Label4.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label4.Location = CType(resources.GetObject("Label4.Location"), System.Drawing.Point)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = CType(resources.GetObject("Label4.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label4.Size = CType(resources.GetObject("Label4.Size"), System.Drawing.Size)
        Me.Label4.TabIndex = CType(resources.GetObject("Label4.TabIndex"), Integer)
        Me.Label4.Text = resources.GetString("Label4.Text")
        Me.Label4.TextAlign = CType(resources.GetObject("Label4.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.Label4, resources.GetString("Label4.ToolTip"))
        Me.Label4.Visible = CType(resources.GetObject("Label4.Visible"), Boolean)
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
        Me.ToolTip1.SetToolTip(Me.Label3, resources.GetString("Label3.ToolTip"))
        Me.Label3.Visible = CType(resources.GetObject("Label3.Visible"), Boolean)
        '
        'txtIngName
        '
        Me.txtIngName.AccessibleDescription = resources.GetString("txtIngName.AccessibleDescription")
        Me.txtIngName.AccessibleName = resources.GetString("txtIngName.AccessibleName")
        Me.txtIngName.Anchor = CType(resources.GetObject("txtIngName.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtIngName.AutoSize = CType(resources.GetObject("txtIngName.AutoSize"), Boolean)
        Me.txtIngName.BackgroundImage = CType(resources.GetObject("txtIngName.BackgroundImage"), System.Drawing.Image)
        Me.txtIngName.Dock = CType(resources.GetObject("txtIngName.Dock"), System.Windows.Forms.DockStyle)
        Me.txtIngName.Enabled = CType(resources.GetObject("txtIngName.Enabled"), Boolean)
        Me.txtIngName.Font = CType(resources.GetObject("txtIngName.Font"), System.Drawing.Font)
        Me.txtIngName.ImeMode = CType(resources.GetObject("txtIngName.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtIngName.Location = CType(resources.GetObject("txtIngName.Location"), System.Drawing.Point)
        Me.txtIngName.MaxLength = CType(resources.GetObject("txtIngName.MaxLength"), Integer)
        Me.txtIngName.Multiline = CType(resources.GetObject("txtIngName.Multiline"), Boolean)
        Me.txtIngName.Name = "txtIngName"
        Me.txtIngName.PasswordChar = CType(resources.GetObject("txtIngName.PasswordChar"), Char)
        Me.txtIngName.RightToLeft = CType(resources.GetObject("txtIngName.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtIngName.ScrollBars = CType(resources.GetObject("txtIngName.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtIngName.Size = CType(resources.GetObject("txtIngName.Size"), System.Drawing.Size)
        Me.txtIngName.TabIndex = CType(resources.GetObject("txtIngName.TabIndex"), Integer)
        Me.txtIngName.Text = resources.GetString("txtIngName.Text")
        Me.txtIngName.TextAlign = CType(resources.GetObject("txtIngName.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ToolTip1.SetToolTip(Me.txtIngName, resources.GetString("txtIngName.ToolTip"))
        Me.txtIngName.Visible = CType(resources.GetObject("txtIngName.Visible"), Boolean)
        Me.txtIngName.WordWrap = CType(resources.GetObject("txtIngName.WordWrap"), Boolean)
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
        Me.ToolTip1.SetToolTip(Me.Label2, resources.GetString("Label2.ToolTip"))
        Me.Label2.Visible = CType(resources.GetObject("Label2.Visible"), Boolean)
        '
        'Label1
        '
        Me.Label1.AccessibleDescription = resources.GetString("Label1.AccessibleDescription")
        Me.Label1.AccessibleName = resources.GetString("Label1.AccessibleName")
        Me.Label1.Anchor = CType(resources.GetObject("Label1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = CType(resources.GetObject("Label1.AutoSize"), Boolean)
        Me.Label1.Dock = CType(resources.GetObject("Label1.Dock"), System.Windows.Forms.DockStyle)
        Me.Label1.Enabled = CType(resources.GetObject("Label1.Enabled"), Boolean)
        Me.Label1.Font = CType(resources.GetObject("Label1.Font"), System.Drawing.Font)
        Me.Label1.Image = CType(resources.GetObject("Label1.Image"), System.Drawing.Image)
        Me.Label1.ImageAlign = CType(resources.GetObject("Label1.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label1.ImageIndex = CType(resources.GetObject("Label1.ImageIndex"), Integer)
        Me.Label1.ImeMode = CType(resources.GetObject("Label1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label1.Location = CType(resources.GetObject("Label1.Location"), System.Drawing.Point)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = CType(resources.GetObject("Label1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label1.Size = CType(resources.GetObject("Label1.Size"), System.Drawing.Size)
        Me.Label1.TabIndex = CType(resources.GetObject("Label1.TabIndex"), Integer)
        Me.Label1.Text = resources.GetString("Label1.Text")
        Me.Label1.TextAlign = CType(resources.GetObject("Label1.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.Label1, resources.GetString("Label1.ToolTip"))
        Me.Label1.Visible = CType(resources.GetObject("Label1.Visible"), Boolean)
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
        Me.Panel3.Controls.Add(Me.lblTotalNut)
        Me.Panel3.Controls.Add(Me.IngNutGroupBox)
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
        'lblTotalNut
        '
        Me.lblTotalNut.AccessibleDescription = resources.GetString("lblTotalNut.AccessibleDescription")
        Me.lblTotalNut.AccessibleName = resources.GetString("lblTotalNut.AccessibleName")
        Me.lblTotalNut.Anchor = CType(resources.GetObject("lblTotalNut.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lblTotalNut.AutoSize = CType(resources.GetObject("lblTotalNut.AutoSize"), Boolean)
        Me.lblTotalNut.Dock = CType(resources.GetObject("lblTotalNut.Dock"), System.Windows.Forms.DockStyle)
        Me.lblTotalNut.Enabled = CType(resources.GetObject("lblTotalNut.Enabled"), Boolean)
        Me.lblTotalNut.Font = CType(resources.GetObject("lblTotalNut.Font"), System.Drawing.Font)
        Me.lblTotalNut.ForeColor = System.Drawing.Color.BlueViolet
        Me.lblTotalNut.Image = CType(resources.GetObject("lblTotalNut.Image"), System.Drawing.Image)
        Me.lblTotalNut.ImageAlign = CType(resources.GetObject("lblTotalNut.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lblTotalNut.ImageIndex = CType(resources.GetObject("lblTotalNut.ImageIndex"), Integer)
        Me.lblTotalNut.ImeMode = CType(resources.GetObject("lblTotalNut.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lblTotalNut.Location = CType(resources.GetObject("lblTotalNut.Location"), System.Drawing.Point)
        Me.lblTotalNut.Name = "lblTotalNut"
        Me.lblTotalNut.RightToLeft = CType(resources.GetObject("lblTotalNut.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lblTotalNut.Size = CType(resources.GetObject("lblTotalNut.Size"), System.Drawing.Size)
        Me.lblTotalNut.TabIndex = CType(resources.GetObject("lblTotalNut.TabIndex"), Integer)
        Me.lblTotalNut.Text = resources.GetString("lblTotalNut.Text")
        Me.lblTotalNut.TextAlign = CType(resources.GetObject("lblTotalNut.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.lblTotalNut, resources.GetString("lblTotalNut.ToolTip"))
        Me.lblTotalNut.Visible = CType(resources.GetObject("lblTotalNut.Visible"), Boolean)
        '
        'IngNutGroupBox
        '
        Me.IngNutGroupBox.AccessibleDescription = resources.GetString("IngNutGroupBox.AccessibleDescription")
        Me.IngNutGroupBox.AccessibleName = resources.GetString("IngNutGroupBox.AccessibleName")
        Me.IngNutGroupBox.Anchor = CType(resources.GetObject("IngNutGroupBox.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.IngNutGroupBox.BackgroundImage = CType(resources.GetObject("IngNutGroupBox.BackgroundImage"), System.Drawing.Image)
        Me.IngNutGroupBox.Controls.Add(Me.cmdEdit)
        Me.IngNutGroupBox.Controls.Add(Me.cboNutUnit)
        Me.IngNutGroupBox.Controls.Add(Me.lsvIngNutrient)
        Me.IngNutGroupBox.Controls.Add(Me.txtNutrientValue)
        Me.IngNutGroupBox.Controls.Add(Me.cmdAdd)
        Me.IngNutGroupBox.Controls.Add(Me.Label13)
        Me.IngNutGroupBox.Controls.Add(Me.Label12)
        Me.IngNutGroupBox.Controls.Add(Me.lblNutrientName)
        Me.IngNutGroupBox.Controls.Add(Me.Label10)
        Me.IngNutGroupBox.Controls.Add(Me.cmdNutrientList)
        Me.IngNutGroupBox.Controls.Add(Me.txtNutrientID)
        Me.IngNutGroupBox.Controls.Add(Me.Label9)
        Me.IngNutGroupBox.Controls.Add(Me.cmdCancel)
        Me.IngNutGroupBox.Controls.Add(Me.cmdSave)
        Me.IngNutGroupBox.Dock = CType(resources.GetObject("IngNutGroupBox.Dock"), System.Windows.Forms.DockStyle)
        Me.IngNutGroupBox.Enabled = CType(resources.GetObject("IngNutGroupBox.Enabled"), Boolean)
        Me.IngNutGroupBox.Font = CType(resources.GetObject("IngNutGroupBox.Font"), System.Drawing.Font)
        Me.IngNutGroupBox.ImeMode = CType(resources.GetObject("IngNutGroupBox.ImeMode"), System.Windows.Forms.ImeMode)
        Me.IngNutGroupBox.Location = CType(resources.GetObject("IngNutGroupBox.Location"), System.Drawing.Point)
        Me.IngNutGroupBox.Name = "IngNutGroupBox"
        Me.IngNutGroupBox.RightToLeft = CType(resources.GetObject("IngNutGroupBox.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.IngNutGroupBox.Size = CType(resources.GetObject("IngNutGroupBox.Size"), System.Drawing.Size)
        Me.IngNutGroupBox.TabIndex = CType(resources.GetObject("IngNutGroupBox.TabIndex"), Integer)
        Me.IngNutGroupBox.TabStop = False
        Me.IngNutGroupBox.Text = resources.GetString("IngNutGroupBox.Text")
        Me.ToolTip1.SetToolTip(Me.IngNutGroupBox, resources.GetString("IngNutGroupBox.ToolTip"))
        Me.IngNutGroupBox.Visible = CType(resources.GetObject("IngNutGroupBox.Visible"), Boolean)
        '
        'cboNutUnit
        '
        Me.cboNutUnit.AccessibleDescription = resources.GetString("cboNutUnit.AccessibleDescription")
        Me.cboNutUnit.AccessibleName = resources.GetString("cboNutUnit.AccessibleName")
        Me.cboNutUnit.Anchor = CType(resources.GetObject("cboNutUnit.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.cboNutUnit.BackgroundImage = CType(resources.GetObject("cboNutUnit.BackgroundImage"), System.Drawing.Image)
        Me.cboNutUnit.Dock = CType(resources.GetObject("cboNutUnit.Dock"), System.Windows.Forms.DockStyle)
        Me.cboNutUnit.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboNutUnit.Enabled = CType(resources.GetObject("cboNutUnit.Enabled"), Boolean)
        Me.cboNutUnit.Font = CType(resources.GetObject("cboNutUnit.Font"), System.Drawing.Font)
        Me.cboNutUnit.ImeMode = CType(resources.GetObject("cboNutUnit.ImeMode"), System.Windows.Forms.ImeMode)
        Me.cboNutUnit.IntegralHeight = CType(resources.GetObject("cboNutUnit.IntegralHeight"), Boolean)
        Me.cboNutUnit.ItemHeight = CType(resources.GetObject("cboNutUnit.ItemHeight"), Integer)
        Me.cboNutUnit.Location = CType(resources.GetObject("cboNutUnit.Location"), System.Drawing.Point)
        Me.cboNutUnit.MaxDropDownItems = CType(resources.GetObject("cboNutUnit.MaxDropDownItems"), Integer)
        Me.cboNutUnit.MaxLength = CType(resources.GetObject("cboNutUnit.MaxLength"), Integer)
        Me.cboNutUnit.Name = "cboNutUnit"
        Me.cboNutUnit.RightToLeft = CType(resources.GetObject("cboNutUnit.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.cboNutUnit.Size = CType(resources.GetObject("cboNutUnit.Size"), System.Drawing.Size)
        Me.cboNutUnit.TabIndex = CType(resources.GetObject("cboNutUnit.TabIndex"), Integer)
        Me.cboNutUnit.Text = resources.GetString("cboNutUnit.Text")
        Me.ToolTip1.SetToolTip(Me.cboNutUnit, resources.GetString("cboNutUnit.ToolTip"))
        Me.cboNutUnit.Visible = CType(resources.GetObject("cboNutUnit.Visible"), Boolean)
        '
        'Label13
        '
        Me.Label13.AccessibleDescription = resources.GetString("Label13.AccessibleDescription")
        Me.Label13.AccessibleName = resources.GetString("Label13.AccessibleName")
        Me.Label13.Anchor = CType(resources.GetObject("Label13.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label13.AutoSize = CType(resources.GetObject("Label13.AutoSize"), Boolean)
        Me.Label13.Dock = CType(resources.GetObject("Label13.Dock"), System.Windows.Forms.DockStyle)
        Me.Label13.Enabled = CType(resources.GetObject("Label13.Enabled"), Boolean)
        Me.Label13.Font = CType(resources.GetObject("Label13.Font"), System.Drawing.Font)
        Me.Label13.Image = CType(resources.GetObject("Label13.Image"), System.Drawing.Image)
        Me.Label13.ImageAlign = CType(resources.GetObject("Label13.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label13.ImageIndex = CType(resources.GetObject("Label13.ImageIndex"), Integer)
        Me.Label13.ImeMode = CType(resources.GetObject("Label13.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label13.Location = CType(resources.GetObject("Label13.Location"), System.Drawing.Point)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = CType(resources.GetObject("Label13.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label13.Size = CType(resources.GetObject("Label13.Size"), System.Drawing.Size)
        Me.Label13.TabIndex = CType(resources.GetObject("Label13.TabIndex"), Integer)
        Me.Label13.Text = resources.GetString("Label13.Text")
        Me.Label13.TextAlign = CType(resources.GetObject("Label13.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.Label13, resources.GetString("Label13.ToolTip"))
        Me.Label13.Visible = CType(resources.GetObject("Label13.Visible"), Boolean)
        '
        'Label12
        '
        Me.Label12.AccessibleDescription = resources.GetString("Label12.AccessibleDescription")
        Me.Label12.AccessibleName = resources.GetString("Label12.AccessibleName")
        Me.Label12.Anchor = CType(resources.GetObject("Label12.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label12.AutoSize = CType(resources.GetObject("Label12.AutoSize"), Boolean)
        Me.Label12.Dock = CType(resources.GetObject("Label12.Dock"), System.Windows.Forms.DockStyle)
        Me.Label12.Enabled = CType(resources.GetObject("Label12.Enabled"), Boolean)
        Me.Label12.Font = CType(resources.GetObject("Label12.Font"), System.Drawing.Font)
        Me.Label12.Image = CType(resources.GetObject("Label12.Image"), System.Drawing.Image)
        Me.Label12.ImageAlign = CType(resources.GetObject("Label12.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label12.ImageIndex = CType(resources.GetObject("Label12.ImageIndex"), Integer)
        Me.Label12.ImeMode = CType(resources.GetObject("Label12.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label12.Location = CType(resources.GetObject("Label12.Location"), System.Drawing.Point)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = CType(resources.GetObject("Label12.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label12.Size = CType(resources.GetObject("Label12.Size"), System.Drawing.Size)
        Me.Label12.TabIndex = CType(resources.GetObject("Label12.TabIndex"), Integer)
        Me.Label12.Text = resources.GetString("Label12.Text")
        Me.Label12.TextAlign = CType(resources.GetObject("Label12.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.Label12, resources.GetString("Label12.ToolTip"))
        Me.Label12.Visible = CType(resources.GetObject("Label12.Visible"), Boolean)
        '
        'lblNutrientName
        '
        Me.lblNutrientName.AccessibleDescription = resources.GetString("lblNutrientName.AccessibleDescription")
        Me.lblNutrientName.AccessibleName = resources.GetString("lblNutrientName.AccessibleName")
        Me.lblNutrientName.Anchor = CType(resources.GetObject("lblNutrientName.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lblNutrientName.AutoSize = CType(resources.GetObject("lblNutrientName.AutoSize"), Boolean)
        Me.lblNutrientName.BackColor = System.Drawing.Color.Honeydew
        Me.lblNutrientName.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNutrientName.Dock = CType(resources.GetObject("lblNutrientName.Dock"), System.Windows.Forms.DockStyle)
        Me.lblNutrientName.Enabled = CType(resources.GetObject("lblNutrientName.Enabled"), Boolean)
        Me.lblNutrientName.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.lblNutrientName.Font = CType(resources.GetObject("lblNutrientName.Font"), System.Drawing.Font)
        Me.lblNutrientName.Image = CType(resources.GetObject("lblNutrientName.Image"), System.Drawing.Image)
        Me.lblNutrientName.ImageAlign = CType(resources.GetObject("lblNutrientName.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lblNutrientName.ImageIndex = CType(resources.GetObject("lblNutrientName.ImageIndex"), Integer)
        Me.lblNutrientName.ImeMode = CType(resources.GetObject("lblNutrientName.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lblNutrientName.Location = CType(resources.GetObject("lblNutrientName.Location"), System.Drawing.Point)
        Me.lblNutrientName.Name = "lblNutrientName"
        Me.lblNutrientName.RightToLeft = CType(resources.GetObject("lblNutrientName.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lblNutrientName.Size = CType(resources.GetObject("lblNutrientName.Size"), System.Drawing.Size)
        Me.lblNutrientName.TabIndex = CType(resources.GetObject("lblNutrientName.TabIndex"), Integer)
        Me.lblNutrientName.Text = resources.GetString("lblNutrientName.Text")
        Me.lblNutrientName.TextAlign = CType(resources.GetObject("lblNutrientName.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.lblNutrientName, resources.GetString("lblNutrientName.ToolTip"))
        Me.lblNutrientName.Visible = CType(resources.GetObject("lblNutrientName.Visible"), Boolean)
        '
        'Label10
        '
        Me.Label10.AccessibleDescription = resources.GetString("Label10.AccessibleDescription")
        Me.Label10.AccessibleName = resources.GetString("Label10.AccessibleName")
        Me.Label10.Anchor = CType(resources.GetObject("Label10.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label10.AutoSize = CType(resources.GetObject("Label10.AutoSize"), Boolean)
        Me.Label10.Dock = CType(resources.GetObject("Label10.Dock"), System.Windows.Forms.DockStyle)
        Me.Label10.Enabled = CType(resources.GetObject("Label10.Enabled"), Boolean)
        Me.Label10.Font = CType(resources.GetObject("Label10.Font"), System.Drawing.Font)
        Me.Label10.Image = CType(resources.GetObject("Label10.Image"), System.Drawing.Image)
        Me.Label10.ImageAlign = CType(resources.GetObject("Label10.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label10.ImageIndex = CType(resources.GetObject("Label10.ImageIndex"), Integer)
        Me.Label10.ImeMode = CType(resources.GetObject("Label10.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label10.Location = CType(resources.GetObject("Label10.Location"), System.Drawing.Point)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = CType(resources.GetObject("Label10.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label10.Size = CType(resources.GetObject("Label10.Size"), System.Drawing.Size)
        Me.Label10.TabIndex = CType(resources.GetObject("Label10.TabIndex"), Integer)
        Me.Label10.Text = resources.GetString("Label10.Text")
        Me.Label10.TextAlign = CType(resources.GetObject("Label10.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.Label10, resources.GetString("Label10.ToolTip"))
        Me.Label10.Visible = CType(resources.GetObject("Label10.Visible"), Boolean)
        '
        'Label9
        '
        Me.Label9.AccessibleDescription = resources.GetString("Label9.AccessibleDescription")
        Me.Label9.AccessibleName = resources.GetString("Label9.AccessibleName")
        Me.Label9.Anchor = CType(resources.GetObject("Label9.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label9.AutoSize = CType(resources.GetObject("Label9.AutoSize"), Boolean)
        Me.Label9.Dock = CType(resources.GetObject("Label9.Dock"), System.Windows.Forms.DockStyle)
        Me.Label9.Enabled = CType(resources.GetObject("Label9.Enabled"), Boolean)
        Me.Label9.Font = CType(resources.GetObject("Label9.Font"), System.Drawing.Font)
        Me.Label9.Image = CType(resources.GetObject("Label9.Image"), System.Drawing.Image)
        Me.Label9.ImageAlign = CType(resources.GetObject("Label9.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label9.ImageIndex = CType(resources.GetObject("Label9.ImageIndex"), Integer)
        Me.Label9.ImeMode = CType(resources.GetObject("Label9.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label9.Location = CType(resources.GetObject("Label9.Location"), System.Drawing.Point)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = CType(resources.GetObject("Label9.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label9.Size = CType(resources.GetObject("Label9.Size"), System.Drawing.Size)
        Me.Label9.TabIndex = CType(resources.GetObject("Label9.TabIndex"), Integer)
        Me.Label9.Text = resources.GetString("Label9.Text")
        Me.Label9.TextAlign = CType(resources.GetObject("Label9.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.Label9, resources.GetString("Label9.ToolTip"))
        Me.Label9.Visible = CType(resources.GetObject("Label9.Visible"), Boolean)
        '
        'btnDuplicate
        '
        Me.btnDuplicate.AccessibleDescription = resources.GetString("btnDuplicate.AccessibleDescription")
        Me.btnDuplicate.AccessibleName = resources.GetString("btnDuplicate.AccessibleName")
        Me.btnDuplicate.Anchor = CType(resources.GetObject("btnDuplicate.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnDuplicate.BackColor = System.Drawing.Color.Silver
        Me.btnDuplicate.BackgroundImage = CType(resources.GetObject("btnDuplicate.BackgroundImage"), System.Drawing.Image)
        Me.btnDuplicate.Dock = CType(resources.GetObject("btnDuplicate.Dock"), System.Windows.Forms.DockStyle)
        Me.btnDuplicate.Enabled = CType(resources.GetObject("btnDuplicate.Enabled"), Boolean)
        Me.btnDuplicate.FlatStyle = CType(resources.GetObject("btnDuplicate.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnDuplicate.Font = CType(resources.GetObject("btnDuplicate.Font"), System.Drawing.Font)
        Me.btnDuplicate.Image = CType(resources.GetObject("btnDuplicate.Image"), System.Drawing.Image)
        Me.btnDuplicate.ImageAlign = CType(resources.GetObject("btnDuplicate.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnDuplicate.ImageIndex = CType(resources.GetObject("btnDuplicate.ImageIndex"), Integer)
        Me.btnDuplicate.ImeMode = CType(resources.GetObject("btnDuplicate.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnDuplicate.Location = CType(resources.GetObject("btnDuplicate.Location"), System.Drawing.Point)
        Me.btnDuplicate.Name = "btnDuplicate"
        Me.btnDuplicate.RightToLeft = CType(resources.GetObject("btnDuplicate.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnDuplicate.Size = CType(resources.GetObject("btnDuplicate.Size"), System.Drawing.Size)
        Me.btnDuplicate.TabIndex = CType(resources.GetObject("btnDuplicate.TabIndex"), Integer)
        Me.btnDuplicate.Text = resources.GetString("btnDuplicate.Text")
        Me.btnDuplicate.TextAlign = CType(resources.GetObject("btnDuplicate.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.btnDuplicate, resources.GetString("btnDuplicate.ToolTip"))
        Me.btnDuplicate.Visible = CType(resources.GetObject("btnDuplicate.Visible"), Boolean)
        '
        'cmnIngredient
        '
        Me.cmnIngredient.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.cmnIngNutAdd, Me.cmnIngNutEdit, Me.MenuItem1, Me.cmnIngNutDelete})
        Me.cmnIngredient.RightToLeft = CType(resources.GetObject("cmnIngredient.RightToLeft"), System.Windows.Forms.RightToLeft)
        '
        'cmnIngNutAdd
        '
        Me.cmnIngNutAdd.Enabled = CType(resources.GetObject("cmnIngNutAdd.Enabled"), Boolean)
        Me.cmnIngNutAdd.Index = 0
        Me.cmnIngNutAdd.Shortcut = CType(resources.GetObject("cmnIngNutAdd.Shortcut"), System.Windows.Forms.Shortcut)
        Me.cmnIngNutAdd.ShowShortcut = CType(resources.GetObject("cmnIngNutAdd.ShowShortcut"), Boolean)
        Me.cmnIngNutAdd.Text = resources.GetString("cmnIngNutAdd.Text")
        Me.cmnIngNutAdd.Visible = CType(resources.GetObject("cmnIngNutAdd.Visible"), Boolean)
        '
        'cmnIngNutEdit
        '
        Me.cmnIngNutEdit.Enabled = CType(resources.GetObject("cmnIngNutEdit.Enabled"), Boolean)
        Me.cmnIngNutEdit.Index = 1
        Me.cmnIngNutEdit.Shortcut = CType(resources.GetObject("cmnIngNutEdit.Shortcut"), System.Windows.Forms.Shortcut)
        Me.cmnIngNutEdit.ShowShortcut = CType(resources.GetObject("cmnIngNutEdit.ShowShortcut"), Boolean)
        Me.cmnIngNutEdit.Text = resources.GetString("cmnIngNutEdit.Text")
        Me.cmnIngNutEdit.Visible = CType(resources.GetObject("cmnIngNutEdit.Visible"), Boolean)
        '
        'MenuItem1
        '
        Me.MenuItem1.Enabled = CType(resources.GetObject("MenuItem1.Enabled"), Boolean)
        Me.MenuItem1.Index = 2
        Me.MenuItem1.Shortcut = CType(resources.GetObject("MenuItem1.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItem1.ShowShortcut = CType(resources.GetObject("MenuItem1.ShowShortcut"), Boolean)
        Me.MenuItem1.Text = resources.GetString("MenuItem1.Text")
        Me.MenuItem1.Visible = CType(resources.GetObject("MenuItem1.Visible"), Boolean)
        '
        'cmnIngNutDelete
        '
        Me.cmnIngNutDelete.Enabled = CType(resources.GetObject("cmnIngNutDelete.Enabled"), Boolean)
        Me.cmnIngNutDelete.Index = 3
        Me.cmnIngNutDelete.Shortcut = CType(resources.GetObject("cmnIngNutDelete.Shortcut"), System.Windows.Forms.Shortcut)
        Me.cmnIngNutDelete.ShowShortcut = CType(resources.GetObject("cmnIngNutDelete.ShowShortcut"), Boolean)
        Me.cmnIngNutDelete.Text = resources.GetString("cmnIngNutDelete.Text")
        Me.cmnIngNutDelete.Visible = CType(resources.GetObject("cmnIngNutDelete.Visible"), Boolean)
        '
        'frmIngredient
        '
        Me.AccessibleDescription = resources.GetString("$this.AccessibleDescription")
        Me.AccessibleName = resources.GetString("$this.AccessibleName")
        Me.AutoScaleBaseSize = CType(resources.GetObject("$this.AutoScaleBaseSize"), System.Drawing.Size)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = CType(resources.GetObject("$this.ClientSize"), System.Drawing.Size)
        Me.Controls.Add(Me.btnDuplicate)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnEdit)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.btnCancel)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.KeyPreview = True
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.MaximizeBox = False
        Me.MaximumSize = CType(resources.GetObject("$this.MaximumSize"), System.Drawing.Size)
        Me.MinimizeBox = False
        Me.MinimumSize = CType(resources.GetObject("$this.MinimumSize"), System.Drawing.Size)
        Me.Name = "frmIngredient"
        Me.Opacity = 0.5
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ShowInTaskbar = False
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        Me.ToolTip1.SetToolTip(Me, resources.GetString("$this.ToolTip"))
        Me.Panel1.ResumeLayout(False)
        Me.tabIngredient.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.IngDetailsGroupBox.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.IngNutGroupBox.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
