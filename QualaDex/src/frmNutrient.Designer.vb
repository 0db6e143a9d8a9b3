Partial Public Class frmNutrient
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

    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents btnEdit As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents chkDefault As System.Windows.Forms.CheckBox
    Friend WithEvents cboUnit As System.Windows.Forms.ComboBox
    Friend WithEvents cboType As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents lblID As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents btnSortIDDes As System.Windows.Forms.Button
    Friend WithEvents btnSortDes As System.Windows.Forms.Button
    Friend WithEvents btnSortIDAsc As System.Windows.Forms.Button
    Friend WithEvents btnSortAsc As System.Windows.Forms.Button
    Friend WithEvents lblTotalRec As System.Windows.Forms.Label
    Friend WithEvents lstNutrient As System.Windows.Forms.ListBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtDescription As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cboOption As System.Windows.Forms.ComboBox
    Friend WithEvents chkPrint As System.Windows.Forms.CheckBox

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmNutrient))
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.btnAdd = New System.Windows.Forms.Button
        Me.btnEdit = New System.Windows.Forms.Button
        Me.btnClose = New System.Windows.Forms.Button
        Me.btnSave = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.chkDefault = New System.Windows.Forms.CheckBox
        Me.cboUnit = New System.Windows.Forms.ComboBox
        Me.cboType = New System.Windows.Forms.ComboBox
        Me.btnSortIDDes = New System.Windows.Forms.Button
        Me.btnSortDes = New System.Windows.Forms.Button
        Me.btnSortIDAsc = New System.Windows.Forms.Button
        Me.btnSortAsc = New System.Windows.Forms.Button
        Me.cboOption = New System.Windows.Forms.ComboBox
        Me.txtDescription = New System.Windows.Forms.TextBox
        Me.chkPrint = New System.Windows.Forms.CheckBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtName = New System.Windows.Forms.TextBox
        Me.lblID = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.lstNutrient = New System.Windows.Forms.ListBox
        Me.lblTotalRec = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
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
        'chkDefault
        '
        Me.chkDefault.AccessibleDescription = resources.GetString("chkDefault.AccessibleDescription")
        Me.chkDefault.AccessibleName = resources.GetString("chkDefault.AccessibleName")
        Me.chkDefault.Anchor = CType(resources.GetObject("chkDefault.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.chkDefault.Appearance = CType(resources.GetObject("chkDefault.Appearance"), System.Windows.Forms.Appearance)
        Me.chkDefault.BackgroundImage = CType(resources.GetObject("chkDefault.BackgroundImage"), System.Drawing.Image)
        Me.chkDefault.CheckAlign = CType(resources.GetObject("chkDefault.CheckAlign"), System.Drawing.ContentAlignment)
        Me.chkDefault.Dock = CType(resources.GetObject("chkDefault.Dock"), System.Windows.Forms.DockStyle)
        Me.chkDefault.Enabled = CType(resources.GetObject("chkDefault.Enabled"), Boolean)
        Me.chkDefault.FlatStyle = CType(resources.GetObject("chkDefault.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.chkDefault.Font = CType(resources.GetObject("chkDefault.Font"), System.Drawing.Font)
        Me.chkDefault.Image = CType(resources.GetObject("chkDefault.Image"), System.Drawing.Image)
        Me.chkDefault.ImageAlign = CType(resources.GetObject("chkDefault.ImageAlign"), System.Drawing.ContentAlignment)
        Me.chkDefault.ImageIndex = CType(resources.GetObject("chkDefault.ImageIndex"), Integer)
        Me.chkDefault.ImeMode = CType(resources.GetObject("chkDefault.ImeMode"), System.Windows.Forms.ImeMode)
        Me.chkDefault.Location = CType(resources.GetObject("chkDefault.Location"), System.Drawing.Point)
        Me.chkDefault.Name = "chkDefault"
        Me.chkDefault.RightToLeft = CType(resources.GetObject("chkDefault.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.chkDefault.Size = CType(resources.GetObject("chkDefault.Size"), System.Drawing.Size)
        Me.chkDefault.TabIndex = CType(resources.GetObject("chkDefault.TabIndex"), Integer)
        Me.chkDefault.Text = resources.GetString("chkDefault.Text")
        Me.chkDefault.TextAlign = CType(resources.GetObject("chkDefault.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.chkDefault, resources.GetString("chkDefault.ToolTip"))
        Me.chkDefault.Visible = CType(resources.GetObject("chkDefault.Visible"), Boolean)
        '
        'cboUnit
        '
        Me.cboUnit.AccessibleDescription = resources.GetString("cboUnit.AccessibleDescription")
        Me.cboUnit.AccessibleName = resources.GetString("cboUnit.AccessibleName")
        Me.cboUnit.Anchor = CType(resources.GetObject("cboUnit.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.cboUnit.BackgroundImage = CType(resources.GetObject("cboUnit.BackgroundImage"), System.Drawing.Image)
        Me.cboUnit.Dock = CType(resources.GetObject("cboUnit.Dock"), System.Windows.Forms.DockStyle)
        Me.cboUnit.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboUnit.DropDownWidth = 96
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
        'cboType
        '
        Me.cboType.AccessibleDescription = resources.GetString("cboType.AccessibleDescription")
        Me.cboType.AccessibleName = resources.GetString("cboType.AccessibleName")
        Me.cboType.Anchor = CType(resources.GetObject("cboType.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.cboType.BackgroundImage = CType(resources.GetObject("cboType.BackgroundImage"), System.Drawing.Image)
        Me.cboType.Dock = CType(resources.GetObject("cboType.Dock"), System.Windows.Forms.DockStyle)
        Me.cboType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboType.DropDownWidth = 96
        Me.cboType.Enabled = CType(resources.GetObject("cboType.Enabled"), Boolean)
        Me.cboType.Font = CType(resources.GetObject("cboType.Font"), System.Drawing.Font)
        Me.cboType.ImeMode = CType(resources.GetObject("cboType.ImeMode"), System.Windows.Forms.ImeMode)
        Me.cboType.IntegralHeight = CType(resources.GetObject("cboType.IntegralHeight"), Boolean)
        Me.cboType.ItemHeight = CType(resources.GetObject("cboType.ItemHeight"), Integer)
        Me.cboType.Location = CType(resources.GetObject("cboType.Location"), System.Drawing.Point)
        Me.cboType.MaxDropDownItems = CType(resources.GetObject("cboType.MaxDropDownItems"), Integer)
        Me.cboType.MaxLength = CType(resources.GetObject("cboType.MaxLength"), Integer)
        Me.cboType.Name = "cboType"
        Me.cboType.RightToLeft = CType(resources.GetObject("cboType.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.cboType.Size = CType(resources.GetObject("cboType.Size"), System.Drawing.Size)
        Me.cboType.TabIndex = CType(resources.GetObject("cboType.TabIndex"), Integer)
        Me.cboType.Text = resources.GetString("cboType.Text")
        Me.ToolTip1.SetToolTip(Me.cboType, resources.GetString("cboType.ToolTip"))
        Me.cboType.Visible = CType(resources.GetObject("cboType.Visible"), Boolean)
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
        'cboOption
        '
        Me.cboOption.AccessibleDescription = resources.GetString("cboOption.AccessibleDescription")
        Me.cboOption.AccessibleName = resources.GetString("cboOption.AccessibleName")
        Me.cboOption.Anchor = CType(resources.GetObject("cboOption.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.cboOption.BackgroundImage = CType(resources.GetObject("cboOption.BackgroundImage"), System.Drawing.Image)
        Me.cboOption.Dock = CType(resources.GetObject("cboOption.Dock"), System.Windows.Forms.DockStyle)
        Me.cboOption.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboOption.DropDownWidth = 96
        Me.cboOption.Enabled = CType(resources.GetObject("cboOption.Enabled"), Boolean)
        Me.cboOption.Font = CType(resources.GetObject("cboOption.Font"), System.Drawing.Font)
        Me.cboOption.ImeMode = CType(resources.GetObject("cboOption.ImeMode"), System.Windows.Forms.ImeMode)
        Me.cboOption.IntegralHeight = CType(resources.GetObject("cboOption.IntegralHeight"), Boolean)
        Me.cboOption.ItemHeight = CType(resources.GetObject("cboOption.ItemHeight"), Integer)
        Me.cboOption.Items.AddRange(New Object() {resources.GetString("cboOption.Items"), resources.GetString("cboOption.Items1"), resources.GetString("cboOption.Items2")})
        Me.cboOption.Location = CType(resources.GetObject("cboOption.Location"), System.Drawing.Point)
        Me.cboOption.MaxDropDownItems = CType(resources.GetObject("cboOption.MaxDropDownItems"), Integer)
        Me.cboOption.MaxLength = CType(resources.GetObject("cboOption.MaxLength"), Integer)
        Me.cboOption.Name = "cboOption"
        Me.cboOption.RightToLeft = CType(resources.GetObject("cboOption.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.cboOption.Size = CType(resources.GetObject("cboOption.Size"), System.Drawing.Size)
        Me.cboOption.TabIndex = CType(resources.GetObject("cboOption.TabIndex"), Integer)
        Me.cboOption.Text = resources.GetString("cboOption.Text")
        Me.ToolTip1.SetToolTip(Me.cboOption, resources.GetString("cboOption.ToolTip"))
        Me.cboOption.Visible = CType(resources.GetObject("cboOption.Visible"), Boolean)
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
        'chkPrint
        '
        Me.chkPrint.AccessibleDescription = resources.GetString("chkPrint.AccessibleDescription")
        Me.chkPrint.AccessibleName = resources.GetString("chkPrint.AccessibleName")
        Me.chkPrint.Anchor = CType(resources.GetObject("chkPrint.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.chkPrint.Appearance = CType(resources.GetObject("chkPrint.Appearance"), System.Windows.Forms.Appearance)
        Me.chkPrint.BackgroundImage = CType(resources.GetObject("chkPrint.BackgroundImage"), System.Drawing.Image)
        Me.chkPrint.CheckAlign = CType(resources.GetObject("chkPrint.CheckAlign"), System.Drawing.ContentAlignment)
        Me.chkPrint.Dock = CType(resources.GetObject("chkPrint.Dock"), System.Windows.Forms.DockStyle)
        Me.chkPrint.Enabled = CType(resources.GetObject("chkPrint.Enabled"), Boolean)
        Me.chkPrint.FlatStyle = CType(resources.GetObject("chkPrint.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.chkPrint.Font = CType(resources.GetObject("chkPrint.Font"), System.Drawing.Font)
        Me.chkPrint.Image = CType(resources.GetObject("chkPrint.Image"), System.Drawing.Image)
        Me.chkPrint.ImageAlign = CType(resources.GetObject("chkPrint.ImageAlign"), System.Drawing.ContentAlignment)
        Me.chkPrint.ImageIndex = CType(resources.GetObject("chkPrint.ImageIndex"), Integer)
        Me.chkPrint.ImeMode = CType(resources.GetObject("chkPrint.ImeMode"), System.Windows.Forms.ImeMode)
        Me.chkPrint.Location = CType(resources.GetObject("chkPrint.Location"), System.Drawing.Point)
        Me.chkPrint.Name = "chkPrint"
        Me.chkPrint.RightToLeft = CType(resources.GetObject("chkPrint.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.chkPrint.Size = CType(resources.GetObject("chkPrint.Size"), System.Drawing.Size)
        Me.chkPrint.TabIndex = CType(resources.GetObject("chkPrint.TabIndex"), Integer)
        Me.chkPrint.Text = resources.GetString("chkPrint.Text")
        Me.chkPrint.TextAlign = CType(resources.GetObject("chkPrint.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.chkPrint, resources.GetString("chkPrint.ToolTip"))
        Me.chkPrint.Visible = CType(resources.GetObject("chkPrint.Visible"), Boolean)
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
        Me.Panel1.Controls.Add(Me.lstNutrient)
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
        'Panel2
        '
        Me.Panel2.AccessibleDescription = resources.GetString("Panel2.AccessibleDescription")
        Me.Panel2.AccessibleName = resources.GetString("Panel2.AccessibleName")
        Me.Panel2.Anchor = CType(resources.GetObject("Panel2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Panel2.AutoScroll = CType(resources.GetObject("Panel2.AutoScroll"), Boolean)
        Me.Panel2.AutoScrollMargin = CType(resources.GetObject("Panel2.AutoScrollMargin"), System.Drawing.Size)
        Me.Panel2.AutoScrollMinSize = CType(resources.GetObject("Panel2.AutoScrollMinSize"), System.Drawing.Size)
        Me.Panel2.BackgroundImage = CType(resources.GetObject("Panel2.BackgroundImage"), System.Drawing.Image)
        Me.Panel2.Controls.Add(Me.chkPrint)
        Me.Panel2.Controls.Add(Me.txtDescription)
        Me.Panel2.Controls.Add(Me.Label6)
        Me.Panel2.Controls.Add(Me.cboOption)
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Controls.Add(Me.cboType)
        Me.Panel2.Controls.Add(Me.cboUnit)
        Me.Panel2.Controls.Add(Me.chkDefault)
        Me.Panel2.Controls.Add(Me.txtName)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Controls.Add(Me.lblID)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Controls.Add(Me.Label4)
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
        'frmNutrient
        '
        Me.AccessibleDescription = resources.GetString("$this.AccessibleDescription")
        Me.AccessibleName = resources.GetString("$this.AccessibleName")
        Me.AutoScaleBaseSize = CType(resources.GetObject("$this.AutoScaleBaseSize"), System.Drawing.Size)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = CType(resources.GetObject("$this.ClientSize"), System.Drawing.Size)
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
        Me.Name = "frmNutrient"
        Me.Opacity = 0.5
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ShowInTaskbar = False
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        Me.ToolTip1.SetToolTip(Me, resources.GetString("$this.ToolTip"))
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
