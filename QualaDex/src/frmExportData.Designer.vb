Partial Public Class frmExportData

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
    Friend WithEvents BeginPanel As System.Windows.Forms.Panel
    Friend WithEvents IngRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents ReqRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents ButtonCancel As System.Windows.Forms.Button
    Friend WithEvents ButtonBack As System.Windows.Forms.Button
    Friend WithEvents ButtonNext As System.Windows.Forms.Button
    Friend WithEvents ButtonExport As System.Windows.Forms.Button
    Friend WithEvents ExportGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents CheckMenuItem As System.Windows.Forms.MenuItem
    Friend WithEvents UnCheckMenuItem As System.Windows.Forms.MenuItem
    Friend WithEvents CheckAllMenuItem As System.Windows.Forms.MenuItem
    Friend WithEvents UnCheckAllMenuItem As System.Windows.Forms.MenuItem
    Friend WithEvents ExportContextMenu As System.Windows.Forms.ContextMenu
    Friend WithEvents Step2Panel As System.Windows.Forms.Panel
    Friend WithEvents Step2Label As System.Windows.Forms.Label
    Friend WithEvents BeginLabel As System.Windows.Forms.Label
    Friend WithEvents BeginExportLabel As System.Windows.Forms.Label
    Friend WithEvents TotalItemsLabel As System.Windows.Forms.Label
    Friend WithEvents ExportListView As System.Windows.Forms.ListView
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmExportData))
        Me.ExportGroupBox = New System.Windows.Forms.GroupBox()
        Me.Step2Panel = New System.Windows.Forms.Panel()
        Me.ExportListView = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.TotalItemsLabel = New System.Windows.Forms.Label()
        Me.Step2Label = New System.Windows.Forms.Label()
        Me.BeginPanel = New System.Windows.Forms.Panel()
        Me.BeginLabel = New System.Windows.Forms.Label()
        Me.ReqRadioButton = New System.Windows.Forms.RadioButton()
        Me.IngRadioButton = New System.Windows.Forms.RadioButton()
        Me.BeginExportLabel = New System.Windows.Forms.Label()
        Me.ButtonBack = New System.Windows.Forms.Button()
        Me.ButtonNext = New System.Windows.Forms.Button()
        Me.ButtonCancel = New System.Windows.Forms.Button()
        Me.ButtonExport = New System.Windows.Forms.Button()
        Me.ExportContextMenu = New System.Windows.Forms.ContextMenu()
        Me.CheckMenuItem = New System.Windows.Forms.MenuItem()
        Me.UnCheckMenuItem = New System.Windows.Forms.MenuItem()
        Me.CheckAllMenuItem = New System.Windows.Forms.MenuItem()
        Me.UnCheckAllMenuItem = New System.Windows.Forms.MenuItem()
        Me.ExportGroupBox.SuspendLayout()
        Me.Step2Panel.SuspendLayout()
        Me.BeginPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'ExportGroupBox
        '
        Me.ExportGroupBox.AccessibleDescription = resources.GetString("ExportGroupBox.AccessibleDescription")
        Me.ExportGroupBox.AccessibleName = resources.GetString("ExportGroupBox.AccessibleName")
        Me.ExportGroupBox.Anchor = CType(resources.GetObject("ExportGroupBox.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ExportGroupBox.BackgroundImage = CType(resources.GetObject("ExportGroupBox.BackgroundImage"), System.Drawing.Image)
        Me.ExportGroupBox.Controls.Add(Me.Step2Panel)
        Me.ExportGroupBox.Controls.Add(Me.BeginPanel)
        Me.ExportGroupBox.Dock = CType(resources.GetObject("ExportGroupBox.Dock"), System.Windows.Forms.DockStyle)
        Me.ExportGroupBox.Enabled = CType(resources.GetObject("ExportGroupBox.Enabled"), Boolean)
        Me.ExportGroupBox.Font = CType(resources.GetObject("ExportGroupBox.Font"), System.Drawing.Font)
        Me.ExportGroupBox.ImeMode = CType(resources.GetObject("ExportGroupBox.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ExportGroupBox.Location = CType(resources.GetObject("ExportGroupBox.Location"), System.Drawing.Point)
        Me.ExportGroupBox.Name = "ExportGroupBox"
        Me.ExportGroupBox.RightToLeft = CType(resources.GetObject("ExportGroupBox.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ExportGroupBox.Size = CType(resources.GetObject("ExportGroupBox.Size"), System.Drawing.Size)
        Me.ExportGroupBox.TabIndex = CType(resources.GetObject("ExportGroupBox.TabIndex"), Integer)
        Me.ExportGroupBox.TabStop = False
        Me.ExportGroupBox.Text = resources.GetString("ExportGroupBox.Text")
        Me.ExportGroupBox.Visible = CType(resources.GetObject("ExportGroupBox.Visible"), Boolean)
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
        Me.Step2Panel.Controls.Add(Me.ExportListView)
        Me.Step2Panel.Controls.Add(Me.TotalItemsLabel)
        Me.Step2Panel.Controls.Add(Me.Step2Label)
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
        'ExportListView
        '
        Me.ExportListView.AccessibleDescription = resources.GetString("ExportListView.AccessibleDescription")
        Me.ExportListView.AccessibleName = resources.GetString("ExportListView.AccessibleName")
        Me.ExportListView.Alignment = CType(resources.GetObject("ExportListView.Alignment"), System.Windows.Forms.ListViewAlignment)
        Me.ExportListView.Anchor = CType(resources.GetObject("ExportListView.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ExportListView.BackgroundImage = CType(resources.GetObject("ExportListView.BackgroundImage"), System.Drawing.Image)
        Me.ExportListView.CheckBoxes = True
        Me.ExportListView.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2})
        Me.ExportListView.Dock = CType(resources.GetObject("ExportListView.Dock"), System.Windows.Forms.DockStyle)
        Me.ExportListView.Enabled = CType(resources.GetObject("ExportListView.Enabled"), Boolean)
        Me.ExportListView.Font = CType(resources.GetObject("ExportListView.Font"), System.Drawing.Font)
        Me.ExportListView.FullRowSelect = True
        Me.ExportListView.ImeMode = CType(resources.GetObject("ExportListView.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ExportListView.LabelWrap = CType(resources.GetObject("ExportListView.LabelWrap"), Boolean)
        Me.ExportListView.Location = CType(resources.GetObject("ExportListView.Location"), System.Drawing.Point)
        Me.ExportListView.MultiSelect = False
        Me.ExportListView.Name = "ExportListView"
        Me.ExportListView.RightToLeft = CType(resources.GetObject("ExportListView.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ExportListView.Size = CType(resources.GetObject("ExportListView.Size"), System.Drawing.Size)
        Me.ExportListView.SmallImageList = Me.ImageList1
        Me.ExportListView.TabIndex = CType(resources.GetObject("ExportListView.TabIndex"), Integer)
        Me.ExportListView.Text = resources.GetString("ExportListView.Text")
        Me.ExportListView.View = System.Windows.Forms.View.Details
        Me.ExportListView.Visible = CType(resources.GetObject("ExportListView.Visible"), Boolean)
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
        'ImageList1
        '
        Me.ImageList1.ImageSize = CType(resources.GetObject("ImageList1.ImageSize"), System.Drawing.Size)
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        '
        'TotalItemsLabel
        '
        Me.TotalItemsLabel.AccessibleDescription = resources.GetString("TotalItemsLabel.AccessibleDescription")
        Me.TotalItemsLabel.AccessibleName = resources.GetString("TotalItemsLabel.AccessibleName")
        Me.TotalItemsLabel.Anchor = CType(resources.GetObject("TotalItemsLabel.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TotalItemsLabel.AutoSize = CType(resources.GetObject("TotalItemsLabel.AutoSize"), Boolean)
        Me.TotalItemsLabel.BackColor = System.Drawing.Color.Khaki
        Me.TotalItemsLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TotalItemsLabel.Dock = CType(resources.GetObject("TotalItemsLabel.Dock"), System.Windows.Forms.DockStyle)
        Me.TotalItemsLabel.Enabled = CType(resources.GetObject("TotalItemsLabel.Enabled"), Boolean)
        Me.TotalItemsLabel.Font = CType(resources.GetObject("TotalItemsLabel.Font"), System.Drawing.Font)
        Me.TotalItemsLabel.Image = CType(resources.GetObject("TotalItemsLabel.Image"), System.Drawing.Image)
        Me.TotalItemsLabel.ImageAlign = CType(resources.GetObject("TotalItemsLabel.ImageAlign"), System.Drawing.ContentAlignment)
        Me.TotalItemsLabel.ImageIndex = CType(resources.GetObject("TotalItemsLabel.ImageIndex"), Integer)
        Me.TotalItemsLabel.ImeMode = CType(resources.GetObject("TotalItemsLabel.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TotalItemsLabel.Location = CType(resources.GetObject("TotalItemsLabel.Location"), System.Drawing.Point)
        Me.TotalItemsLabel.Name = "TotalItemsLabel"
        Me.TotalItemsLabel.RightToLeft = CType(resources.GetObject("TotalItemsLabel.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TotalItemsLabel.Size = CType(resources.GetObject("TotalItemsLabel.Size"), System.Drawing.Size)
        Me.TotalItemsLabel.TabIndex = CType(resources.GetObject("TotalItemsLabel.TabIndex"), Integer)
        Me.TotalItemsLabel.Text = resources.GetString("TotalItemsLabel.Text")
        Me.TotalItemsLabel.TextAlign = CType(resources.GetObject("TotalItemsLabel.TextAlign"), System.Drawing.ContentAlignment)
        Me.TotalItemsLabel.Visible = CType(resources.GetObject("TotalItemsLabel.Visible"), Boolean)
        '
        'Step2Label
        '
        Me.Step2Label.AccessibleDescription = resources.GetString("Step2Label.AccessibleDescription")
        Me.Step2Label.AccessibleName = resources.GetString("Step2Label.AccessibleName")
        Me.Step2Label.Anchor = CType(resources.GetObject("Step2Label.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Step2Label.AutoSize = CType(resources.GetObject("Step2Label.AutoSize"), Boolean)
        Me.Step2Label.Dock = CType(resources.GetObject("Step2Label.Dock"), System.Windows.Forms.DockStyle)
        Me.Step2Label.Enabled = CType(resources.GetObject("Step2Label.Enabled"), Boolean)
        Me.Step2Label.Font = CType(resources.GetObject("Step2Label.Font"), System.Drawing.Font)
        Me.Step2Label.Image = CType(resources.GetObject("Step2Label.Image"), System.Drawing.Image)
        Me.Step2Label.ImageAlign = CType(resources.GetObject("Step2Label.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Step2Label.ImageIndex = CType(resources.GetObject("Step2Label.ImageIndex"), Integer)
        Me.Step2Label.ImeMode = CType(resources.GetObject("Step2Label.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Step2Label.Location = CType(resources.GetObject("Step2Label.Location"), System.Drawing.Point)
        Me.Step2Label.Name = "Step2Label"
        Me.Step2Label.RightToLeft = CType(resources.GetObject("Step2Label.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Step2Label.Size = CType(resources.GetObject("Step2Label.Size"), System.Drawing.Size)
        Me.Step2Label.TabIndex = CType(resources.GetObject("Step2Label.TabIndex"), Integer)
        Me.Step2Label.Text = resources.GetString("Step2Label.Text")
        Me.Step2Label.TextAlign = CType(resources.GetObject("Step2Label.TextAlign"), System.Drawing.ContentAlignment)
        Me.Step2Label.Visible = CType(resources.GetObject("Step2Label.Visible"), Boolean)
        '
        'BeginPanel
        '
        Me.BeginPanel.AccessibleDescription = resources.GetString("BeginPanel.AccessibleDescription")
        Me.BeginPanel.AccessibleName = resources.GetString("BeginPanel.AccessibleName")
        Me.BeginPanel.Anchor = CType(resources.GetObject("BeginPanel.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.BeginPanel.AutoScroll = CType(resources.GetObject("BeginPanel.AutoScroll"), Boolean)
        Me.BeginPanel.AutoScrollMargin = CType(resources.GetObject("BeginPanel.AutoScrollMargin"), System.Drawing.Size)
        Me.BeginPanel.AutoScrollMinSize = CType(resources.GetObject("BeginPanel.AutoScrollMinSize"), System.Drawing.Size)
        Me.BeginPanel.BackgroundImage = CType(resources.GetObject("BeginPanel.BackgroundImage"), System.Drawing.Image)
        Me.BeginPanel.Controls.Add(Me.BeginLabel)
        Me.BeginPanel.Controls.Add(Me.ReqRadioButton)
        Me.BeginPanel.Controls.Add(Me.IngRadioButton)
        Me.BeginPanel.Controls.Add(Me.BeginExportLabel)
        Me.BeginPanel.Dock = CType(resources.GetObject("BeginPanel.Dock"), System.Windows.Forms.DockStyle)
        Me.BeginPanel.Enabled = CType(resources.GetObject("BeginPanel.Enabled"), Boolean)
        Me.BeginPanel.Font = CType(resources.GetObject("BeginPanel.Font"), System.Drawing.Font)
        Me.BeginPanel.ImeMode = CType(resources.GetObject("BeginPanel.ImeMode"), System.Windows.Forms.ImeMode)
        Me.BeginPanel.Location = CType(resources.GetObject("BeginPanel.Location"), System.Drawing.Point)
        Me.BeginPanel.Name = "BeginPanel"
        Me.BeginPanel.RightToLeft = CType(resources.GetObject("BeginPanel.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.BeginPanel.Size = CType(resources.GetObject("BeginPanel.Size"), System.Drawing.Size)
        Me.BeginPanel.TabIndex = CType(resources.GetObject("BeginPanel.TabIndex"), Integer)
        Me.BeginPanel.Text = resources.GetString("BeginPanel.Text")
        Me.BeginPanel.Visible = CType(resources.GetObject("BeginPanel.Visible"), Boolean)
        '
        'BeginLabel
        '
        Me.BeginLabel.AccessibleDescription = resources.GetString("BeginLabel.AccessibleDescription")
        Me.BeginLabel.AccessibleName = resources.GetString("BeginLabel.AccessibleName")
        Me.BeginLabel.Anchor = CType(resources.GetObject("BeginLabel.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.BeginLabel.AutoSize = CType(resources.GetObject("BeginLabel.AutoSize"), Boolean)
        Me.BeginLabel.BackColor = System.Drawing.Color.Yellow
        Me.BeginLabel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BeginLabel.Dock = CType(resources.GetObject("BeginLabel.Dock"), System.Windows.Forms.DockStyle)
        Me.BeginLabel.Enabled = CType(resources.GetObject("BeginLabel.Enabled"), Boolean)
        Me.BeginLabel.Font = CType(resources.GetObject("BeginLabel.Font"), System.Drawing.Font)
        Me.BeginLabel.Image = CType(resources.GetObject("BeginLabel.Image"), System.Drawing.Image)
        Me.BeginLabel.ImageAlign = CType(resources.GetObject("BeginLabel.ImageAlign"), System.Drawing.ContentAlignment)
        Me.BeginLabel.ImageIndex = CType(resources.GetObject("BeginLabel.ImageIndex"), Integer)
        Me.BeginLabel.ImeMode = CType(resources.GetObject("BeginLabel.ImeMode"), System.Windows.Forms.ImeMode)
        Me.BeginLabel.Location = CType(resources.GetObject("BeginLabel.Location"), System.Drawing.Point)
        Me.BeginLabel.Name = "BeginLabel"
        Me.BeginLabel.RightToLeft = CType(resources.GetObject("BeginLabel.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.BeginLabel.Size = CType(resources.GetObject("BeginLabel.Size"), System.Drawing.Size)
        Me.BeginLabel.TabIndex = CType(resources.GetObject("BeginLabel.TabIndex"), Integer)
        Me.BeginLabel.Text = resources.GetString("BeginLabel.Text")
        Me.BeginLabel.TextAlign = CType(resources.GetObject("BeginLabel.TextAlign"), System.Drawing.ContentAlignment)
        Me.BeginLabel.Visible = CType(resources.GetObject("BeginLabel.Visible"), Boolean)
        '
        'ReqRadioButton
        '
        Me.ReqRadioButton.AccessibleDescription = resources.GetString("ReqRadioButton.AccessibleDescription")
        Me.ReqRadioButton.AccessibleName = resources.GetString("ReqRadioButton.AccessibleName")
        Me.ReqRadioButton.Anchor = CType(resources.GetObject("ReqRadioButton.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ReqRadioButton.Appearance = CType(resources.GetObject("ReqRadioButton.Appearance"), System.Windows.Forms.Appearance)
        Me.ReqRadioButton.BackgroundImage = CType(resources.GetObject("ReqRadioButton.BackgroundImage"), System.Drawing.Image)
        Me.ReqRadioButton.CheckAlign = CType(resources.GetObject("ReqRadioButton.CheckAlign"), System.Drawing.ContentAlignment)
        Me.ReqRadioButton.Dock = CType(resources.GetObject("ReqRadioButton.Dock"), System.Windows.Forms.DockStyle)
        Me.ReqRadioButton.Enabled = CType(resources.GetObject("ReqRadioButton.Enabled"), Boolean)
        Me.ReqRadioButton.FlatStyle = CType(resources.GetObject("ReqRadioButton.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.ReqRadioButton.Font = CType(resources.GetObject("ReqRadioButton.Font"), System.Drawing.Font)
        Me.ReqRadioButton.Image = CType(resources.GetObject("ReqRadioButton.Image"), System.Drawing.Image)
        Me.ReqRadioButton.ImageAlign = CType(resources.GetObject("ReqRadioButton.ImageAlign"), System.Drawing.ContentAlignment)
        Me.ReqRadioButton.ImageIndex = CType(resources.GetObject("ReqRadioButton.ImageIndex"), Integer)
        Me.ReqRadioButton.ImeMode = CType(resources.GetObject("ReqRadioButton.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ReqRadioButton.Location = CType(resources.GetObject("ReqRadioButton.Location"), System.Drawing.Point)
        Me.ReqRadioButton.Name = "ReqRadioButton"
        Me.ReqRadioButton.RightToLeft = CType(resources.GetObject("ReqRadioButton.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ReqRadioButton.Size = CType(resources.GetObject("ReqRadioButton.Size"), System.Drawing.Size)
        Me.ReqRadioButton.TabIndex = CType(resources.GetObject("ReqRadioButton.TabIndex"), Integer)
        Me.ReqRadioButton.Text = resources.GetString("ReqRadioButton.Text")
        Me.ReqRadioButton.TextAlign = CType(resources.GetObject("ReqRadioButton.TextAlign"), System.Drawing.ContentAlignment)
        Me.ReqRadioButton.Visible = CType(resources.GetObject("ReqRadioButton.Visible"), Boolean)
        '
        'IngRadioButton
        '
        Me.IngRadioButton.AccessibleDescription = resources.GetString("IngRadioButton.AccessibleDescription")
        Me.IngRadioButton.AccessibleName = resources.GetString("IngRadioButton.AccessibleName")
        Me.IngRadioButton.Anchor = CType(resources.GetObject("IngRadioButton.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.IngRadioButton.Appearance = CType(resources.GetObject("IngRadioButton.Appearance"), System.Windows.Forms.Appearance)
        Me.IngRadioButton.BackgroundImage = CType(resources.GetObject("IngRadioButton.BackgroundImage"), System.Drawing.Image)
        Me.IngRadioButton.CheckAlign = CType(resources.GetObject("IngRadioButton.CheckAlign"), System.Drawing.ContentAlignment)
        Me.IngRadioButton.Checked = True
        Me.IngRadioButton.Dock = CType(resources.GetObject("IngRadioButton.Dock"), System.Windows.Forms.DockStyle)
        Me.IngRadioButton.Enabled = CType(resources.GetObject("IngRadioButton.Enabled"), Boolean)
        Me.IngRadioButton.FlatStyle = CType(resources.GetObject("IngRadioButton.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.IngRadioButton.Font = CType(resources.GetObject("IngRadioButton.Font"), System.Drawing.Font)
        Me.IngRadioButton.Image = CType(resources.GetObject("IngRadioButton.Image"), System.Drawing.Image)
        Me.IngRadioButton.ImageAlign = CType(resources.GetObject("IngRadioButton.ImageAlign"), System.Drawing.ContentAlignment)
        Me.IngRadioButton.ImageIndex = CType(resources.GetObject("IngRadioButton.ImageIndex"), Integer)
        Me.IngRadioButton.ImeMode = CType(resources.GetObject("IngRadioButton.ImeMode"), System.Windows.Forms.ImeMode)
        Me.IngRadioButton.Location = CType(resources.GetObject("IngRadioButton.Location"), System.Drawing.Point)
        Me.IngRadioButton.Name = "IngRadioButton"
        Me.IngRadioButton.RightToLeft = CType(resources.GetObject("IngRadioButton.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.IngRadioButton.Size = CType(resources.GetObject("IngRadioButton.Size"), System.Drawing.Size)
        Me.IngRadioButton.TabIndex = CType(resources.GetObject("IngRadioButton.TabIndex"), Integer)
        Me.IngRadioButton.TabStop = True
        Me.IngRadioButton.Text = resources.GetString("IngRadioButton.Text")
        Me.IngRadioButton.TextAlign = CType(resources.GetObject("IngRadioButton.TextAlign"), System.Drawing.ContentAlignment)
        Me.IngRadioButton.Visible = CType(resources.GetObject("IngRadioButton.Visible"), Boolean)
        '
        'BeginExportLabel
        '
        Me.BeginExportLabel.AccessibleDescription = resources.GetString("BeginExportLabel.AccessibleDescription")
        Me.BeginExportLabel.AccessibleName = resources.GetString("BeginExportLabel.AccessibleName")
        Me.BeginExportLabel.Anchor = CType(resources.GetObject("BeginExportLabel.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.BeginExportLabel.AutoSize = CType(resources.GetObject("BeginExportLabel.AutoSize"), Boolean)
        Me.BeginExportLabel.Dock = CType(resources.GetObject("BeginExportLabel.Dock"), System.Windows.Forms.DockStyle)
        Me.BeginExportLabel.Enabled = CType(resources.GetObject("BeginExportLabel.Enabled"), Boolean)
        Me.BeginExportLabel.Font = CType(resources.GetObject("BeginExportLabel.Font"), System.Drawing.Font)
        Me.BeginExportLabel.Image = CType(resources.GetObject("BeginExportLabel.Image"), System.Drawing.Image)
        Me.BeginExportLabel.ImageAlign = CType(resources.GetObject("BeginExportLabel.ImageAlign"), System.Drawing.ContentAlignment)
        Me.BeginExportLabel.ImageIndex = CType(resources.GetObject("BeginExportLabel.ImageIndex"), Integer)
        Me.BeginExportLabel.ImeMode = CType(resources.GetObject("BeginExportLabel.ImeMode"), System.Windows.Forms.ImeMode)
        Me.BeginExportLabel.Location = CType(resources.GetObject("BeginExportLabel.Location"), System.Drawing.Point)
        Me.BeginExportLabel.Name = "BeginExportLabel"
        Me.BeginExportLabel.RightToLeft = CType(resources.GetObject("BeginExportLabel.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.BeginExportLabel.Size = CType(resources.GetObject("BeginExportLabel.Size"), System.Drawing.Size)
        Me.BeginExportLabel.TabIndex = CType(resources.GetObject("BeginExportLabel.TabIndex"), Integer)
        Me.BeginExportLabel.Text = resources.GetString("BeginExportLabel.Text")
        Me.BeginExportLabel.TextAlign = CType(resources.GetObject("BeginExportLabel.TextAlign"), System.Drawing.ContentAlignment)
        Me.BeginExportLabel.Visible = CType(resources.GetObject("BeginExportLabel.Visible"), Boolean)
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
        'ButtonExport
        '
        Me.ButtonExport.AccessibleDescription = resources.GetString("ButtonExport.AccessibleDescription")
        Me.ButtonExport.AccessibleName = resources.GetString("ButtonExport.AccessibleName")
        Me.ButtonExport.Anchor = CType(resources.GetObject("ButtonExport.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ButtonExport.BackColor = System.Drawing.Color.PaleGreen
        Me.ButtonExport.BackgroundImage = CType(resources.GetObject("ButtonExport.BackgroundImage"), System.Drawing.Image)
        Me.ButtonExport.Dock = CType(resources.GetObject("ButtonExport.Dock"), System.Windows.Forms.DockStyle)
        Me.ButtonExport.Enabled = CType(resources.GetObject("ButtonExport.Enabled"), Boolean)
        Me.ButtonExport.FlatStyle = CType(resources.GetObject("ButtonExport.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.ButtonExport.Font = CType(resources.GetObject("ButtonExport.Font"), System.Drawing.Font)
        Me.ButtonExport.Image = CType(resources.GetObject("ButtonExport.Image"), System.Drawing.Image)
        Me.ButtonExport.ImageAlign = CType(resources.GetObject("ButtonExport.ImageAlign"), System.Drawing.ContentAlignment)
        Me.ButtonExport.ImageIndex = CType(resources.GetObject("ButtonExport.ImageIndex"), Integer)
        Me.ButtonExport.ImeMode = CType(resources.GetObject("ButtonExport.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ButtonExport.Location = CType(resources.GetObject("ButtonExport.Location"), System.Drawing.Point)
        Me.ButtonExport.Name = "ButtonExport"
        Me.ButtonExport.RightToLeft = CType(resources.GetObject("ButtonExport.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ButtonExport.Size = CType(resources.GetObject("ButtonExport.Size"), System.Drawing.Size)
        Me.ButtonExport.TabIndex = CType(resources.GetObject("ButtonExport.TabIndex"), Integer)
        Me.ButtonExport.Text = resources.GetString("ButtonExport.Text")
        Me.ButtonExport.TextAlign = CType(resources.GetObject("ButtonExport.TextAlign"), System.Drawing.ContentAlignment)
        Me.ButtonExport.Visible = CType(resources.GetObject("ButtonExport.Visible"), Boolean)
        '
        'ExportContextMenu
        '
        Me.ExportContextMenu.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.CheckMenuItem, Me.UnCheckMenuItem, Me.CheckAllMenuItem, Me.UnCheckAllMenuItem})
        Me.ExportContextMenu.RightToLeft = CType(resources.GetObject("ExportContextMenu.RightToLeft"), System.Windows.Forms.RightToLeft)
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
        'frmExportData
        '
        Me.AccessibleDescription = resources.GetString("$this.AccessibleDescription")
        Me.AccessibleName = resources.GetString("$this.AccessibleName")
        Me.AutoScaleBaseSize = CType(resources.GetObject("$this.AutoScaleBaseSize"), System.Drawing.Size)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = CType(resources.GetObject("$this.ClientSize"), System.Drawing.Size)
        Me.Controls.Add(Me.ButtonCancel)
        Me.Controls.Add(Me.ButtonNext)
        Me.Controls.Add(Me.ButtonBack)
        Me.Controls.Add(Me.ExportGroupBox)
        Me.Controls.Add(Me.ButtonExport)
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
        Me.Name = "frmExportData"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ShowInTaskbar = False
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        Me.ExportGroupBox.ResumeLayout(False)
        Me.Step2Panel.ResumeLayout(False)
        Me.BeginPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
