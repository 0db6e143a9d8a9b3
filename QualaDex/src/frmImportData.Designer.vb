Partial Public Class frmImportData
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
    Friend WithEvents ButtonCancel As System.Windows.Forms.Button
    Friend WithEvents ButtonNext As System.Windows.Forms.Button
    Friend WithEvents ButtonBack As System.Windows.Forms.Button
    Friend WithEvents ImportGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents IntroductionPanel As System.Windows.Forms.Panel
    Friend WithEvents IntroLabel As System.Windows.Forms.Label
    Friend WithEvents Method1Label As System.Windows.Forms.Label
    Friend WithEvents Method2Label As System.Windows.Forms.Label
    Friend WithEvents RemarkLabel As System.Windows.Forms.Label
    Friend WithEvents Method1RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents Method2RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents FileNameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SelectFileButton As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ButtonImport As System.Windows.Forms.Button
    Friend WithEvents Step1Panel As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ContinueRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents FileIDRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents IngredientRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents RequirementRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ImportListView As System.Windows.Forms.ListView
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Step2Panel As System.Windows.Forms.Panel
    Friend WithEvents CheckMenuItem As System.Windows.Forms.MenuItem
    Friend WithEvents UnCheckMenuItem As System.Windows.Forms.MenuItem
    Friend WithEvents CheckAllMenuItem As System.Windows.Forms.MenuItem
    Friend WithEvents UnCheckAllMenuItem As System.Windows.Forms.MenuItem
    Friend WithEvents ImportContextMenu As System.Windows.Forms.ContextMenu

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmImportData))
        Me.ButtonCancel = New System.Windows.Forms.Button
        Me.ButtonNext = New System.Windows.Forms.Button
        Me.ButtonBack = New System.Windows.Forms.Button
        Me.ButtonImport = New System.Windows.Forms.Button
        Me.ImportGroupBox = New System.Windows.Forms.GroupBox
        Me.Step2Panel = New System.Windows.Forms.Panel
        Me.ImportListView = New System.Windows.Forms.ListView
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader3 = New System.Windows.Forms.ColumnHeader
        Me.ImportContextMenu = New System.Windows.Forms.ContextMenu
        Me.CheckMenuItem = New System.Windows.Forms.MenuItem
        Me.UnCheckMenuItem = New System.Windows.Forms.MenuItem
        Me.CheckAllMenuItem = New System.Windows.Forms.MenuItem
        Me.UnCheckAllMenuItem = New System.Windows.Forms.MenuItem
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.Label1 = New System.Windows.Forms.Label
        Me.Step1Panel = New System.Windows.Forms.Panel
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.RequirementRadioButton = New System.Windows.Forms.RadioButton
        Me.IngredientRadioButton = New System.Windows.Forms.RadioButton
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.ContinueRadioButton = New System.Windows.Forms.RadioButton
        Me.FileIDRadioButton = New System.Windows.Forms.RadioButton
        Me.SelectFileButton = New System.Windows.Forms.Button
        Me.FileNameTextBox = New System.Windows.Forms.TextBox
        Me.Method2RadioButton = New System.Windows.Forms.RadioButton
        Me.Method1RadioButton = New System.Windows.Forms.RadioButton
        Me.IntroductionPanel = New System.Windows.Forms.Panel
        Me.RemarkLabel = New System.Windows.Forms.Label
        Me.Method2Label = New System.Windows.Forms.Label
        Me.Method1Label = New System.Windows.Forms.Label
        Me.IntroLabel = New System.Windows.Forms.Label
        Me.ImportGroupBox.SuspendLayout()
        Me.Step2Panel.SuspendLayout()
        Me.Step1Panel.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.IntroductionPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'ButtonCancel
        '
        Me.ButtonCancel.AccessibleDescription = resources.GetString("ButtonCancel.AccessibleDescription")
        Me.ButtonCancel.AccessibleName = resources.GetString("ButtonCancel.AccessibleName")
        Me.ButtonCancel.Anchor = CType(resources.GetObject("ButtonCancel.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ButtonCancel.BackColor = System.Drawing.Color.Orange
        Me.ButtonCancel.BackgroundImage = CType(resources.GetObject("ButtonCancel.BackgroundImage"), System.Drawing.Image)
        Me.ButtonCancel.Dock = CType(resources.GetObject("ButtonCancel.Dock"), System.Windows.Forms.DockStyle)
        Me.ButtonCancel.Enabled = CType(resources.GetObject("ButtonCancel.Enabled"), Boolean)
        Me.ButtonCancel.FlatStyle = CType(resources.GetObject("ButtonCancel.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.ButtonCancel.Font = CType(resources.GetObject("ButtonCancel.Font"), System.Drawing.Font)
        Me.ButtonCancel.Image = CType(resources.GetObject("ButtonCancel.Image"), System.Drawing.Image)
        Me.ButtonCancel.ImageAlign = CType(resources.GetObject("ButtonCancel.ImageAlign"), System.Drawing.ContentAlignment)
        Me.ButtonCancel.ImageIndex = CType(resources.GetObject("ButtonCancel.ImageIndex"), Integer)
        Me.ButtonCancel.ImeMode = CType(resources.GetObject("ButtonCancel.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ButtonCancel.Location = CType(resources.GetObject("ButtonCancel.Location"), System.Drawing.Point)
        Me.ButtonCancel.Name = "ButtonCancel"
        Me.ButtonCancel.RightToLeft = CType(resources.GetObject("ButtonCancel.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ButtonCancel.Size = CType(resources.GetObject("ButtonCancel.Size"), System.Drawing.Size)
        Me.ButtonCancel.TabIndex = CType(resources.GetObject("ButtonCancel.TabIndex"), Integer)
        Me.ButtonCancel.Text = resources.GetString("ButtonCancel.Text")
        Me.ButtonCancel.TextAlign = CType(resources.GetObject("ButtonCancel.TextAlign"), System.Drawing.ContentAlignment)
        Me.ButtonCancel.Visible = CType(resources.GetObject("ButtonCancel.Visible"), Boolean)
        '
        'ButtonNext
        '
        Me.ButtonNext.AccessibleDescription = resources.GetString("ButtonNext.AccessibleDescription")
        Me.ButtonNext.AccessibleName = resources.GetString("ButtonNext.AccessibleName")
        Me.ButtonNext.Anchor = CType(resources.GetObject("ButtonNext.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ButtonNext.BackColor = System.Drawing.Color.PaleTurquoise
        Me.ButtonNext.BackgroundImage = CType(resources.GetObject("ButtonNext.BackgroundImage"), System.Drawing.Image)
        Me.ButtonNext.Dock = CType(resources.GetObject("ButtonNext.Dock"), System.Windows.Forms.DockStyle)
        Me.ButtonNext.Enabled = CType(resources.GetObject("ButtonNext.Enabled"), Boolean)
        Me.ButtonNext.FlatStyle = CType(resources.GetObject("ButtonNext.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.ButtonNext.Font = CType(resources.GetObject("ButtonNext.Font"), System.Drawing.Font)
        Me.ButtonNext.Image = CType(resources.GetObject("ButtonNext.Image"), System.Drawing.Image)
        Me.ButtonNext.ImageAlign = CType(resources.GetObject("ButtonNext.ImageAlign"), System.Drawing.ContentAlignment)
        Me.ButtonNext.ImageIndex = CType(resources.GetObject("ButtonNext.ImageIndex"), Integer)
        Me.ButtonNext.ImeMode = CType(resources.GetObject("ButtonNext.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ButtonNext.Location = CType(resources.GetObject("ButtonNext.Location"), System.Drawing.Point)
        Me.ButtonNext.Name = "ButtonNext"
        Me.ButtonNext.RightToLeft = CType(resources.GetObject("ButtonNext.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ButtonNext.Size = CType(resources.GetObject("ButtonNext.Size"), System.Drawing.Size)
        Me.ButtonNext.TabIndex = CType(resources.GetObject("ButtonNext.TabIndex"), Integer)
        Me.ButtonNext.Text = resources.GetString("ButtonNext.Text")
        Me.ButtonNext.TextAlign = CType(resources.GetObject("ButtonNext.TextAlign"), System.Drawing.ContentAlignment)
        Me.ButtonNext.Visible = CType(resources.GetObject("ButtonNext.Visible"), Boolean)
        '
        'ButtonBack
        '
        Me.ButtonBack.AccessibleDescription = resources.GetString("ButtonBack.AccessibleDescription")
        Me.ButtonBack.AccessibleName = resources.GetString("ButtonBack.AccessibleName")
        Me.ButtonBack.Anchor = CType(resources.GetObject("ButtonBack.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ButtonBack.BackColor = System.Drawing.Color.Orchid
        Me.ButtonBack.BackgroundImage = CType(resources.GetObject("ButtonBack.BackgroundImage"), System.Drawing.Image)
        Me.ButtonBack.Dock = CType(resources.GetObject("ButtonBack.Dock"), System.Windows.Forms.DockStyle)
        Me.ButtonBack.Enabled = CType(resources.GetObject("ButtonBack.Enabled"), Boolean)
        Me.ButtonBack.FlatStyle = CType(resources.GetObject("ButtonBack.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.ButtonBack.Font = CType(resources.GetObject("ButtonBack.Font"), System.Drawing.Font)
        Me.ButtonBack.Image = CType(resources.GetObject("ButtonBack.Image"), System.Drawing.Image)
        Me.ButtonBack.ImageAlign = CType(resources.GetObject("ButtonBack.ImageAlign"), System.Drawing.ContentAlignment)
        Me.ButtonBack.ImageIndex = CType(resources.GetObject("ButtonBack.ImageIndex"), Integer)
        Me.ButtonBack.ImeMode = CType(resources.GetObject("ButtonBack.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ButtonBack.Location = CType(resources.GetObject("ButtonBack.Location"), System.Drawing.Point)
        Me.ButtonBack.Name = "ButtonBack"
        Me.ButtonBack.RightToLeft = CType(resources.GetObject("ButtonBack.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ButtonBack.Size = CType(resources.GetObject("ButtonBack.Size"), System.Drawing.Size)
        Me.ButtonBack.TabIndex = CType(resources.GetObject("ButtonBack.TabIndex"), Integer)
        Me.ButtonBack.Text = resources.GetString("ButtonBack.Text")
        Me.ButtonBack.TextAlign = CType(resources.GetObject("ButtonBack.TextAlign"), System.Drawing.ContentAlignment)
        Me.ButtonBack.Visible = CType(resources.GetObject("ButtonBack.Visible"), Boolean)
        '
        'ButtonImport
        '
        Me.ButtonImport.AccessibleDescription = resources.GetString("ButtonImport.AccessibleDescription")
        Me.ButtonImport.AccessibleName = resources.GetString("ButtonImport.AccessibleName")
        Me.ButtonImport.Anchor = CType(resources.GetObject("ButtonImport.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ButtonImport.BackColor = System.Drawing.Color.PaleGreen
        Me.ButtonImport.BackgroundImage = CType(resources.GetObject("ButtonImport.BackgroundImage"), System.Drawing.Image)
        Me.ButtonImport.Dock = CType(resources.GetObject("ButtonImport.Dock"), System.Windows.Forms.DockStyle)
        Me.ButtonImport.Enabled = CType(resources.GetObject("ButtonImport.Enabled"), Boolean)
        Me.ButtonImport.FlatStyle = CType(resources.GetObject("ButtonImport.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.ButtonImport.Font = CType(resources.GetObject("ButtonImport.Font"), System.Drawing.Font)
        Me.ButtonImport.Image = CType(resources.GetObject("ButtonImport.Image"), System.Drawing.Image)
        Me.ButtonImport.ImageAlign = CType(resources.GetObject("ButtonImport.ImageAlign"), System.Drawing.ContentAlignment)
        Me.ButtonImport.ImageIndex = CType(resources.GetObject("ButtonImport.ImageIndex"), Integer)
        Me.ButtonImport.ImeMode = CType(resources.GetObject("ButtonImport.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ButtonImport.Location = CType(resources.GetObject("ButtonImport.Location"), System.Drawing.Point)
        Me.ButtonImport.Name = "ButtonImport"
        Me.ButtonImport.RightToLeft = CType(resources.GetObject("ButtonImport.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ButtonImport.Size = CType(resources.GetObject("ButtonImport.Size"), System.Drawing.Size)
        Me.ButtonImport.TabIndex = CType(resources.GetObject("ButtonImport.TabIndex"), Integer)
        Me.ButtonImport.Text = resources.GetString("ButtonImport.Text")
        Me.ButtonImport.TextAlign = CType(resources.GetObject("ButtonImport.TextAlign"), System.Drawing.ContentAlignment)
        Me.ButtonImport.Visible = CType(resources.GetObject("ButtonImport.Visible"), Boolean)
        '
        'ImportGroupBox
        '
        Me.ImportGroupBox.AccessibleDescription = resources.GetString("ImportGroupBox.AccessibleDescription")
        Me.ImportGroupBox.AccessibleName = resources.GetString("ImportGroupBox.AccessibleName")
        Me.ImportGroupBox.Anchor = CType(resources.GetObject("ImportGroupBox.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ImportGroupBox.BackgroundImage = CType(resources.GetObject("ImportGroupBox.BackgroundImage"), System.Drawing.Image)
        Me.ImportGroupBox.Controls.Add(Me.Step2Panel)
        Me.ImportGroupBox.Controls.Add(Me.Step1Panel)
        Me.ImportGroupBox.Controls.Add(Me.IntroductionPanel)
        Me.ImportGroupBox.Dock = CType(resources.GetObject("ImportGroupBox.Dock"), System.Windows.Forms.DockStyle)
        Me.ImportGroupBox.Enabled = CType(resources.GetObject("ImportGroupBox.Enabled"), Boolean)
        Me.ImportGroupBox.Font = CType(resources.GetObject("ImportGroupBox.Font"), System.Drawing.Font)
        Me.ImportGroupBox.ImeMode = CType(resources.GetObject("ImportGroupBox.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ImportGroupBox.Location = CType(resources.GetObject("ImportGroupBox.Location"), System.Drawing.Point)
        Me.ImportGroupBox.Name = "ImportGroupBox"
        Me.ImportGroupBox.RightToLeft = CType(resources.GetObject("ImportGroupBox.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ImportGroupBox.Size = CType(resources.GetObject("ImportGroupBox.Size"), System.Drawing.Size)
        Me.ImportGroupBox.TabIndex = CType(resources.GetObject("ImportGroupBox.TabIndex"), Integer)
        Me.ImportGroupBox.TabStop = False
        Me.ImportGroupBox.Text = resources.GetString("ImportGroupBox.Text")
        Me.ImportGroupBox.Visible = CType(resources.GetObject("ImportGroupBox.Visible"), Boolean)
        '
        'Step2Panel
        '
        Me.Step2Panel.AccessibleDescription = resources.GetString("Step2Panel.AccessibleDescription")
        Me.Step2Panel.AccessibleName = resources.GetString("Step2Panel.AccessibleName")
        Me.Step2Panel.Anchor = CType(resources.GetObject("Step2Panel.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Step2Panel.AutoScroll = CType(resources.GetObject("Step2Panel.AutoScroll"), Boolean)
        Me.Step2Panel.AutoScrollMargin = CType(resources.GetObject("Step2Panel.AutoScrollMargin"), System.Drawing.Size)
        Me.Step2Panel.AutoScrollMinSize = CType(resources.GetObject("Step2Panel.AutoScrollMinSize"), System.Drawing.Size)
        Me.Step2Panel.BackgroundImage = CType(resources.GetObject("Step2Panel.BackgroundImage"), System.Drawing.Image)
        Me.Step2Panel.Controls.Add(Me.ImportListView)
        Me.Step2Panel.Controls.Add(Me.Label1)
        Me.Step2Panel.Dock = CType(resources.GetObject("Step2Panel.Dock"), System.Windows.Forms.DockStyle)
        Me.Step2Panel.Enabled = CType(resources.GetObject("Step2Panel.Enabled"), Boolean)
        Me.Step2Panel.Font = CType(resources.GetObject("Step2Panel.Font"), System.Drawing.Font)
        Me.Step2Panel.ImeMode = CType(resources.GetObject("Step2Panel.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Step2Panel.Location = CType(resources.GetObject("Step2Panel.Location"), System.Drawing.Point)
        Me.Step2Panel.Name = "Step2Panel"
        Me.Step2Panel.RightToLeft = CType(resources.GetObject("Step2Panel.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Step2Panel.Size = CType(resources.GetObject("Step2Panel.Size"), System.Drawing.Size)
        Me.Step2Panel.TabIndex = CType(resources.GetObject("Step2Panel.TabIndex"), Integer)
        Me.Step2Panel.Text = resources.GetString("Step2Panel.Text")
        Me.Step2Panel.Visible = CType(resources.GetObject("Step2Panel.Visible"), Boolean)
        '
        'ImportListView
        '
        Me.ImportListView.AccessibleDescription = resources.GetString("ImportListView.AccessibleDescription")
        Me.ImportListView.AccessibleName = resources.GetString("ImportListView.AccessibleName")
        Me.ImportListView.Alignment = CType(resources.GetObject("ImportListView.Alignment"), System.Windows.Forms.ListViewAlignment)
        Me.ImportListView.Anchor = CType(resources.GetObject("ImportListView.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ImportListView.BackgroundImage = CType(resources.GetObject("ImportListView.BackgroundImage"), System.Drawing.Image)
        Me.ImportListView.CheckBoxes = True
        Me.ImportListView.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3})
        Me.ImportListView.Dock = CType(resources.GetObject("ImportListView.Dock"), System.Windows.Forms.DockStyle)
        Me.ImportListView.Enabled = CType(resources.GetObject("ImportListView.Enabled"), Boolean)
        Me.ImportListView.Font = CType(resources.GetObject("ImportListView.Font"), System.Drawing.Font)
        Me.ImportListView.FullRowSelect = True
        Me.ImportListView.ImeMode = CType(resources.GetObject("ImportListView.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ImportListView.LabelWrap = CType(resources.GetObject("ImportListView.LabelWrap"), Boolean)
        Me.ImportListView.Location = CType(resources.GetObject("ImportListView.Location"), System.Drawing.Point)
        Me.ImportListView.MultiSelect = False
        Me.ImportListView.Name = "ImportListView"
        Me.ImportListView.RightToLeft = CType(resources.GetObject("ImportListView.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ImportListView.Size = CType(resources.GetObject("ImportListView.Size"), System.Drawing.Size)
        Me.ImportListView.SmallImageList = Me.ImageList1
        Me.ImportListView.TabIndex = CType(resources.GetObject("ImportListView.TabIndex"), Integer)
        Me.ImportListView.Text = resources.GetString("ImportListView.Text")
        Me.ImportListView.View = System.Windows.Forms.View.Details
        Me.ImportListView.Visible = CType(resources.GetObject("ImportListView.Visible"), Boolean)
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = resources.GetString("ColumnHeader1.Text")
        Me.ColumnHeader1.TextAlign = CType(resources.GetObject("ColumnHeader1.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ColumnHeader1.Width = CType(resources.GetObject("ColumnHeader1.Width"), Integer)
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = resources.GetString("ColumnHeader2.Text")
        Me.ColumnHeader2.TextAlign = CType(resources.GetObject("ColumnHeader2.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ColumnHeader2.Width = CType(resources.GetObject("ColumnHeader2.Width"), Integer)
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = resources.GetString("ColumnHeader3.Text")
        Me.ColumnHeader3.TextAlign = CType(resources.GetObject("ColumnHeader3.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ColumnHeader3.Width = CType(resources.GetObject("ColumnHeader3.Width"), Integer)
        '
        'ImportContextMenu
        '
        Me.ImportContextMenu.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.CheckMenuItem, Me.UnCheckMenuItem, Me.CheckAllMenuItem, Me.UnCheckAllMenuItem})
        Me.ImportContextMenu.RightToLeft = CType(resources.GetObject("ImportContextMenu.RightToLeft"), System.Windows.Forms.RightToLeft)
        '
        'CheckMenuItem
        '
        Me.CheckMenuItem.Enabled = CType(resources.GetObject("CheckMenuItem.Enabled"), Boolean)
        Me.CheckMenuItem.Index = 0
        Me.CheckMenuItem.Shortcut = CType(resources.GetObject("CheckMenuItem.Shortcut"), System.Windows.Forms.Shortcut)
        Me.CheckMenuItem.ShowShortcut = CType(resources.GetObject("CheckMenuItem.ShowShortcut"), Boolean)
        Me.CheckMenuItem.Text = resources.GetString("CheckMenuItem.Text")
        Me.CheckMenuItem.Visible = CType(resources.GetObject("CheckMenuItem.Visible"), Boolean)
        '
        'UnCheckMenuItem
        '
        Me.UnCheckMenuItem.Enabled = CType(resources.GetObject("UnCheckMenuItem.Enabled"), Boolean)
        Me.UnCheckMenuItem.Index = 1
        Me.UnCheckMenuItem.Shortcut = CType(resources.GetObject("UnCheckMenuItem.Shortcut"), System.Windows.Forms.Shortcut)
        Me.UnCheckMenuItem.ShowShortcut = CType(resources.GetObject("UnCheckMenuItem.ShowShortcut"), Boolean)
        Me.UnCheckMenuItem.Text = resources.GetString("UnCheckMenuItem.Text")
        Me.UnCheckMenuItem.Visible = CType(resources.GetObject("UnCheckMenuItem.Visible"), Boolean)
        '
        'CheckAllMenuItem
        '
        Me.CheckAllMenuItem.Enabled = CType(resources.GetObject("CheckAllMenuItem.Enabled"), Boolean)
        Me.CheckAllMenuItem.Index = 2
        Me.CheckAllMenuItem.Shortcut = CType(resources.GetObject("CheckAllMenuItem.Shortcut"), System.Windows.Forms.Shortcut)
        Me.CheckAllMenuItem.ShowShortcut = CType(resources.GetObject("CheckAllMenuItem.ShowShortcut"), Boolean)
        Me.CheckAllMenuItem.Text = resources.GetString("CheckAllMenuItem.Text")
        Me.CheckAllMenuItem.Visible = CType(resources.GetObject("CheckAllMenuItem.Visible"), Boolean)
        '
        'UnCheckAllMenuItem
        '
        Me.UnCheckAllMenuItem.Enabled = CType(resources.GetObject("UnCheckAllMenuItem.Enabled"), Boolean)
        Me.UnCheckAllMenuItem.Index = 3
        Me.UnCheckAllMenuItem.Shortcut = CType(resources.GetObject("UnCheckAllMenuItem.Shortcut"), System.Windows.Forms.Shortcut)
        Me.UnCheckAllMenuItem.ShowShortcut = CType(resources.GetObject("UnCheckAllMenuItem.ShowShortcut"), Boolean)
        Me.UnCheckAllMenuItem.Text = resources.GetString("UnCheckAllMenuItem.Text")
        Me.UnCheckAllMenuItem.Visible = CType(resources.GetObject("UnCheckAllMenuItem.Visible"), Boolean)
        '
        'ImageList1
        '
        Me.ImageList1.ImageSize = CType(resources.GetObject("ImageList1.ImageSize"), System.Drawing.Size)
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        '
        'Label1
        '
        Me.Label1.AccessibleDescription = resources.GetString("Label1.AccessibleDescription")
        Me.Label1.AccessibleName = resources.GetString("Label1.AccessibleName")
        Me.Label1.Anchor = CType(resources.GetObject("Label1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = CType(resources.GetObject("Label1.AutoSize"), Boolean)
        Me.Label1.BackColor = System.Drawing.Color.Gold
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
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
        'Step1Panel
        '
        Me.Step1Panel.AccessibleDescription = resources.GetString("Step1Panel.AccessibleDescription")
        Me.Step1Panel.AccessibleName = resources.GetString("Step1Panel.AccessibleName")
        Me.Step1Panel.Anchor = CType(resources.GetObject("Step1Panel.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Step1Panel.AutoScroll = CType(resources.GetObject("Step1Panel.AutoScroll"), Boolean)
        Me.Step1Panel.AutoScrollMargin = CType(resources.GetObject("Step1Panel.AutoScrollMargin"), System.Drawing.Size)
        Me.Step1Panel.AutoScrollMinSize = CType(resources.GetObject("Step1Panel.AutoScrollMinSize"), System.Drawing.Size)
        Me.Step1Panel.BackgroundImage = CType(resources.GetObject("Step1Panel.BackgroundImage"), System.Drawing.Image)
        Me.Step1Panel.Controls.Add(Me.Panel1)
        Me.Step1Panel.Controls.Add(Me.GroupBox1)
        Me.Step1Panel.Controls.Add(Me.SelectFileButton)
        Me.Step1Panel.Controls.Add(Me.FileNameTextBox)
        Me.Step1Panel.Controls.Add(Me.Method2RadioButton)
        Me.Step1Panel.Controls.Add(Me.Method1RadioButton)
        Me.Step1Panel.Dock = CType(resources.GetObject("Step1Panel.Dock"), System.Windows.Forms.DockStyle)
        Me.Step1Panel.Enabled = CType(resources.GetObject("Step1Panel.Enabled"), Boolean)
        Me.Step1Panel.Font = CType(resources.GetObject("Step1Panel.Font"), System.Drawing.Font)
        Me.Step1Panel.ImeMode = CType(resources.GetObject("Step1Panel.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Step1Panel.Location = CType(resources.GetObject("Step1Panel.Location"), System.Drawing.Point)
        Me.Step1Panel.Name = "Step1Panel"
        Me.Step1Panel.RightToLeft = CType(resources.GetObject("Step1Panel.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Step1Panel.Size = CType(resources.GetObject("Step1Panel.Size"), System.Drawing.Size)
        Me.Step1Panel.TabIndex = CType(resources.GetObject("Step1Panel.TabIndex"), Integer)
        Me.Step1Panel.Text = resources.GetString("Step1Panel.Text")
        Me.Step1Panel.Visible = CType(resources.GetObject("Step1Panel.Visible"), Boolean)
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
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.RequirementRadioButton)
        Me.Panel1.Controls.Add(Me.IngredientRadioButton)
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
        Me.Panel1.Visible = CType(resources.GetObject("Panel1.Visible"), Boolean)
        '
        'RequirementRadioButton
        '
        Me.RequirementRadioButton.AccessibleDescription = resources.GetString("RequirementRadioButton.AccessibleDescription")
        Me.RequirementRadioButton.AccessibleName = resources.GetString("RequirementRadioButton.AccessibleName")
        Me.RequirementRadioButton.Anchor = CType(resources.GetObject("RequirementRadioButton.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.RequirementRadioButton.Appearance = CType(resources.GetObject("RequirementRadioButton.Appearance"), System.Windows.Forms.Appearance)
        Me.RequirementRadioButton.BackgroundImage = CType(resources.GetObject("RequirementRadioButton.BackgroundImage"), System.Drawing.Image)
        Me.RequirementRadioButton.CheckAlign = CType(resources.GetObject("RequirementRadioButton.CheckAlign"), System.Drawing.ContentAlignment)
        Me.RequirementRadioButton.Dock = CType(resources.GetObject("RequirementRadioButton.Dock"), System.Windows.Forms.DockStyle)
        Me.RequirementRadioButton.Enabled = CType(resources.GetObject("RequirementRadioButton.Enabled"), Boolean)
        Me.RequirementRadioButton.FlatStyle = CType(resources.GetObject("RequirementRadioButton.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.RequirementRadioButton.Font = CType(resources.GetObject("RequirementRadioButton.Font"), System.Drawing.Font)
        Me.RequirementRadioButton.Image = CType(resources.GetObject("RequirementRadioButton.Image"), System.Drawing.Image)
        Me.RequirementRadioButton.ImageAlign = CType(resources.GetObject("RequirementRadioButton.ImageAlign"), System.Drawing.ContentAlignment)
        Me.RequirementRadioButton.ImageIndex = CType(resources.GetObject("RequirementRadioButton.ImageIndex"), Integer)
        Me.RequirementRadioButton.ImeMode = CType(resources.GetObject("RequirementRadioButton.ImeMode"), System.Windows.Forms.ImeMode)
        Me.RequirementRadioButton.Location = CType(resources.GetObject("RequirementRadioButton.Location"), System.Drawing.Point)
        Me.RequirementRadioButton.Name = "RequirementRadioButton"
        Me.RequirementRadioButton.RightToLeft = CType(resources.GetObject("RequirementRadioButton.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.RequirementRadioButton.Size = CType(resources.GetObject("RequirementRadioButton.Size"), System.Drawing.Size)
        Me.RequirementRadioButton.TabIndex = CType(resources.GetObject("RequirementRadioButton.TabIndex"), Integer)
        Me.RequirementRadioButton.Text = resources.GetString("RequirementRadioButton.Text")
        Me.RequirementRadioButton.TextAlign = CType(resources.GetObject("RequirementRadioButton.TextAlign"), System.Drawing.ContentAlignment)
        Me.RequirementRadioButton.Visible = CType(resources.GetObject("RequirementRadioButton.Visible"), Boolean)
        '
        'IngredientRadioButton
        '
        Me.IngredientRadioButton.AccessibleDescription = resources.GetString("IngredientRadioButton.AccessibleDescription")
        Me.IngredientRadioButton.AccessibleName = resources.GetString("IngredientRadioButton.AccessibleName")
        Me.IngredientRadioButton.Anchor = CType(resources.GetObject("IngredientRadioButton.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.IngredientRadioButton.Appearance = CType(resources.GetObject("IngredientRadioButton.Appearance"), System.Windows.Forms.Appearance)
        Me.IngredientRadioButton.BackgroundImage = CType(resources.GetObject("IngredientRadioButton.BackgroundImage"), System.Drawing.Image)
        Me.IngredientRadioButton.CheckAlign = CType(resources.GetObject("IngredientRadioButton.CheckAlign"), System.Drawing.ContentAlignment)
        Me.IngredientRadioButton.Checked = True
        Me.IngredientRadioButton.Dock = CType(resources.GetObject("IngredientRadioButton.Dock"), System.Windows.Forms.DockStyle)
        Me.IngredientRadioButton.Enabled = CType(resources.GetObject("IngredientRadioButton.Enabled"), Boolean)
        Me.IngredientRadioButton.FlatStyle = CType(resources.GetObject("IngredientRadioButton.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.IngredientRadioButton.Font = CType(resources.GetObject("IngredientRadioButton.Font"), System.Drawing.Font)
        Me.IngredientRadioButton.Image = CType(resources.GetObject("IngredientRadioButton.Image"), System.Drawing.Image)
        Me.IngredientRadioButton.ImageAlign = CType(resources.GetObject("IngredientRadioButton.ImageAlign"), System.Drawing.ContentAlignment)
        Me.IngredientRadioButton.ImageIndex = CType(resources.GetObject("IngredientRadioButton.ImageIndex"), Integer)
        Me.IngredientRadioButton.ImeMode = CType(resources.GetObject("IngredientRadioButton.ImeMode"), System.Windows.Forms.ImeMode)
        Me.IngredientRadioButton.Location = CType(resources.GetObject("IngredientRadioButton.Location"), System.Drawing.Point)
        Me.IngredientRadioButton.Name = "IngredientRadioButton"
        Me.IngredientRadioButton.RightToLeft = CType(resources.GetObject("IngredientRadioButton.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.IngredientRadioButton.Size = CType(resources.GetObject("IngredientRadioButton.Size"), System.Drawing.Size)
        Me.IngredientRadioButton.TabIndex = CType(resources.GetObject("IngredientRadioButton.TabIndex"), Integer)
        Me.IngredientRadioButton.TabStop = True
        Me.IngredientRadioButton.Text = resources.GetString("IngredientRadioButton.Text")
        Me.IngredientRadioButton.TextAlign = CType(resources.GetObject("IngredientRadioButton.TextAlign"), System.Drawing.ContentAlignment)
        Me.IngredientRadioButton.Visible = CType(resources.GetObject("IngredientRadioButton.Visible"), Boolean)
        '
        'GroupBox1
        '
        Me.GroupBox1.AccessibleDescription = resources.GetString("GroupBox1.AccessibleDescription")
        Me.GroupBox1.AccessibleName = resources.GetString("GroupBox1.AccessibleName")
        Me.GroupBox1.Anchor = CType(resources.GetObject("GroupBox1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.BackgroundImage = CType(resources.GetObject("GroupBox1.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox1.Controls.Add(Me.ContinueRadioButton)
        Me.GroupBox1.Controls.Add(Me.FileIDRadioButton)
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
        'ContinueRadioButton
        '
        Me.ContinueRadioButton.AccessibleDescription = resources.GetString("ContinueRadioButton.AccessibleDescription")
        Me.ContinueRadioButton.AccessibleName = resources.GetString("ContinueRadioButton.AccessibleName")
        Me.ContinueRadioButton.Anchor = CType(resources.GetObject("ContinueRadioButton.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ContinueRadioButton.Appearance = CType(resources.GetObject("ContinueRadioButton.Appearance"), System.Windows.Forms.Appearance)
        Me.ContinueRadioButton.BackgroundImage = CType(resources.GetObject("ContinueRadioButton.BackgroundImage"), System.Drawing.Image)
        Me.ContinueRadioButton.CheckAlign = CType(resources.GetObject("ContinueRadioButton.CheckAlign"), System.Drawing.ContentAlignment)
        Me.ContinueRadioButton.Dock = CType(resources.GetObject("ContinueRadioButton.Dock"), System.Windows.Forms.DockStyle)
        Me.ContinueRadioButton.Enabled = CType(resources.GetObject("ContinueRadioButton.Enabled"), Boolean)
        Me.ContinueRadioButton.FlatStyle = CType(resources.GetObject("ContinueRadioButton.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.ContinueRadioButton.Font = CType(resources.GetObject("ContinueRadioButton.Font"), System.Drawing.Font)
        Me.ContinueRadioButton.Image = CType(resources.GetObject("ContinueRadioButton.Image"), System.Drawing.Image)
        Me.ContinueRadioButton.ImageAlign = CType(resources.GetObject("ContinueRadioButton.ImageAlign"), System.Drawing.ContentAlignment)
        Me.ContinueRadioButton.ImageIndex = CType(resources.GetObject("ContinueRadioButton.ImageIndex"), Integer)
        Me.ContinueRadioButton.ImeMode = CType(resources.GetObject("ContinueRadioButton.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ContinueRadioButton.Location = CType(resources.GetObject("ContinueRadioButton.Location"), System.Drawing.Point)
        Me.ContinueRadioButton.Name = "ContinueRadioButton"
        Me.ContinueRadioButton.RightToLeft = CType(resources.GetObject("ContinueRadioButton.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ContinueRadioButton.Size = CType(resources.GetObject("ContinueRadioButton.Size"), System.Drawing.Size)
        Me.ContinueRadioButton.TabIndex = CType(resources.GetObject("ContinueRadioButton.TabIndex"), Integer)
        Me.ContinueRadioButton.Text = resources.GetString("ContinueRadioButton.Text")
        Me.ContinueRadioButton.TextAlign = CType(resources.GetObject("ContinueRadioButton.TextAlign"), System.Drawing.ContentAlignment)
        Me.ContinueRadioButton.Visible = CType(resources.GetObject("ContinueRadioButton.Visible"), Boolean)
        '
        'FileIDRadioButton
        '
        Me.FileIDRadioButton.AccessibleDescription = resources.GetString("FileIDRadioButton.AccessibleDescription")
        Me.FileIDRadioButton.AccessibleName = resources.GetString("FileIDRadioButton.AccessibleName")
        Me.FileIDRadioButton.Anchor = CType(resources.GetObject("FileIDRadioButton.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.FileIDRadioButton.Appearance = CType(resources.GetObject("FileIDRadioButton.Appearance"), System.Windows.Forms.Appearance)
        Me.FileIDRadioButton.BackgroundImage = CType(resources.GetObject("FileIDRadioButton.BackgroundImage"), System.Drawing.Image)
        Me.FileIDRadioButton.CheckAlign = CType(resources.GetObject("FileIDRadioButton.CheckAlign"), System.Drawing.ContentAlignment)
        Me.FileIDRadioButton.Checked = True
        Me.FileIDRadioButton.Dock = CType(resources.GetObject("FileIDRadioButton.Dock"), System.Windows.Forms.DockStyle)
        Me.FileIDRadioButton.Enabled = CType(resources.GetObject("FileIDRadioButton.Enabled"), Boolean)
        Me.FileIDRadioButton.FlatStyle = CType(resources.GetObject("FileIDRadioButton.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.FileIDRadioButton.Font = CType(resources.GetObject("FileIDRadioButton.Font"), System.Drawing.Font)
        Me.FileIDRadioButton.Image = CType(resources.GetObject("FileIDRadioButton.Image"), System.Drawing.Image)
        Me.FileIDRadioButton.ImageAlign = CType(resources.GetObject("FileIDRadioButton.ImageAlign"), System.Drawing.ContentAlignment)
        Me.FileIDRadioButton.ImageIndex = CType(resources.GetObject("FileIDRadioButton.ImageIndex"), Integer)
        Me.FileIDRadioButton.ImeMode = CType(resources.GetObject("FileIDRadioButton.ImeMode"), System.Windows.Forms.ImeMode)
        Me.FileIDRadioButton.Location = CType(resources.GetObject("FileIDRadioButton.Location"), System.Drawing.Point)
        Me.FileIDRadioButton.Name = "FileIDRadioButton"
        Me.FileIDRadioButton.RightToLeft = CType(resources.GetObject("FileIDRadioButton.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.FileIDRadioButton.Size = CType(resources.GetObject("FileIDRadioButton.Size"), System.Drawing.Size)
        Me.FileIDRadioButton.TabIndex = CType(resources.GetObject("FileIDRadioButton.TabIndex"), Integer)
        Me.FileIDRadioButton.TabStop = True
        Me.FileIDRadioButton.Text = resources.GetString("FileIDRadioButton.Text")
        Me.FileIDRadioButton.TextAlign = CType(resources.GetObject("FileIDRadioButton.TextAlign"), System.Drawing.ContentAlignment)
        Me.FileIDRadioButton.Visible = CType(resources.GetObject("FileIDRadioButton.Visible"), Boolean)
        '
        'SelectFileButton
        '
        Me.SelectFileButton.AccessibleDescription = resources.GetString("SelectFileButton.AccessibleDescription")
        Me.SelectFileButton.AccessibleName = resources.GetString("SelectFileButton.AccessibleName")
        Me.SelectFileButton.Anchor = CType(resources.GetObject("SelectFileButton.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.SelectFileButton.BackgroundImage = CType(resources.GetObject("SelectFileButton.BackgroundImage"), System.Drawing.Image)
        Me.SelectFileButton.Dock = CType(resources.GetObject("SelectFileButton.Dock"), System.Windows.Forms.DockStyle)
        Me.SelectFileButton.Enabled = CType(resources.GetObject("SelectFileButton.Enabled"), Boolean)
        Me.SelectFileButton.FlatStyle = CType(resources.GetObject("SelectFileButton.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.SelectFileButton.Font = CType(resources.GetObject("SelectFileButton.Font"), System.Drawing.Font)
        Me.SelectFileButton.Image = CType(resources.GetObject("SelectFileButton.Image"), System.Drawing.Image)
        Me.SelectFileButton.ImageAlign = CType(resources.GetObject("SelectFileButton.ImageAlign"), System.Drawing.ContentAlignment)
        Me.SelectFileButton.ImageIndex = CType(resources.GetObject("SelectFileButton.ImageIndex"), Integer)
        Me.SelectFileButton.ImeMode = CType(resources.GetObject("SelectFileButton.ImeMode"), System.Windows.Forms.ImeMode)
        Me.SelectFileButton.Location = CType(resources.GetObject("SelectFileButton.Location"), System.Drawing.Point)
        Me.SelectFileButton.Name = "SelectFileButton"
        Me.SelectFileButton.RightToLeft = CType(resources.GetObject("SelectFileButton.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.SelectFileButton.Size = CType(resources.GetObject("SelectFileButton.Size"), System.Drawing.Size)
        Me.SelectFileButton.TabIndex = CType(resources.GetObject("SelectFileButton.TabIndex"), Integer)
        Me.SelectFileButton.Text = resources.GetString("SelectFileButton.Text")
        Me.SelectFileButton.TextAlign = CType(resources.GetObject("SelectFileButton.TextAlign"), System.Drawing.ContentAlignment)
        Me.SelectFileButton.Visible = CType(resources.GetObject("SelectFileButton.Visible"), Boolean)
        '
        'FileNameTextBox
        '
        Me.FileNameTextBox.AccessibleDescription = resources.GetString("FileNameTextBox.AccessibleDescription")
        Me.FileNameTextBox.AccessibleName = resources.GetString("FileNameTextBox.AccessibleName")
        Me.FileNameTextBox.Anchor = CType(resources.GetObject("FileNameTextBox.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.FileNameTextBox.AutoSize = CType(resources.GetObject("FileNameTextBox.AutoSize"), Boolean)
        Me.FileNameTextBox.BackgroundImage = CType(resources.GetObject("FileNameTextBox.BackgroundImage"), System.Drawing.Image)
        Me.FileNameTextBox.Dock = CType(resources.GetObject("FileNameTextBox.Dock"), System.Windows.Forms.DockStyle)
        Me.FileNameTextBox.Enabled = CType(resources.GetObject("FileNameTextBox.Enabled"), Boolean)
        Me.FileNameTextBox.Font = CType(resources.GetObject("FileNameTextBox.Font"), System.Drawing.Font)
        Me.FileNameTextBox.ImeMode = CType(resources.GetObject("FileNameTextBox.ImeMode"), System.Windows.Forms.ImeMode)
        Me.FileNameTextBox.Location = CType(resources.GetObject("FileNameTextBox.Location"), System.Drawing.Point)
        Me.FileNameTextBox.MaxLength = CType(resources.GetObject("FileNameTextBox.MaxLength"), Integer)
        Me.FileNameTextBox.Multiline = CType(resources.GetObject("FileNameTextBox.Multiline"), Boolean)
        Me.FileNameTextBox.Name = "FileNameTextBox"
        Me.FileNameTextBox.PasswordChar = CType(resources.GetObject("FileNameTextBox.PasswordChar"), Char)
        Me.FileNameTextBox.RightToLeft = CType(resources.GetObject("FileNameTextBox.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.FileNameTextBox.ScrollBars = CType(resources.GetObject("FileNameTextBox.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.FileNameTextBox.Size = CType(resources.GetObject("FileNameTextBox.Size"), System.Drawing.Size)
        Me.FileNameTextBox.TabIndex = CType(resources.GetObject("FileNameTextBox.TabIndex"), Integer)
        Me.FileNameTextBox.Text = resources.GetString("FileNameTextBox.Text")
        Me.FileNameTextBox.TextAlign = CType(resources.GetObject("FileNameTextBox.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.FileNameTextBox.Visible = CType(resources.GetObject("FileNameTextBox.Visible"), Boolean)
        Me.FileNameTextBox.WordWrap = CType(resources.GetObject("FileNameTextBox.WordWrap"), Boolean)
        '
        'Method2RadioButton
        '
        Me.Method2RadioButton.AccessibleDescription = resources.GetString("Method2RadioButton.AccessibleDescription")
        Me.Method2RadioButton.AccessibleName = resources.GetString("Method2RadioButton.AccessibleName")
        Me.Method2RadioButton.Anchor = CType(resources.GetObject("Method2RadioButton.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Method2RadioButton.Appearance = CType(resources.GetObject("Method2RadioButton.Appearance"), System.Windows.Forms.Appearance)
        Me.Method2RadioButton.BackgroundImage = CType(resources.GetObject("Method2RadioButton.BackgroundImage"), System.Drawing.Image)
        Me.Method2RadioButton.CheckAlign = CType(resources.GetObject("Method2RadioButton.CheckAlign"), System.Drawing.ContentAlignment)
        Me.Method2RadioButton.Dock = CType(resources.GetObject("Method2RadioButton.Dock"), System.Windows.Forms.DockStyle)
        Me.Method2RadioButton.Enabled = CType(resources.GetObject("Method2RadioButton.Enabled"), Boolean)
        Me.Method2RadioButton.FlatStyle = CType(resources.GetObject("Method2RadioButton.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.Method2RadioButton.Font = CType(resources.GetObject("Method2RadioButton.Font"), System.Drawing.Font)
        Me.Method2RadioButton.Image = CType(resources.GetObject("Method2RadioButton.Image"), System.Drawing.Image)
        Me.Method2RadioButton.ImageAlign = CType(resources.GetObject("Method2RadioButton.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Method2RadioButton.ImageIndex = CType(resources.GetObject("Method2RadioButton.ImageIndex"), Integer)
        Me.Method2RadioButton.ImeMode = CType(resources.GetObject("Method2RadioButton.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Method2RadioButton.Location = CType(resources.GetObject("Method2RadioButton.Location"), System.Drawing.Point)
        Me.Method2RadioButton.Name = "Method2RadioButton"
        Me.Method2RadioButton.RightToLeft = CType(resources.GetObject("Method2RadioButton.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Method2RadioButton.Size = CType(resources.GetObject("Method2RadioButton.Size"), System.Drawing.Size)
        Me.Method2RadioButton.TabIndex = CType(resources.GetObject("Method2RadioButton.TabIndex"), Integer)
        Me.Method2RadioButton.Text = resources.GetString("Method2RadioButton.Text")
        Me.Method2RadioButton.TextAlign = CType(resources.GetObject("Method2RadioButton.TextAlign"), System.Drawing.ContentAlignment)
        Me.Method2RadioButton.Visible = CType(resources.GetObject("Method2RadioButton.Visible"), Boolean)
        '
        'Method1RadioButton
        '
        Me.Method1RadioButton.AccessibleDescription = resources.GetString("Method1RadioButton.AccessibleDescription")
        Me.Method1RadioButton.AccessibleName = resources.GetString("Method1RadioButton.AccessibleName")
        Me.Method1RadioButton.Anchor = CType(resources.GetObject("Method1RadioButton.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Method1RadioButton.Appearance = CType(resources.GetObject("Method1RadioButton.Appearance"), System.Windows.Forms.Appearance)
        Me.Method1RadioButton.BackgroundImage = CType(resources.GetObject("Method1RadioButton.BackgroundImage"), System.Drawing.Image)
        Me.Method1RadioButton.CheckAlign = CType(resources.GetObject("Method1RadioButton.CheckAlign"), System.Drawing.ContentAlignment)
        Me.Method1RadioButton.Checked = True
        Me.Method1RadioButton.Dock = CType(resources.GetObject("Method1RadioButton.Dock"), System.Windows.Forms.DockStyle)
        Me.Method1RadioButton.Enabled = CType(resources.GetObject("Method1RadioButton.Enabled"), Boolean)
        Me.Method1RadioButton.FlatStyle = CType(resources.GetObject("Method1RadioButton.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.Method1RadioButton.Font = CType(resources.GetObject("Method1RadioButton.Font"), System.Drawing.Font)
        Me.Method1RadioButton.Image = CType(resources.GetObject("Method1RadioButton.Image"), System.Drawing.Image)
        Me.Method1RadioButton.ImageAlign = CType(resources.GetObject("Method1RadioButton.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Method1RadioButton.ImageIndex = CType(resources.GetObject("Method1RadioButton.ImageIndex"), Integer)
        Me.Method1RadioButton.ImeMode = CType(resources.GetObject("Method1RadioButton.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Method1RadioButton.Location = CType(resources.GetObject("Method1RadioButton.Location"), System.Drawing.Point)
        Me.Method1RadioButton.Name = "Method1RadioButton"
        Me.Method1RadioButton.RightToLeft = CType(resources.GetObject("Method1RadioButton.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Method1RadioButton.Size = CType(resources.GetObject("Method1RadioButton.Size"), System.Drawing.Size)
        Me.Method1RadioButton.TabIndex = CType(resources.GetObject("Method1RadioButton.TabIndex"), Integer)
        Me.Method1RadioButton.TabStop = True
        Me.Method1RadioButton.Text = resources.GetString("Method1RadioButton.Text")
        Me.Method1RadioButton.TextAlign = CType(resources.GetObject("Method1RadioButton.TextAlign"), System.Drawing.ContentAlignment)
        Me.Method1RadioButton.Visible = CType(resources.GetObject("Method1RadioButton.Visible"), Boolean)
        '
        'IntroductionPanel
        '
        Me.IntroductionPanel.AccessibleDescription = resources.GetString("IntroductionPanel.AccessibleDescription")
        Me.IntroductionPanel.AccessibleName = resources.GetString("IntroductionPanel.AccessibleName")
        Me.IntroductionPanel.Anchor = CType(resources.GetObject("IntroductionPanel.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.IntroductionPanel.AutoScroll = CType(resources.GetObject("IntroductionPanel.AutoScroll"), Boolean)
        Me.IntroductionPanel.AutoScrollMargin = CType(resources.GetObject("IntroductionPanel.AutoScrollMargin"), System.Drawing.Size)
        Me.IntroductionPanel.AutoScrollMinSize = CType(resources.GetObject("IntroductionPanel.AutoScrollMinSize"), System.Drawing.Size)
        Me.IntroductionPanel.BackgroundImage = CType(resources.GetObject("IntroductionPanel.BackgroundImage"), System.Drawing.Image)
        Me.IntroductionPanel.Controls.Add(Me.RemarkLabel)
        Me.IntroductionPanel.Controls.Add(Me.Method2Label)
        Me.IntroductionPanel.Controls.Add(Me.Method1Label)
        Me.IntroductionPanel.Controls.Add(Me.IntroLabel)
        Me.IntroductionPanel.Dock = CType(resources.GetObject("IntroductionPanel.Dock"), System.Windows.Forms.DockStyle)
        Me.IntroductionPanel.Enabled = CType(resources.GetObject("IntroductionPanel.Enabled"), Boolean)
        Me.IntroductionPanel.Font = CType(resources.GetObject("IntroductionPanel.Font"), System.Drawing.Font)
        Me.IntroductionPanel.ImeMode = CType(resources.GetObject("IntroductionPanel.ImeMode"), System.Windows.Forms.ImeMode)
        Me.IntroductionPanel.Location = CType(resources.GetObject("IntroductionPanel.Location"), System.Drawing.Point)
        Me.IntroductionPanel.Name = "IntroductionPanel"
        Me.IntroductionPanel.RightToLeft = CType(resources.GetObject("IntroductionPanel.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.IntroductionPanel.Size = CType(resources.GetObject("IntroductionPanel.Size"), System.Drawing.Size)
        Me.IntroductionPanel.TabIndex = CType(resources.GetObject("IntroductionPanel.TabIndex"), Integer)
        Me.IntroductionPanel.Text = resources.GetString("IntroductionPanel.Text")
        Me.IntroductionPanel.Visible = CType(resources.GetObject("IntroductionPanel.Visible"), Boolean)
        '
        'RemarkLabel
        '
        Me.RemarkLabel.AccessibleDescription = resources.GetString("RemarkLabel.AccessibleDescription")
        Me.RemarkLabel.AccessibleName = resources.GetString("RemarkLabel.AccessibleName")
        Me.RemarkLabel.Anchor = CType(resources.GetObject("RemarkLabel.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.RemarkLabel.AutoSize = CType(resources.GetObject("RemarkLabel.AutoSize"), Boolean)
        Me.RemarkLabel.BackColor = System.Drawing.Color.Cyan
        Me.RemarkLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RemarkLabel.Dock = CType(resources.GetObject("RemarkLabel.Dock"), System.Windows.Forms.DockStyle)
        Me.RemarkLabel.Enabled = CType(resources.GetObject("RemarkLabel.Enabled"), Boolean)
        Me.RemarkLabel.Font = CType(resources.GetObject("RemarkLabel.Font"), System.Drawing.Font)
        Me.RemarkLabel.Image = CType(resources.GetObject("RemarkLabel.Image"), System.Drawing.Image)
        Me.RemarkLabel.ImageAlign = CType(resources.GetObject("RemarkLabel.ImageAlign"), System.Drawing.ContentAlignment)
        Me.RemarkLabel.ImageIndex = CType(resources.GetObject("RemarkLabel.ImageIndex"), Integer)
        Me.RemarkLabel.ImeMode = CType(resources.GetObject("RemarkLabel.ImeMode"), System.Windows.Forms.ImeMode)
        Me.RemarkLabel.Location = CType(resources.GetObject("RemarkLabel.Location"), System.Drawing.Point)
        Me.RemarkLabel.Name = "RemarkLabel"
        Me.RemarkLabel.RightToLeft = CType(resources.GetObject("RemarkLabel.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.RemarkLabel.Size = CType(resources.GetObject("RemarkLabel.Size"), System.Drawing.Size)
        Me.RemarkLabel.TabIndex = CType(resources.GetObject("RemarkLabel.TabIndex"), Integer)
        Me.RemarkLabel.Text = resources.GetString("RemarkLabel.Text")
        Me.RemarkLabel.TextAlign = CType(resources.GetObject("RemarkLabel.TextAlign"), System.Drawing.ContentAlignment)
        Me.RemarkLabel.Visible = CType(resources.GetObject("RemarkLabel.Visible"), Boolean)
        '
        'Method2Label
        '
        Me.Method2Label.AccessibleDescription = resources.GetString("Method2Label.AccessibleDescription")
        Me.Method2Label.AccessibleName = resources.GetString("Method2Label.AccessibleName")
        Me.Method2Label.Anchor = CType(resources.GetObject("Method2Label.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Method2Label.AutoSize = CType(resources.GetObject("Method2Label.AutoSize"), Boolean)
        Me.Method2Label.BackColor = System.Drawing.Color.Cyan
        Me.Method2Label.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Method2Label.Dock = CType(resources.GetObject("Method2Label.Dock"), System.Windows.Forms.DockStyle)
        Me.Method2Label.Enabled = CType(resources.GetObject("Method2Label.Enabled"), Boolean)
        Me.Method2Label.Font = CType(resources.GetObject("Method2Label.Font"), System.Drawing.Font)
        Me.Method2Label.Image = CType(resources.GetObject("Method2Label.Image"), System.Drawing.Image)
        Me.Method2Label.ImageAlign = CType(resources.GetObject("Method2Label.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Method2Label.ImageIndex = CType(resources.GetObject("Method2Label.ImageIndex"), Integer)
        Me.Method2Label.ImeMode = CType(resources.GetObject("Method2Label.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Method2Label.Location = CType(resources.GetObject("Method2Label.Location"), System.Drawing.Point)
        Me.Method2Label.Name = "Method2Label"
        Me.Method2Label.RightToLeft = CType(resources.GetObject("Method2Label.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Method2Label.Size = CType(resources.GetObject("Method2Label.Size"), System.Drawing.Size)
        Me.Method2Label.TabIndex = CType(resources.GetObject("Method2Label.TabIndex"), Integer)
        Me.Method2Label.Text = resources.GetString("Method2Label.Text")
        Me.Method2Label.TextAlign = CType(resources.GetObject("Method2Label.TextAlign"), System.Drawing.ContentAlignment)
        Me.Method2Label.Visible = CType(resources.GetObject("Method2Label.Visible"), Boolean)
        '
        'Method1Label
        '
        Me.Method1Label.AccessibleDescription = resources.GetString("Method1Label.AccessibleDescription")
        Me.Method1Label.AccessibleName = resources.GetString("Method1Label.AccessibleName")
        Me.Method1Label.Anchor = CType(resources.GetObject("Method1Label.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Method1Label.AutoSize = CType(resources.GetObject("Method1Label.AutoSize"), Boolean)
        Me.Method1Label.BackColor = System.Drawing.Color.Aqua
        Me.Method1Label.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Method1Label.Dock = CType(resources.GetObject("Method1Label.Dock"), System.Windows.Forms.DockStyle)
        Me.Method1Label.Enabled = CType(resources.GetObject("Method1Label.Enabled"), Boolean)
        Me.Method1Label.Font = CType(resources.GetObject("Method1Label.Font"), System.Drawing.Font)
        Me.Method1Label.Image = CType(resources.GetObject("Method1Label.Image"), System.Drawing.Image)
        Me.Method1Label.ImageAlign = CType(resources.GetObject("Method1Label.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Method1Label.ImageIndex = CType(resources.GetObject("Method1Label.ImageIndex"), Integer)
        Me.Method1Label.ImeMode = CType(resources.GetObject("Method1Label.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Method1Label.Location = CType(resources.GetObject("Method1Label.Location"), System.Drawing.Point)
        Me.Method1Label.Name = "Method1Label"
        Me.Method1Label.RightToLeft = CType(resources.GetObject("Method1Label.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Method1Label.Size = CType(resources.GetObject("Method1Label.Size"), System.Drawing.Size)
        Me.Method1Label.TabIndex = CType(resources.GetObject("Method1Label.TabIndex"), Integer)
        Me.Method1Label.Text = resources.GetString("Method1Label.Text")
        Me.Method1Label.TextAlign = CType(resources.GetObject("Method1Label.TextAlign"), System.Drawing.ContentAlignment)
        Me.Method1Label.Visible = CType(resources.GetObject("Method1Label.Visible"), Boolean)
        '
        'IntroLabel
        '
        Me.IntroLabel.AccessibleDescription = resources.GetString("IntroLabel.AccessibleDescription")
        Me.IntroLabel.AccessibleName = resources.GetString("IntroLabel.AccessibleName")
        Me.IntroLabel.Anchor = CType(resources.GetObject("IntroLabel.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.IntroLabel.AutoSize = CType(resources.GetObject("IntroLabel.AutoSize"), Boolean)
        Me.IntroLabel.BackColor = System.Drawing.Color.PaleGreen
        Me.IntroLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.IntroLabel.Dock = CType(resources.GetObject("IntroLabel.Dock"), System.Windows.Forms.DockStyle)
        Me.IntroLabel.Enabled = CType(resources.GetObject("IntroLabel.Enabled"), Boolean)
        Me.IntroLabel.Font = CType(resources.GetObject("IntroLabel.Font"), System.Drawing.Font)
        Me.IntroLabel.Image = CType(resources.GetObject("IntroLabel.Image"), System.Drawing.Image)
        Me.IntroLabel.ImageAlign = CType(resources.GetObject("IntroLabel.ImageAlign"), System.Drawing.ContentAlignment)
        Me.IntroLabel.ImageIndex = CType(resources.GetObject("IntroLabel.ImageIndex"), Integer)
        Me.IntroLabel.ImeMode = CType(resources.GetObject("IntroLabel.ImeMode"), System.Windows.Forms.ImeMode)
        Me.IntroLabel.Location = CType(resources.GetObject("IntroLabel.Location"), System.Drawing.Point)
        Me.IntroLabel.Name = "IntroLabel"
        Me.IntroLabel.RightToLeft = CType(resources.GetObject("IntroLabel.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.IntroLabel.Size = CType(resources.GetObject("IntroLabel.Size"), System.Drawing.Size)
        Me.IntroLabel.TabIndex = CType(resources.GetObject("IntroLabel.TabIndex"), Integer)
        Me.IntroLabel.Text = resources.GetString("IntroLabel.Text")
        Me.IntroLabel.TextAlign = CType(resources.GetObject("IntroLabel.TextAlign"), System.Drawing.ContentAlignment)
        Me.IntroLabel.Visible = CType(resources.GetObject("IntroLabel.Visible"), Boolean)
        '
        'frmImportData
        '
        Me.AccessibleDescription = resources.GetString("$this.AccessibleDescription")
        Me.AccessibleName = resources.GetString("$this.AccessibleName")
        Me.AutoScaleBaseSize = CType(resources.GetObject("$this.AutoScaleBaseSize"), System.Drawing.Size)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = CType(resources.GetObject("$this.ClientSize"), System.Drawing.Size)
        Me.Controls.Add(Me.ImportGroupBox)
        Me.Controls.Add(Me.ButtonCancel)
        Me.Controls.Add(Me.ButtonNext)
        Me.Controls.Add(Me.ButtonBack)
        Me.Controls.Add(Me.ButtonImport)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.MaximizeBox = False
        Me.MaximumSize = CType(resources.GetObject("$this.MaximumSize"), System.Drawing.Size)
        Me.MinimizeBox = False
        Me.MinimumSize = CType(resources.GetObject("$this.MinimumSize"), System.Drawing.Size)
        Me.Name = "frmImportData"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ShowInTaskbar = False
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        Me.ImportGroupBox.ResumeLayout(False)
        Me.Step2Panel.ResumeLayout(False)
        Me.Step1Panel.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.IntroductionPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
