Option Strict Off
Option Explicit On

Partial Public Class frmRequirement
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmRequirement))
        Me.imlToolbar = New System.Windows.Forms.ImageList(Me.components)
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.cboUnit = New System.Windows.Forms.ComboBox
        Me.txtSuggest = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtMax = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.lsvReqNutrient = New System.Windows.Forms.ListView
        Me.txtMin = New System.Windows.Forms.TextBox
        Me.cmdAdd = New System.Windows.Forms.Button
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.lblNutrientName = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.cmdNutrientList = New System.Windows.Forms.Button
        Me.txtNutrientID = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.cmdEdit = New System.Windows.Forms.Button
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.cmdSave = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.txtNote = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.lblID = New System.Windows.Forms.Label
        Me.txtName = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnSave = New System.Windows.Forms.Button
        Me.btnClose = New System.Windows.Forms.Button
        Me.btnEdit = New System.Windows.Forms.Button
        Me.btnAdd = New System.Windows.Forms.Button
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.btnSortIDDes = New System.Windows.Forms.Button
        Me.btnSortDes = New System.Windows.Forms.Button
        Me.btnSortIDAsc = New System.Windows.Forms.Button
        Me.btnSortAsc = New System.Windows.Forms.Button
        Me.lstRequirement = New System.Windows.Forms.ListBox
        Me.lblTotalRec = New System.Windows.Forms.Label
        Me.lblTotalNut = New System.Windows.Forms.Label
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.cmnRequirement = New System.Windows.Forms.ContextMenu
        Me.cmnReqNutAdd = New System.Windows.Forms.MenuItem
        Me.cmnReqNutEdit = New System.Windows.Forms.MenuItem
        Me.MenuItem3 = New System.Windows.Forms.MenuItem
        Me.cmnReqNutDelete = New System.Windows.Forms.MenuItem
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'imlToolbar
        '
        Me.imlToolbar.ImageSize = CType(resources.GetObject("imlToolbar.ImageSize"), System.Drawing.Size)
        Me.imlToolbar.ImageStream = CType(resources.GetObject("imlToolbar.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imlToolbar.TransparentColor = System.Drawing.Color.Transparent
        '
        'GroupBox3
        '
        Me.GroupBox3.AccessibleDescription = resources.GetString("GroupBox3.AccessibleDescription")
        Me.GroupBox3.AccessibleName = resources.GetString("GroupBox3.AccessibleName")
        Me.GroupBox3.Anchor = CType(resources.GetObject("GroupBox3.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupBox3.BackgroundImage = CType(resources.GetObject("GroupBox3.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox3.Controls.Add(Me.cboUnit)
        Me.GroupBox3.Controls.Add(Me.txtSuggest)
        Me.GroupBox3.Controls.Add(Me.Label4)
        Me.GroupBox3.Controls.Add(Me.txtMax)
        Me.GroupBox3.Controls.Add(Me.Label3)
        Me.GroupBox3.Controls.Add(Me.lsvReqNutrient)
        Me.GroupBox3.Controls.Add(Me.txtMin)
        Me.GroupBox3.Controls.Add(Me.cmdAdd)
        Me.GroupBox3.Controls.Add(Me.Label13)
        Me.GroupBox3.Controls.Add(Me.Label12)
        Me.GroupBox3.Controls.Add(Me.lblNutrientName)
        Me.GroupBox3.Controls.Add(Me.Label10)
        Me.GroupBox3.Controls.Add(Me.cmdNutrientList)
        Me.GroupBox3.Controls.Add(Me.txtNutrientID)
        Me.GroupBox3.Controls.Add(Me.Label9)
        Me.GroupBox3.Controls.Add(Me.cmdEdit)
        Me.GroupBox3.Controls.Add(Me.cmdCancel)
        Me.GroupBox3.Controls.Add(Me.cmdSave)
        Me.GroupBox3.Dock = CType(resources.GetObject("GroupBox3.Dock"), System.Windows.Forms.DockStyle)
        Me.GroupBox3.Enabled = CType(resources.GetObject("GroupBox3.Enabled"), Boolean)
        Me.GroupBox3.Font = CType(resources.GetObject("GroupBox3.Font"), System.Drawing.Font)
        Me.GroupBox3.ImeMode = CType(resources.GetObject("GroupBox3.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GroupBox3.Location = CType(resources.GetObject("GroupBox3.Location"), System.Drawing.Point)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.RightToLeft = CType(resources.GetObject("GroupBox3.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GroupBox3.Size = CType(resources.GetObject("GroupBox3.Size"), System.Drawing.Size)
        Me.GroupBox3.TabIndex = CType(resources.GetObject("GroupBox3.TabIndex"), Integer)
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = resources.GetString("GroupBox3.Text")
        Me.ToolTip1.SetToolTip(Me.GroupBox3, resources.GetString("GroupBox3.ToolTip"))
        Me.GroupBox3.Visible = CType(resources.GetObject("GroupBox3.Visible"), Boolean)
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
        'txtSuggest
        '
        Me.txtSuggest.AccessibleDescription = resources.GetString("txtSuggest.AccessibleDescription")
        Me.txtSuggest.AccessibleName = resources.GetString("txtSuggest.AccessibleName")
        Me.txtSuggest.Anchor = CType(resources.GetObject("txtSuggest.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtSuggest.AutoSize = CType(resources.GetObject("txtSuggest.AutoSize"), Boolean)
        Me.txtSuggest.BackgroundImage = CType(resources.GetObject("txtSuggest.BackgroundImage"), System.Drawing.Image)
        Me.txtSuggest.Dock = CType(resources.GetObject("txtSuggest.Dock"), System.Windows.Forms.DockStyle)
        Me.txtSuggest.Enabled = CType(resources.GetObject("txtSuggest.Enabled"), Boolean)
        Me.txtSuggest.Font = CType(resources.GetObject("txtSuggest.Font"), System.Drawing.Font)
        Me.txtSuggest.ImeMode = CType(resources.GetObject("txtSuggest.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtSuggest.Location = CType(resources.GetObject("txtSuggest.Location"), System.Drawing.Point)
        Me.txtSuggest.MaxLength = CType(resources.GetObject("txtSuggest.MaxLength"), Integer)
        Me.txtSuggest.Multiline = CType(resources.GetObject("txtSuggest.Multiline"), Boolean)
        Me.txtSuggest.Name = "txtSuggest"
        Me.txtSuggest.PasswordChar = CType(resources.GetObject("txtSuggest.PasswordChar"), Char)
        Me.txtSuggest.RightToLeft = CType(resources.GetObject("txtSuggest.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtSuggest.ScrollBars = CType(resources.GetObject("txtSuggest.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtSuggest.Size = CType(resources.GetObject("txtSuggest.Size"), System.Drawing.Size)
        Me.txtSuggest.TabIndex = CType(resources.GetObject("txtSuggest.TabIndex"), Integer)
        Me.txtSuggest.Text = resources.GetString("txtSuggest.Text")
        Me.txtSuggest.TextAlign = CType(resources.GetObject("txtSuggest.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ToolTip1.SetToolTip(Me.txtSuggest, resources.GetString("txtSuggest.ToolTip"))
        Me.txtSuggest.Visible = CType(resources.GetObject("txtSuggest.Visible"), Boolean)
        Me.txtSuggest.WordWrap = CType(resources.GetObject("txtSuggest.WordWrap"), Boolean)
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
        'txtMax
        '
        Me.txtMax.AccessibleDescription = resources.GetString("txtMax.AccessibleDescription")
        Me.txtMax.AccessibleName = resources.GetString("txtMax.AccessibleName")
        Me.txtMax.Anchor = CType(resources.GetObject("txtMax.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtMax.AutoSize = CType(resources.GetObject("txtMax.AutoSize"), Boolean)
        Me.txtMax.BackgroundImage = CType(resources.GetObject("txtMax.BackgroundImage"), System.Drawing.Image)
        Me.txtMax.Dock = CType(resources.GetObject("txtMax.Dock"), System.Windows.Forms.DockStyle)
        Me.txtMax.Enabled = CType(resources.GetObject("txtMax.Enabled"), Boolean)
        Me.txtMax.Font = CType(resources.GetObject("txtMax.Font"), System.Drawing.Font)
        Me.txtMax.ImeMode = CType(resources.GetObject("txtMax.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtMax.Location = CType(resources.GetObject("txtMax.Location"), System.Drawing.Point)
        Me.txtMax.MaxLength = CType(resources.GetObject("txtMax.MaxLength"), Integer)
        Me.txtMax.Multiline = CType(resources.GetObject("txtMax.Multiline"), Boolean)
        Me.txtMax.Name = "txtMax"
        Me.txtMax.PasswordChar = CType(resources.GetObject("txtMax.PasswordChar"), Char)
        Me.txtMax.RightToLeft = CType(resources.GetObject("txtMax.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtMax.ScrollBars = CType(resources.GetObject("txtMax.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtMax.Size = CType(resources.GetObject("txtMax.Size"), System.Drawing.Size)
        Me.txtMax.TabIndex = CType(resources.GetObject("txtMax.TabIndex"), Integer)
        Me.txtMax.Text = resources.GetString("txtMax.Text")
        Me.txtMax.TextAlign = CType(resources.GetObject("txtMax.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ToolTip1.SetToolTip(Me.txtMax, resources.GetString("txtMax.ToolTip"))
        Me.txtMax.Visible = CType(resources.GetObject("txtMax.Visible"), Boolean)
        Me.txtMax.WordWrap = CType(resources.GetObject("txtMax.WordWrap"), Boolean)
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
        'lsvReqNutrient
        '
        Me.lsvReqNutrient.AccessibleDescription = resources.GetString("lsvReqNutrient.AccessibleDescription")
        Me.lsvReqNutrient.AccessibleName = resources.GetString("lsvReqNutrient.AccessibleName")
        Me.lsvReqNutrient.Alignment = CType(resources.GetObject("lsvReqNutrient.Alignment"), System.Windows.Forms.ListViewAlignment)
        Me.lsvReqNutrient.Anchor = CType(resources.GetObject("lsvReqNutrient.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lsvReqNutrient.BackgroundImage = CType(resources.GetObject("lsvReqNutrient.BackgroundImage"), System.Drawing.Image)
        Me.lsvReqNutrient.Dock = CType(resources.GetObject("lsvReqNutrient.Dock"), System.Windows.Forms.DockStyle)
        Me.lsvReqNutrient.Enabled = CType(resources.GetObject("lsvReqNutrient.Enabled"), Boolean)
        Me.lsvReqNutrient.Font = CType(resources.GetObject("lsvReqNutrient.Font"), System.Drawing.Font)
        Me.lsvReqNutrient.FullRowSelect = True
        Me.lsvReqNutrient.ImeMode = CType(resources.GetObject("lsvReqNutrient.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lsvReqNutrient.LabelWrap = CType(resources.GetObject("lsvReqNutrient.LabelWrap"), Boolean)
        Me.lsvReqNutrient.Location = CType(resources.GetObject("lsvReqNutrient.Location"), System.Drawing.Point)
        Me.lsvReqNutrient.MultiSelect = False
        Me.lsvReqNutrient.Name = "lsvReqNutrient"
        Me.lsvReqNutrient.RightToLeft = CType(resources.GetObject("lsvReqNutrient.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lsvReqNutrient.Size = CType(resources.GetObject("lsvReqNutrient.Size"), System.Drawing.Size)
        Me.lsvReqNutrient.TabIndex = CType(resources.GetObject("lsvReqNutrient.TabIndex"), Integer)
        Me.lsvReqNutrient.Text = resources.GetString("lsvReqNutrient.Text")
        Me.ToolTip1.SetToolTip(Me.lsvReqNutrient, resources.GetString("lsvReqNutrient.ToolTip"))
        Me.lsvReqNutrient.View = System.Windows.Forms.View.Details
        Me.lsvReqNutrient.Visible = CType(resources.GetObject("lsvReqNutrient.Visible"), Boolean)
        '
        'txtMin
        '
        Me.txtMin.AccessibleDescription = resources.GetString("txtMin.AccessibleDescription")
        Me.txtMin.AccessibleName = resources.GetString("txtMin.AccessibleName")
        Me.txtMin.Anchor = CType(resources.GetObject("txtMin.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtMin.AutoSize = CType(resources.GetObject("txtMin.AutoSize"), Boolean)
        Me.txtMin.BackgroundImage = CType(resources.GetObject("txtMin.BackgroundImage"), System.Drawing.Image)
        Me.txtMin.Dock = CType(resources.GetObject("txtMin.Dock"), System.Windows.Forms.DockStyle)
        Me.txtMin.Enabled = CType(resources.GetObject("txtMin.Enabled"), Boolean)
        Me.txtMin.Font = CType(resources.GetObject("txtMin.Font"), System.Drawing.Font)
        Me.txtMin.ImeMode = CType(resources.GetObject("txtMin.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtMin.Location = CType(resources.GetObject("txtMin.Location"), System.Drawing.Point)
        Me.txtMin.MaxLength = CType(resources.GetObject("txtMin.MaxLength"), Integer)
        Me.txtMin.Multiline = CType(resources.GetObject("txtMin.Multiline"), Boolean)
        Me.txtMin.Name = "txtMin"
        Me.txtMin.PasswordChar = CType(resources.GetObject("txtMin.PasswordChar"), Char)
        Me.txtMin.RightToLeft = CType(resources.GetObject("txtMin.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtMin.ScrollBars = CType(resources.GetObject("txtMin.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtMin.Size = CType(resources.GetObject("txtMin.Size"), System.Drawing.Size)
        Me.txtMin.TabIndex = CType(resources.GetObject("txtMin.TabIndex"), Integer)
        Me.txtMin.Text = resources.GetString("txtMin.Text")
        Me.txtMin.TextAlign = CType(resources.GetObject("txtMin.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ToolTip1.SetToolTip(Me.txtMin, resources.GetString("txtMin.ToolTip"))
        Me.txtMin.Visible = CType(resources.GetObject("txtMin.Visible"), Boolean)
        Me.txtMin.WordWrap = CType(resources.GetObject("txtMin.WordWrap"), Boolean)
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
        'GroupBox1
        '
        Me.GroupBox1.AccessibleDescription = resources.GetString("GroupBox1.AccessibleDescription")
        Me.GroupBox1.AccessibleName = resources.GetString("GroupBox1.AccessibleName")
        Me.GroupBox1.Anchor = CType(resources.GetObject("GroupBox1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.BackgroundImage = CType(resources.GetObject("GroupBox1.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox1.Controls.Add(Me.txtNote)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.lblID)
        Me.GroupBox1.Controls.Add(Me.txtName)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Dock = CType(resources.GetObject("GroupBox1.Dock"), System.Windows.Forms.DockStyle)
        Me.GroupBox1.Enabled = CType(resources.GetObject("GroupBox1.Enabled"), Boolean)
        Me.GroupBox1.FlatStyle = System.Windows.Forms.FlatStyle.System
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
        'lblID
        '
        Me.lblID.AccessibleDescription = resources.GetString("lblID.AccessibleDescription")
        Me.lblID.AccessibleName = resources.GetString("lblID.AccessibleName")
        Me.lblID.Anchor = CType(resources.GetObject("lblID.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lblID.AutoSize = CType(resources.GetObject("lblID.AutoSize"), Boolean)
        Me.lblID.BackColor = System.Drawing.SystemColors.Window
        Me.lblID.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblID.Dock = CType(resources.GetObject("lblID.Dock"), System.Windows.Forms.DockStyle)
        Me.lblID.Enabled = CType(resources.GetObject("lblID.Enabled"), Boolean)
        Me.lblID.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.lblID.Font = CType(resources.GetObject("lblID.Font"), System.Drawing.Font)
        Me.lblID.Image = CType(resources.GetObject("lblID.Image"), System.Drawing.Image)
        Me.lblID.ImageAlign = CType(resources.GetObject("lblID.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lblID.ImageIndex = CType(resources.GetObject("lblID.ImageIndex"), Integer)
        Me.lblID.ImeMode = CType(resources.GetObject("lblID.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lblID.Location = CType(resources.GetObject("lblID.Location"), System.Drawing.Point)
        Me.lblID.Name = "lblID"
        Me.lblID.RightToLeft = CType(resources.GetObject("lblID.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lblID.Size = CType(resources.GetObject("lblID.Size"), System.Drawing.Size)
        Me.lblID.TabIndex = CType(resources.GetObject("lblID.TabIndex"), Integer)
        Me.lblID.Text = resources.GetString("lblID.Text")
        Me.lblID.TextAlign = CType(resources.GetObject("lblID.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.lblID, resources.GetString("lblID.ToolTip"))
        Me.lblID.Visible = CType(resources.GetObject("lblID.Visible"), Boolean)
        '
        'txtName
        '
        Me.txtName.AccessibleDescription = resources.GetString("txtName.AccessibleDescription")
        Me.txtName.AccessibleName = resources.GetString("txtName.AccessibleName")
        Me.txtName.Anchor = CType(resources.GetObject("txtName.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtName.AutoSize = CType(resources.GetObject("txtName.AutoSize"), Boolean)
        Me.txtName.BackgroundImage = CType(resources.GetObject("txtName.BackgroundImage"), System.Drawing.Image)
        Me.txtName.Dock = CType(resources.GetObject("txtName.Dock"), System.Windows.Forms.DockStyle)
        Me.txtName.Enabled = CType(resources.GetObject("txtName.Enabled"), Boolean)
        Me.txtName.Font = CType(resources.GetObject("txtName.Font"), System.Drawing.Font)
        Me.txtName.ImeMode = CType(resources.GetObject("txtName.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtName.Location = CType(resources.GetObject("txtName.Location"), System.Drawing.Point)
        Me.txtName.MaxLength = CType(resources.GetObject("txtName.MaxLength"), Integer)
        Me.txtName.Multiline = CType(resources.GetObject("txtName.Multiline"), Boolean)
        Me.txtName.Name = "txtName"
        Me.txtName.PasswordChar = CType(resources.GetObject("txtName.PasswordChar"), Char)
        Me.txtName.RightToLeft = CType(resources.GetObject("txtName.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtName.ScrollBars = CType(resources.GetObject("txtName.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtName.Size = CType(resources.GetObject("txtName.Size"), System.Drawing.Size)
        Me.txtName.TabIndex = CType(resources.GetObject("txtName.TabIndex"), Integer)
        Me.txtName.Text = resources.GetString("txtName.Text")
        Me.txtName.TextAlign = CType(resources.GetObject("txtName.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ToolTip1.SetToolTip(Me.txtName, resources.GetString("txtName.ToolTip"))
        Me.txtName.Visible = CType(resources.GetObject("txtName.Visible"), Boolean)
        Me.txtName.WordWrap = CType(resources.GetObject("txtName.WordWrap"), Boolean)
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
        'Timer1
        '
        Me.Timer1.Enabled = True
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
        'Panel1
        '
        Me.Panel1.AccessibleDescription = resources.GetString("Panel1.AccessibleDescription")
        Me.Panel1.AccessibleName = resources.GetString("Panel1.AccessibleName")
        Me.Panel1.Anchor = CType(resources.GetObject("Panel1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Panel1.AutoScroll = CType(resources.GetObject("Panel1.AutoScroll"), Boolean)
        Me.Panel1.AutoScrollMargin = CType(resources.GetObject("Panel1.AutoScrollMargin"), System.Drawing.Size)
        Me.Panel1.AutoScrollMinSize = CType(resources.GetObject("Panel1.AutoScrollMinSize"), System.Drawing.Size)
        Me.Panel1.BackgroundImage = CType(resources.GetObject("Panel1.BackgroundImage"), System.Drawing.Image)
        Me.Panel1.Controls.Add(Me.btnSortIDDes)
        Me.Panel1.Controls.Add(Me.btnSortDes)
        Me.Panel1.Controls.Add(Me.btnSortIDAsc)
        Me.Panel1.Controls.Add(Me.btnSortAsc)
        Me.Panel1.Controls.Add(Me.lstRequirement)
        Me.Panel1.Controls.Add(Me.lblTotalRec)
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
        'lstRequirement
        '
        Me.lstRequirement.AccessibleDescription = resources.GetString("lstRequirement.AccessibleDescription")
        Me.lstRequirement.AccessibleName = resources.GetString("lstRequirement.AccessibleName")
        Me.lstRequirement.Anchor = CType(resources.GetObject("lstRequirement.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lstRequirement.BackgroundImage = CType(resources.GetObject("lstRequirement.BackgroundImage"), System.Drawing.Image)
        Me.lstRequirement.ColumnWidth = CType(resources.GetObject("lstRequirement.ColumnWidth"), Integer)
        Me.lstRequirement.Dock = CType(resources.GetObject("lstRequirement.Dock"), System.Windows.Forms.DockStyle)
        Me.lstRequirement.Enabled = CType(resources.GetObject("lstRequirement.Enabled"), Boolean)
        Me.lstRequirement.Font = CType(resources.GetObject("lstRequirement.Font"), System.Drawing.Font)
        Me.lstRequirement.HorizontalExtent = CType(resources.GetObject("lstRequirement.HorizontalExtent"), Integer)
        Me.lstRequirement.HorizontalScrollbar = CType(resources.GetObject("lstRequirement.HorizontalScrollbar"), Boolean)
        Me.lstRequirement.ImeMode = CType(resources.GetObject("lstRequirement.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lstRequirement.IntegralHeight = CType(resources.GetObject("lstRequirement.IntegralHeight"), Boolean)
        Me.lstRequirement.ItemHeight = CType(resources.GetObject("lstRequirement.ItemHeight"), Integer)
        Me.lstRequirement.Location = CType(resources.GetObject("lstRequirement.Location"), System.Drawing.Point)
        Me.lstRequirement.Name = "lstRequirement"
        Me.lstRequirement.RightToLeft = CType(resources.GetObject("lstRequirement.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lstRequirement.ScrollAlwaysVisible = CType(resources.GetObject("lstRequirement.ScrollAlwaysVisible"), Boolean)
        Me.lstRequirement.Size = CType(resources.GetObject("lstRequirement.Size"), System.Drawing.Size)
        Me.lstRequirement.TabIndex = CType(resources.GetObject("lstRequirement.TabIndex"), Integer)
        Me.ToolTip1.SetToolTip(Me.lstRequirement, resources.GetString("lstRequirement.ToolTip"))
        Me.lstRequirement.Visible = CType(resources.GetObject("lstRequirement.Visible"), Boolean)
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
        'cmnRequirement
        '
        Me.cmnRequirement.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.cmnReqNutAdd, Me.cmnReqNutEdit, Me.MenuItem3, Me.cmnReqNutDelete})
        Me.cmnRequirement.RightToLeft = CType(resources.GetObject("cmnRequirement.RightToLeft"), System.Windows.Forms.RightToLeft)
        '
        'cmnReqNutAdd
        '
        Me.cmnReqNutAdd.Enabled = CType(resources.GetObject("cmnReqNutAdd.Enabled"), Boolean)
        Me.cmnReqNutAdd.Index = 0
        Me.cmnReqNutAdd.Shortcut = CType(resources.GetObject("cmnReqNutAdd.Shortcut"), System.Windows.Forms.Shortcut)
        Me.cmnReqNutAdd.ShowShortcut = CType(resources.GetObject("cmnReqNutAdd.ShowShortcut"), Boolean)
        Me.cmnReqNutAdd.Text = resources.GetString("cmnReqNutAdd.Text")
        Me.cmnReqNutAdd.Visible = CType(resources.GetObject("cmnReqNutAdd.Visible"), Boolean)
        '
        'cmnReqNutEdit
        '
        Me.cmnReqNutEdit.Enabled = CType(resources.GetObject("cmnReqNutEdit.Enabled"), Boolean)
        Me.cmnReqNutEdit.Index = 1
        Me.cmnReqNutEdit.Shortcut = CType(resources.GetObject("cmnReqNutEdit.Shortcut"), System.Windows.Forms.Shortcut)
        Me.cmnReqNutEdit.ShowShortcut = CType(resources.GetObject("cmnReqNutEdit.ShowShortcut"), Boolean)
        Me.cmnReqNutEdit.Text = resources.GetString("cmnReqNutEdit.Text")
        Me.cmnReqNutEdit.Visible = CType(resources.GetObject("cmnReqNutEdit.Visible"), Boolean)
        '
        'MenuItem3
        '
        Me.MenuItem3.Enabled = CType(resources.GetObject("MenuItem3.Enabled"), Boolean)
        Me.MenuItem3.Index = 2
        Me.MenuItem3.Shortcut = CType(resources.GetObject("MenuItem3.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItem3.ShowShortcut = CType(resources.GetObject("MenuItem3.ShowShortcut"), Boolean)
        Me.MenuItem3.Text = resources.GetString("MenuItem3.Text")
        Me.MenuItem3.Visible = CType(resources.GetObject("MenuItem3.Visible"), Boolean)
        '
        'cmnReqNutDelete
        '
        Me.cmnReqNutDelete.Enabled = CType(resources.GetObject("cmnReqNutDelete.Enabled"), Boolean)
        Me.cmnReqNutDelete.Index = 3
        Me.cmnReqNutDelete.Shortcut = CType(resources.GetObject("cmnReqNutDelete.Shortcut"), System.Windows.Forms.Shortcut)
        Me.cmnReqNutDelete.ShowShortcut = CType(resources.GetObject("cmnReqNutDelete.ShowShortcut"), Boolean)
        Me.cmnReqNutDelete.Text = resources.GetString("cmnReqNutDelete.Text")
        Me.cmnReqNutDelete.Visible = CType(resources.GetObject("cmnReqNutDelete.Visible"), Boolean)
        '
        'frmRequirement
        '
        Me.AccessibleDescription = resources.GetString("$this.AccessibleDescription")
        Me.AccessibleName = resources.GetString("$this.AccessibleName")
        Me.AutoScaleBaseSize = CType(resources.GetObject("$this.AutoScaleBaseSize"), System.Drawing.Size)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = CType(resources.GetObject("$this.ClientSize"), System.Drawing.Size)
        Me.Controls.Add(Me.lblTotalNut)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnEdit)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox3)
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
        Me.Name = "frmRequirement"
        Me.Opacity = 0.5
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ShowInTaskbar = False
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        Me.ToolTip1.SetToolTip(Me, resources.GetString("$this.ToolTip"))
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
