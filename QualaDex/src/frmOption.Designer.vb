<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmOption
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmOption))
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.tabOption = New System.Windows.Forms.TabControl
        Me.NutrientType = New System.Windows.Forms.TabPage
        Me.grdNutType = New System.Windows.Forms.DataGrid
        Me.Label3 = New System.Windows.Forms.Label
        Me.lblNTID = New System.Windows.Forms.Label
        Me.txtNTName = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.IngredientType = New System.Windows.Forms.TabPage
        Me.grdIngGroup = New System.Windows.Forms.DataGrid
        Me.Label1 = New System.Windows.Forms.Label
        Me.lblIGID = New System.Windows.Forms.Label
        Me.txtIGName = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Unit = New System.Windows.Forms.TabPage
        Me.grdUnit = New System.Windows.Forms.DataGrid
        Me.Label6 = New System.Windows.Forms.Label
        Me.lblUnitID = New System.Windows.Forms.Label
        Me.txtUnitName = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnSave = New System.Windows.Forms.Button
        Me.btnClose = New System.Windows.Forms.Button
        Me.btnEdit = New System.Windows.Forms.Button
        Me.btnAdd = New System.Windows.Forms.Button
        Me.tabOption.SuspendLayout()
        Me.NutrientType.SuspendLayout()
        CType(Me.grdNutType, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.IngredientType.SuspendLayout()
        CType(Me.grdIngGroup, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Unit.SuspendLayout()
        CType(Me.grdUnit, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        '
        'tabOption
        '
        Me.tabOption.AccessibleDescription = resources.GetString("tabOption.AccessibleDescription")
        Me.tabOption.AccessibleName = resources.GetString("tabOption.AccessibleName")
        Me.tabOption.Alignment = CType(resources.GetObject("tabOption.Alignment"), System.Windows.Forms.TabAlignment)
        Me.tabOption.Anchor = CType(resources.GetObject("tabOption.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.tabOption.Appearance = CType(resources.GetObject("tabOption.Appearance"), System.Windows.Forms.TabAppearance)
        Me.tabOption.BackgroundImage = CType(resources.GetObject("tabOption.BackgroundImage"), System.Drawing.Image)
        Me.tabOption.Controls.Add(Me.NutrientType)
        Me.tabOption.Controls.Add(Me.IngredientType)
        Me.tabOption.Controls.Add(Me.Unit)
        Me.tabOption.Dock = CType(resources.GetObject("tabOption.Dock"), System.Windows.Forms.DockStyle)
        Me.tabOption.Enabled = CType(resources.GetObject("tabOption.Enabled"), Boolean)
        Me.tabOption.Font = CType(resources.GetObject("tabOption.Font"), System.Drawing.Font)
        Me.tabOption.HotTrack = True
        Me.tabOption.ImeMode = CType(resources.GetObject("tabOption.ImeMode"), System.Windows.Forms.ImeMode)
        Me.tabOption.ItemSize = CType(resources.GetObject("tabOption.ItemSize"), System.Drawing.Size)
        Me.tabOption.Location = CType(resources.GetObject("tabOption.Location"), System.Drawing.Point)
        Me.tabOption.Name = "tabOption"
        Me.tabOption.Padding = CType(resources.GetObject("tabOption.Padding"), System.Drawing.Point)
        Me.tabOption.RightToLeft = CType(resources.GetObject("tabOption.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.tabOption.SelectedIndex = 0
        Me.tabOption.ShowToolTips = CType(resources.GetObject("tabOption.ShowToolTips"), Boolean)
        Me.tabOption.Size = CType(resources.GetObject("tabOption.Size"), System.Drawing.Size)
        Me.tabOption.TabIndex = CType(resources.GetObject("tabOption.TabIndex"), Integer)
        Me.tabOption.Text = resources.GetString("tabOption.Text")
        Me.tabOption.Visible = CType(resources.GetObject("tabOption.Visible"), Boolean)
        '
        'NutrientType
        '
        Me.NutrientType.AccessibleDescription = resources.GetString("NutrientType.AccessibleDescription")
        Me.NutrientType.AccessibleName = resources.GetString("NutrientType.AccessibleName")
        Me.NutrientType.Anchor = CType(resources.GetObject("NutrientType.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.NutrientType.AutoScroll = CType(resources.GetObject("NutrientType.AutoScroll"), Boolean)
        Me.NutrientType.AutoScrollMargin = CType(resources.GetObject("NutrientType.AutoScrollMargin"), System.Drawing.Size)
        Me.NutrientType.AutoScrollMinSize = CType(resources.GetObject("NutrientType.AutoScrollMinSize"), System.Drawing.Size)
        Me.NutrientType.BackgroundImage = CType(resources.GetObject("NutrientType.BackgroundImage"), System.Drawing.Image)
        Me.NutrientType.Controls.Add(Me.grdNutType)
        Me.NutrientType.Controls.Add(Me.Label3)
        Me.NutrientType.Controls.Add(Me.lblNTID)
        Me.NutrientType.Controls.Add(Me.txtNTName)
        Me.NutrientType.Controls.Add(Me.Label5)
        Me.NutrientType.Dock = CType(resources.GetObject("NutrientType.Dock"), System.Windows.Forms.DockStyle)
        Me.NutrientType.Enabled = CType(resources.GetObject("NutrientType.Enabled"), Boolean)
        Me.NutrientType.Font = CType(resources.GetObject("NutrientType.Font"), System.Drawing.Font)
        Me.NutrientType.ImageIndex = CType(resources.GetObject("NutrientType.ImageIndex"), Integer)
        Me.NutrientType.ImeMode = CType(resources.GetObject("NutrientType.ImeMode"), System.Windows.Forms.ImeMode)
        Me.NutrientType.Location = CType(resources.GetObject("NutrientType.Location"), System.Drawing.Point)
        Me.NutrientType.Name = "NutrientType"
        Me.NutrientType.RightToLeft = CType(resources.GetObject("NutrientType.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.NutrientType.Size = CType(resources.GetObject("NutrientType.Size"), System.Drawing.Size)
        Me.NutrientType.TabIndex = CType(resources.GetObject("NutrientType.TabIndex"), Integer)
        Me.NutrientType.Text = resources.GetString("NutrientType.Text")
        Me.NutrientType.ToolTipText = resources.GetString("NutrientType.ToolTipText")
        Me.NutrientType.Visible = CType(resources.GetObject("NutrientType.Visible"), Boolean)
        '
        'grdNutType
        '
        Me.grdNutType.AccessibleDescription = resources.GetString("grdNutType.AccessibleDescription")
        Me.grdNutType.AccessibleName = resources.GetString("grdNutType.AccessibleName")
        Me.grdNutType.AllowSorting = False
        Me.grdNutType.Anchor = CType(resources.GetObject("grdNutType.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.grdNutType.BackgroundImage = CType(resources.GetObject("grdNutType.BackgroundImage"), System.Drawing.Image)
        Me.grdNutType.CaptionFont = CType(resources.GetObject("grdNutType.CaptionFont"), System.Drawing.Font)
        Me.grdNutType.CaptionText = resources.GetString("grdNutType.CaptionText")
        Me.grdNutType.DataMember = ""
        Me.grdNutType.Dock = CType(resources.GetObject("grdNutType.Dock"), System.Windows.Forms.DockStyle)
        Me.grdNutType.Enabled = CType(resources.GetObject("grdNutType.Enabled"), Boolean)
        Me.grdNutType.Font = CType(resources.GetObject("grdNutType.Font"), System.Drawing.Font)
        Me.grdNutType.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.grdNutType.ImeMode = CType(resources.GetObject("grdNutType.ImeMode"), System.Windows.Forms.ImeMode)
        Me.grdNutType.Location = CType(resources.GetObject("grdNutType.Location"), System.Drawing.Point)
        Me.grdNutType.Name = "grdNutType"
        Me.grdNutType.ReadOnly = True
        Me.grdNutType.RightToLeft = CType(resources.GetObject("grdNutType.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.grdNutType.Size = CType(resources.GetObject("grdNutType.Size"), System.Drawing.Size)
        Me.grdNutType.TabIndex = CType(resources.GetObject("grdNutType.TabIndex"), Integer)
        Me.grdNutType.Visible = CType(resources.GetObject("grdNutType.Visible"), Boolean)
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
        'lblNTID
        '
        Me.lblNTID.AccessibleDescription = resources.GetString("lblNTID.AccessibleDescription")
        Me.lblNTID.AccessibleName = resources.GetString("lblNTID.AccessibleName")
        Me.lblNTID.Anchor = CType(resources.GetObject("lblNTID.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lblNTID.AutoSize = CType(resources.GetObject("lblNTID.AutoSize"), Boolean)
        Me.lblNTID.BackColor = System.Drawing.SystemColors.Window
        Me.lblNTID.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblNTID.Dock = CType(resources.GetObject("lblNTID.Dock"), System.Windows.Forms.DockStyle)
        Me.lblNTID.Enabled = CType(resources.GetObject("lblNTID.Enabled"), Boolean)
        Me.lblNTID.Font = CType(resources.GetObject("lblNTID.Font"), System.Drawing.Font)
        Me.lblNTID.Image = CType(resources.GetObject("lblNTID.Image"), System.Drawing.Image)
        Me.lblNTID.ImageAlign = CType(resources.GetObject("lblNTID.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lblNTID.ImageIndex = CType(resources.GetObject("lblNTID.ImageIndex"), Integer)
        Me.lblNTID.ImeMode = CType(resources.GetObject("lblNTID.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lblNTID.Location = CType(resources.GetObject("lblNTID.Location"), System.Drawing.Point)
        Me.lblNTID.Name = "lblNTID"
        Me.lblNTID.RightToLeft = CType(resources.GetObject("lblNTID.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lblNTID.Size = CType(resources.GetObject("lblNTID.Size"), System.Drawing.Size)
        Me.lblNTID.TabIndex = CType(resources.GetObject("lblNTID.TabIndex"), Integer)
        Me.lblNTID.Text = resources.GetString("lblNTID.Text")
        Me.lblNTID.TextAlign = CType(resources.GetObject("lblNTID.TextAlign"), System.Drawing.ContentAlignment)
        Me.lblNTID.Visible = CType(resources.GetObject("lblNTID.Visible"), Boolean)
        '
        'txtNTName
        '
        Me.txtNTName.AccessibleDescription = resources.GetString("txtNTName.AccessibleDescription")
        Me.txtNTName.AccessibleName = resources.GetString("txtNTName.AccessibleName")
        Me.txtNTName.Anchor = CType(resources.GetObject("txtNTName.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtNTName.AutoSize = CType(resources.GetObject("txtNTName.AutoSize"), Boolean)
        Me.txtNTName.BackgroundImage = CType(resources.GetObject("txtNTName.BackgroundImage"), System.Drawing.Image)
        Me.txtNTName.Dock = CType(resources.GetObject("txtNTName.Dock"), System.Windows.Forms.DockStyle)
        Me.txtNTName.Enabled = CType(resources.GetObject("txtNTName.Enabled"), Boolean)
        Me.txtNTName.Font = CType(resources.GetObject("txtNTName.Font"), System.Drawing.Font)
        Me.txtNTName.ImeMode = CType(resources.GetObject("txtNTName.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtNTName.Location = CType(resources.GetObject("txtNTName.Location"), System.Drawing.Point)
        Me.txtNTName.MaxLength = CType(resources.GetObject("txtNTName.MaxLength"), Integer)
        Me.txtNTName.Multiline = CType(resources.GetObject("txtNTName.Multiline"), Boolean)
        Me.txtNTName.Name = "txtNTName"
        Me.txtNTName.PasswordChar = CType(resources.GetObject("txtNTName.PasswordChar"), Char)
        Me.txtNTName.RightToLeft = CType(resources.GetObject("txtNTName.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtNTName.ScrollBars = CType(resources.GetObject("txtNTName.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtNTName.Size = CType(resources.GetObject("txtNTName.Size"), System.Drawing.Size)
        Me.txtNTName.TabIndex = CType(resources.GetObject("txtNTName.TabIndex"), Integer)
        Me.txtNTName.Text = resources.GetString("txtNTName.Text")
        Me.txtNTName.TextAlign = CType(resources.GetObject("txtNTName.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.txtNTName.Visible = CType(resources.GetObject("txtNTName.Visible"), Boolean)
        Me.txtNTName.WordWrap = CType(resources.GetObject("txtNTName.WordWrap"), Boolean)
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
        Me.Label5.Visible = CType(resources.GetObject("Label5.Visible"), Boolean)
        '
        'IngredientType
        '
        Me.IngredientType.AccessibleDescription = resources.GetString("IngredientType.AccessibleDescription")
        Me.IngredientType.AccessibleName = resources.GetString("IngredientType.AccessibleName")
        Me.IngredientType.Anchor = CType(resources.GetObject("IngredientType.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.IngredientType.AutoScroll = CType(resources.GetObject("IngredientType.AutoScroll"), Boolean)
        Me.IngredientType.AutoScrollMargin = CType(resources.GetObject("IngredientType.AutoScrollMargin"), System.Drawing.Size)
        Me.IngredientType.AutoScrollMinSize = CType(resources.GetObject("IngredientType.AutoScrollMinSize"), System.Drawing.Size)
        Me.IngredientType.BackgroundImage = CType(resources.GetObject("IngredientType.BackgroundImage"), System.Drawing.Image)
        Me.IngredientType.Controls.Add(Me.grdIngGroup)
        Me.IngredientType.Controls.Add(Me.Label1)
        Me.IngredientType.Controls.Add(Me.lblIGID)
        Me.IngredientType.Controls.Add(Me.txtIGName)
        Me.IngredientType.Controls.Add(Me.Label4)
        Me.IngredientType.Dock = CType(resources.GetObject("IngredientType.Dock"), System.Windows.Forms.DockStyle)
        Me.IngredientType.Enabled = CType(resources.GetObject("IngredientType.Enabled"), Boolean)
        Me.IngredientType.Font = CType(resources.GetObject("IngredientType.Font"), System.Drawing.Font)
        Me.IngredientType.ImageIndex = CType(resources.GetObject("IngredientType.ImageIndex"), Integer)
        Me.IngredientType.ImeMode = CType(resources.GetObject("IngredientType.ImeMode"), System.Windows.Forms.ImeMode)
        Me.IngredientType.Location = CType(resources.GetObject("IngredientType.Location"), System.Drawing.Point)
        Me.IngredientType.Name = "IngredientType"
        Me.IngredientType.RightToLeft = CType(resources.GetObject("IngredientType.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.IngredientType.Size = CType(resources.GetObject("IngredientType.Size"), System.Drawing.Size)
        Me.IngredientType.TabIndex = CType(resources.GetObject("IngredientType.TabIndex"), Integer)
        Me.IngredientType.Text = resources.GetString("IngredientType.Text")
        Me.IngredientType.ToolTipText = resources.GetString("IngredientType.ToolTipText")
        Me.IngredientType.Visible = CType(resources.GetObject("IngredientType.Visible"), Boolean)
        '
        'grdIngGroup
        '
        Me.grdIngGroup.AccessibleDescription = resources.GetString("grdIngGroup.AccessibleDescription")
        Me.grdIngGroup.AccessibleName = resources.GetString("grdIngGroup.AccessibleName")
        Me.grdIngGroup.AllowSorting = False
        Me.grdIngGroup.Anchor = CType(resources.GetObject("grdIngGroup.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.grdIngGroup.BackgroundImage = CType(resources.GetObject("grdIngGroup.BackgroundImage"), System.Drawing.Image)
        Me.grdIngGroup.CaptionFont = CType(resources.GetObject("grdIngGroup.CaptionFont"), System.Drawing.Font)
        Me.grdIngGroup.CaptionText = resources.GetString("grdIngGroup.CaptionText")
        Me.grdIngGroup.DataMember = ""
        Me.grdIngGroup.Dock = CType(resources.GetObject("grdIngGroup.Dock"), System.Windows.Forms.DockStyle)
        Me.grdIngGroup.Enabled = CType(resources.GetObject("grdIngGroup.Enabled"), Boolean)
        Me.grdIngGroup.Font = CType(resources.GetObject("grdIngGroup.Font"), System.Drawing.Font)
        Me.grdIngGroup.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.grdIngGroup.ImeMode = CType(resources.GetObject("grdIngGroup.ImeMode"), System.Windows.Forms.ImeMode)
        Me.grdIngGroup.Location = CType(resources.GetObject("grdIngGroup.Location"), System.Drawing.Point)
        Me.grdIngGroup.Name = "grdIngGroup"
        Me.grdIngGroup.ReadOnly = True
        Me.grdIngGroup.RightToLeft = CType(resources.GetObject("grdIngGroup.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.grdIngGroup.Size = CType(resources.GetObject("grdIngGroup.Size"), System.Drawing.Size)
        Me.grdIngGroup.TabIndex = CType(resources.GetObject("grdIngGroup.TabIndex"), Integer)
        Me.grdIngGroup.Visible = CType(resources.GetObject("grdIngGroup.Visible"), Boolean)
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
        Me.Label1.Visible = CType(resources.GetObject("Label1.Visible"), Boolean)
        '
        'lblIGID
        '
        Me.lblIGID.AccessibleDescription = resources.GetString("lblIGID.AccessibleDescription")
        Me.lblIGID.AccessibleName = resources.GetString("lblIGID.AccessibleName")
        Me.lblIGID.Anchor = CType(resources.GetObject("lblIGID.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lblIGID.AutoSize = CType(resources.GetObject("lblIGID.AutoSize"), Boolean)
        Me.lblIGID.BackColor = System.Drawing.SystemColors.Window
        Me.lblIGID.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblIGID.Dock = CType(resources.GetObject("lblIGID.Dock"), System.Windows.Forms.DockStyle)
        Me.lblIGID.Enabled = CType(resources.GetObject("lblIGID.Enabled"), Boolean)
        Me.lblIGID.Font = CType(resources.GetObject("lblIGID.Font"), System.Drawing.Font)
        Me.lblIGID.Image = CType(resources.GetObject("lblIGID.Image"), System.Drawing.Image)
        Me.lblIGID.ImageAlign = CType(resources.GetObject("lblIGID.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lblIGID.ImageIndex = CType(resources.GetObject("lblIGID.ImageIndex"), Integer)
        Me.lblIGID.ImeMode = CType(resources.GetObject("lblIGID.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lblIGID.Location = CType(resources.GetObject("lblIGID.Location"), System.Drawing.Point)
        Me.lblIGID.Name = "lblIGID"
        Me.lblIGID.RightToLeft = CType(resources.GetObject("lblIGID.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lblIGID.Size = CType(resources.GetObject("lblIGID.Size"), System.Drawing.Size)
        Me.lblIGID.TabIndex = CType(resources.GetObject("lblIGID.TabIndex"), Integer)
        Me.lblIGID.Text = resources.GetString("lblIGID.Text")
        Me.lblIGID.TextAlign = CType(resources.GetObject("lblIGID.TextAlign"), System.Drawing.ContentAlignment)
        Me.lblIGID.Visible = CType(resources.GetObject("lblIGID.Visible"), Boolean)
        '
        'txtIGName
        '
        Me.txtIGName.AccessibleDescription = resources.GetString("txtIGName.AccessibleDescription")
        Me.txtIGName.AccessibleName = resources.GetString("txtIGName.AccessibleName")
        Me.txtIGName.Anchor = CType(resources.GetObject("txtIGName.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtIGName.AutoSize = CType(resources.GetObject("txtIGName.AutoSize"), Boolean)
        Me.txtIGName.BackgroundImage = CType(resources.GetObject("txtIGName.BackgroundImage"), System.Drawing.Image)
        Me.txtIGName.Dock = CType(resources.GetObject("txtIGName.Dock"), System.Windows.Forms.DockStyle)
        Me.txtIGName.Enabled = CType(resources.GetObject("txtIGName.Enabled"), Boolean)
        Me.txtIGName.Font = CType(resources.GetObject("txtIGName.Font"), System.Drawing.Font)
        Me.txtIGName.ImeMode = CType(resources.GetObject("txtIGName.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtIGName.Location = CType(resources.GetObject("txtIGName.Location"), System.Drawing.Point)
        Me.txtIGName.MaxLength = CType(resources.GetObject("txtIGName.MaxLength"), Integer)
        Me.txtIGName.Multiline = CType(resources.GetObject("txtIGName.Multiline"), Boolean)
        Me.txtIGName.Name = "txtIGName"
        Me.txtIGName.PasswordChar = CType(resources.GetObject("txtIGName.PasswordChar"), Char)
        Me.txtIGName.RightToLeft = CType(resources.GetObject("txtIGName.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtIGName.ScrollBars = CType(resources.GetObject("txtIGName.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtIGName.Size = CType(resources.GetObject("txtIGName.Size"), System.Drawing.Size)
        Me.txtIGName.TabIndex = CType(resources.GetObject("txtIGName.TabIndex"), Integer)
        Me.txtIGName.Text = resources.GetString("txtIGName.Text")
        Me.txtIGName.TextAlign = CType(resources.GetObject("txtIGName.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.txtIGName.Visible = CType(resources.GetObject("txtIGName.Visible"), Boolean)
        Me.txtIGName.WordWrap = CType(resources.GetObject("txtIGName.WordWrap"), Boolean)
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
        Me.Label4.Visible = CType(resources.GetObject("Label4.Visible"), Boolean)
        '
        'Unit
        '
        Me.Unit.AccessibleDescription = resources.GetString("Unit.AccessibleDescription")
        Me.Unit.AccessibleName = resources.GetString("Unit.AccessibleName")
        Me.Unit.Anchor = CType(resources.GetObject("Unit.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Unit.AutoScroll = CType(resources.GetObject("Unit.AutoScroll"), Boolean)
        Me.Unit.AutoScrollMargin = CType(resources.GetObject("Unit.AutoScrollMargin"), System.Drawing.Size)
        Me.Unit.AutoScrollMinSize = CType(resources.GetObject("Unit.AutoScrollMinSize"), System.Drawing.Size)
        Me.Unit.BackgroundImage = CType(resources.GetObject("Unit.BackgroundImage"), System.Drawing.Image)
        Me.Unit.Controls.Add(Me.grdUnit)
        Me.Unit.Controls.Add(Me.Label6)
        Me.Unit.Controls.Add(Me.lblUnitID)
        Me.Unit.Controls.Add(Me.txtUnitName)
        Me.Unit.Controls.Add(Me.Label8)
        Me.Unit.Dock = CType(resources.GetObject("Unit.Dock"), System.Windows.Forms.DockStyle)
        Me.Unit.Enabled = CType(resources.GetObject("Unit.Enabled"), Boolean)
        Me.Unit.Font = CType(resources.GetObject("Unit.Font"), System.Drawing.Font)
        Me.Unit.ImageIndex = CType(resources.GetObject("Unit.ImageIndex"), Integer)
        Me.Unit.ImeMode = CType(resources.GetObject("Unit.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Unit.Location = CType(resources.GetObject("Unit.Location"), System.Drawing.Point)
        Me.Unit.Name = "Unit"
        Me.Unit.RightToLeft = CType(resources.GetObject("Unit.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Unit.Size = CType(resources.GetObject("Unit.Size"), System.Drawing.Size)
        Me.Unit.TabIndex = CType(resources.GetObject("Unit.TabIndex"), Integer)
        Me.Unit.Text = resources.GetString("Unit.Text")
        Me.Unit.ToolTipText = resources.GetString("Unit.ToolTipText")
        Me.Unit.Visible = CType(resources.GetObject("Unit.Visible"), Boolean)
        '
        'grdUnit
        '
        Me.grdUnit.AccessibleDescription = resources.GetString("grdUnit.AccessibleDescription")
        Me.grdUnit.AccessibleName = resources.GetString("grdUnit.AccessibleName")
        Me.grdUnit.AllowSorting = False
        Me.grdUnit.Anchor = CType(resources.GetObject("grdUnit.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.grdUnit.BackgroundImage = CType(resources.GetObject("grdUnit.BackgroundImage"), System.Drawing.Image)
        Me.grdUnit.CaptionFont = CType(resources.GetObject("grdUnit.CaptionFont"), System.Drawing.Font)
        Me.grdUnit.CaptionText = resources.GetString("grdUnit.CaptionText")
        Me.grdUnit.DataMember = ""
        Me.grdUnit.Dock = CType(resources.GetObject("grdUnit.Dock"), System.Windows.Forms.DockStyle)
        Me.grdUnit.Enabled = CType(resources.GetObject("grdUnit.Enabled"), Boolean)
        Me.grdUnit.Font = CType(resources.GetObject("grdUnit.Font"), System.Drawing.Font)
        Me.grdUnit.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.grdUnit.ImeMode = CType(resources.GetObject("grdUnit.ImeMode"), System.Windows.Forms.ImeMode)
        Me.grdUnit.Location = CType(resources.GetObject("grdUnit.Location"), System.Drawing.Point)
        Me.grdUnit.Name = "grdUnit"
        Me.grdUnit.ReadOnly = True
        Me.grdUnit.RightToLeft = CType(resources.GetObject("grdUnit.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.grdUnit.Size = CType(resources.GetObject("grdUnit.Size"), System.Drawing.Size)
        Me.grdUnit.TabIndex = CType(resources.GetObject("grdUnit.TabIndex"), Integer)
        Me.grdUnit.Visible = CType(resources.GetObject("grdUnit.Visible"), Boolean)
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
        Me.Label6.Visible = CType(resources.GetObject("Label6.Visible"), Boolean)
        '
        'lblUnitID
        '
        Me.lblUnitID.AccessibleDescription = resources.GetString("lblUnitID.AccessibleDescription")
        Me.lblUnitID.AccessibleName = resources.GetString("lblUnitID.AccessibleName")
        Me.lblUnitID.Anchor = CType(resources.GetObject("lblUnitID.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lblUnitID.AutoSize = CType(resources.GetObject("lblUnitID.AutoSize"), Boolean)
        Me.lblUnitID.BackColor = System.Drawing.SystemColors.Window
        Me.lblUnitID.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblUnitID.Dock = CType(resources.GetObject("lblUnitID.Dock"), System.Windows.Forms.DockStyle)
        Me.lblUnitID.Enabled = CType(resources.GetObject("lblUnitID.Enabled"), Boolean)
        Me.lblUnitID.Font = CType(resources.GetObject("lblUnitID.Font"), System.Drawing.Font)
        Me.lblUnitID.Image = CType(resources.GetObject("lblUnitID.Image"), System.Drawing.Image)
        Me.lblUnitID.ImageAlign = CType(resources.GetObject("lblUnitID.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lblUnitID.ImageIndex = CType(resources.GetObject("lblUnitID.ImageIndex"), Integer)
        Me.lblUnitID.ImeMode = CType(resources.GetObject("lblUnitID.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lblUnitID.Location = CType(resources.GetObject("lblUnitID.Location"), System.Drawing.Point)
        Me.lblUnitID.Name = "lblUnitID"
        Me.lblUnitID.RightToLeft = CType(resources.GetObject("lblUnitID.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lblUnitID.Size = CType(resources.GetObject("lblUnitID.Size"), System.Drawing.Size)
        Me.lblUnitID.TabIndex = CType(resources.GetObject("lblUnitID.TabIndex"), Integer)
        Me.lblUnitID.Text = resources.GetString("lblUnitID.Text")
        Me.lblUnitID.TextAlign = CType(resources.GetObject("lblUnitID.TextAlign"), System.Drawing.ContentAlignment)
        Me.lblUnitID.Visible = CType(resources.GetObject("lblUnitID.Visible"), Boolean)
        '
        'txtUnitName
        '
        Me.txtUnitName.AccessibleDescription = resources.GetString("txtUnitName.AccessibleDescription")
        Me.txtUnitName.AccessibleName = resources.GetString("txtUnitName.AccessibleName")
        Me.txtUnitName.Anchor = CType(resources.GetObject("txtUnitName.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtUnitName.AutoSize = CType(resources.GetObject("txtUnitName.AutoSize"), Boolean)
        Me.txtUnitName.BackgroundImage = CType(resources.GetObject("txtUnitName.BackgroundImage"), System.Drawing.Image)
        Me.txtUnitName.Dock = CType(resources.GetObject("txtUnitName.Dock"), System.Windows.Forms.DockStyle)
        Me.txtUnitName.Enabled = CType(resources.GetObject("txtUnitName.Enabled"), Boolean)
        Me.txtUnitName.Font = CType(resources.GetObject("txtUnitName.Font"), System.Drawing.Font)
        Me.txtUnitName.ImeMode = CType(resources.GetObject("txtUnitName.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtUnitName.Location = CType(resources.GetObject("txtUnitName.Location"), System.Drawing.Point)
        Me.txtUnitName.MaxLength = CType(resources.GetObject("txtUnitName.MaxLength"), Integer)
        Me.txtUnitName.Multiline = CType(resources.GetObject("txtUnitName.Multiline"), Boolean)
        Me.txtUnitName.Name = "txtUnitName"
        Me.txtUnitName.PasswordChar = CType(resources.GetObject("txtUnitName.PasswordChar"), Char)
        Me.txtUnitName.RightToLeft = CType(resources.GetObject("txtUnitName.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtUnitName.ScrollBars = CType(resources.GetObject("txtUnitName.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtUnitName.Size = CType(resources.GetObject("txtUnitName.Size"), System.Drawing.Size)
        Me.txtUnitName.TabIndex = CType(resources.GetObject("txtUnitName.TabIndex"), Integer)
        Me.txtUnitName.Text = resources.GetString("txtUnitName.Text")
        Me.txtUnitName.TextAlign = CType(resources.GetObject("txtUnitName.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.txtUnitName.Visible = CType(resources.GetObject("txtUnitName.Visible"), Boolean)
        Me.txtUnitName.WordWrap = CType(resources.GetObject("txtUnitName.WordWrap"), Boolean)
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
        Me.Label8.Visible = CType(resources.GetObject("Label8.Visible"), Boolean)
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
        Me.btnAdd.Visible = CType(resources.GetObject("btnAdd.Visible"), Boolean)
        '
        'frmOption
        '
        Me.AccessibleDescription = resources.GetString("$this.AccessibleDescription")
        Me.AccessibleName = resources.GetString("$this.AccessibleName")
        Me.AutoScaleBaseSize = CType(resources.GetObject("$this.AutoScaleBaseSize"), System.Drawing.Size)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = CType(resources.GetObject("$this.ClientSize"), System.Drawing.Size)
        Me.Controls.Add(Me.tabOption)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.btnEdit)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.KeyPreview = True
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.MaximizeBox = False
        Me.MaximumSize = CType(resources.GetObject("$this.MaximumSize"), System.Drawing.Size)
        Me.MinimizeBox = False
        Me.MinimumSize = CType(resources.GetObject("$this.MinimumSize"), System.Drawing.Size)
        Me.Name = "frmOption"
        Me.Opacity = 0.5
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ShowInTaskbar = False
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        Me.tabOption.ResumeLayout(False)
        Me.NutrientType.ResumeLayout(False)
        CType(Me.grdNutType, System.ComponentModel.ISupportInitialize).EndInit()
        Me.IngredientType.ResumeLayout(False)
        CType(Me.grdIngGroup, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Unit.ResumeLayout(False)
        CType(Me.grdUnit, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents grdNutType As System.Windows.Forms.DataGrid
    Friend WithEvents lblNTID As System.Windows.Forms.Label
    Friend WithEvents txtNTName As System.Windows.Forms.TextBox
    Friend WithEvents tabOption As System.Windows.Forms.TabControl
    Friend WithEvents grdIngGroup As System.Windows.Forms.DataGrid
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblIGID As System.Windows.Forms.Label
    Friend WithEvents txtIGName As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents grdUnit As System.Windows.Forms.DataGrid
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents lblUnitID As System.Windows.Forms.Label
    Friend WithEvents txtUnitName As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnEdit As System.Windows.Forms.Button
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents NutrientType As System.Windows.Forms.TabPage
    Friend WithEvents IngredientType As System.Windows.Forms.TabPage
    Friend WithEvents Unit As System.Windows.Forms.TabPage

End Class
