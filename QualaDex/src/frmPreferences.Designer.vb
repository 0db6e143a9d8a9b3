#Region " Options / Imports "
Option Strict On
Option Explicit On 
#End Region

Partial Public Class frmPreferences
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmPreferences))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.NormalColorPicker = New LaMarvin.Windows.Forms.ColorPicker
        Me.Label4 = New System.Windows.Forms.Label
        Me.GreatMaxColorPicker = New LaMarvin.Windows.Forms.ColorPicker
        Me.LessMinColorPicker = New LaMarvin.Windows.Forms.ColorPicker
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.CalculationBasisComboBox = New System.Windows.Forms.ComboBox
        Me.SuggestedConditionRadioButton = New System.Windows.Forms.RadioButton
        Me.MinMaxConditionRadioButton = New System.Windows.Forms.RadioButton
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.BatchSizeTextBox = New System.Windows.Forms.TextBox
        Me.PreferencesTab = New System.Windows.Forms.TabControl
        Me.OwnerTabPage = New System.Windows.Forms.TabPage
        Me.NoteTextBox = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.FaxTextBox = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.PhoneTextBox = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.ZipCodeTextBox = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.ProvinceTextBox = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.AddressTextBox = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.NameTextBox = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.DataTabPage = New System.Windows.Forms.TabPage
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.AutoBackupCheckBox = New System.Windows.Forms.CheckBox
        Me.AutoBackupGroupBox = New System.Windows.Forms.GroupBox
        Me.ScheduleComboBox = New System.Windows.Forms.ComboBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.BackupCopiesUpDownNumeric = New System.Windows.Forms.NumericUpDown
        Me.Label17 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.BackupPathButton = New System.Windows.Forms.Button
        Me.BackupPathTextBox = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.ExportPathButton = New System.Windows.Forms.Button
        Me.ExportPathTextBox = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.DataPathButton = New System.Windows.Forms.Button
        Me.DataPathTextBox = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.ConfigTabPage = New System.Windows.Forms.TabPage
        Me.Label18 = New System.Windows.Forms.Label
        Me.DecimalNumberTextBox = New System.Windows.Forms.TextBox
        Me.OkButton = New System.Windows.Forms.Button
        Me.CloseButton = New System.Windows.Forms.Button
        Me.StartTimer = New System.Windows.Forms.Timer(Me.components)
        Me.ExitTimer = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.PreferencesTab.SuspendLayout()
        Me.OwnerTabPage.SuspendLayout()
        Me.DataTabPage.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.AutoBackupGroupBox.SuspendLayout()
        CType(Me.BackupCopiesUpDownNumeric, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.ConfigTabPage.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.AccessibleDescription = resources.GetString("GroupBox1.AccessibleDescription")
        Me.GroupBox1.AccessibleName = resources.GetString("GroupBox1.AccessibleName")
        Me.GroupBox1.Anchor = CType(resources.GetObject("GroupBox1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.BackgroundImage = CType(resources.GetObject("GroupBox1.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox1.Controls.Add(Me.NormalColorPicker)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.GreatMaxColorPicker)
        Me.GroupBox1.Controls.Add(Me.LessMinColorPicker)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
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
        'NormalColorPicker
        '
        Me.NormalColorPicker.AccessibleDescription = resources.GetString("NormalColorPicker.AccessibleDescription")
        Me.NormalColorPicker.AccessibleName = resources.GetString("NormalColorPicker.AccessibleName")
        Me.NormalColorPicker.Anchor = CType(resources.GetObject("NormalColorPicker.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.NormalColorPicker.Appearance = LaMarvin.Windows.Forms.ColorPicker.ColorPickerAppearance.EditBox
        Me.NormalColorPicker.BackgroundImage = CType(resources.GetObject("NormalColorPicker.BackgroundImage"), System.Drawing.Image)
        Me.NormalColorPicker.Color = System.Drawing.Color.White
        Me.NormalColorPicker.Dock = CType(resources.GetObject("NormalColorPicker.Dock"), System.Windows.Forms.DockStyle)
        Me.NormalColorPicker.Enabled = CType(resources.GetObject("NormalColorPicker.Enabled"), Boolean)
        Me.NormalColorPicker.Font = CType(resources.GetObject("NormalColorPicker.Font"), System.Drawing.Font)
        Me.NormalColorPicker.ImeMode = CType(resources.GetObject("NormalColorPicker.ImeMode"), System.Windows.Forms.ImeMode)
        Me.NormalColorPicker.Location = CType(resources.GetObject("NormalColorPicker.Location"), System.Drawing.Point)
        Me.NormalColorPicker.Name = "NormalColorPicker"
        Me.NormalColorPicker.RightToLeft = CType(resources.GetObject("NormalColorPicker.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.NormalColorPicker.Size = CType(resources.GetObject("NormalColorPicker.Size"), System.Drawing.Size)
        Me.NormalColorPicker.TabIndex = CType(resources.GetObject("NormalColorPicker.TabIndex"), Integer)
        Me.NormalColorPicker.Text = resources.GetString("NormalColorPicker.Text")
        Me.NormalColorPicker.Visible = CType(resources.GetObject("NormalColorPicker.Visible"), Boolean)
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
        'GreatMaxColorPicker
        '
        Me.GreatMaxColorPicker.AccessibleDescription = resources.GetString("GreatMaxColorPicker.AccessibleDescription")
        Me.GreatMaxColorPicker.AccessibleName = resources.GetString("GreatMaxColorPicker.AccessibleName")
        Me.GreatMaxColorPicker.Anchor = CType(resources.GetObject("GreatMaxColorPicker.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GreatMaxColorPicker.Appearance = LaMarvin.Windows.Forms.ColorPicker.ColorPickerAppearance.EditBox
        Me.GreatMaxColorPicker.BackgroundImage = CType(resources.GetObject("GreatMaxColorPicker.BackgroundImage"), System.Drawing.Image)
        Me.GreatMaxColorPicker.Color = System.Drawing.Color.Red
        Me.GreatMaxColorPicker.Dock = CType(resources.GetObject("GreatMaxColorPicker.Dock"), System.Windows.Forms.DockStyle)
        Me.GreatMaxColorPicker.Enabled = CType(resources.GetObject("GreatMaxColorPicker.Enabled"), Boolean)
        Me.GreatMaxColorPicker.Font = CType(resources.GetObject("GreatMaxColorPicker.Font"), System.Drawing.Font)
        Me.GreatMaxColorPicker.ImeMode = CType(resources.GetObject("GreatMaxColorPicker.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GreatMaxColorPicker.Location = CType(resources.GetObject("GreatMaxColorPicker.Location"), System.Drawing.Point)
        Me.GreatMaxColorPicker.Name = "GreatMaxColorPicker"
        Me.GreatMaxColorPicker.RightToLeft = CType(resources.GetObject("GreatMaxColorPicker.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GreatMaxColorPicker.Size = CType(resources.GetObject("GreatMaxColorPicker.Size"), System.Drawing.Size)
        Me.GreatMaxColorPicker.TabIndex = CType(resources.GetObject("GreatMaxColorPicker.TabIndex"), Integer)
        Me.GreatMaxColorPicker.Text = resources.GetString("GreatMaxColorPicker.Text")
        Me.GreatMaxColorPicker.Visible = CType(resources.GetObject("GreatMaxColorPicker.Visible"), Boolean)
        '
        'LessMinColorPicker
        '
        Me.LessMinColorPicker.AccessibleDescription = resources.GetString("LessMinColorPicker.AccessibleDescription")
        Me.LessMinColorPicker.AccessibleName = resources.GetString("LessMinColorPicker.AccessibleName")
        Me.LessMinColorPicker.Anchor = CType(resources.GetObject("LessMinColorPicker.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LessMinColorPicker.Appearance = LaMarvin.Windows.Forms.ColorPicker.ColorPickerAppearance.EditBox
        Me.LessMinColorPicker.BackgroundImage = CType(resources.GetObject("LessMinColorPicker.BackgroundImage"), System.Drawing.Image)
        Me.LessMinColorPicker.Color = System.Drawing.Color.Yellow
        Me.LessMinColorPicker.Dock = CType(resources.GetObject("LessMinColorPicker.Dock"), System.Windows.Forms.DockStyle)
        Me.LessMinColorPicker.Enabled = CType(resources.GetObject("LessMinColorPicker.Enabled"), Boolean)
        Me.LessMinColorPicker.Font = CType(resources.GetObject("LessMinColorPicker.Font"), System.Drawing.Font)
        Me.LessMinColorPicker.ImeMode = CType(resources.GetObject("LessMinColorPicker.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LessMinColorPicker.Location = CType(resources.GetObject("LessMinColorPicker.Location"), System.Drawing.Point)
        Me.LessMinColorPicker.Name = "LessMinColorPicker"
        Me.LessMinColorPicker.RightToLeft = CType(resources.GetObject("LessMinColorPicker.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LessMinColorPicker.Size = CType(resources.GetObject("LessMinColorPicker.Size"), System.Drawing.Size)
        Me.LessMinColorPicker.TabIndex = CType(resources.GetObject("LessMinColorPicker.TabIndex"), Integer)
        Me.LessMinColorPicker.Text = resources.GetString("LessMinColorPicker.Text")
        Me.LessMinColorPicker.Visible = CType(resources.GetObject("LessMinColorPicker.Visible"), Boolean)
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
        'GroupBox2
        '
        Me.GroupBox2.AccessibleDescription = resources.GetString("GroupBox2.AccessibleDescription")
        Me.GroupBox2.AccessibleName = resources.GetString("GroupBox2.AccessibleName")
        Me.GroupBox2.Anchor = CType(resources.GetObject("GroupBox2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.BackgroundImage = CType(resources.GetObject("GroupBox2.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox2.Controls.Add(Me.CalculationBasisComboBox)
        Me.GroupBox2.Controls.Add(Me.SuggestedConditionRadioButton)
        Me.GroupBox2.Controls.Add(Me.MinMaxConditionRadioButton)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Dock = CType(resources.GetObject("GroupBox2.Dock"), System.Windows.Forms.DockStyle)
        Me.GroupBox2.Enabled = CType(resources.GetObject("GroupBox2.Enabled"), Boolean)
        Me.GroupBox2.Font = CType(resources.GetObject("GroupBox2.Font"), System.Drawing.Font)
        Me.GroupBox2.ImeMode = CType(resources.GetObject("GroupBox2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GroupBox2.Location = CType(resources.GetObject("GroupBox2.Location"), System.Drawing.Point)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.RightToLeft = CType(resources.GetObject("GroupBox2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GroupBox2.Size = CType(resources.GetObject("GroupBox2.Size"), System.Drawing.Size)
        Me.GroupBox2.TabIndex = CType(resources.GetObject("GroupBox2.TabIndex"), Integer)
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = resources.GetString("GroupBox2.Text")
        Me.GroupBox2.Visible = CType(resources.GetObject("GroupBox2.Visible"), Boolean)
        '
        'CalculationBasisComboBox
        '
        Me.CalculationBasisComboBox.AccessibleDescription = resources.GetString("CalculationBasisComboBox.AccessibleDescription")
        Me.CalculationBasisComboBox.AccessibleName = resources.GetString("CalculationBasisComboBox.AccessibleName")
        Me.CalculationBasisComboBox.Anchor = CType(resources.GetObject("CalculationBasisComboBox.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CalculationBasisComboBox.BackgroundImage = CType(resources.GetObject("CalculationBasisComboBox.BackgroundImage"), System.Drawing.Image)
        Me.CalculationBasisComboBox.Dock = CType(resources.GetObject("CalculationBasisComboBox.Dock"), System.Windows.Forms.DockStyle)
        Me.CalculationBasisComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CalculationBasisComboBox.Enabled = CType(resources.GetObject("CalculationBasisComboBox.Enabled"), Boolean)
        Me.CalculationBasisComboBox.Font = CType(resources.GetObject("CalculationBasisComboBox.Font"), System.Drawing.Font)
        Me.CalculationBasisComboBox.ImeMode = CType(resources.GetObject("CalculationBasisComboBox.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CalculationBasisComboBox.IntegralHeight = CType(resources.GetObject("CalculationBasisComboBox.IntegralHeight"), Boolean)
        Me.CalculationBasisComboBox.ItemHeight = CType(resources.GetObject("CalculationBasisComboBox.ItemHeight"), Integer)
        Me.CalculationBasisComboBox.Items.AddRange(New Object() {resources.GetString("CalculationBasisComboBox.Items"), resources.GetString("CalculationBasisComboBox.Items1")})
        Me.CalculationBasisComboBox.Location = CType(resources.GetObject("CalculationBasisComboBox.Location"), System.Drawing.Point)
        Me.CalculationBasisComboBox.MaxDropDownItems = CType(resources.GetObject("CalculationBasisComboBox.MaxDropDownItems"), Integer)
        Me.CalculationBasisComboBox.MaxLength = CType(resources.GetObject("CalculationBasisComboBox.MaxLength"), Integer)
        Me.CalculationBasisComboBox.Name = "CalculationBasisComboBox"
        Me.CalculationBasisComboBox.RightToLeft = CType(resources.GetObject("CalculationBasisComboBox.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CalculationBasisComboBox.Size = CType(resources.GetObject("CalculationBasisComboBox.Size"), System.Drawing.Size)
        Me.CalculationBasisComboBox.TabIndex = CType(resources.GetObject("CalculationBasisComboBox.TabIndex"), Integer)
        Me.CalculationBasisComboBox.Text = resources.GetString("CalculationBasisComboBox.Text")
        Me.CalculationBasisComboBox.Visible = CType(resources.GetObject("CalculationBasisComboBox.Visible"), Boolean)
        '
        'SuggestedConditionRadioButton
        '
        Me.SuggestedConditionRadioButton.AccessibleDescription = resources.GetString("SuggestedConditionRadioButton.AccessibleDescription")
        Me.SuggestedConditionRadioButton.AccessibleName = resources.GetString("SuggestedConditionRadioButton.AccessibleName")
        Me.SuggestedConditionRadioButton.Anchor = CType(resources.GetObject("SuggestedConditionRadioButton.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.SuggestedConditionRadioButton.Appearance = CType(resources.GetObject("SuggestedConditionRadioButton.Appearance"), System.Windows.Forms.Appearance)
        Me.SuggestedConditionRadioButton.BackgroundImage = CType(resources.GetObject("SuggestedConditionRadioButton.BackgroundImage"), System.Drawing.Image)
        Me.SuggestedConditionRadioButton.CheckAlign = CType(resources.GetObject("SuggestedConditionRadioButton.CheckAlign"), System.Drawing.ContentAlignment)
        Me.SuggestedConditionRadioButton.Dock = CType(resources.GetObject("SuggestedConditionRadioButton.Dock"), System.Windows.Forms.DockStyle)
        Me.SuggestedConditionRadioButton.Enabled = CType(resources.GetObject("SuggestedConditionRadioButton.Enabled"), Boolean)
        Me.SuggestedConditionRadioButton.FlatStyle = CType(resources.GetObject("SuggestedConditionRadioButton.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.SuggestedConditionRadioButton.Font = CType(resources.GetObject("SuggestedConditionRadioButton.Font"), System.Drawing.Font)
        Me.SuggestedConditionRadioButton.Image = CType(resources.GetObject("SuggestedConditionRadioButton.Image"), System.Drawing.Image)
        Me.SuggestedConditionRadioButton.ImageAlign = CType(resources.GetObject("SuggestedConditionRadioButton.ImageAlign"), System.Drawing.ContentAlignment)
        Me.SuggestedConditionRadioButton.ImageIndex = CType(resources.GetObject("SuggestedConditionRadioButton.ImageIndex"), Integer)
        Me.SuggestedConditionRadioButton.ImeMode = CType(resources.GetObject("SuggestedConditionRadioButton.ImeMode"), System.Windows.Forms.ImeMode)
        Me.SuggestedConditionRadioButton.Location = CType(resources.GetObject("SuggestedConditionRadioButton.Location"), System.Drawing.Point)
        Me.SuggestedConditionRadioButton.Name = "SuggestedConditionRadioButton"
        Me.SuggestedConditionRadioButton.RightToLeft = CType(resources.GetObject("SuggestedConditionRadioButton.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.SuggestedConditionRadioButton.Size = CType(resources.GetObject("SuggestedConditionRadioButton.Size"), System.Drawing.Size)
        Me.SuggestedConditionRadioButton.TabIndex = CType(resources.GetObject("SuggestedConditionRadioButton.TabIndex"), Integer)
        Me.SuggestedConditionRadioButton.Text = resources.GetString("SuggestedConditionRadioButton.Text")
        Me.SuggestedConditionRadioButton.TextAlign = CType(resources.GetObject("SuggestedConditionRadioButton.TextAlign"), System.Drawing.ContentAlignment)
        Me.SuggestedConditionRadioButton.Visible = CType(resources.GetObject("SuggestedConditionRadioButton.Visible"), Boolean)
        '
        'MinMaxConditionRadioButton
        '
        Me.MinMaxConditionRadioButton.AccessibleDescription = resources.GetString("MinMaxConditionRadioButton.AccessibleDescription")
        Me.MinMaxConditionRadioButton.AccessibleName = resources.GetString("MinMaxConditionRadioButton.AccessibleName")
        Me.MinMaxConditionRadioButton.Anchor = CType(resources.GetObject("MinMaxConditionRadioButton.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.MinMaxConditionRadioButton.Appearance = CType(resources.GetObject("MinMaxConditionRadioButton.Appearance"), System.Windows.Forms.Appearance)
        Me.MinMaxConditionRadioButton.BackgroundImage = CType(resources.GetObject("MinMaxConditionRadioButton.BackgroundImage"), System.Drawing.Image)
        Me.MinMaxConditionRadioButton.CheckAlign = CType(resources.GetObject("MinMaxConditionRadioButton.CheckAlign"), System.Drawing.ContentAlignment)
        Me.MinMaxConditionRadioButton.Checked = True
        Me.MinMaxConditionRadioButton.Dock = CType(resources.GetObject("MinMaxConditionRadioButton.Dock"), System.Windows.Forms.DockStyle)
        Me.MinMaxConditionRadioButton.Enabled = CType(resources.GetObject("MinMaxConditionRadioButton.Enabled"), Boolean)
        Me.MinMaxConditionRadioButton.FlatStyle = CType(resources.GetObject("MinMaxConditionRadioButton.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.MinMaxConditionRadioButton.Font = CType(resources.GetObject("MinMaxConditionRadioButton.Font"), System.Drawing.Font)
        Me.MinMaxConditionRadioButton.Image = CType(resources.GetObject("MinMaxConditionRadioButton.Image"), System.Drawing.Image)
        Me.MinMaxConditionRadioButton.ImageAlign = CType(resources.GetObject("MinMaxConditionRadioButton.ImageAlign"), System.Drawing.ContentAlignment)
        Me.MinMaxConditionRadioButton.ImageIndex = CType(resources.GetObject("MinMaxConditionRadioButton.ImageIndex"), Integer)
        Me.MinMaxConditionRadioButton.ImeMode = CType(resources.GetObject("MinMaxConditionRadioButton.ImeMode"), System.Windows.Forms.ImeMode)
        Me.MinMaxConditionRadioButton.Location = CType(resources.GetObject("MinMaxConditionRadioButton.Location"), System.Drawing.Point)
        Me.MinMaxConditionRadioButton.Name = "MinMaxConditionRadioButton"
        Me.MinMaxConditionRadioButton.RightToLeft = CType(resources.GetObject("MinMaxConditionRadioButton.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.MinMaxConditionRadioButton.Size = CType(resources.GetObject("MinMaxConditionRadioButton.Size"), System.Drawing.Size)
        Me.MinMaxConditionRadioButton.TabIndex = CType(resources.GetObject("MinMaxConditionRadioButton.TabIndex"), Integer)
        Me.MinMaxConditionRadioButton.TabStop = True
        Me.MinMaxConditionRadioButton.Text = resources.GetString("MinMaxConditionRadioButton.Text")
        Me.MinMaxConditionRadioButton.TextAlign = CType(resources.GetObject("MinMaxConditionRadioButton.TextAlign"), System.Drawing.ContentAlignment)
        Me.MinMaxConditionRadioButton.Visible = CType(resources.GetObject("MinMaxConditionRadioButton.Visible"), Boolean)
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
        'BatchSizeTextBox
        '
        Me.BatchSizeTextBox.AccessibleDescription = resources.GetString("BatchSizeTextBox.AccessibleDescription")
        Me.BatchSizeTextBox.AccessibleName = resources.GetString("BatchSizeTextBox.AccessibleName")
        Me.BatchSizeTextBox.Anchor = CType(resources.GetObject("BatchSizeTextBox.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.BatchSizeTextBox.AutoSize = CType(resources.GetObject("BatchSizeTextBox.AutoSize"), Boolean)
        Me.BatchSizeTextBox.BackgroundImage = CType(resources.GetObject("BatchSizeTextBox.BackgroundImage"), System.Drawing.Image)
        Me.BatchSizeTextBox.Dock = CType(resources.GetObject("BatchSizeTextBox.Dock"), System.Windows.Forms.DockStyle)
        Me.BatchSizeTextBox.Enabled = CType(resources.GetObject("BatchSizeTextBox.Enabled"), Boolean)
        Me.BatchSizeTextBox.Font = CType(resources.GetObject("BatchSizeTextBox.Font"), System.Drawing.Font)
        Me.BatchSizeTextBox.ImeMode = CType(resources.GetObject("BatchSizeTextBox.ImeMode"), System.Windows.Forms.ImeMode)
        Me.BatchSizeTextBox.Location = CType(resources.GetObject("BatchSizeTextBox.Location"), System.Drawing.Point)
        Me.BatchSizeTextBox.MaxLength = CType(resources.GetObject("BatchSizeTextBox.MaxLength"), Integer)
        Me.BatchSizeTextBox.Multiline = CType(resources.GetObject("BatchSizeTextBox.Multiline"), Boolean)
        Me.BatchSizeTextBox.Name = "BatchSizeTextBox"
        Me.BatchSizeTextBox.PasswordChar = CType(resources.GetObject("BatchSizeTextBox.PasswordChar"), Char)
        Me.BatchSizeTextBox.RightToLeft = CType(resources.GetObject("BatchSizeTextBox.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.BatchSizeTextBox.ScrollBars = CType(resources.GetObject("BatchSizeTextBox.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.BatchSizeTextBox.Size = CType(resources.GetObject("BatchSizeTextBox.Size"), System.Drawing.Size)
        Me.BatchSizeTextBox.TabIndex = CType(resources.GetObject("BatchSizeTextBox.TabIndex"), Integer)
        Me.BatchSizeTextBox.Text = resources.GetString("BatchSizeTextBox.Text")
        Me.BatchSizeTextBox.TextAlign = CType(resources.GetObject("BatchSizeTextBox.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.BatchSizeTextBox.Visible = CType(resources.GetObject("BatchSizeTextBox.Visible"), Boolean)
        Me.BatchSizeTextBox.WordWrap = CType(resources.GetObject("BatchSizeTextBox.WordWrap"), Boolean)
        '
        'PreferencesTab
        '
        Me.PreferencesTab.AccessibleDescription = resources.GetString("PreferencesTab.AccessibleDescription")
        Me.PreferencesTab.AccessibleName = resources.GetString("PreferencesTab.AccessibleName")
        Me.PreferencesTab.Alignment = CType(resources.GetObject("PreferencesTab.Alignment"), System.Windows.Forms.TabAlignment)
        Me.PreferencesTab.Anchor = CType(resources.GetObject("PreferencesTab.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PreferencesTab.Appearance = CType(resources.GetObject("PreferencesTab.Appearance"), System.Windows.Forms.TabAppearance)
        Me.PreferencesTab.BackgroundImage = CType(resources.GetObject("PreferencesTab.BackgroundImage"), System.Drawing.Image)
        Me.PreferencesTab.Controls.Add(Me.OwnerTabPage)
        Me.PreferencesTab.Controls.Add(Me.DataTabPage)
        Me.PreferencesTab.Controls.Add(Me.ConfigTabPage)
        Me.PreferencesTab.Dock = CType(resources.GetObject("PreferencesTab.Dock"), System.Windows.Forms.DockStyle)
        Me.PreferencesTab.Enabled = CType(resources.GetObject("PreferencesTab.Enabled"), Boolean)
        Me.PreferencesTab.Font = CType(resources.GetObject("PreferencesTab.Font"), System.Drawing.Font)
        Me.PreferencesTab.HotTrack = True
        Me.PreferencesTab.ImeMode = CType(resources.GetObject("PreferencesTab.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PreferencesTab.ItemSize = CType(resources.GetObject("PreferencesTab.ItemSize"), System.Drawing.Size)
        Me.PreferencesTab.Location = CType(resources.GetObject("PreferencesTab.Location"), System.Drawing.Point)
        Me.PreferencesTab.Name = "PreferencesTab"
        Me.PreferencesTab.Padding = CType(resources.GetObject("PreferencesTab.Padding"), System.Drawing.Point)
        Me.PreferencesTab.RightToLeft = CType(resources.GetObject("PreferencesTab.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.PreferencesTab.SelectedIndex = 0
        Me.PreferencesTab.ShowToolTips = CType(resources.GetObject("PreferencesTab.ShowToolTips"), Boolean)
        Me.PreferencesTab.Size = CType(resources.GetObject("PreferencesTab.Size"), System.Drawing.Size)
        Me.PreferencesTab.TabIndex = CType(resources.GetObject("PreferencesTab.TabIndex"), Integer)
        Me.PreferencesTab.Text = resources.GetString("PreferencesTab.Text")
        Me.PreferencesTab.Visible = CType(resources.GetObject("PreferencesTab.Visible"), Boolean)
        '
        'OwnerTabPage
        '
        Me.OwnerTabPage.AccessibleDescription = resources.GetString("OwnerTabPage.AccessibleDescription")
        Me.OwnerTabPage.AccessibleName = resources.GetString("OwnerTabPage.AccessibleName")
        Me.OwnerTabPage.Anchor = CType(resources.GetObject("OwnerTabPage.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.OwnerTabPage.AutoScroll = CType(resources.GetObject("OwnerTabPage.AutoScroll"), Boolean)
        Me.OwnerTabPage.AutoScrollMargin = CType(resources.GetObject("OwnerTabPage.AutoScrollMargin"), System.Drawing.Size)
        Me.OwnerTabPage.AutoScrollMinSize = CType(resources.GetObject("OwnerTabPage.AutoScrollMinSize"), System.Drawing.Size)
        Me.OwnerTabPage.BackgroundImage = CType(resources.GetObject("OwnerTabPage.BackgroundImage"), System.Drawing.Image)
        Me.OwnerTabPage.Controls.Add(Me.NoteTextBox)
        Me.OwnerTabPage.Controls.Add(Me.Label8)
        Me.OwnerTabPage.Controls.Add(Me.FaxTextBox)
        Me.OwnerTabPage.Controls.Add(Me.Label7)
        Me.OwnerTabPage.Controls.Add(Me.PhoneTextBox)
        Me.OwnerTabPage.Controls.Add(Me.Label6)
        Me.OwnerTabPage.Controls.Add(Me.ZipCodeTextBox)
        Me.OwnerTabPage.Controls.Add(Me.Label9)
        Me.OwnerTabPage.Controls.Add(Me.ProvinceTextBox)
        Me.OwnerTabPage.Controls.Add(Me.Label10)
        Me.OwnerTabPage.Controls.Add(Me.AddressTextBox)
        Me.OwnerTabPage.Controls.Add(Me.Label11)
        Me.OwnerTabPage.Controls.Add(Me.NameTextBox)
        Me.OwnerTabPage.Controls.Add(Me.Label12)
        Me.OwnerTabPage.Dock = CType(resources.GetObject("OwnerTabPage.Dock"), System.Windows.Forms.DockStyle)
        Me.OwnerTabPage.Enabled = CType(resources.GetObject("OwnerTabPage.Enabled"), Boolean)
        Me.OwnerTabPage.Font = CType(resources.GetObject("OwnerTabPage.Font"), System.Drawing.Font)
        Me.OwnerTabPage.ImageIndex = CType(resources.GetObject("OwnerTabPage.ImageIndex"), Integer)
        Me.OwnerTabPage.ImeMode = CType(resources.GetObject("OwnerTabPage.ImeMode"), System.Windows.Forms.ImeMode)
        Me.OwnerTabPage.Location = CType(resources.GetObject("OwnerTabPage.Location"), System.Drawing.Point)
        Me.OwnerTabPage.Name = "OwnerTabPage"
        Me.OwnerTabPage.RightToLeft = CType(resources.GetObject("OwnerTabPage.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.OwnerTabPage.Size = CType(resources.GetObject("OwnerTabPage.Size"), System.Drawing.Size)
        Me.OwnerTabPage.TabIndex = CType(resources.GetObject("OwnerTabPage.TabIndex"), Integer)
        Me.OwnerTabPage.Text = resources.GetString("OwnerTabPage.Text")
        Me.OwnerTabPage.ToolTipText = resources.GetString("OwnerTabPage.ToolTipText")
        Me.OwnerTabPage.Visible = CType(resources.GetObject("OwnerTabPage.Visible"), Boolean)
        '
        'NoteTextBox
        '
        Me.NoteTextBox.AccessibleDescription = resources.GetString("NoteTextBox.AccessibleDescription")
        Me.NoteTextBox.AccessibleName = resources.GetString("NoteTextBox.AccessibleName")
        Me.NoteTextBox.Anchor = CType(resources.GetObject("NoteTextBox.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.NoteTextBox.AutoSize = CType(resources.GetObject("NoteTextBox.AutoSize"), Boolean)
        Me.NoteTextBox.BackgroundImage = CType(resources.GetObject("NoteTextBox.BackgroundImage"), System.Drawing.Image)
        Me.NoteTextBox.Dock = CType(resources.GetObject("NoteTextBox.Dock"), System.Windows.Forms.DockStyle)
        Me.NoteTextBox.Enabled = CType(resources.GetObject("NoteTextBox.Enabled"), Boolean)
        Me.NoteTextBox.Font = CType(resources.GetObject("NoteTextBox.Font"), System.Drawing.Font)
        Me.NoteTextBox.ImeMode = CType(resources.GetObject("NoteTextBox.ImeMode"), System.Windows.Forms.ImeMode)
        Me.NoteTextBox.Location = CType(resources.GetObject("NoteTextBox.Location"), System.Drawing.Point)
        Me.NoteTextBox.MaxLength = CType(resources.GetObject("NoteTextBox.MaxLength"), Integer)
        Me.NoteTextBox.Multiline = CType(resources.GetObject("NoteTextBox.Multiline"), Boolean)
        Me.NoteTextBox.Name = "NoteTextBox"
        Me.NoteTextBox.PasswordChar = CType(resources.GetObject("NoteTextBox.PasswordChar"), Char)
        Me.NoteTextBox.RightToLeft = CType(resources.GetObject("NoteTextBox.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.NoteTextBox.ScrollBars = CType(resources.GetObject("NoteTextBox.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.NoteTextBox.Size = CType(resources.GetObject("NoteTextBox.Size"), System.Drawing.Size)
        Me.NoteTextBox.TabIndex = CType(resources.GetObject("NoteTextBox.TabIndex"), Integer)
        Me.NoteTextBox.Text = resources.GetString("NoteTextBox.Text")
        Me.NoteTextBox.TextAlign = CType(resources.GetObject("NoteTextBox.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.NoteTextBox.Visible = CType(resources.GetObject("NoteTextBox.Visible"), Boolean)
        Me.NoteTextBox.WordWrap = CType(resources.GetObject("NoteTextBox.WordWrap"), Boolean)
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
        'FaxTextBox
        '
        Me.FaxTextBox.AccessibleDescription = resources.GetString("FaxTextBox.AccessibleDescription")
        Me.FaxTextBox.AccessibleName = resources.GetString("FaxTextBox.AccessibleName")
        Me.FaxTextBox.Anchor = CType(resources.GetObject("FaxTextBox.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.FaxTextBox.AutoSize = CType(resources.GetObject("FaxTextBox.AutoSize"), Boolean)
        Me.FaxTextBox.BackgroundImage = CType(resources.GetObject("FaxTextBox.BackgroundImage"), System.Drawing.Image)
        Me.FaxTextBox.Dock = CType(resources.GetObject("FaxTextBox.Dock"), System.Windows.Forms.DockStyle)
        Me.FaxTextBox.Enabled = CType(resources.GetObject("FaxTextBox.Enabled"), Boolean)
        Me.FaxTextBox.Font = CType(resources.GetObject("FaxTextBox.Font"), System.Drawing.Font)
        Me.FaxTextBox.ImeMode = CType(resources.GetObject("FaxTextBox.ImeMode"), System.Windows.Forms.ImeMode)
        Me.FaxTextBox.Location = CType(resources.GetObject("FaxTextBox.Location"), System.Drawing.Point)
        Me.FaxTextBox.MaxLength = CType(resources.GetObject("FaxTextBox.MaxLength"), Integer)
        Me.FaxTextBox.Multiline = CType(resources.GetObject("FaxTextBox.Multiline"), Boolean)
        Me.FaxTextBox.Name = "FaxTextBox"
        Me.FaxTextBox.PasswordChar = CType(resources.GetObject("FaxTextBox.PasswordChar"), Char)
        Me.FaxTextBox.RightToLeft = CType(resources.GetObject("FaxTextBox.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.FaxTextBox.ScrollBars = CType(resources.GetObject("FaxTextBox.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.FaxTextBox.Size = CType(resources.GetObject("FaxTextBox.Size"), System.Drawing.Size)
        Me.FaxTextBox.TabIndex = CType(resources.GetObject("FaxTextBox.TabIndex"), Integer)
        Me.FaxTextBox.Text = resources.GetString("FaxTextBox.Text")
        Me.FaxTextBox.TextAlign = CType(resources.GetObject("FaxTextBox.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.FaxTextBox.Visible = CType(resources.GetObject("FaxTextBox.Visible"), Boolean)
        Me.FaxTextBox.WordWrap = CType(resources.GetObject("FaxTextBox.WordWrap"), Boolean)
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
        Me.Label7.Visible = CType(resources.GetObject("Label7.Visible"), Boolean)
        '
        'PhoneTextBox
        '
        Me.PhoneTextBox.AccessibleDescription = resources.GetString("PhoneTextBox.AccessibleDescription")
        Me.PhoneTextBox.AccessibleName = resources.GetString("PhoneTextBox.AccessibleName")
        Me.PhoneTextBox.Anchor = CType(resources.GetObject("PhoneTextBox.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PhoneTextBox.AutoSize = CType(resources.GetObject("PhoneTextBox.AutoSize"), Boolean)
        Me.PhoneTextBox.BackgroundImage = CType(resources.GetObject("PhoneTextBox.BackgroundImage"), System.Drawing.Image)
        Me.PhoneTextBox.Dock = CType(resources.GetObject("PhoneTextBox.Dock"), System.Windows.Forms.DockStyle)
        Me.PhoneTextBox.Enabled = CType(resources.GetObject("PhoneTextBox.Enabled"), Boolean)
        Me.PhoneTextBox.Font = CType(resources.GetObject("PhoneTextBox.Font"), System.Drawing.Font)
        Me.PhoneTextBox.ImeMode = CType(resources.GetObject("PhoneTextBox.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PhoneTextBox.Location = CType(resources.GetObject("PhoneTextBox.Location"), System.Drawing.Point)
        Me.PhoneTextBox.MaxLength = CType(resources.GetObject("PhoneTextBox.MaxLength"), Integer)
        Me.PhoneTextBox.Multiline = CType(resources.GetObject("PhoneTextBox.Multiline"), Boolean)
        Me.PhoneTextBox.Name = "PhoneTextBox"
        Me.PhoneTextBox.PasswordChar = CType(resources.GetObject("PhoneTextBox.PasswordChar"), Char)
        Me.PhoneTextBox.RightToLeft = CType(resources.GetObject("PhoneTextBox.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.PhoneTextBox.ScrollBars = CType(resources.GetObject("PhoneTextBox.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.PhoneTextBox.Size = CType(resources.GetObject("PhoneTextBox.Size"), System.Drawing.Size)
        Me.PhoneTextBox.TabIndex = CType(resources.GetObject("PhoneTextBox.TabIndex"), Integer)
        Me.PhoneTextBox.Text = resources.GetString("PhoneTextBox.Text")
        Me.PhoneTextBox.TextAlign = CType(resources.GetObject("PhoneTextBox.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.PhoneTextBox.Visible = CType(resources.GetObject("PhoneTextBox.Visible"), Boolean)
        Me.PhoneTextBox.WordWrap = CType(resources.GetObject("PhoneTextBox.WordWrap"), Boolean)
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
        'ZipCodeTextBox
        '
        Me.ZipCodeTextBox.AccessibleDescription = resources.GetString("ZipCodeTextBox.AccessibleDescription")
        Me.ZipCodeTextBox.AccessibleName = resources.GetString("ZipCodeTextBox.AccessibleName")
        Me.ZipCodeTextBox.Anchor = CType(resources.GetObject("ZipCodeTextBox.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ZipCodeTextBox.AutoSize = CType(resources.GetObject("ZipCodeTextBox.AutoSize"), Boolean)
        Me.ZipCodeTextBox.BackgroundImage = CType(resources.GetObject("ZipCodeTextBox.BackgroundImage"), System.Drawing.Image)
        Me.ZipCodeTextBox.Dock = CType(resources.GetObject("ZipCodeTextBox.Dock"), System.Windows.Forms.DockStyle)
        Me.ZipCodeTextBox.Enabled = CType(resources.GetObject("ZipCodeTextBox.Enabled"), Boolean)
        Me.ZipCodeTextBox.Font = CType(resources.GetObject("ZipCodeTextBox.Font"), System.Drawing.Font)
        Me.ZipCodeTextBox.ImeMode = CType(resources.GetObject("ZipCodeTextBox.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ZipCodeTextBox.Location = CType(resources.GetObject("ZipCodeTextBox.Location"), System.Drawing.Point)
        Me.ZipCodeTextBox.MaxLength = CType(resources.GetObject("ZipCodeTextBox.MaxLength"), Integer)
        Me.ZipCodeTextBox.Multiline = CType(resources.GetObject("ZipCodeTextBox.Multiline"), Boolean)
        Me.ZipCodeTextBox.Name = "ZipCodeTextBox"
        Me.ZipCodeTextBox.PasswordChar = CType(resources.GetObject("ZipCodeTextBox.PasswordChar"), Char)
        Me.ZipCodeTextBox.RightToLeft = CType(resources.GetObject("ZipCodeTextBox.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ZipCodeTextBox.ScrollBars = CType(resources.GetObject("ZipCodeTextBox.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.ZipCodeTextBox.Size = CType(resources.GetObject("ZipCodeTextBox.Size"), System.Drawing.Size)
        Me.ZipCodeTextBox.TabIndex = CType(resources.GetObject("ZipCodeTextBox.TabIndex"), Integer)
        Me.ZipCodeTextBox.Text = resources.GetString("ZipCodeTextBox.Text")
        Me.ZipCodeTextBox.TextAlign = CType(resources.GetObject("ZipCodeTextBox.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ZipCodeTextBox.Visible = CType(resources.GetObject("ZipCodeTextBox.Visible"), Boolean)
        Me.ZipCodeTextBox.WordWrap = CType(resources.GetObject("ZipCodeTextBox.WordWrap"), Boolean)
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
        Me.Label9.Visible = CType(resources.GetObject("Label9.Visible"), Boolean)
        '
        'ProvinceTextBox
        '
        Me.ProvinceTextBox.AccessibleDescription = resources.GetString("ProvinceTextBox.AccessibleDescription")
        Me.ProvinceTextBox.AccessibleName = resources.GetString("ProvinceTextBox.AccessibleName")
        Me.ProvinceTextBox.Anchor = CType(resources.GetObject("ProvinceTextBox.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ProvinceTextBox.AutoSize = CType(resources.GetObject("ProvinceTextBox.AutoSize"), Boolean)
        Me.ProvinceTextBox.BackgroundImage = CType(resources.GetObject("ProvinceTextBox.BackgroundImage"), System.Drawing.Image)
        Me.ProvinceTextBox.Dock = CType(resources.GetObject("ProvinceTextBox.Dock"), System.Windows.Forms.DockStyle)
        Me.ProvinceTextBox.Enabled = CType(resources.GetObject("ProvinceTextBox.Enabled"), Boolean)
        Me.ProvinceTextBox.Font = CType(resources.GetObject("ProvinceTextBox.Font"), System.Drawing.Font)
        Me.ProvinceTextBox.ImeMode = CType(resources.GetObject("ProvinceTextBox.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ProvinceTextBox.Location = CType(resources.GetObject("ProvinceTextBox.Location"), System.Drawing.Point)
        Me.ProvinceTextBox.MaxLength = CType(resources.GetObject("ProvinceTextBox.MaxLength"), Integer)
        Me.ProvinceTextBox.Multiline = CType(resources.GetObject("ProvinceTextBox.Multiline"), Boolean)
        Me.ProvinceTextBox.Name = "ProvinceTextBox"
        Me.ProvinceTextBox.PasswordChar = CType(resources.GetObject("ProvinceTextBox.PasswordChar"), Char)
        Me.ProvinceTextBox.RightToLeft = CType(resources.GetObject("ProvinceTextBox.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ProvinceTextBox.ScrollBars = CType(resources.GetObject("ProvinceTextBox.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.ProvinceTextBox.Size = CType(resources.GetObject("ProvinceTextBox.Size"), System.Drawing.Size)
        Me.ProvinceTextBox.TabIndex = CType(resources.GetObject("ProvinceTextBox.TabIndex"), Integer)
        Me.ProvinceTextBox.Text = resources.GetString("ProvinceTextBox.Text")
        Me.ProvinceTextBox.TextAlign = CType(resources.GetObject("ProvinceTextBox.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ProvinceTextBox.Visible = CType(resources.GetObject("ProvinceTextBox.Visible"), Boolean)
        Me.ProvinceTextBox.WordWrap = CType(resources.GetObject("ProvinceTextBox.WordWrap"), Boolean)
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
        Me.Label10.Visible = CType(resources.GetObject("Label10.Visible"), Boolean)
        '
        'AddressTextBox
        '
        Me.AddressTextBox.AccessibleDescription = resources.GetString("AddressTextBox.AccessibleDescription")
        Me.AddressTextBox.AccessibleName = resources.GetString("AddressTextBox.AccessibleName")
        Me.AddressTextBox.Anchor = CType(resources.GetObject("AddressTextBox.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.AddressTextBox.AutoSize = CType(resources.GetObject("AddressTextBox.AutoSize"), Boolean)
        Me.AddressTextBox.BackgroundImage = CType(resources.GetObject("AddressTextBox.BackgroundImage"), System.Drawing.Image)
        Me.AddressTextBox.Dock = CType(resources.GetObject("AddressTextBox.Dock"), System.Windows.Forms.DockStyle)
        Me.AddressTextBox.Enabled = CType(resources.GetObject("AddressTextBox.Enabled"), Boolean)
        Me.AddressTextBox.Font = CType(resources.GetObject("AddressTextBox.Font"), System.Drawing.Font)
        Me.AddressTextBox.ImeMode = CType(resources.GetObject("AddressTextBox.ImeMode"), System.Windows.Forms.ImeMode)
        Me.AddressTextBox.Location = CType(resources.GetObject("AddressTextBox.Location"), System.Drawing.Point)
        Me.AddressTextBox.MaxLength = CType(resources.GetObject("AddressTextBox.MaxLength"), Integer)
        Me.AddressTextBox.Multiline = CType(resources.GetObject("AddressTextBox.Multiline"), Boolean)
        Me.AddressTextBox.Name = "AddressTextBox"
        Me.AddressTextBox.PasswordChar = CType(resources.GetObject("AddressTextBox.PasswordChar"), Char)
        Me.AddressTextBox.RightToLeft = CType(resources.GetObject("AddressTextBox.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.AddressTextBox.ScrollBars = CType(resources.GetObject("AddressTextBox.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.AddressTextBox.Size = CType(resources.GetObject("AddressTextBox.Size"), System.Drawing.Size)
        Me.AddressTextBox.TabIndex = CType(resources.GetObject("AddressTextBox.TabIndex"), Integer)
        Me.AddressTextBox.Text = resources.GetString("AddressTextBox.Text")
        Me.AddressTextBox.TextAlign = CType(resources.GetObject("AddressTextBox.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.AddressTextBox.Visible = CType(resources.GetObject("AddressTextBox.Visible"), Boolean)
        Me.AddressTextBox.WordWrap = CType(resources.GetObject("AddressTextBox.WordWrap"), Boolean)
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
        Me.Label11.Visible = CType(resources.GetObject("Label11.Visible"), Boolean)
        '
        'NameTextBox
        '
        Me.NameTextBox.AccessibleDescription = resources.GetString("NameTextBox.AccessibleDescription")
        Me.NameTextBox.AccessibleName = resources.GetString("NameTextBox.AccessibleName")
        Me.NameTextBox.Anchor = CType(resources.GetObject("NameTextBox.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.NameTextBox.AutoSize = CType(resources.GetObject("NameTextBox.AutoSize"), Boolean)
        Me.NameTextBox.BackgroundImage = CType(resources.GetObject("NameTextBox.BackgroundImage"), System.Drawing.Image)
        Me.NameTextBox.Dock = CType(resources.GetObject("NameTextBox.Dock"), System.Windows.Forms.DockStyle)
        Me.NameTextBox.Enabled = CType(resources.GetObject("NameTextBox.Enabled"), Boolean)
        Me.NameTextBox.Font = CType(resources.GetObject("NameTextBox.Font"), System.Drawing.Font)
        Me.NameTextBox.ImeMode = CType(resources.GetObject("NameTextBox.ImeMode"), System.Windows.Forms.ImeMode)
        Me.NameTextBox.Location = CType(resources.GetObject("NameTextBox.Location"), System.Drawing.Point)
        Me.NameTextBox.MaxLength = CType(resources.GetObject("NameTextBox.MaxLength"), Integer)
        Me.NameTextBox.Multiline = CType(resources.GetObject("NameTextBox.Multiline"), Boolean)
        Me.NameTextBox.Name = "NameTextBox"
        Me.NameTextBox.PasswordChar = CType(resources.GetObject("NameTextBox.PasswordChar"), Char)
        Me.NameTextBox.RightToLeft = CType(resources.GetObject("NameTextBox.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.NameTextBox.ScrollBars = CType(resources.GetObject("NameTextBox.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.NameTextBox.Size = CType(resources.GetObject("NameTextBox.Size"), System.Drawing.Size)
        Me.NameTextBox.TabIndex = CType(resources.GetObject("NameTextBox.TabIndex"), Integer)
        Me.NameTextBox.Text = resources.GetString("NameTextBox.Text")
        Me.NameTextBox.TextAlign = CType(resources.GetObject("NameTextBox.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.NameTextBox.Visible = CType(resources.GetObject("NameTextBox.Visible"), Boolean)
        Me.NameTextBox.WordWrap = CType(resources.GetObject("NameTextBox.WordWrap"), Boolean)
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
        Me.Label12.Visible = CType(resources.GetObject("Label12.Visible"), Boolean)
        '
        'DataTabPage
        '
        Me.DataTabPage.AccessibleDescription = resources.GetString("DataTabPage.AccessibleDescription")
        Me.DataTabPage.AccessibleName = resources.GetString("DataTabPage.AccessibleName")
        Me.DataTabPage.Anchor = CType(resources.GetObject("DataTabPage.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.DataTabPage.AutoScroll = CType(resources.GetObject("DataTabPage.AutoScroll"), Boolean)
        Me.DataTabPage.AutoScrollMargin = CType(resources.GetObject("DataTabPage.AutoScrollMargin"), System.Drawing.Size)
        Me.DataTabPage.AutoScrollMinSize = CType(resources.GetObject("DataTabPage.AutoScrollMinSize"), System.Drawing.Size)
        Me.DataTabPage.BackgroundImage = CType(resources.GetObject("DataTabPage.BackgroundImage"), System.Drawing.Image)
        Me.DataTabPage.Controls.Add(Me.GroupBox5)
        Me.DataTabPage.Controls.Add(Me.GroupBox3)
        Me.DataTabPage.Dock = CType(resources.GetObject("DataTabPage.Dock"), System.Windows.Forms.DockStyle)
        Me.DataTabPage.Enabled = CType(resources.GetObject("DataTabPage.Enabled"), Boolean)
        Me.DataTabPage.Font = CType(resources.GetObject("DataTabPage.Font"), System.Drawing.Font)
        Me.DataTabPage.ImageIndex = CType(resources.GetObject("DataTabPage.ImageIndex"), Integer)
        Me.DataTabPage.ImeMode = CType(resources.GetObject("DataTabPage.ImeMode"), System.Windows.Forms.ImeMode)
        Me.DataTabPage.Location = CType(resources.GetObject("DataTabPage.Location"), System.Drawing.Point)
        Me.DataTabPage.Name = "DataTabPage"
        Me.DataTabPage.RightToLeft = CType(resources.GetObject("DataTabPage.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.DataTabPage.Size = CType(resources.GetObject("DataTabPage.Size"), System.Drawing.Size)
        Me.DataTabPage.TabIndex = CType(resources.GetObject("DataTabPage.TabIndex"), Integer)
        Me.DataTabPage.Text = resources.GetString("DataTabPage.Text")
        Me.DataTabPage.ToolTipText = resources.GetString("DataTabPage.ToolTipText")
        Me.DataTabPage.Visible = CType(resources.GetObject("DataTabPage.Visible"), Boolean)
        '
        'GroupBox5
        '
        Me.GroupBox5.AccessibleDescription = resources.GetString("GroupBox5.AccessibleDescription")
        Me.GroupBox5.AccessibleName = resources.GetString("GroupBox5.AccessibleName")
        Me.GroupBox5.Anchor = CType(resources.GetObject("GroupBox5.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupBox5.BackgroundImage = CType(resources.GetObject("GroupBox5.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox5.Controls.Add(Me.AutoBackupCheckBox)
        Me.GroupBox5.Controls.Add(Me.AutoBackupGroupBox)
        Me.GroupBox5.Dock = CType(resources.GetObject("GroupBox5.Dock"), System.Windows.Forms.DockStyle)
        Me.GroupBox5.Enabled = CType(resources.GetObject("GroupBox5.Enabled"), Boolean)
        Me.GroupBox5.Font = CType(resources.GetObject("GroupBox5.Font"), System.Drawing.Font)
        Me.GroupBox5.ImeMode = CType(resources.GetObject("GroupBox5.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GroupBox5.Location = CType(resources.GetObject("GroupBox5.Location"), System.Drawing.Point)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.RightToLeft = CType(resources.GetObject("GroupBox5.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GroupBox5.Size = CType(resources.GetObject("GroupBox5.Size"), System.Drawing.Size)
        Me.GroupBox5.TabIndex = CType(resources.GetObject("GroupBox5.TabIndex"), Integer)
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = resources.GetString("GroupBox5.Text")
        Me.GroupBox5.Visible = CType(resources.GetObject("GroupBox5.Visible"), Boolean)
        '
        'AutoBackupCheckBox
        '
        Me.AutoBackupCheckBox.AccessibleDescription = resources.GetString("AutoBackupCheckBox.AccessibleDescription")
        Me.AutoBackupCheckBox.AccessibleName = resources.GetString("AutoBackupCheckBox.AccessibleName")
        Me.AutoBackupCheckBox.Anchor = CType(resources.GetObject("AutoBackupCheckBox.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.AutoBackupCheckBox.Appearance = CType(resources.GetObject("AutoBackupCheckBox.Appearance"), System.Windows.Forms.Appearance)
        Me.AutoBackupCheckBox.BackgroundImage = CType(resources.GetObject("AutoBackupCheckBox.BackgroundImage"), System.Drawing.Image)
        Me.AutoBackupCheckBox.CheckAlign = CType(resources.GetObject("AutoBackupCheckBox.CheckAlign"), System.Drawing.ContentAlignment)
        Me.AutoBackupCheckBox.Checked = True
        Me.AutoBackupCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.AutoBackupCheckBox.Dock = CType(resources.GetObject("AutoBackupCheckBox.Dock"), System.Windows.Forms.DockStyle)
        Me.AutoBackupCheckBox.Enabled = CType(resources.GetObject("AutoBackupCheckBox.Enabled"), Boolean)
        Me.AutoBackupCheckBox.FlatStyle = CType(resources.GetObject("AutoBackupCheckBox.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.AutoBackupCheckBox.Font = CType(resources.GetObject("AutoBackupCheckBox.Font"), System.Drawing.Font)
        Me.AutoBackupCheckBox.Image = CType(resources.GetObject("AutoBackupCheckBox.Image"), System.Drawing.Image)
        Me.AutoBackupCheckBox.ImageAlign = CType(resources.GetObject("AutoBackupCheckBox.ImageAlign"), System.Drawing.ContentAlignment)
        Me.AutoBackupCheckBox.ImageIndex = CType(resources.GetObject("AutoBackupCheckBox.ImageIndex"), Integer)
        Me.AutoBackupCheckBox.ImeMode = CType(resources.GetObject("AutoBackupCheckBox.ImeMode"), System.Windows.Forms.ImeMode)
        Me.AutoBackupCheckBox.Location = CType(resources.GetObject("AutoBackupCheckBox.Location"), System.Drawing.Point)
        Me.AutoBackupCheckBox.Name = "AutoBackupCheckBox"
        Me.AutoBackupCheckBox.RightToLeft = CType(resources.GetObject("AutoBackupCheckBox.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.AutoBackupCheckBox.Size = CType(resources.GetObject("AutoBackupCheckBox.Size"), System.Drawing.Size)
        Me.AutoBackupCheckBox.TabIndex = CType(resources.GetObject("AutoBackupCheckBox.TabIndex"), Integer)
        Me.AutoBackupCheckBox.Text = resources.GetString("AutoBackupCheckBox.Text")
        Me.AutoBackupCheckBox.TextAlign = CType(resources.GetObject("AutoBackupCheckBox.TextAlign"), System.Drawing.ContentAlignment)
        Me.AutoBackupCheckBox.Visible = CType(resources.GetObject("AutoBackupCheckBox.Visible"), Boolean)
        '
        'AutoBackupGroupBox
        '
        Me.AutoBackupGroupBox.AccessibleDescription = resources.GetString("AutoBackupGroupBox.AccessibleDescription")
        Me.AutoBackupGroupBox.AccessibleName = resources.GetString("AutoBackupGroupBox.AccessibleName")
        Me.AutoBackupGroupBox.Anchor = CType(resources.GetObject("AutoBackupGroupBox.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.AutoBackupGroupBox.BackgroundImage = CType(resources.GetObject("AutoBackupGroupBox.BackgroundImage"), System.Drawing.Image)
        Me.AutoBackupGroupBox.Controls.Add(Me.ScheduleComboBox)
        Me.AutoBackupGroupBox.Controls.Add(Me.Label13)
        Me.AutoBackupGroupBox.Controls.Add(Me.BackupCopiesUpDownNumeric)
        Me.AutoBackupGroupBox.Controls.Add(Me.Label17)
        Me.AutoBackupGroupBox.Dock = CType(resources.GetObject("AutoBackupGroupBox.Dock"), System.Windows.Forms.DockStyle)
        Me.AutoBackupGroupBox.Enabled = CType(resources.GetObject("AutoBackupGroupBox.Enabled"), Boolean)
        Me.AutoBackupGroupBox.Font = CType(resources.GetObject("AutoBackupGroupBox.Font"), System.Drawing.Font)
        Me.AutoBackupGroupBox.ImeMode = CType(resources.GetObject("AutoBackupGroupBox.ImeMode"), System.Windows.Forms.ImeMode)
        Me.AutoBackupGroupBox.Location = CType(resources.GetObject("AutoBackupGroupBox.Location"), System.Drawing.Point)
        Me.AutoBackupGroupBox.Name = "AutoBackupGroupBox"
        Me.AutoBackupGroupBox.RightToLeft = CType(resources.GetObject("AutoBackupGroupBox.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.AutoBackupGroupBox.Size = CType(resources.GetObject("AutoBackupGroupBox.Size"), System.Drawing.Size)
        Me.AutoBackupGroupBox.TabIndex = CType(resources.GetObject("AutoBackupGroupBox.TabIndex"), Integer)
        Me.AutoBackupGroupBox.TabStop = False
        Me.AutoBackupGroupBox.Text = resources.GetString("AutoBackupGroupBox.Text")
        Me.AutoBackupGroupBox.Visible = CType(resources.GetObject("AutoBackupGroupBox.Visible"), Boolean)
        '
        'ScheduleComboBox
        '
        Me.ScheduleComboBox.AccessibleDescription = resources.GetString("ScheduleComboBox.AccessibleDescription")
        Me.ScheduleComboBox.AccessibleName = resources.GetString("ScheduleComboBox.AccessibleName")
        Me.ScheduleComboBox.Anchor = CType(resources.GetObject("ScheduleComboBox.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ScheduleComboBox.BackgroundImage = CType(resources.GetObject("ScheduleComboBox.BackgroundImage"), System.Drawing.Image)
        Me.ScheduleComboBox.Dock = CType(resources.GetObject("ScheduleComboBox.Dock"), System.Windows.Forms.DockStyle)
        Me.ScheduleComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ScheduleComboBox.Enabled = CType(resources.GetObject("ScheduleComboBox.Enabled"), Boolean)
        Me.ScheduleComboBox.Font = CType(resources.GetObject("ScheduleComboBox.Font"), System.Drawing.Font)
        Me.ScheduleComboBox.ImeMode = CType(resources.GetObject("ScheduleComboBox.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ScheduleComboBox.IntegralHeight = CType(resources.GetObject("ScheduleComboBox.IntegralHeight"), Boolean)
        Me.ScheduleComboBox.ItemHeight = CType(resources.GetObject("ScheduleComboBox.ItemHeight"), Integer)
        Me.ScheduleComboBox.Items.AddRange(New Object() {resources.GetString("ScheduleComboBox.Items"), resources.GetString("ScheduleComboBox.Items1")})
        Me.ScheduleComboBox.Location = CType(resources.GetObject("ScheduleComboBox.Location"), System.Drawing.Point)
        Me.ScheduleComboBox.MaxDropDownItems = CType(resources.GetObject("ScheduleComboBox.MaxDropDownItems"), Integer)
        Me.ScheduleComboBox.MaxLength = CType(resources.GetObject("ScheduleComboBox.MaxLength"), Integer)
        Me.ScheduleComboBox.Name = "ScheduleComboBox"
        Me.ScheduleComboBox.RightToLeft = CType(resources.GetObject("ScheduleComboBox.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ScheduleComboBox.Size = CType(resources.GetObject("ScheduleComboBox.Size"), System.Drawing.Size)
        Me.ScheduleComboBox.TabIndex = CType(resources.GetObject("ScheduleComboBox.TabIndex"), Integer)
        Me.ScheduleComboBox.Text = resources.GetString("ScheduleComboBox.Text")
        Me.ScheduleComboBox.Visible = CType(resources.GetObject("ScheduleComboBox.Visible"), Boolean)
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
        Me.Label13.Visible = CType(resources.GetObject("Label13.Visible"), Boolean)
        '
        'BackupCopiesUpDownNumeric
        '
        Me.BackupCopiesUpDownNumeric.AccessibleDescription = resources.GetString("BackupCopiesUpDownNumeric.AccessibleDescription")
        Me.BackupCopiesUpDownNumeric.AccessibleName = resources.GetString("BackupCopiesUpDownNumeric.AccessibleName")
        Me.BackupCopiesUpDownNumeric.Anchor = CType(resources.GetObject("BackupCopiesUpDownNumeric.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.BackupCopiesUpDownNumeric.Dock = CType(resources.GetObject("BackupCopiesUpDownNumeric.Dock"), System.Windows.Forms.DockStyle)
        Me.BackupCopiesUpDownNumeric.Enabled = CType(resources.GetObject("BackupCopiesUpDownNumeric.Enabled"), Boolean)
        Me.BackupCopiesUpDownNumeric.Font = CType(resources.GetObject("BackupCopiesUpDownNumeric.Font"), System.Drawing.Font)
        Me.BackupCopiesUpDownNumeric.ImeMode = CType(resources.GetObject("BackupCopiesUpDownNumeric.ImeMode"), System.Windows.Forms.ImeMode)
        Me.BackupCopiesUpDownNumeric.Location = CType(resources.GetObject("BackupCopiesUpDownNumeric.Location"), System.Drawing.Point)
        Me.BackupCopiesUpDownNumeric.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.BackupCopiesUpDownNumeric.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.BackupCopiesUpDownNumeric.Name = "BackupCopiesUpDownNumeric"
        Me.BackupCopiesUpDownNumeric.RightToLeft = CType(resources.GetObject("BackupCopiesUpDownNumeric.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.BackupCopiesUpDownNumeric.Size = CType(resources.GetObject("BackupCopiesUpDownNumeric.Size"), System.Drawing.Size)
        Me.BackupCopiesUpDownNumeric.TabIndex = CType(resources.GetObject("BackupCopiesUpDownNumeric.TabIndex"), Integer)
        Me.BackupCopiesUpDownNumeric.TextAlign = CType(resources.GetObject("BackupCopiesUpDownNumeric.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.BackupCopiesUpDownNumeric.ThousandsSeparator = CType(resources.GetObject("BackupCopiesUpDownNumeric.ThousandsSeparator"), Boolean)
        Me.BackupCopiesUpDownNumeric.UpDownAlign = CType(resources.GetObject("BackupCopiesUpDownNumeric.UpDownAlign"), System.Windows.Forms.LeftRightAlignment)
        Me.BackupCopiesUpDownNumeric.Value = New Decimal(New Integer() {3, 0, 0, 0})
        Me.BackupCopiesUpDownNumeric.Visible = CType(resources.GetObject("BackupCopiesUpDownNumeric.Visible"), Boolean)
        '
        'Label17
        '
        Me.Label17.AccessibleDescription = resources.GetString("Label17.AccessibleDescription")
        Me.Label17.AccessibleName = resources.GetString("Label17.AccessibleName")
        Me.Label17.Anchor = CType(resources.GetObject("Label17.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label17.AutoSize = CType(resources.GetObject("Label17.AutoSize"), Boolean)
        Me.Label17.Dock = CType(resources.GetObject("Label17.Dock"), System.Windows.Forms.DockStyle)
        Me.Label17.Enabled = CType(resources.GetObject("Label17.Enabled"), Boolean)
        Me.Label17.Font = CType(resources.GetObject("Label17.Font"), System.Drawing.Font)
        Me.Label17.Image = CType(resources.GetObject("Label17.Image"), System.Drawing.Image)
        Me.Label17.ImageAlign = CType(resources.GetObject("Label17.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label17.ImageIndex = CType(resources.GetObject("Label17.ImageIndex"), Integer)
        Me.Label17.ImeMode = CType(resources.GetObject("Label17.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label17.Location = CType(resources.GetObject("Label17.Location"), System.Drawing.Point)
        Me.Label17.Name = "Label17"
        Me.Label17.RightToLeft = CType(resources.GetObject("Label17.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label17.Size = CType(resources.GetObject("Label17.Size"), System.Drawing.Size)
        Me.Label17.TabIndex = CType(resources.GetObject("Label17.TabIndex"), Integer)
        Me.Label17.Text = resources.GetString("Label17.Text")
        Me.Label17.TextAlign = CType(resources.GetObject("Label17.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label17.Visible = CType(resources.GetObject("Label17.Visible"), Boolean)
        '
        'GroupBox3
        '
        Me.GroupBox3.AccessibleDescription = resources.GetString("GroupBox3.AccessibleDescription")
        Me.GroupBox3.AccessibleName = resources.GetString("GroupBox3.AccessibleName")
        Me.GroupBox3.Anchor = CType(resources.GetObject("GroupBox3.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupBox3.BackgroundImage = CType(resources.GetObject("GroupBox3.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox3.Controls.Add(Me.BackupPathButton)
        Me.GroupBox3.Controls.Add(Me.BackupPathTextBox)
        Me.GroupBox3.Controls.Add(Me.Label16)
        Me.GroupBox3.Controls.Add(Me.ExportPathButton)
        Me.GroupBox3.Controls.Add(Me.ExportPathTextBox)
        Me.GroupBox3.Controls.Add(Me.Label15)
        Me.GroupBox3.Controls.Add(Me.DataPathButton)
        Me.GroupBox3.Controls.Add(Me.DataPathTextBox)
        Me.GroupBox3.Controls.Add(Me.Label14)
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
        Me.GroupBox3.Visible = CType(resources.GetObject("GroupBox3.Visible"), Boolean)
        '
        'BackupPathButton
        '
        Me.BackupPathButton.AccessibleDescription = resources.GetString("BackupPathButton.AccessibleDescription")
        Me.BackupPathButton.AccessibleName = resources.GetString("BackupPathButton.AccessibleName")
        Me.BackupPathButton.Anchor = CType(resources.GetObject("BackupPathButton.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.BackupPathButton.BackColor = System.Drawing.Color.Ivory
        Me.BackupPathButton.BackgroundImage = CType(resources.GetObject("BackupPathButton.BackgroundImage"), System.Drawing.Image)
        Me.BackupPathButton.Dock = CType(resources.GetObject("BackupPathButton.Dock"), System.Windows.Forms.DockStyle)
        Me.BackupPathButton.Enabled = CType(resources.GetObject("BackupPathButton.Enabled"), Boolean)
        Me.BackupPathButton.FlatStyle = CType(resources.GetObject("BackupPathButton.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.BackupPathButton.Font = CType(resources.GetObject("BackupPathButton.Font"), System.Drawing.Font)
        Me.BackupPathButton.Image = CType(resources.GetObject("BackupPathButton.Image"), System.Drawing.Image)
        Me.BackupPathButton.ImageAlign = CType(resources.GetObject("BackupPathButton.ImageAlign"), System.Drawing.ContentAlignment)
        Me.BackupPathButton.ImageIndex = CType(resources.GetObject("BackupPathButton.ImageIndex"), Integer)
        Me.BackupPathButton.ImeMode = CType(resources.GetObject("BackupPathButton.ImeMode"), System.Windows.Forms.ImeMode)
        Me.BackupPathButton.Location = CType(resources.GetObject("BackupPathButton.Location"), System.Drawing.Point)
        Me.BackupPathButton.Name = "BackupPathButton"
        Me.BackupPathButton.RightToLeft = CType(resources.GetObject("BackupPathButton.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.BackupPathButton.Size = CType(resources.GetObject("BackupPathButton.Size"), System.Drawing.Size)
        Me.BackupPathButton.TabIndex = CType(resources.GetObject("BackupPathButton.TabIndex"), Integer)
        Me.BackupPathButton.Text = resources.GetString("BackupPathButton.Text")
        Me.BackupPathButton.TextAlign = CType(resources.GetObject("BackupPathButton.TextAlign"), System.Drawing.ContentAlignment)
        Me.BackupPathButton.Visible = CType(resources.GetObject("BackupPathButton.Visible"), Boolean)
        '
        'BackupPathTextBox
        '
        Me.BackupPathTextBox.AccessibleDescription = resources.GetString("BackupPathTextBox.AccessibleDescription")
        Me.BackupPathTextBox.AccessibleName = resources.GetString("BackupPathTextBox.AccessibleName")
        Me.BackupPathTextBox.Anchor = CType(resources.GetObject("BackupPathTextBox.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.BackupPathTextBox.AutoSize = CType(resources.GetObject("BackupPathTextBox.AutoSize"), Boolean)
        Me.BackupPathTextBox.BackgroundImage = CType(resources.GetObject("BackupPathTextBox.BackgroundImage"), System.Drawing.Image)
        Me.BackupPathTextBox.Dock = CType(resources.GetObject("BackupPathTextBox.Dock"), System.Windows.Forms.DockStyle)
        Me.BackupPathTextBox.Enabled = CType(resources.GetObject("BackupPathTextBox.Enabled"), Boolean)
        Me.BackupPathTextBox.Font = CType(resources.GetObject("BackupPathTextBox.Font"), System.Drawing.Font)
        Me.BackupPathTextBox.ImeMode = CType(resources.GetObject("BackupPathTextBox.ImeMode"), System.Windows.Forms.ImeMode)
        Me.BackupPathTextBox.Location = CType(resources.GetObject("BackupPathTextBox.Location"), System.Drawing.Point)
        Me.BackupPathTextBox.MaxLength = CType(resources.GetObject("BackupPathTextBox.MaxLength"), Integer)
        Me.BackupPathTextBox.Multiline = CType(resources.GetObject("BackupPathTextBox.Multiline"), Boolean)
        Me.BackupPathTextBox.Name = "BackupPathTextBox"
        Me.BackupPathTextBox.PasswordChar = CType(resources.GetObject("BackupPathTextBox.PasswordChar"), Char)
        Me.BackupPathTextBox.RightToLeft = CType(resources.GetObject("BackupPathTextBox.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.BackupPathTextBox.ScrollBars = CType(resources.GetObject("BackupPathTextBox.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.BackupPathTextBox.Size = CType(resources.GetObject("BackupPathTextBox.Size"), System.Drawing.Size)
        Me.BackupPathTextBox.TabIndex = CType(resources.GetObject("BackupPathTextBox.TabIndex"), Integer)
        Me.BackupPathTextBox.Text = resources.GetString("BackupPathTextBox.Text")
        Me.BackupPathTextBox.TextAlign = CType(resources.GetObject("BackupPathTextBox.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.BackupPathTextBox.Visible = CType(resources.GetObject("BackupPathTextBox.Visible"), Boolean)
        Me.BackupPathTextBox.WordWrap = CType(resources.GetObject("BackupPathTextBox.WordWrap"), Boolean)
        '
        'Label16
        '
        Me.Label16.AccessibleDescription = resources.GetString("Label16.AccessibleDescription")
        Me.Label16.AccessibleName = resources.GetString("Label16.AccessibleName")
        Me.Label16.Anchor = CType(resources.GetObject("Label16.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label16.AutoSize = CType(resources.GetObject("Label16.AutoSize"), Boolean)
        Me.Label16.Dock = CType(resources.GetObject("Label16.Dock"), System.Windows.Forms.DockStyle)
        Me.Label16.Enabled = CType(resources.GetObject("Label16.Enabled"), Boolean)
        Me.Label16.Font = CType(resources.GetObject("Label16.Font"), System.Drawing.Font)
        Me.Label16.Image = CType(resources.GetObject("Label16.Image"), System.Drawing.Image)
        Me.Label16.ImageAlign = CType(resources.GetObject("Label16.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label16.ImageIndex = CType(resources.GetObject("Label16.ImageIndex"), Integer)
        Me.Label16.ImeMode = CType(resources.GetObject("Label16.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label16.Location = CType(resources.GetObject("Label16.Location"), System.Drawing.Point)
        Me.Label16.Name = "Label16"
        Me.Label16.RightToLeft = CType(resources.GetObject("Label16.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label16.Size = CType(resources.GetObject("Label16.Size"), System.Drawing.Size)
        Me.Label16.TabIndex = CType(resources.GetObject("Label16.TabIndex"), Integer)
        Me.Label16.Text = resources.GetString("Label16.Text")
        Me.Label16.TextAlign = CType(resources.GetObject("Label16.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label16.Visible = CType(resources.GetObject("Label16.Visible"), Boolean)
        '
        'ExportPathButton
        '
        Me.ExportPathButton.AccessibleDescription = resources.GetString("ExportPathButton.AccessibleDescription")
        Me.ExportPathButton.AccessibleName = resources.GetString("ExportPathButton.AccessibleName")
        Me.ExportPathButton.Anchor = CType(resources.GetObject("ExportPathButton.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ExportPathButton.BackColor = System.Drawing.Color.LightGreen
        Me.ExportPathButton.BackgroundImage = CType(resources.GetObject("ExportPathButton.BackgroundImage"), System.Drawing.Image)
        Me.ExportPathButton.Dock = CType(resources.GetObject("ExportPathButton.Dock"), System.Windows.Forms.DockStyle)
        Me.ExportPathButton.Enabled = CType(resources.GetObject("ExportPathButton.Enabled"), Boolean)
        Me.ExportPathButton.FlatStyle = CType(resources.GetObject("ExportPathButton.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.ExportPathButton.Font = CType(resources.GetObject("ExportPathButton.Font"), System.Drawing.Font)
        Me.ExportPathButton.Image = CType(resources.GetObject("ExportPathButton.Image"), System.Drawing.Image)
        Me.ExportPathButton.ImageAlign = CType(resources.GetObject("ExportPathButton.ImageAlign"), System.Drawing.ContentAlignment)
        Me.ExportPathButton.ImageIndex = CType(resources.GetObject("ExportPathButton.ImageIndex"), Integer)
        Me.ExportPathButton.ImeMode = CType(resources.GetObject("ExportPathButton.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ExportPathButton.Location = CType(resources.GetObject("ExportPathButton.Location"), System.Drawing.Point)
        Me.ExportPathButton.Name = "ExportPathButton"
        Me.ExportPathButton.RightToLeft = CType(resources.GetObject("ExportPathButton.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ExportPathButton.Size = CType(resources.GetObject("ExportPathButton.Size"), System.Drawing.Size)
        Me.ExportPathButton.TabIndex = CType(resources.GetObject("ExportPathButton.TabIndex"), Integer)
        Me.ExportPathButton.Text = resources.GetString("ExportPathButton.Text")
        Me.ExportPathButton.TextAlign = CType(resources.GetObject("ExportPathButton.TextAlign"), System.Drawing.ContentAlignment)
        Me.ExportPathButton.Visible = CType(resources.GetObject("ExportPathButton.Visible"), Boolean)
        '
        'ExportPathTextBox
        '
        Me.ExportPathTextBox.AccessibleDescription = resources.GetString("ExportPathTextBox.AccessibleDescription")
        Me.ExportPathTextBox.AccessibleName = resources.GetString("ExportPathTextBox.AccessibleName")
        Me.ExportPathTextBox.Anchor = CType(resources.GetObject("ExportPathTextBox.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ExportPathTextBox.AutoSize = CType(resources.GetObject("ExportPathTextBox.AutoSize"), Boolean)
        Me.ExportPathTextBox.BackgroundImage = CType(resources.GetObject("ExportPathTextBox.BackgroundImage"), System.Drawing.Image)
        Me.ExportPathTextBox.Dock = CType(resources.GetObject("ExportPathTextBox.Dock"), System.Windows.Forms.DockStyle)
        Me.ExportPathTextBox.Enabled = CType(resources.GetObject("ExportPathTextBox.Enabled"), Boolean)
        Me.ExportPathTextBox.Font = CType(resources.GetObject("ExportPathTextBox.Font"), System.Drawing.Font)
        Me.ExportPathTextBox.ImeMode = CType(resources.GetObject("ExportPathTextBox.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ExportPathTextBox.Location = CType(resources.GetObject("ExportPathTextBox.Location"), System.Drawing.Point)
        Me.ExportPathTextBox.MaxLength = CType(resources.GetObject("ExportPathTextBox.MaxLength"), Integer)
        Me.ExportPathTextBox.Multiline = CType(resources.GetObject("ExportPathTextBox.Multiline"), Boolean)
        Me.ExportPathTextBox.Name = "ExportPathTextBox"
        Me.ExportPathTextBox.PasswordChar = CType(resources.GetObject("ExportPathTextBox.PasswordChar"), Char)
        Me.ExportPathTextBox.RightToLeft = CType(resources.GetObject("ExportPathTextBox.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ExportPathTextBox.ScrollBars = CType(resources.GetObject("ExportPathTextBox.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.ExportPathTextBox.Size = CType(resources.GetObject("ExportPathTextBox.Size"), System.Drawing.Size)
        Me.ExportPathTextBox.TabIndex = CType(resources.GetObject("ExportPathTextBox.TabIndex"), Integer)
        Me.ExportPathTextBox.Text = resources.GetString("ExportPathTextBox.Text")
        Me.ExportPathTextBox.TextAlign = CType(resources.GetObject("ExportPathTextBox.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ExportPathTextBox.Visible = CType(resources.GetObject("ExportPathTextBox.Visible"), Boolean)
        Me.ExportPathTextBox.WordWrap = CType(resources.GetObject("ExportPathTextBox.WordWrap"), Boolean)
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
        Me.Label15.Visible = CType(resources.GetObject("Label15.Visible"), Boolean)
        '
        'DataPathButton
        '
        Me.DataPathButton.AccessibleDescription = resources.GetString("DataPathButton.AccessibleDescription")
        Me.DataPathButton.AccessibleName = resources.GetString("DataPathButton.AccessibleName")
        Me.DataPathButton.Anchor = CType(resources.GetObject("DataPathButton.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.DataPathButton.BackColor = System.Drawing.Color.Aquamarine
        Me.DataPathButton.BackgroundImage = CType(resources.GetObject("DataPathButton.BackgroundImage"), System.Drawing.Image)
        Me.DataPathButton.Dock = CType(resources.GetObject("DataPathButton.Dock"), System.Windows.Forms.DockStyle)
        Me.DataPathButton.Enabled = CType(resources.GetObject("DataPathButton.Enabled"), Boolean)
        Me.DataPathButton.FlatStyle = CType(resources.GetObject("DataPathButton.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.DataPathButton.Font = CType(resources.GetObject("DataPathButton.Font"), System.Drawing.Font)
        Me.DataPathButton.Image = CType(resources.GetObject("DataPathButton.Image"), System.Drawing.Image)
        Me.DataPathButton.ImageAlign = CType(resources.GetObject("DataPathButton.ImageAlign"), System.Drawing.ContentAlignment)
        Me.DataPathButton.ImageIndex = CType(resources.GetObject("DataPathButton.ImageIndex"), Integer)
        Me.DataPathButton.ImeMode = CType(resources.GetObject("DataPathButton.ImeMode"), System.Windows.Forms.ImeMode)
        Me.DataPathButton.Location = CType(resources.GetObject("DataPathButton.Location"), System.Drawing.Point)
        Me.DataPathButton.Name = "DataPathButton"
        Me.DataPathButton.RightToLeft = CType(resources.GetObject("DataPathButton.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.DataPathButton.Size = CType(resources.GetObject("DataPathButton.Size"), System.Drawing.Size)
        Me.DataPathButton.TabIndex = CType(resources.GetObject("DataPathButton.TabIndex"), Integer)
        Me.DataPathButton.Text = resources.GetString("DataPathButton.Text")
        Me.DataPathButton.TextAlign = CType(resources.GetObject("DataPathButton.TextAlign"), System.Drawing.ContentAlignment)
        Me.DataPathButton.Visible = CType(resources.GetObject("DataPathButton.Visible"), Boolean)
        '
        'DataPathTextBox
        '
        Me.DataPathTextBox.AccessibleDescription = resources.GetString("DataPathTextBox.AccessibleDescription")
        Me.DataPathTextBox.AccessibleName = resources.GetString("DataPathTextBox.AccessibleName")
        Me.DataPathTextBox.Anchor = CType(resources.GetObject("DataPathTextBox.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.DataPathTextBox.AutoSize = CType(resources.GetObject("DataPathTextBox.AutoSize"), Boolean)
        Me.DataPathTextBox.BackgroundImage = CType(resources.GetObject("DataPathTextBox.BackgroundImage"), System.Drawing.Image)
        Me.DataPathTextBox.Dock = CType(resources.GetObject("DataPathTextBox.Dock"), System.Windows.Forms.DockStyle)
        Me.DataPathTextBox.Enabled = CType(resources.GetObject("DataPathTextBox.Enabled"), Boolean)
        Me.DataPathTextBox.Font = CType(resources.GetObject("DataPathTextBox.Font"), System.Drawing.Font)
        Me.DataPathTextBox.ImeMode = CType(resources.GetObject("DataPathTextBox.ImeMode"), System.Windows.Forms.ImeMode)
        Me.DataPathTextBox.Location = CType(resources.GetObject("DataPathTextBox.Location"), System.Drawing.Point)
        Me.DataPathTextBox.MaxLength = CType(resources.GetObject("DataPathTextBox.MaxLength"), Integer)
        Me.DataPathTextBox.Multiline = CType(resources.GetObject("DataPathTextBox.Multiline"), Boolean)
        Me.DataPathTextBox.Name = "DataPathTextBox"
        Me.DataPathTextBox.PasswordChar = CType(resources.GetObject("DataPathTextBox.PasswordChar"), Char)
        Me.DataPathTextBox.RightToLeft = CType(resources.GetObject("DataPathTextBox.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.DataPathTextBox.ScrollBars = CType(resources.GetObject("DataPathTextBox.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.DataPathTextBox.Size = CType(resources.GetObject("DataPathTextBox.Size"), System.Drawing.Size)
        Me.DataPathTextBox.TabIndex = CType(resources.GetObject("DataPathTextBox.TabIndex"), Integer)
        Me.DataPathTextBox.Text = resources.GetString("DataPathTextBox.Text")
        Me.DataPathTextBox.TextAlign = CType(resources.GetObject("DataPathTextBox.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.DataPathTextBox.Visible = CType(resources.GetObject("DataPathTextBox.Visible"), Boolean)
        Me.DataPathTextBox.WordWrap = CType(resources.GetObject("DataPathTextBox.WordWrap"), Boolean)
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
        Me.Label14.Visible = CType(resources.GetObject("Label14.Visible"), Boolean)
        '
        'ConfigTabPage
        '
        Me.ConfigTabPage.AccessibleDescription = resources.GetString("ConfigTabPage.AccessibleDescription")
        Me.ConfigTabPage.AccessibleName = resources.GetString("ConfigTabPage.AccessibleName")
        Me.ConfigTabPage.Anchor = CType(resources.GetObject("ConfigTabPage.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ConfigTabPage.AutoScroll = CType(resources.GetObject("ConfigTabPage.AutoScroll"), Boolean)
        Me.ConfigTabPage.AutoScrollMargin = CType(resources.GetObject("ConfigTabPage.AutoScrollMargin"), System.Drawing.Size)
        Me.ConfigTabPage.AutoScrollMinSize = CType(resources.GetObject("ConfigTabPage.AutoScrollMinSize"), System.Drawing.Size)
        Me.ConfigTabPage.BackgroundImage = CType(resources.GetObject("ConfigTabPage.BackgroundImage"), System.Drawing.Image)
        Me.ConfigTabPage.Controls.Add(Me.Label18)
        Me.ConfigTabPage.Controls.Add(Me.DecimalNumberTextBox)
        Me.ConfigTabPage.Controls.Add(Me.GroupBox2)
        Me.ConfigTabPage.Controls.Add(Me.GroupBox1)
        Me.ConfigTabPage.Controls.Add(Me.Label3)
        Me.ConfigTabPage.Controls.Add(Me.BatchSizeTextBox)
        Me.ConfigTabPage.Dock = CType(resources.GetObject("ConfigTabPage.Dock"), System.Windows.Forms.DockStyle)
        Me.ConfigTabPage.Enabled = CType(resources.GetObject("ConfigTabPage.Enabled"), Boolean)
        Me.ConfigTabPage.Font = CType(resources.GetObject("ConfigTabPage.Font"), System.Drawing.Font)
        Me.ConfigTabPage.ImageIndex = CType(resources.GetObject("ConfigTabPage.ImageIndex"), Integer)
        Me.ConfigTabPage.ImeMode = CType(resources.GetObject("ConfigTabPage.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ConfigTabPage.Location = CType(resources.GetObject("ConfigTabPage.Location"), System.Drawing.Point)
        Me.ConfigTabPage.Name = "ConfigTabPage"
        Me.ConfigTabPage.RightToLeft = CType(resources.GetObject("ConfigTabPage.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ConfigTabPage.Size = CType(resources.GetObject("ConfigTabPage.Size"), System.Drawing.Size)
        Me.ConfigTabPage.TabIndex = CType(resources.GetObject("ConfigTabPage.TabIndex"), Integer)
        Me.ConfigTabPage.Text = resources.GetString("ConfigTabPage.Text")
        Me.ConfigTabPage.ToolTipText = resources.GetString("ConfigTabPage.ToolTipText")
        Me.ConfigTabPage.Visible = CType(resources.GetObject("ConfigTabPage.Visible"), Boolean)
        '
        'Label18
        '
        Me.Label18.AccessibleDescription = resources.GetString("Label18.AccessibleDescription")
        Me.Label18.AccessibleName = resources.GetString("Label18.AccessibleName")
        Me.Label18.Anchor = CType(resources.GetObject("Label18.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label18.AutoSize = CType(resources.GetObject("Label18.AutoSize"), Boolean)
        Me.Label18.Dock = CType(resources.GetObject("Label18.Dock"), System.Windows.Forms.DockStyle)
        Me.Label18.Enabled = CType(resources.GetObject("Label18.Enabled"), Boolean)
        Me.Label18.Font = CType(resources.GetObject("Label18.Font"), System.Drawing.Font)
        Me.Label18.Image = CType(resources.GetObject("Label18.Image"), System.Drawing.Image)
        Me.Label18.ImageAlign = CType(resources.GetObject("Label18.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label18.ImageIndex = CType(resources.GetObject("Label18.ImageIndex"), Integer)
        Me.Label18.ImeMode = CType(resources.GetObject("Label18.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label18.Location = CType(resources.GetObject("Label18.Location"), System.Drawing.Point)
        Me.Label18.Name = "Label18"
        Me.Label18.RightToLeft = CType(resources.GetObject("Label18.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label18.Size = CType(resources.GetObject("Label18.Size"), System.Drawing.Size)
        Me.Label18.TabIndex = CType(resources.GetObject("Label18.TabIndex"), Integer)
        Me.Label18.Text = resources.GetString("Label18.Text")
        Me.Label18.TextAlign = CType(resources.GetObject("Label18.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label18.Visible = CType(resources.GetObject("Label18.Visible"), Boolean)
        '
        'DecimalNumberTextBox
        '
        Me.DecimalNumberTextBox.AccessibleDescription = resources.GetString("DecimalNumberTextBox.AccessibleDescription")
        Me.DecimalNumberTextBox.AccessibleName = resources.GetString("DecimalNumberTextBox.AccessibleName")
        Me.DecimalNumberTextBox.Anchor = CType(resources.GetObject("DecimalNumberTextBox.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.DecimalNumberTextBox.AutoSize = CType(resources.GetObject("DecimalNumberTextBox.AutoSize"), Boolean)
        Me.DecimalNumberTextBox.BackgroundImage = CType(resources.GetObject("DecimalNumberTextBox.BackgroundImage"), System.Drawing.Image)
        Me.DecimalNumberTextBox.Dock = CType(resources.GetObject("DecimalNumberTextBox.Dock"), System.Windows.Forms.DockStyle)
        Me.DecimalNumberTextBox.Enabled = CType(resources.GetObject("DecimalNumberTextBox.Enabled"), Boolean)
        Me.DecimalNumberTextBox.Font = CType(resources.GetObject("DecimalNumberTextBox.Font"), System.Drawing.Font)
        Me.DecimalNumberTextBox.ImeMode = CType(resources.GetObject("DecimalNumberTextBox.ImeMode"), System.Windows.Forms.ImeMode)
        Me.DecimalNumberTextBox.Location = CType(resources.GetObject("DecimalNumberTextBox.Location"), System.Drawing.Point)
        Me.DecimalNumberTextBox.MaxLength = CType(resources.GetObject("DecimalNumberTextBox.MaxLength"), Integer)
        Me.DecimalNumberTextBox.Multiline = CType(resources.GetObject("DecimalNumberTextBox.Multiline"), Boolean)
        Me.DecimalNumberTextBox.Name = "DecimalNumberTextBox"
        Me.DecimalNumberTextBox.PasswordChar = CType(resources.GetObject("DecimalNumberTextBox.PasswordChar"), Char)
        Me.DecimalNumberTextBox.RightToLeft = CType(resources.GetObject("DecimalNumberTextBox.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.DecimalNumberTextBox.ScrollBars = CType(resources.GetObject("DecimalNumberTextBox.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.DecimalNumberTextBox.Size = CType(resources.GetObject("DecimalNumberTextBox.Size"), System.Drawing.Size)
        Me.DecimalNumberTextBox.TabIndex = CType(resources.GetObject("DecimalNumberTextBox.TabIndex"), Integer)
        Me.DecimalNumberTextBox.Text = resources.GetString("DecimalNumberTextBox.Text")
        Me.DecimalNumberTextBox.TextAlign = CType(resources.GetObject("DecimalNumberTextBox.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.DecimalNumberTextBox.Visible = CType(resources.GetObject("DecimalNumberTextBox.Visible"), Boolean)
        Me.DecimalNumberTextBox.WordWrap = CType(resources.GetObject("DecimalNumberTextBox.WordWrap"), Boolean)
        '
        'OkButton
        '
        Me.OkButton.AccessibleDescription = resources.GetString("OkButton.AccessibleDescription")
        Me.OkButton.AccessibleName = resources.GetString("OkButton.AccessibleName")
        Me.OkButton.Anchor = CType(resources.GetObject("OkButton.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.OkButton.BackColor = System.Drawing.Color.Turquoise
        Me.OkButton.BackgroundImage = CType(resources.GetObject("OkButton.BackgroundImage"), System.Drawing.Image)
        Me.OkButton.Dock = CType(resources.GetObject("OkButton.Dock"), System.Windows.Forms.DockStyle)
        Me.OkButton.Enabled = CType(resources.GetObject("OkButton.Enabled"), Boolean)
        Me.OkButton.FlatStyle = CType(resources.GetObject("OkButton.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.OkButton.Font = CType(resources.GetObject("OkButton.Font"), System.Drawing.Font)
        Me.OkButton.ForeColor = System.Drawing.Color.Black
        Me.OkButton.Image = CType(resources.GetObject("OkButton.Image"), System.Drawing.Image)
        Me.OkButton.ImageAlign = CType(resources.GetObject("OkButton.ImageAlign"), System.Drawing.ContentAlignment)
        Me.OkButton.ImageIndex = CType(resources.GetObject("OkButton.ImageIndex"), Integer)
        Me.OkButton.ImeMode = CType(resources.GetObject("OkButton.ImeMode"), System.Windows.Forms.ImeMode)
        Me.OkButton.Location = CType(resources.GetObject("OkButton.Location"), System.Drawing.Point)
        Me.OkButton.Name = "OkButton"
        Me.OkButton.RightToLeft = CType(resources.GetObject("OkButton.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.OkButton.Size = CType(resources.GetObject("OkButton.Size"), System.Drawing.Size)
        Me.OkButton.TabIndex = CType(resources.GetObject("OkButton.TabIndex"), Integer)
        Me.OkButton.Text = resources.GetString("OkButton.Text")
        Me.OkButton.TextAlign = CType(resources.GetObject("OkButton.TextAlign"), System.Drawing.ContentAlignment)
        Me.OkButton.Visible = CType(resources.GetObject("OkButton.Visible"), Boolean)
        '
        'CloseButton
        '
        Me.CloseButton.AccessibleDescription = resources.GetString("CloseButton.AccessibleDescription")
        Me.CloseButton.AccessibleName = resources.GetString("CloseButton.AccessibleName")
        Me.CloseButton.Anchor = CType(resources.GetObject("CloseButton.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CloseButton.BackColor = System.Drawing.Color.Ivory
        Me.CloseButton.BackgroundImage = CType(resources.GetObject("CloseButton.BackgroundImage"), System.Drawing.Image)
        Me.CloseButton.Dock = CType(resources.GetObject("CloseButton.Dock"), System.Windows.Forms.DockStyle)
        Me.CloseButton.Enabled = CType(resources.GetObject("CloseButton.Enabled"), Boolean)
        Me.CloseButton.FlatStyle = CType(resources.GetObject("CloseButton.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CloseButton.Font = CType(resources.GetObject("CloseButton.Font"), System.Drawing.Font)
        Me.CloseButton.ForeColor = System.Drawing.Color.Black
        Me.CloseButton.Image = CType(resources.GetObject("CloseButton.Image"), System.Drawing.Image)
        Me.CloseButton.ImageAlign = CType(resources.GetObject("CloseButton.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CloseButton.ImageIndex = CType(resources.GetObject("CloseButton.ImageIndex"), Integer)
        Me.CloseButton.ImeMode = CType(resources.GetObject("CloseButton.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CloseButton.Location = CType(resources.GetObject("CloseButton.Location"), System.Drawing.Point)
        Me.CloseButton.Name = "CloseButton"
        Me.CloseButton.RightToLeft = CType(resources.GetObject("CloseButton.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CloseButton.Size = CType(resources.GetObject("CloseButton.Size"), System.Drawing.Size)
        Me.CloseButton.TabIndex = CType(resources.GetObject("CloseButton.TabIndex"), Integer)
        Me.CloseButton.Text = resources.GetString("CloseButton.Text")
        Me.CloseButton.TextAlign = CType(resources.GetObject("CloseButton.TextAlign"), System.Drawing.ContentAlignment)
        Me.CloseButton.Visible = CType(resources.GetObject("CloseButton.Visible"), Boolean)
        '
        'StartTimer
        '
        Me.StartTimer.Enabled = True
        '
        'frmPreferences
        '
        Me.AccessibleDescription = resources.GetString("$this.AccessibleDescription")
        Me.AccessibleName = resources.GetString("$this.AccessibleName")
        Me.AutoScaleBaseSize = CType(resources.GetObject("$this.AutoScaleBaseSize"), System.Drawing.Size)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = CType(resources.GetObject("$this.ClientSize"), System.Drawing.Size)
        Me.Controls.Add(Me.CloseButton)
        Me.Controls.Add(Me.OkButton)
        Me.Controls.Add(Me.PreferencesTab)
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
        Me.Name = "frmPreferences"
        Me.Opacity = 0.5
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ShowInTaskbar = False
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.PreferencesTab.ResumeLayout(False)
        Me.OwnerTabPage.ResumeLayout(False)
        Me.DataTabPage.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.AutoBackupGroupBox.ResumeLayout(False)
        CType(Me.BackupCopiesUpDownNumeric, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.ConfigTabPage.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
