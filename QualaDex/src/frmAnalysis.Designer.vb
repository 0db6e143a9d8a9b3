#Region "Imports"

Imports System.Data.OleDb
Imports System.Text
Imports Microsoft.Vbe.Interop
Imports stdole
#End Region

Partial Public Class frmAnalysis
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmAnalysis))
        Me.pnlCustomer = New System.Windows.Forms.Panel
        Me.txtADFI = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.lblPrice = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.lblSumAmount = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.txtAnalyser = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtFormulaName = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.cmdCustomerList = New System.Windows.Forms.Button
        Me.txtCustomer = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.gpbNutrient = New System.Windows.Forms.GroupBox
        Me.lsvRequirement = New System.Windows.Forms.ListView
        Me.cboRequirement = New System.Windows.Forms.ComboBox
        Me.pnlIngredient = New System.Windows.Forms.Panel
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.cmdSave = New System.Windows.Forms.Button
        Me.cmdAdd = New System.Windows.Forms.Button
        Me.txtAmount = New System.Windows.Forms.TextBox
        Me.txtPrice = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.lblIngName = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.cmdRMList = New System.Windows.Forms.Button
        Me.txtRMCode = New System.Windows.Forms.TextBox
        Me.lsvRawMaterial = New System.Windows.Forms.ListView
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.cmdEdit = New System.Windows.Forms.Button
        Me.pnlBottom = New System.Windows.Forms.Panel
        Me.sptEqDes = New System.Windows.Forms.Splitter
        Me.pnlEquation = New System.Windows.Forms.Panel
        Me.lsvEquation = New System.Windows.Forms.ListView
        Me.Label13 = New System.Windows.Forms.Label
        Me.pnlDescription = New System.Windows.Forms.Panel
        Me.Label12 = New System.Windows.Forms.Label
        Me.txtDescription = New System.Windows.Forms.TextBox
        Me.imlToolbar = New System.Windows.Forms.ImageList(Me.components)
        Me.MainMenu1 = New System.Windows.Forms.MainMenu
        Me.mnuFile = New System.Windows.Forms.MenuItem
        Me.mnuFileClose = New System.Windows.Forms.MenuItem
        Me.mnuFileBar0 = New System.Windows.Forms.MenuItem
        Me.mnuAnalyse = New System.Windows.Forms.MenuItem
        Me.mnuAnalyse_New = New System.Windows.Forms.MenuItem
        Me.mnuAnalyse_Open = New System.Windows.Forms.MenuItem
        Me.mnuAnalyseBar0 = New System.Windows.Forms.MenuItem
        Me.mnuAnalyse_Save = New System.Windows.Forms.MenuItem
        Me.mnuAnalyse_SaveAs = New System.Windows.Forms.MenuItem
        Me.mnuAnalyseBar1 = New System.Windows.Forms.MenuItem
        Me.mnuAnalyse_Print = New System.Windows.Forms.MenuItem
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.pnlCenter = New System.Windows.Forms.Panel
        Me.sptIngNut = New System.Windows.Forms.Splitter
        Me.sptButtom = New System.Windows.Forms.Splitter
        Me.cmnAnalyze = New System.Windows.Forms.ContextMenu
        Me.cmnAnaIngAdd = New System.Windows.Forms.MenuItem
        Me.cmnAnaIngEdit = New System.Windows.Forms.MenuItem
        Me.cmnBar0 = New System.Windows.Forms.MenuItem
        Me.cmnAnaIngDelete = New System.Windows.Forms.MenuItem
        Me.pnlCustomer.SuspendLayout()
        Me.gpbNutrient.SuspendLayout()
        Me.pnlIngredient.SuspendLayout()
        Me.pnlBottom.SuspendLayout()
        Me.pnlEquation.SuspendLayout()
        Me.pnlDescription.SuspendLayout()
        Me.pnlCenter.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlCustomer
        '
        Me.pnlCustomer.AccessibleDescription = resources.GetString("pnlCustomer.AccessibleDescription")
        Me.pnlCustomer.AccessibleName = resources.GetString("pnlCustomer.AccessibleName")
        Me.pnlCustomer.Anchor = CType(resources.GetObject("pnlCustomer.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.pnlCustomer.AutoScroll = CType(resources.GetObject("pnlCustomer.AutoScroll"), Boolean)
        Me.pnlCustomer.AutoScrollMargin = CType(resources.GetObject("pnlCustomer.AutoScrollMargin"), System.Drawing.Size)
        Me.pnlCustomer.AutoScrollMinSize = CType(resources.GetObject("pnlCustomer.AutoScrollMinSize"), System.Drawing.Size)
        Me.pnlCustomer.BackgroundImage = CType(resources.GetObject("pnlCustomer.BackgroundImage"), System.Drawing.Image)
        Me.pnlCustomer.Controls.Add(Me.txtADFI)
        Me.pnlCustomer.Controls.Add(Me.Label3)
        Me.pnlCustomer.Controls.Add(Me.lblPrice)
        Me.pnlCustomer.Controls.Add(Me.Label11)
        Me.pnlCustomer.Controls.Add(Me.lblSumAmount)
        Me.pnlCustomer.Controls.Add(Me.Label10)
        Me.pnlCustomer.Controls.Add(Me.txtAnalyser)
        Me.pnlCustomer.Controls.Add(Me.Label5)
        Me.pnlCustomer.Controls.Add(Me.txtFormulaName)
        Me.pnlCustomer.Controls.Add(Me.Label6)
        Me.pnlCustomer.Controls.Add(Me.cmdCustomerList)
        Me.pnlCustomer.Controls.Add(Me.txtCustomer)
        Me.pnlCustomer.Controls.Add(Me.Label4)
        Me.pnlCustomer.Dock = CType(resources.GetObject("pnlCustomer.Dock"), System.Windows.Forms.DockStyle)
        Me.pnlCustomer.Enabled = CType(resources.GetObject("pnlCustomer.Enabled"), Boolean)
        Me.pnlCustomer.Font = CType(resources.GetObject("pnlCustomer.Font"), System.Drawing.Font)
        Me.pnlCustomer.ImeMode = CType(resources.GetObject("pnlCustomer.ImeMode"), System.Windows.Forms.ImeMode)
        Me.pnlCustomer.Location = CType(resources.GetObject("pnlCustomer.Location"), System.Drawing.Point)
        Me.pnlCustomer.Name = "pnlCustomer"
        Me.pnlCustomer.RightToLeft = CType(resources.GetObject("pnlCustomer.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.pnlCustomer.Size = CType(resources.GetObject("pnlCustomer.Size"), System.Drawing.Size)
        Me.pnlCustomer.TabIndex = CType(resources.GetObject("pnlCustomer.TabIndex"), Integer)
        Me.pnlCustomer.Text = resources.GetString("pnlCustomer.Text")
        Me.ToolTip1.SetToolTip(Me.pnlCustomer, resources.GetString("pnlCustomer.ToolTip"))
        Me.pnlCustomer.Visible = CType(resources.GetObject("pnlCustomer.Visible"), Boolean)
        '
        'txtADFI
        '
        Me.txtADFI.AccessibleDescription = resources.GetString("txtADFI.AccessibleDescription")
        Me.txtADFI.AccessibleName = resources.GetString("txtADFI.AccessibleName")
        Me.txtADFI.Anchor = CType(resources.GetObject("txtADFI.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtADFI.AutoSize = CType(resources.GetObject("txtADFI.AutoSize"), Boolean)
        Me.txtADFI.BackgroundImage = CType(resources.GetObject("txtADFI.BackgroundImage"), System.Drawing.Image)
        Me.txtADFI.Dock = CType(resources.GetObject("txtADFI.Dock"), System.Windows.Forms.DockStyle)
        Me.txtADFI.Enabled = CType(resources.GetObject("txtADFI.Enabled"), Boolean)
        Me.txtADFI.Font = CType(resources.GetObject("txtADFI.Font"), System.Drawing.Font)
        Me.txtADFI.ImeMode = CType(resources.GetObject("txtADFI.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtADFI.Location = CType(resources.GetObject("txtADFI.Location"), System.Drawing.Point)
        Me.txtADFI.MaxLength = CType(resources.GetObject("txtADFI.MaxLength"), Integer)
        Me.txtADFI.Multiline = CType(resources.GetObject("txtADFI.Multiline"), Boolean)
        Me.txtADFI.Name = "txtADFI"
        Me.txtADFI.PasswordChar = CType(resources.GetObject("txtADFI.PasswordChar"), Char)
        Me.txtADFI.RightToLeft = CType(resources.GetObject("txtADFI.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtADFI.ScrollBars = CType(resources.GetObject("txtADFI.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtADFI.Size = CType(resources.GetObject("txtADFI.Size"), System.Drawing.Size)
        Me.txtADFI.TabIndex = CType(resources.GetObject("txtADFI.TabIndex"), Integer)
        Me.txtADFI.Text = resources.GetString("txtADFI.Text")
        Me.txtADFI.TextAlign = CType(resources.GetObject("txtADFI.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ToolTip1.SetToolTip(Me.txtADFI, resources.GetString("txtADFI.ToolTip"))
        Me.txtADFI.Visible = CType(resources.GetObject("txtADFI.Visible"), Boolean)
        Me.txtADFI.WordWrap = CType(resources.GetObject("txtADFI.WordWrap"), Boolean)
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
        'lblPrice
        '
        Me.lblPrice.AccessibleDescription = resources.GetString("lblPrice.AccessibleDescription")
        Me.lblPrice.AccessibleName = resources.GetString("lblPrice.AccessibleName")
        Me.lblPrice.Anchor = CType(resources.GetObject("lblPrice.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lblPrice.AutoSize = CType(resources.GetObject("lblPrice.AutoSize"), Boolean)
        Me.lblPrice.BackColor = System.Drawing.Color.Black
        Me.lblPrice.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPrice.Dock = CType(resources.GetObject("lblPrice.Dock"), System.Windows.Forms.DockStyle)
        Me.lblPrice.Enabled = CType(resources.GetObject("lblPrice.Enabled"), Boolean)
        Me.lblPrice.Font = CType(resources.GetObject("lblPrice.Font"), System.Drawing.Font)
        Me.lblPrice.ForeColor = System.Drawing.Color.Yellow
        Me.lblPrice.Image = CType(resources.GetObject("lblPrice.Image"), System.Drawing.Image)
        Me.lblPrice.ImageAlign = CType(resources.GetObject("lblPrice.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lblPrice.ImageIndex = CType(resources.GetObject("lblPrice.ImageIndex"), Integer)
        Me.lblPrice.ImeMode = CType(resources.GetObject("lblPrice.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lblPrice.Location = CType(resources.GetObject("lblPrice.Location"), System.Drawing.Point)
        Me.lblPrice.Name = "lblPrice"
        Me.lblPrice.RightToLeft = CType(resources.GetObject("lblPrice.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lblPrice.Size = CType(resources.GetObject("lblPrice.Size"), System.Drawing.Size)
        Me.lblPrice.TabIndex = CType(resources.GetObject("lblPrice.TabIndex"), Integer)
        Me.lblPrice.Text = resources.GetString("lblPrice.Text")
        Me.lblPrice.TextAlign = CType(resources.GetObject("lblPrice.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.lblPrice, resources.GetString("lblPrice.ToolTip"))
        Me.lblPrice.Visible = CType(resources.GetObject("lblPrice.Visible"), Boolean)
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
        'lblSumAmount
        '
        Me.lblSumAmount.AccessibleDescription = resources.GetString("lblSumAmount.AccessibleDescription")
        Me.lblSumAmount.AccessibleName = resources.GetString("lblSumAmount.AccessibleName")
        Me.lblSumAmount.Anchor = CType(resources.GetObject("lblSumAmount.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lblSumAmount.AutoSize = CType(resources.GetObject("lblSumAmount.AutoSize"), Boolean)
        Me.lblSumAmount.BackColor = System.Drawing.Color.Black
        Me.lblSumAmount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSumAmount.Dock = CType(resources.GetObject("lblSumAmount.Dock"), System.Windows.Forms.DockStyle)
        Me.lblSumAmount.Enabled = CType(resources.GetObject("lblSumAmount.Enabled"), Boolean)
        Me.lblSumAmount.Font = CType(resources.GetObject("lblSumAmount.Font"), System.Drawing.Font)
        Me.lblSumAmount.ForeColor = System.Drawing.Color.Ivory
        Me.lblSumAmount.Image = CType(resources.GetObject("lblSumAmount.Image"), System.Drawing.Image)
        Me.lblSumAmount.ImageAlign = CType(resources.GetObject("lblSumAmount.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lblSumAmount.ImageIndex = CType(resources.GetObject("lblSumAmount.ImageIndex"), Integer)
        Me.lblSumAmount.ImeMode = CType(resources.GetObject("lblSumAmount.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lblSumAmount.Location = CType(resources.GetObject("lblSumAmount.Location"), System.Drawing.Point)
        Me.lblSumAmount.Name = "lblSumAmount"
        Me.lblSumAmount.RightToLeft = CType(resources.GetObject("lblSumAmount.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lblSumAmount.Size = CType(resources.GetObject("lblSumAmount.Size"), System.Drawing.Size)
        Me.lblSumAmount.TabIndex = CType(resources.GetObject("lblSumAmount.TabIndex"), Integer)
        Me.lblSumAmount.Text = resources.GetString("lblSumAmount.Text")
        Me.lblSumAmount.TextAlign = CType(resources.GetObject("lblSumAmount.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.lblSumAmount, resources.GetString("lblSumAmount.ToolTip"))
        Me.lblSumAmount.Visible = CType(resources.GetObject("lblSumAmount.Visible"), Boolean)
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
        'txtAnalyser
        '
        Me.txtAnalyser.AccessibleDescription = resources.GetString("txtAnalyser.AccessibleDescription")
        Me.txtAnalyser.AccessibleName = resources.GetString("txtAnalyser.AccessibleName")
        Me.txtAnalyser.Anchor = CType(resources.GetObject("txtAnalyser.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtAnalyser.AutoSize = CType(resources.GetObject("txtAnalyser.AutoSize"), Boolean)
        Me.txtAnalyser.BackgroundImage = CType(resources.GetObject("txtAnalyser.BackgroundImage"), System.Drawing.Image)
        Me.txtAnalyser.Dock = CType(resources.GetObject("txtAnalyser.Dock"), System.Windows.Forms.DockStyle)
        Me.txtAnalyser.Enabled = CType(resources.GetObject("txtAnalyser.Enabled"), Boolean)
        Me.txtAnalyser.Font = CType(resources.GetObject("txtAnalyser.Font"), System.Drawing.Font)
        Me.txtAnalyser.ImeMode = CType(resources.GetObject("txtAnalyser.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtAnalyser.Location = CType(resources.GetObject("txtAnalyser.Location"), System.Drawing.Point)
        Me.txtAnalyser.MaxLength = CType(resources.GetObject("txtAnalyser.MaxLength"), Integer)
        Me.txtAnalyser.Multiline = CType(resources.GetObject("txtAnalyser.Multiline"), Boolean)
        Me.txtAnalyser.Name = "txtAnalyser"
        Me.txtAnalyser.PasswordChar = CType(resources.GetObject("txtAnalyser.PasswordChar"), Char)
        Me.txtAnalyser.RightToLeft = CType(resources.GetObject("txtAnalyser.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtAnalyser.ScrollBars = CType(resources.GetObject("txtAnalyser.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtAnalyser.Size = CType(resources.GetObject("txtAnalyser.Size"), System.Drawing.Size)
        Me.txtAnalyser.TabIndex = CType(resources.GetObject("txtAnalyser.TabIndex"), Integer)
        Me.txtAnalyser.Text = resources.GetString("txtAnalyser.Text")
        Me.txtAnalyser.TextAlign = CType(resources.GetObject("txtAnalyser.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ToolTip1.SetToolTip(Me.txtAnalyser, resources.GetString("txtAnalyser.ToolTip"))
        Me.txtAnalyser.Visible = CType(resources.GetObject("txtAnalyser.Visible"), Boolean)
        Me.txtAnalyser.WordWrap = CType(resources.GetObject("txtAnalyser.WordWrap"), Boolean)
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
        'txtFormulaName
        '
        Me.txtFormulaName.AccessibleDescription = resources.GetString("txtFormulaName.AccessibleDescription")
        Me.txtFormulaName.AccessibleName = resources.GetString("txtFormulaName.AccessibleName")
        Me.txtFormulaName.Anchor = CType(resources.GetObject("txtFormulaName.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtFormulaName.AutoSize = CType(resources.GetObject("txtFormulaName.AutoSize"), Boolean)
        Me.txtFormulaName.BackgroundImage = CType(resources.GetObject("txtFormulaName.BackgroundImage"), System.Drawing.Image)
        Me.txtFormulaName.Dock = CType(resources.GetObject("txtFormulaName.Dock"), System.Windows.Forms.DockStyle)
        Me.txtFormulaName.Enabled = CType(resources.GetObject("txtFormulaName.Enabled"), Boolean)
        Me.txtFormulaName.Font = CType(resources.GetObject("txtFormulaName.Font"), System.Drawing.Font)
        Me.txtFormulaName.ImeMode = CType(resources.GetObject("txtFormulaName.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtFormulaName.Location = CType(resources.GetObject("txtFormulaName.Location"), System.Drawing.Point)
        Me.txtFormulaName.MaxLength = CType(resources.GetObject("txtFormulaName.MaxLength"), Integer)
        Me.txtFormulaName.Multiline = CType(resources.GetObject("txtFormulaName.Multiline"), Boolean)
        Me.txtFormulaName.Name = "txtFormulaName"
        Me.txtFormulaName.PasswordChar = CType(resources.GetObject("txtFormulaName.PasswordChar"), Char)
        Me.txtFormulaName.RightToLeft = CType(resources.GetObject("txtFormulaName.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtFormulaName.ScrollBars = CType(resources.GetObject("txtFormulaName.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtFormulaName.Size = CType(resources.GetObject("txtFormulaName.Size"), System.Drawing.Size)
        Me.txtFormulaName.TabIndex = CType(resources.GetObject("txtFormulaName.TabIndex"), Integer)
        Me.txtFormulaName.Text = resources.GetString("txtFormulaName.Text")
        Me.txtFormulaName.TextAlign = CType(resources.GetObject("txtFormulaName.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ToolTip1.SetToolTip(Me.txtFormulaName, resources.GetString("txtFormulaName.ToolTip"))
        Me.txtFormulaName.Visible = CType(resources.GetObject("txtFormulaName.Visible"), Boolean)
        Me.txtFormulaName.WordWrap = CType(resources.GetObject("txtFormulaName.WordWrap"), Boolean)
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
        'cmdCustomerList
        '
        Me.cmdCustomerList.AccessibleDescription = resources.GetString("cmdCustomerList.AccessibleDescription")
        Me.cmdCustomerList.AccessibleName = resources.GetString("cmdCustomerList.AccessibleName")
        Me.cmdCustomerList.Anchor = CType(resources.GetObject("cmdCustomerList.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.cmdCustomerList.BackColor = System.Drawing.Color.Honeydew
        Me.cmdCustomerList.BackgroundImage = CType(resources.GetObject("cmdCustomerList.BackgroundImage"), System.Drawing.Image)
        Me.cmdCustomerList.Dock = CType(resources.GetObject("cmdCustomerList.Dock"), System.Windows.Forms.DockStyle)
        Me.cmdCustomerList.Enabled = CType(resources.GetObject("cmdCustomerList.Enabled"), Boolean)
        Me.cmdCustomerList.FlatStyle = CType(resources.GetObject("cmdCustomerList.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.cmdCustomerList.Font = CType(resources.GetObject("cmdCustomerList.Font"), System.Drawing.Font)
        Me.cmdCustomerList.Image = CType(resources.GetObject("cmdCustomerList.Image"), System.Drawing.Image)
        Me.cmdCustomerList.ImageAlign = CType(resources.GetObject("cmdCustomerList.ImageAlign"), System.Drawing.ContentAlignment)
        Me.cmdCustomerList.ImageIndex = CType(resources.GetObject("cmdCustomerList.ImageIndex"), Integer)
        Me.cmdCustomerList.ImeMode = CType(resources.GetObject("cmdCustomerList.ImeMode"), System.Windows.Forms.ImeMode)
        Me.cmdCustomerList.Location = CType(resources.GetObject("cmdCustomerList.Location"), System.Drawing.Point)
        Me.cmdCustomerList.Name = "cmdCustomerList"
        Me.cmdCustomerList.RightToLeft = CType(resources.GetObject("cmdCustomerList.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.cmdCustomerList.Size = CType(resources.GetObject("cmdCustomerList.Size"), System.Drawing.Size)
        Me.cmdCustomerList.TabIndex = CType(resources.GetObject("cmdCustomerList.TabIndex"), Integer)
        Me.cmdCustomerList.TabStop = False
        Me.cmdCustomerList.Text = resources.GetString("cmdCustomerList.Text")
        Me.cmdCustomerList.TextAlign = CType(resources.GetObject("cmdCustomerList.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.cmdCustomerList, resources.GetString("cmdCustomerList.ToolTip"))
        Me.cmdCustomerList.Visible = CType(resources.GetObject("cmdCustomerList.Visible"), Boolean)
        '
        'txtCustomer
        '
        Me.txtCustomer.AccessibleDescription = resources.GetString("txtCustomer.AccessibleDescription")
        Me.txtCustomer.AccessibleName = resources.GetString("txtCustomer.AccessibleName")
        Me.txtCustomer.Anchor = CType(resources.GetObject("txtCustomer.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtCustomer.AutoSize = CType(resources.GetObject("txtCustomer.AutoSize"), Boolean)
        Me.txtCustomer.BackgroundImage = CType(resources.GetObject("txtCustomer.BackgroundImage"), System.Drawing.Image)
        Me.txtCustomer.Dock = CType(resources.GetObject("txtCustomer.Dock"), System.Windows.Forms.DockStyle)
        Me.txtCustomer.Enabled = CType(resources.GetObject("txtCustomer.Enabled"), Boolean)
        Me.txtCustomer.Font = CType(resources.GetObject("txtCustomer.Font"), System.Drawing.Font)
        Me.txtCustomer.ImeMode = CType(resources.GetObject("txtCustomer.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtCustomer.Location = CType(resources.GetObject("txtCustomer.Location"), System.Drawing.Point)
        Me.txtCustomer.MaxLength = CType(resources.GetObject("txtCustomer.MaxLength"), Integer)
        Me.txtCustomer.Multiline = CType(resources.GetObject("txtCustomer.Multiline"), Boolean)
        Me.txtCustomer.Name = "txtCustomer"
        Me.txtCustomer.PasswordChar = CType(resources.GetObject("txtCustomer.PasswordChar"), Char)
        Me.txtCustomer.RightToLeft = CType(resources.GetObject("txtCustomer.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtCustomer.ScrollBars = CType(resources.GetObject("txtCustomer.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtCustomer.Size = CType(resources.GetObject("txtCustomer.Size"), System.Drawing.Size)
        Me.txtCustomer.TabIndex = CType(resources.GetObject("txtCustomer.TabIndex"), Integer)
        Me.txtCustomer.Text = resources.GetString("txtCustomer.Text")
        Me.txtCustomer.TextAlign = CType(resources.GetObject("txtCustomer.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ToolTip1.SetToolTip(Me.txtCustomer, resources.GetString("txtCustomer.ToolTip"))
        Me.txtCustomer.Visible = CType(resources.GetObject("txtCustomer.Visible"), Boolean)
        Me.txtCustomer.WordWrap = CType(resources.GetObject("txtCustomer.WordWrap"), Boolean)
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
        'gpbNutrient
        '
        Me.gpbNutrient.AccessibleDescription = resources.GetString("gpbNutrient.AccessibleDescription")
        Me.gpbNutrient.AccessibleName = resources.GetString("gpbNutrient.AccessibleName")
        Me.gpbNutrient.Anchor = CType(resources.GetObject("gpbNutrient.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.gpbNutrient.BackgroundImage = CType(resources.GetObject("gpbNutrient.BackgroundImage"), System.Drawing.Image)
        Me.gpbNutrient.Controls.Add(Me.lsvRequirement)
        Me.gpbNutrient.Controls.Add(Me.cboRequirement)
        Me.gpbNutrient.Dock = CType(resources.GetObject("gpbNutrient.Dock"), System.Windows.Forms.DockStyle)
        Me.gpbNutrient.Enabled = CType(resources.GetObject("gpbNutrient.Enabled"), Boolean)
        Me.gpbNutrient.Font = CType(resources.GetObject("gpbNutrient.Font"), System.Drawing.Font)
        Me.gpbNutrient.ImeMode = CType(resources.GetObject("gpbNutrient.ImeMode"), System.Windows.Forms.ImeMode)
        Me.gpbNutrient.Location = CType(resources.GetObject("gpbNutrient.Location"), System.Drawing.Point)
        Me.gpbNutrient.Name = "gpbNutrient"
        Me.gpbNutrient.RightToLeft = CType(resources.GetObject("gpbNutrient.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.gpbNutrient.Size = CType(resources.GetObject("gpbNutrient.Size"), System.Drawing.Size)
        Me.gpbNutrient.TabIndex = CType(resources.GetObject("gpbNutrient.TabIndex"), Integer)
        Me.gpbNutrient.TabStop = False
        Me.gpbNutrient.Text = resources.GetString("gpbNutrient.Text")
        Me.ToolTip1.SetToolTip(Me.gpbNutrient, resources.GetString("gpbNutrient.ToolTip"))
        Me.gpbNutrient.Visible = CType(resources.GetObject("gpbNutrient.Visible"), Boolean)
        '
        'lsvRequirement
        '
        Me.lsvRequirement.AccessibleDescription = resources.GetString("lsvRequirement.AccessibleDescription")
        Me.lsvRequirement.AccessibleName = resources.GetString("lsvRequirement.AccessibleName")
        Me.lsvRequirement.Alignment = CType(resources.GetObject("lsvRequirement.Alignment"), System.Windows.Forms.ListViewAlignment)
        Me.lsvRequirement.Anchor = CType(resources.GetObject("lsvRequirement.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lsvRequirement.BackgroundImage = CType(resources.GetObject("lsvRequirement.BackgroundImage"), System.Drawing.Image)
        Me.lsvRequirement.CheckBoxes = True
        Me.lsvRequirement.Dock = CType(resources.GetObject("lsvRequirement.Dock"), System.Windows.Forms.DockStyle)
        Me.lsvRequirement.Enabled = CType(resources.GetObject("lsvRequirement.Enabled"), Boolean)
        Me.lsvRequirement.Font = CType(resources.GetObject("lsvRequirement.Font"), System.Drawing.Font)
        Me.lsvRequirement.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.lsvRequirement.ImeMode = CType(resources.GetObject("lsvRequirement.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lsvRequirement.LabelWrap = CType(resources.GetObject("lsvRequirement.LabelWrap"), Boolean)
        Me.lsvRequirement.Location = CType(resources.GetObject("lsvRequirement.Location"), System.Drawing.Point)
        Me.lsvRequirement.MultiSelect = False
        Me.lsvRequirement.Name = "lsvRequirement"
        Me.lsvRequirement.RightToLeft = CType(resources.GetObject("lsvRequirement.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lsvRequirement.Size = CType(resources.GetObject("lsvRequirement.Size"), System.Drawing.Size)
        Me.lsvRequirement.TabIndex = CType(resources.GetObject("lsvRequirement.TabIndex"), Integer)
        Me.lsvRequirement.Text = resources.GetString("lsvRequirement.Text")
        Me.ToolTip1.SetToolTip(Me.lsvRequirement, resources.GetString("lsvRequirement.ToolTip"))
        Me.lsvRequirement.View = System.Windows.Forms.View.Details
        Me.lsvRequirement.Visible = CType(resources.GetObject("lsvRequirement.Visible"), Boolean)
        '
        'cboRequirement
        '
        Me.cboRequirement.AccessibleDescription = resources.GetString("cboRequirement.AccessibleDescription")
        Me.cboRequirement.AccessibleName = resources.GetString("cboRequirement.AccessibleName")
        Me.cboRequirement.Anchor = CType(resources.GetObject("cboRequirement.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.cboRequirement.BackgroundImage = CType(resources.GetObject("cboRequirement.BackgroundImage"), System.Drawing.Image)
        Me.cboRequirement.Dock = CType(resources.GetObject("cboRequirement.Dock"), System.Windows.Forms.DockStyle)
        Me.cboRequirement.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboRequirement.DropDownWidth = 286
        Me.cboRequirement.Enabled = CType(resources.GetObject("cboRequirement.Enabled"), Boolean)
        Me.cboRequirement.Font = CType(resources.GetObject("cboRequirement.Font"), System.Drawing.Font)
        Me.cboRequirement.ImeMode = CType(resources.GetObject("cboRequirement.ImeMode"), System.Windows.Forms.ImeMode)
        Me.cboRequirement.IntegralHeight = CType(resources.GetObject("cboRequirement.IntegralHeight"), Boolean)
        Me.cboRequirement.ItemHeight = CType(resources.GetObject("cboRequirement.ItemHeight"), Integer)
        Me.cboRequirement.Location = CType(resources.GetObject("cboRequirement.Location"), System.Drawing.Point)
        Me.cboRequirement.MaxDropDownItems = CType(resources.GetObject("cboRequirement.MaxDropDownItems"), Integer)
        Me.cboRequirement.MaxLength = CType(resources.GetObject("cboRequirement.MaxLength"), Integer)
        Me.cboRequirement.Name = "cboRequirement"
        Me.cboRequirement.RightToLeft = CType(resources.GetObject("cboRequirement.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.cboRequirement.Size = CType(resources.GetObject("cboRequirement.Size"), System.Drawing.Size)
        Me.cboRequirement.TabIndex = CType(resources.GetObject("cboRequirement.TabIndex"), Integer)
        Me.cboRequirement.Text = resources.GetString("cboRequirement.Text")
        Me.ToolTip1.SetToolTip(Me.cboRequirement, resources.GetString("cboRequirement.ToolTip"))
        Me.cboRequirement.Visible = CType(resources.GetObject("cboRequirement.Visible"), Boolean)
        '
        'pnlIngredient
        '
        Me.pnlIngredient.AccessibleDescription = resources.GetString("pnlIngredient.AccessibleDescription")
        Me.pnlIngredient.AccessibleName = resources.GetString("pnlIngredient.AccessibleName")
        Me.pnlIngredient.Anchor = CType(resources.GetObject("pnlIngredient.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.pnlIngredient.AutoScroll = CType(resources.GetObject("pnlIngredient.AutoScroll"), Boolean)
        Me.pnlIngredient.AutoScrollMargin = CType(resources.GetObject("pnlIngredient.AutoScrollMargin"), System.Drawing.Size)
        Me.pnlIngredient.AutoScrollMinSize = CType(resources.GetObject("pnlIngredient.AutoScrollMinSize"), System.Drawing.Size)
        Me.pnlIngredient.BackgroundImage = CType(resources.GetObject("pnlIngredient.BackgroundImage"), System.Drawing.Image)
        Me.pnlIngredient.Controls.Add(Me.cmdCancel)
        Me.pnlIngredient.Controls.Add(Me.cmdSave)
        Me.pnlIngredient.Controls.Add(Me.cmdAdd)
        Me.pnlIngredient.Controls.Add(Me.txtAmount)
        Me.pnlIngredient.Controls.Add(Me.txtPrice)
        Me.pnlIngredient.Controls.Add(Me.Label2)
        Me.pnlIngredient.Controls.Add(Me.Label1)
        Me.pnlIngredient.Controls.Add(Me.lblIngName)
        Me.pnlIngredient.Controls.Add(Me.Label8)
        Me.pnlIngredient.Controls.Add(Me.cmdRMList)
        Me.pnlIngredient.Controls.Add(Me.txtRMCode)
        Me.pnlIngredient.Controls.Add(Me.lsvRawMaterial)
        Me.pnlIngredient.Controls.Add(Me.Label7)
        Me.pnlIngredient.Controls.Add(Me.Label9)
        Me.pnlIngredient.Controls.Add(Me.cmdEdit)
        Me.pnlIngredient.Dock = CType(resources.GetObject("pnlIngredient.Dock"), System.Windows.Forms.DockStyle)
        Me.pnlIngredient.Enabled = CType(resources.GetObject("pnlIngredient.Enabled"), Boolean)
        Me.pnlIngredient.Font = CType(resources.GetObject("pnlIngredient.Font"), System.Drawing.Font)
        Me.pnlIngredient.ImeMode = CType(resources.GetObject("pnlIngredient.ImeMode"), System.Windows.Forms.ImeMode)
        Me.pnlIngredient.Location = CType(resources.GetObject("pnlIngredient.Location"), System.Drawing.Point)
        Me.pnlIngredient.Name = "pnlIngredient"
        Me.pnlIngredient.RightToLeft = CType(resources.GetObject("pnlIngredient.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.pnlIngredient.Size = CType(resources.GetObject("pnlIngredient.Size"), System.Drawing.Size)
        Me.pnlIngredient.TabIndex = CType(resources.GetObject("pnlIngredient.TabIndex"), Integer)
        Me.pnlIngredient.Text = resources.GetString("pnlIngredient.Text")
        Me.ToolTip1.SetToolTip(Me.pnlIngredient, resources.GetString("pnlIngredient.ToolTip"))
        Me.pnlIngredient.Visible = CType(resources.GetObject("pnlIngredient.Visible"), Boolean)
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
        Me.cmdSave.Tag = ""
        Me.cmdSave.Text = resources.GetString("cmdSave.Text")
        Me.cmdSave.TextAlign = CType(resources.GetObject("cmdSave.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.cmdSave, resources.GetString("cmdSave.ToolTip"))
        Me.cmdSave.Visible = CType(resources.GetObject("cmdSave.Visible"), Boolean)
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
        'txtAmount
        '
        Me.txtAmount.AccessibleDescription = resources.GetString("txtAmount.AccessibleDescription")
        Me.txtAmount.AccessibleName = resources.GetString("txtAmount.AccessibleName")
        Me.txtAmount.Anchor = CType(resources.GetObject("txtAmount.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtAmount.AutoSize = CType(resources.GetObject("txtAmount.AutoSize"), Boolean)
        Me.txtAmount.BackgroundImage = CType(resources.GetObject("txtAmount.BackgroundImage"), System.Drawing.Image)
        Me.txtAmount.Dock = CType(resources.GetObject("txtAmount.Dock"), System.Windows.Forms.DockStyle)
        Me.txtAmount.Enabled = CType(resources.GetObject("txtAmount.Enabled"), Boolean)
        Me.txtAmount.Font = CType(resources.GetObject("txtAmount.Font"), System.Drawing.Font)
        Me.txtAmount.ImeMode = CType(resources.GetObject("txtAmount.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtAmount.Location = CType(resources.GetObject("txtAmount.Location"), System.Drawing.Point)
        Me.txtAmount.MaxLength = CType(resources.GetObject("txtAmount.MaxLength"), Integer)
        Me.txtAmount.Multiline = CType(resources.GetObject("txtAmount.Multiline"), Boolean)
        Me.txtAmount.Name = "txtAmount"
        Me.txtAmount.PasswordChar = CType(resources.GetObject("txtAmount.PasswordChar"), Char)
        Me.txtAmount.RightToLeft = CType(resources.GetObject("txtAmount.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtAmount.ScrollBars = CType(resources.GetObject("txtAmount.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtAmount.Size = CType(resources.GetObject("txtAmount.Size"), System.Drawing.Size)
        Me.txtAmount.TabIndex = CType(resources.GetObject("txtAmount.TabIndex"), Integer)
        Me.txtAmount.Text = resources.GetString("txtAmount.Text")
        Me.txtAmount.TextAlign = CType(resources.GetObject("txtAmount.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ToolTip1.SetToolTip(Me.txtAmount, resources.GetString("txtAmount.ToolTip"))
        Me.txtAmount.Visible = CType(resources.GetObject("txtAmount.Visible"), Boolean)
        Me.txtAmount.WordWrap = CType(resources.GetObject("txtAmount.WordWrap"), Boolean)
        '
        'txtPrice
        '
        Me.txtPrice.AccessibleDescription = resources.GetString("txtPrice.AccessibleDescription")
        Me.txtPrice.AccessibleName = resources.GetString("txtPrice.AccessibleName")
        Me.txtPrice.Anchor = CType(resources.GetObject("txtPrice.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtPrice.AutoSize = CType(resources.GetObject("txtPrice.AutoSize"), Boolean)
        Me.txtPrice.BackgroundImage = CType(resources.GetObject("txtPrice.BackgroundImage"), System.Drawing.Image)
        Me.txtPrice.Dock = CType(resources.GetObject("txtPrice.Dock"), System.Windows.Forms.DockStyle)
        Me.txtPrice.Enabled = CType(resources.GetObject("txtPrice.Enabled"), Boolean)
        Me.txtPrice.Font = CType(resources.GetObject("txtPrice.Font"), System.Drawing.Font)
        Me.txtPrice.ImeMode = CType(resources.GetObject("txtPrice.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtPrice.Location = CType(resources.GetObject("txtPrice.Location"), System.Drawing.Point)
        Me.txtPrice.MaxLength = CType(resources.GetObject("txtPrice.MaxLength"), Integer)
        Me.txtPrice.Multiline = CType(resources.GetObject("txtPrice.Multiline"), Boolean)
        Me.txtPrice.Name = "txtPrice"
        Me.txtPrice.PasswordChar = CType(resources.GetObject("txtPrice.PasswordChar"), Char)
        Me.txtPrice.RightToLeft = CType(resources.GetObject("txtPrice.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtPrice.ScrollBars = CType(resources.GetObject("txtPrice.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtPrice.Size = CType(resources.GetObject("txtPrice.Size"), System.Drawing.Size)
        Me.txtPrice.TabIndex = CType(resources.GetObject("txtPrice.TabIndex"), Integer)
        Me.txtPrice.Text = resources.GetString("txtPrice.Text")
        Me.txtPrice.TextAlign = CType(resources.GetObject("txtPrice.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ToolTip1.SetToolTip(Me.txtPrice, resources.GetString("txtPrice.ToolTip"))
        Me.txtPrice.Visible = CType(resources.GetObject("txtPrice.Visible"), Boolean)
        Me.txtPrice.WordWrap = CType(resources.GetObject("txtPrice.WordWrap"), Boolean)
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
        'lblIngName
        '
        Me.lblIngName.AccessibleDescription = resources.GetString("lblIngName.AccessibleDescription")
        Me.lblIngName.AccessibleName = resources.GetString("lblIngName.AccessibleName")
        Me.lblIngName.Anchor = CType(resources.GetObject("lblIngName.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lblIngName.AutoSize = CType(resources.GetObject("lblIngName.AutoSize"), Boolean)
        Me.lblIngName.BackColor = System.Drawing.Color.Honeydew
        Me.lblIngName.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblIngName.Dock = CType(resources.GetObject("lblIngName.Dock"), System.Windows.Forms.DockStyle)
        Me.lblIngName.Enabled = CType(resources.GetObject("lblIngName.Enabled"), Boolean)
        Me.lblIngName.Font = CType(resources.GetObject("lblIngName.Font"), System.Drawing.Font)
        Me.lblIngName.Image = CType(resources.GetObject("lblIngName.Image"), System.Drawing.Image)
        Me.lblIngName.ImageAlign = CType(resources.GetObject("lblIngName.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lblIngName.ImageIndex = CType(resources.GetObject("lblIngName.ImageIndex"), Integer)
        Me.lblIngName.ImeMode = CType(resources.GetObject("lblIngName.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lblIngName.Location = CType(resources.GetObject("lblIngName.Location"), System.Drawing.Point)
        Me.lblIngName.Name = "lblIngName"
        Me.lblIngName.RightToLeft = CType(resources.GetObject("lblIngName.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lblIngName.Size = CType(resources.GetObject("lblIngName.Size"), System.Drawing.Size)
        Me.lblIngName.TabIndex = CType(resources.GetObject("lblIngName.TabIndex"), Integer)
        Me.lblIngName.Text = resources.GetString("lblIngName.Text")
        Me.lblIngName.TextAlign = CType(resources.GetObject("lblIngName.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.lblIngName, resources.GetString("lblIngName.ToolTip"))
        Me.lblIngName.Visible = CType(resources.GetObject("lblIngName.Visible"), Boolean)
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
        'cmdRMList
        '
        Me.cmdRMList.AccessibleDescription = resources.GetString("cmdRMList.AccessibleDescription")
        Me.cmdRMList.AccessibleName = resources.GetString("cmdRMList.AccessibleName")
        Me.cmdRMList.Anchor = CType(resources.GetObject("cmdRMList.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.cmdRMList.BackColor = System.Drawing.Color.Honeydew
        Me.cmdRMList.BackgroundImage = CType(resources.GetObject("cmdRMList.BackgroundImage"), System.Drawing.Image)
        Me.cmdRMList.Dock = CType(resources.GetObject("cmdRMList.Dock"), System.Windows.Forms.DockStyle)
        Me.cmdRMList.Enabled = CType(resources.GetObject("cmdRMList.Enabled"), Boolean)
        Me.cmdRMList.FlatStyle = CType(resources.GetObject("cmdRMList.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.cmdRMList.Font = CType(resources.GetObject("cmdRMList.Font"), System.Drawing.Font)
        Me.cmdRMList.Image = CType(resources.GetObject("cmdRMList.Image"), System.Drawing.Image)
        Me.cmdRMList.ImageAlign = CType(resources.GetObject("cmdRMList.ImageAlign"), System.Drawing.ContentAlignment)
        Me.cmdRMList.ImageIndex = CType(resources.GetObject("cmdRMList.ImageIndex"), Integer)
        Me.cmdRMList.ImeMode = CType(resources.GetObject("cmdRMList.ImeMode"), System.Windows.Forms.ImeMode)
        Me.cmdRMList.Location = CType(resources.GetObject("cmdRMList.Location"), System.Drawing.Point)
        Me.cmdRMList.Name = "cmdRMList"
        Me.cmdRMList.RightToLeft = CType(resources.GetObject("cmdRMList.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.cmdRMList.Size = CType(resources.GetObject("cmdRMList.Size"), System.Drawing.Size)
        Me.cmdRMList.TabIndex = CType(resources.GetObject("cmdRMList.TabIndex"), Integer)
        Me.cmdRMList.TabStop = False
        Me.cmdRMList.Text = resources.GetString("cmdRMList.Text")
        Me.cmdRMList.TextAlign = CType(resources.GetObject("cmdRMList.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.cmdRMList, resources.GetString("cmdRMList.ToolTip"))
        Me.cmdRMList.Visible = CType(resources.GetObject("cmdRMList.Visible"), Boolean)
        '
        'txtRMCode
        '
        Me.txtRMCode.AccessibleDescription = resources.GetString("txtRMCode.AccessibleDescription")
        Me.txtRMCode.AccessibleName = resources.GetString("txtRMCode.AccessibleName")
        Me.txtRMCode.Anchor = CType(resources.GetObject("txtRMCode.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtRMCode.AutoSize = CType(resources.GetObject("txtRMCode.AutoSize"), Boolean)
        Me.txtRMCode.BackgroundImage = CType(resources.GetObject("txtRMCode.BackgroundImage"), System.Drawing.Image)
        Me.txtRMCode.Dock = CType(resources.GetObject("txtRMCode.Dock"), System.Windows.Forms.DockStyle)
        Me.txtRMCode.Enabled = CType(resources.GetObject("txtRMCode.Enabled"), Boolean)
        Me.txtRMCode.Font = CType(resources.GetObject("txtRMCode.Font"), System.Drawing.Font)
        Me.txtRMCode.ImeMode = CType(resources.GetObject("txtRMCode.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtRMCode.Location = CType(resources.GetObject("txtRMCode.Location"), System.Drawing.Point)
        Me.txtRMCode.MaxLength = CType(resources.GetObject("txtRMCode.MaxLength"), Integer)
        Me.txtRMCode.Multiline = CType(resources.GetObject("txtRMCode.Multiline"), Boolean)
        Me.txtRMCode.Name = "txtRMCode"
        Me.txtRMCode.PasswordChar = CType(resources.GetObject("txtRMCode.PasswordChar"), Char)
        Me.txtRMCode.RightToLeft = CType(resources.GetObject("txtRMCode.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtRMCode.ScrollBars = CType(resources.GetObject("txtRMCode.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtRMCode.Size = CType(resources.GetObject("txtRMCode.Size"), System.Drawing.Size)
        Me.txtRMCode.TabIndex = CType(resources.GetObject("txtRMCode.TabIndex"), Integer)
        Me.txtRMCode.Text = resources.GetString("txtRMCode.Text")
        Me.txtRMCode.TextAlign = CType(resources.GetObject("txtRMCode.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ToolTip1.SetToolTip(Me.txtRMCode, resources.GetString("txtRMCode.ToolTip"))
        Me.txtRMCode.Visible = CType(resources.GetObject("txtRMCode.Visible"), Boolean)
        Me.txtRMCode.WordWrap = CType(resources.GetObject("txtRMCode.WordWrap"), Boolean)
        '
        'lsvRawMaterial
        '
        Me.lsvRawMaterial.AccessibleDescription = resources.GetString("lsvRawMaterial.AccessibleDescription")
        Me.lsvRawMaterial.AccessibleName = resources.GetString("lsvRawMaterial.AccessibleName")
        Me.lsvRawMaterial.Alignment = CType(resources.GetObject("lsvRawMaterial.Alignment"), System.Windows.Forms.ListViewAlignment)
        Me.lsvRawMaterial.Anchor = CType(resources.GetObject("lsvRawMaterial.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lsvRawMaterial.BackgroundImage = CType(resources.GetObject("lsvRawMaterial.BackgroundImage"), System.Drawing.Image)
        Me.lsvRawMaterial.Dock = CType(resources.GetObject("lsvRawMaterial.Dock"), System.Windows.Forms.DockStyle)
        Me.lsvRawMaterial.Enabled = CType(resources.GetObject("lsvRawMaterial.Enabled"), Boolean)
        Me.lsvRawMaterial.Font = CType(resources.GetObject("lsvRawMaterial.Font"), System.Drawing.Font)
        Me.lsvRawMaterial.FullRowSelect = True
        Me.lsvRawMaterial.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.lsvRawMaterial.ImeMode = CType(resources.GetObject("lsvRawMaterial.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lsvRawMaterial.LabelWrap = CType(resources.GetObject("lsvRawMaterial.LabelWrap"), Boolean)
        Me.lsvRawMaterial.Location = CType(resources.GetObject("lsvRawMaterial.Location"), System.Drawing.Point)
        Me.lsvRawMaterial.MultiSelect = False
        Me.lsvRawMaterial.Name = "lsvRawMaterial"
        Me.lsvRawMaterial.RightToLeft = CType(resources.GetObject("lsvRawMaterial.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lsvRawMaterial.Size = CType(resources.GetObject("lsvRawMaterial.Size"), System.Drawing.Size)
        Me.lsvRawMaterial.TabIndex = CType(resources.GetObject("lsvRawMaterial.TabIndex"), Integer)
        Me.lsvRawMaterial.Text = resources.GetString("lsvRawMaterial.Text")
        Me.ToolTip1.SetToolTip(Me.lsvRawMaterial, resources.GetString("lsvRawMaterial.ToolTip"))
        Me.lsvRawMaterial.View = System.Windows.Forms.View.Details
        Me.lsvRawMaterial.Visible = CType(resources.GetObject("lsvRawMaterial.Visible"), Boolean)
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
        'Label9
        '
        Me.Label9.AccessibleDescription = resources.GetString("Label9.AccessibleDescription")
        Me.Label9.AccessibleName = resources.GetString("Label9.AccessibleName")
        Me.Label9.Anchor = CType(resources.GetObject("Label9.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label9.AutoSize = CType(resources.GetObject("Label9.AutoSize"), Boolean)
        Me.Label9.BackColor = System.Drawing.Color.SandyBrown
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
        'pnlBottom
        '
        Me.pnlBottom.AccessibleDescription = resources.GetString("pnlBottom.AccessibleDescription")
        Me.pnlBottom.AccessibleName = resources.GetString("pnlBottom.AccessibleName")
        Me.pnlBottom.Anchor = CType(resources.GetObject("pnlBottom.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.pnlBottom.AutoScroll = CType(resources.GetObject("pnlBottom.AutoScroll"), Boolean)
        Me.pnlBottom.AutoScrollMargin = CType(resources.GetObject("pnlBottom.AutoScrollMargin"), System.Drawing.Size)
        Me.pnlBottom.AutoScrollMinSize = CType(resources.GetObject("pnlBottom.AutoScrollMinSize"), System.Drawing.Size)
        Me.pnlBottom.BackgroundImage = CType(resources.GetObject("pnlBottom.BackgroundImage"), System.Drawing.Image)
        Me.pnlBottom.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlBottom.Controls.Add(Me.sptEqDes)
        Me.pnlBottom.Controls.Add(Me.pnlEquation)
        Me.pnlBottom.Controls.Add(Me.pnlDescription)
        Me.pnlBottom.Dock = CType(resources.GetObject("pnlBottom.Dock"), System.Windows.Forms.DockStyle)
        Me.pnlBottom.Enabled = CType(resources.GetObject("pnlBottom.Enabled"), Boolean)
        Me.pnlBottom.Font = CType(resources.GetObject("pnlBottom.Font"), System.Drawing.Font)
        Me.pnlBottom.ImeMode = CType(resources.GetObject("pnlBottom.ImeMode"), System.Windows.Forms.ImeMode)
        Me.pnlBottom.Location = CType(resources.GetObject("pnlBottom.Location"), System.Drawing.Point)
        Me.pnlBottom.Name = "pnlBottom"
        Me.pnlBottom.RightToLeft = CType(resources.GetObject("pnlBottom.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.pnlBottom.Size = CType(resources.GetObject("pnlBottom.Size"), System.Drawing.Size)
        Me.pnlBottom.TabIndex = CType(resources.GetObject("pnlBottom.TabIndex"), Integer)
        Me.pnlBottom.Text = resources.GetString("pnlBottom.Text")
        Me.ToolTip1.SetToolTip(Me.pnlBottom, resources.GetString("pnlBottom.ToolTip"))
        Me.pnlBottom.Visible = CType(resources.GetObject("pnlBottom.Visible"), Boolean)
        '
        'sptEqDes
        '
        Me.sptEqDes.AccessibleDescription = resources.GetString("sptEqDes.AccessibleDescription")
        Me.sptEqDes.AccessibleName = resources.GetString("sptEqDes.AccessibleName")
        Me.sptEqDes.Anchor = CType(resources.GetObject("sptEqDes.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.sptEqDes.BackgroundImage = CType(resources.GetObject("sptEqDes.BackgroundImage"), System.Drawing.Image)
        Me.sptEqDes.Dock = CType(resources.GetObject("sptEqDes.Dock"), System.Windows.Forms.DockStyle)
        Me.sptEqDes.Enabled = CType(resources.GetObject("sptEqDes.Enabled"), Boolean)
        Me.sptEqDes.Font = CType(resources.GetObject("sptEqDes.Font"), System.Drawing.Font)
        Me.sptEqDes.ImeMode = CType(resources.GetObject("sptEqDes.ImeMode"), System.Windows.Forms.ImeMode)
        Me.sptEqDes.Location = CType(resources.GetObject("sptEqDes.Location"), System.Drawing.Point)
        Me.sptEqDes.MinExtra = CType(resources.GetObject("sptEqDes.MinExtra"), Integer)
        Me.sptEqDes.MinSize = CType(resources.GetObject("sptEqDes.MinSize"), Integer)
        Me.sptEqDes.Name = "sptEqDes"
        Me.sptEqDes.RightToLeft = CType(resources.GetObject("sptEqDes.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.sptEqDes.Size = CType(resources.GetObject("sptEqDes.Size"), System.Drawing.Size)
        Me.sptEqDes.TabIndex = CType(resources.GetObject("sptEqDes.TabIndex"), Integer)
        Me.sptEqDes.TabStop = False
        Me.ToolTip1.SetToolTip(Me.sptEqDes, resources.GetString("sptEqDes.ToolTip"))
        Me.sptEqDes.Visible = CType(resources.GetObject("sptEqDes.Visible"), Boolean)
        '
        'pnlEquation
        '
        Me.pnlEquation.AccessibleDescription = resources.GetString("pnlEquation.AccessibleDescription")
        Me.pnlEquation.AccessibleName = resources.GetString("pnlEquation.AccessibleName")
        Me.pnlEquation.Anchor = CType(resources.GetObject("pnlEquation.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.pnlEquation.AutoScroll = CType(resources.GetObject("pnlEquation.AutoScroll"), Boolean)
        Me.pnlEquation.AutoScrollMargin = CType(resources.GetObject("pnlEquation.AutoScrollMargin"), System.Drawing.Size)
        Me.pnlEquation.AutoScrollMinSize = CType(resources.GetObject("pnlEquation.AutoScrollMinSize"), System.Drawing.Size)
        Me.pnlEquation.BackgroundImage = CType(resources.GetObject("pnlEquation.BackgroundImage"), System.Drawing.Image)
        Me.pnlEquation.Controls.Add(Me.lsvEquation)
        Me.pnlEquation.Controls.Add(Me.Label13)
        Me.pnlEquation.Dock = CType(resources.GetObject("pnlEquation.Dock"), System.Windows.Forms.DockStyle)
        Me.pnlEquation.Enabled = CType(resources.GetObject("pnlEquation.Enabled"), Boolean)
        Me.pnlEquation.Font = CType(resources.GetObject("pnlEquation.Font"), System.Drawing.Font)
        Me.pnlEquation.ImeMode = CType(resources.GetObject("pnlEquation.ImeMode"), System.Windows.Forms.ImeMode)
        Me.pnlEquation.Location = CType(resources.GetObject("pnlEquation.Location"), System.Drawing.Point)
        Me.pnlEquation.Name = "pnlEquation"
        Me.pnlEquation.RightToLeft = CType(resources.GetObject("pnlEquation.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.pnlEquation.Size = CType(resources.GetObject("pnlEquation.Size"), System.Drawing.Size)
        Me.pnlEquation.TabIndex = CType(resources.GetObject("pnlEquation.TabIndex"), Integer)
        Me.pnlEquation.Text = resources.GetString("pnlEquation.Text")
        Me.ToolTip1.SetToolTip(Me.pnlEquation, resources.GetString("pnlEquation.ToolTip"))
        Me.pnlEquation.Visible = CType(resources.GetObject("pnlEquation.Visible"), Boolean)
        '
        'lsvEquation
        '
        Me.lsvEquation.AccessibleDescription = resources.GetString("lsvEquation.AccessibleDescription")
        Me.lsvEquation.AccessibleName = resources.GetString("lsvEquation.AccessibleName")
        Me.lsvEquation.Alignment = CType(resources.GetObject("lsvEquation.Alignment"), System.Windows.Forms.ListViewAlignment)
        Me.lsvEquation.Anchor = CType(resources.GetObject("lsvEquation.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lsvEquation.BackgroundImage = CType(resources.GetObject("lsvEquation.BackgroundImage"), System.Drawing.Image)
        Me.lsvEquation.Dock = CType(resources.GetObject("lsvEquation.Dock"), System.Windows.Forms.DockStyle)
        Me.lsvEquation.Enabled = CType(resources.GetObject("lsvEquation.Enabled"), Boolean)
        Me.lsvEquation.Font = CType(resources.GetObject("lsvEquation.Font"), System.Drawing.Font)
        Me.lsvEquation.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.lsvEquation.ImeMode = CType(resources.GetObject("lsvEquation.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lsvEquation.LabelWrap = CType(resources.GetObject("lsvEquation.LabelWrap"), Boolean)
        Me.lsvEquation.Location = CType(resources.GetObject("lsvEquation.Location"), System.Drawing.Point)
        Me.lsvEquation.MultiSelect = False
        Me.lsvEquation.Name = "lsvEquation"
        Me.lsvEquation.RightToLeft = CType(resources.GetObject("lsvEquation.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lsvEquation.Size = CType(resources.GetObject("lsvEquation.Size"), System.Drawing.Size)
        Me.lsvEquation.TabIndex = CType(resources.GetObject("lsvEquation.TabIndex"), Integer)
        Me.lsvEquation.Text = resources.GetString("lsvEquation.Text")
        Me.ToolTip1.SetToolTip(Me.lsvEquation, resources.GetString("lsvEquation.ToolTip"))
        Me.lsvEquation.View = System.Windows.Forms.View.Details
        Me.lsvEquation.Visible = CType(resources.GetObject("lsvEquation.Visible"), Boolean)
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
        'pnlDescription
        '
        Me.pnlDescription.AccessibleDescription = resources.GetString("pnlDescription.AccessibleDescription")
        Me.pnlDescription.AccessibleName = resources.GetString("pnlDescription.AccessibleName")
        Me.pnlDescription.Anchor = CType(resources.GetObject("pnlDescription.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.pnlDescription.AutoScroll = CType(resources.GetObject("pnlDescription.AutoScroll"), Boolean)
        Me.pnlDescription.AutoScrollMargin = CType(resources.GetObject("pnlDescription.AutoScrollMargin"), System.Drawing.Size)
        Me.pnlDescription.AutoScrollMinSize = CType(resources.GetObject("pnlDescription.AutoScrollMinSize"), System.Drawing.Size)
        Me.pnlDescription.BackgroundImage = CType(resources.GetObject("pnlDescription.BackgroundImage"), System.Drawing.Image)
        Me.pnlDescription.Controls.Add(Me.Label12)
        Me.pnlDescription.Controls.Add(Me.txtDescription)
        Me.pnlDescription.Dock = CType(resources.GetObject("pnlDescription.Dock"), System.Windows.Forms.DockStyle)
        Me.pnlDescription.Enabled = CType(resources.GetObject("pnlDescription.Enabled"), Boolean)
        Me.pnlDescription.Font = CType(resources.GetObject("pnlDescription.Font"), System.Drawing.Font)
        Me.pnlDescription.ImeMode = CType(resources.GetObject("pnlDescription.ImeMode"), System.Windows.Forms.ImeMode)
        Me.pnlDescription.Location = CType(resources.GetObject("pnlDescription.Location"), System.Drawing.Point)
        Me.pnlDescription.Name = "pnlDescription"
        Me.pnlDescription.RightToLeft = CType(resources.GetObject("pnlDescription.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.pnlDescription.Size = CType(resources.GetObject("pnlDescription.Size"), System.Drawing.Size)
        Me.pnlDescription.TabIndex = CType(resources.GetObject("pnlDescription.TabIndex"), Integer)
        Me.pnlDescription.Text = resources.GetString("pnlDescription.Text")
        Me.ToolTip1.SetToolTip(Me.pnlDescription, resources.GetString("pnlDescription.ToolTip"))
        Me.pnlDescription.Visible = CType(resources.GetObject("pnlDescription.Visible"), Boolean)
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
        'imlToolbar
        '
        Me.imlToolbar.ImageSize = CType(resources.GetObject("imlToolbar.ImageSize"), System.Drawing.Size)
        Me.imlToolbar.ImageStream = CType(resources.GetObject("imlToolbar.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imlToolbar.TransparentColor = System.Drawing.Color.Transparent
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuFile, Me.mnuAnalyse})
        Me.MainMenu1.RightToLeft = CType(resources.GetObject("MainMenu1.RightToLeft"), System.Windows.Forms.RightToLeft)
        '
        'mnuFile
        '
        Me.mnuFile.Enabled = CType(resources.GetObject("mnuFile.Enabled"), Boolean)
        Me.mnuFile.Index = 0
        Me.mnuFile.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuFileClose, Me.mnuFileBar0})
        Me.mnuFile.MergeType = System.Windows.Forms.MenuMerge.MergeItems
        Me.mnuFile.Shortcut = CType(resources.GetObject("mnuFile.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnuFile.ShowShortcut = CType(resources.GetObject("mnuFile.ShowShortcut"), Boolean)
        Me.mnuFile.Text = resources.GetString("mnuFile.Text")
        Me.mnuFile.Visible = CType(resources.GetObject("mnuFile.Visible"), Boolean)
        '
        'mnuFileClose
        '
        Me.mnuFileClose.Enabled = CType(resources.GetObject("mnuFileClose.Enabled"), Boolean)
        Me.mnuFileClose.Index = 0
        Me.mnuFileClose.MergeOrder = 1
        Me.mnuFileClose.MergeType = System.Windows.Forms.MenuMerge.MergeItems
        Me.mnuFileClose.Shortcut = CType(resources.GetObject("mnuFileClose.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnuFileClose.ShowShortcut = CType(resources.GetObject("mnuFileClose.ShowShortcut"), Boolean)
        Me.mnuFileClose.Text = resources.GetString("mnuFileClose.Text")
        Me.mnuFileClose.Visible = CType(resources.GetObject("mnuFileClose.Visible"), Boolean)
        '
        'mnuFileBar0
        '
        Me.mnuFileBar0.Enabled = CType(resources.GetObject("mnuFileBar0.Enabled"), Boolean)
        Me.mnuFileBar0.Index = 1
        Me.mnuFileBar0.MergeOrder = 2
        Me.mnuFileBar0.MergeType = System.Windows.Forms.MenuMerge.MergeItems
        Me.mnuFileBar0.Shortcut = CType(resources.GetObject("mnuFileBar0.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnuFileBar0.ShowShortcut = CType(resources.GetObject("mnuFileBar0.ShowShortcut"), Boolean)
        Me.mnuFileBar0.Text = resources.GetString("mnuFileBar0.Text")
        Me.mnuFileBar0.Visible = CType(resources.GetObject("mnuFileBar0.Visible"), Boolean)
        '
        'mnuAnalyse
        '
        Me.mnuAnalyse.Enabled = CType(resources.GetObject("mnuAnalyse.Enabled"), Boolean)
        Me.mnuAnalyse.Index = 1
        Me.mnuAnalyse.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuAnalyse_New, Me.mnuAnalyse_Open, Me.mnuAnalyseBar0, Me.mnuAnalyse_Save, Me.mnuAnalyse_SaveAs, Me.mnuAnalyseBar1, Me.mnuAnalyse_Print})
        Me.mnuAnalyse.Shortcut = CType(resources.GetObject("mnuAnalyse.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnuAnalyse.ShowShortcut = CType(resources.GetObject("mnuAnalyse.ShowShortcut"), Boolean)
        Me.mnuAnalyse.Text = resources.GetString("mnuAnalyse.Text")
        Me.mnuAnalyse.Visible = CType(resources.GetObject("mnuAnalyse.Visible"), Boolean)
        '
        'mnuAnalyse_New
        '
        Me.mnuAnalyse_New.Enabled = CType(resources.GetObject("mnuAnalyse_New.Enabled"), Boolean)
        Me.mnuAnalyse_New.Index = 0
        Me.mnuAnalyse_New.Shortcut = CType(resources.GetObject("mnuAnalyse_New.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnuAnalyse_New.ShowShortcut = CType(resources.GetObject("mnuAnalyse_New.ShowShortcut"), Boolean)
        Me.mnuAnalyse_New.Text = resources.GetString("mnuAnalyse_New.Text")
        Me.mnuAnalyse_New.Visible = CType(resources.GetObject("mnuAnalyse_New.Visible"), Boolean)
        '
        'mnuAnalyse_Open
        '
        Me.mnuAnalyse_Open.Enabled = CType(resources.GetObject("mnuAnalyse_Open.Enabled"), Boolean)
        Me.mnuAnalyse_Open.Index = 1
        Me.mnuAnalyse_Open.Shortcut = CType(resources.GetObject("mnuAnalyse_Open.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnuAnalyse_Open.ShowShortcut = CType(resources.GetObject("mnuAnalyse_Open.ShowShortcut"), Boolean)
        Me.mnuAnalyse_Open.Text = resources.GetString("mnuAnalyse_Open.Text")
        Me.mnuAnalyse_Open.Visible = CType(resources.GetObject("mnuAnalyse_Open.Visible"), Boolean)
        '
        'mnuAnalyseBar0
        '
        Me.mnuAnalyseBar0.Enabled = CType(resources.GetObject("mnuAnalyseBar0.Enabled"), Boolean)
        Me.mnuAnalyseBar0.Index = 2
        Me.mnuAnalyseBar0.Shortcut = CType(resources.GetObject("mnuAnalyseBar0.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnuAnalyseBar0.ShowShortcut = CType(resources.GetObject("mnuAnalyseBar0.ShowShortcut"), Boolean)
        Me.mnuAnalyseBar0.Text = resources.GetString("mnuAnalyseBar0.Text")
        Me.mnuAnalyseBar0.Visible = CType(resources.GetObject("mnuAnalyseBar0.Visible"), Boolean)
        '
        'mnuAnalyse_Save
        '
        Me.mnuAnalyse_Save.Enabled = CType(resources.GetObject("mnuAnalyse_Save.Enabled"), Boolean)
        Me.mnuAnalyse_Save.Index = 3
        Me.mnuAnalyse_Save.Shortcut = CType(resources.GetObject("mnuAnalyse_Save.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnuAnalyse_Save.ShowShortcut = CType(resources.GetObject("mnuAnalyse_Save.ShowShortcut"), Boolean)
        Me.mnuAnalyse_Save.Text = resources.GetString("mnuAnalyse_Save.Text")
        Me.mnuAnalyse_Save.Visible = CType(resources.GetObject("mnuAnalyse_Save.Visible"), Boolean)
        '
        'mnuAnalyse_SaveAs
        '
        Me.mnuAnalyse_SaveAs.Enabled = CType(resources.GetObject("mnuAnalyse_SaveAs.Enabled"), Boolean)
        Me.mnuAnalyse_SaveAs.Index = 4
        Me.mnuAnalyse_SaveAs.Shortcut = CType(resources.GetObject("mnuAnalyse_SaveAs.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnuAnalyse_SaveAs.ShowShortcut = CType(resources.GetObject("mnuAnalyse_SaveAs.ShowShortcut"), Boolean)
        Me.mnuAnalyse_SaveAs.Text = resources.GetString("mnuAnalyse_SaveAs.Text")
        Me.mnuAnalyse_SaveAs.Visible = CType(resources.GetObject("mnuAnalyse_SaveAs.Visible"), Boolean)
        '
        'mnuAnalyseBar1
        '
        Me.mnuAnalyseBar1.Enabled = CType(resources.GetObject("mnuAnalyseBar1.Enabled"), Boolean)
        Me.mnuAnalyseBar1.Index = 5
        Me.mnuAnalyseBar1.Shortcut = CType(resources.GetObject("mnuAnalyseBar1.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnuAnalyseBar1.ShowShortcut = CType(resources.GetObject("mnuAnalyseBar1.ShowShortcut"), Boolean)
        Me.mnuAnalyseBar1.Text = resources.GetString("mnuAnalyseBar1.Text")
        Me.mnuAnalyseBar1.Visible = CType(resources.GetObject("mnuAnalyseBar1.Visible"), Boolean)
        '
        'mnuAnalyse_Print
        '
        Me.mnuAnalyse_Print.Enabled = CType(resources.GetObject("mnuAnalyse_Print.Enabled"), Boolean)
        Me.mnuAnalyse_Print.Index = 6
        Me.mnuAnalyse_Print.Shortcut = CType(resources.GetObject("mnuAnalyse_Print.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnuAnalyse_Print.ShowShortcut = CType(resources.GetObject("mnuAnalyse_Print.ShowShortcut"), Boolean)
        Me.mnuAnalyse_Print.Text = resources.GetString("mnuAnalyse_Print.Text")
        Me.mnuAnalyse_Print.Visible = CType(resources.GetObject("mnuAnalyse_Print.Visible"), Boolean)
        '
        'pnlCenter
        '
        Me.pnlCenter.AccessibleDescription = resources.GetString("pnlCenter.AccessibleDescription")
        Me.pnlCenter.AccessibleName = resources.GetString("pnlCenter.AccessibleName")
        Me.pnlCenter.Anchor = CType(resources.GetObject("pnlCenter.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.pnlCenter.AutoScroll = CType(resources.GetObject("pnlCenter.AutoScroll"), Boolean)
        Me.pnlCenter.AutoScrollMargin = CType(resources.GetObject("pnlCenter.AutoScrollMargin"), System.Drawing.Size)
        Me.pnlCenter.AutoScrollMinSize = CType(resources.GetObject("pnlCenter.AutoScrollMinSize"), System.Drawing.Size)
        Me.pnlCenter.BackgroundImage = CType(resources.GetObject("pnlCenter.BackgroundImage"), System.Drawing.Image)
        Me.pnlCenter.Controls.Add(Me.gpbNutrient)
        Me.pnlCenter.Controls.Add(Me.sptIngNut)
        Me.pnlCenter.Controls.Add(Me.pnlIngredient)
        Me.pnlCenter.Dock = CType(resources.GetObject("pnlCenter.Dock"), System.Windows.Forms.DockStyle)
        Me.pnlCenter.Enabled = CType(resources.GetObject("pnlCenter.Enabled"), Boolean)
        Me.pnlCenter.Font = CType(resources.GetObject("pnlCenter.Font"), System.Drawing.Font)
        Me.pnlCenter.ImeMode = CType(resources.GetObject("pnlCenter.ImeMode"), System.Windows.Forms.ImeMode)
        Me.pnlCenter.Location = CType(resources.GetObject("pnlCenter.Location"), System.Drawing.Point)
        Me.pnlCenter.Name = "pnlCenter"
        Me.pnlCenter.RightToLeft = CType(resources.GetObject("pnlCenter.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.pnlCenter.Size = CType(resources.GetObject("pnlCenter.Size"), System.Drawing.Size)
        Me.pnlCenter.TabIndex = CType(resources.GetObject("pnlCenter.TabIndex"), Integer)
        Me.pnlCenter.Text = resources.GetString("pnlCenter.Text")
        Me.ToolTip1.SetToolTip(Me.pnlCenter, resources.GetString("pnlCenter.ToolTip"))
        Me.pnlCenter.Visible = CType(resources.GetObject("pnlCenter.Visible"), Boolean)
        '
        'sptIngNut
        '
        Me.sptIngNut.AccessibleDescription = resources.GetString("sptIngNut.AccessibleDescription")
        Me.sptIngNut.AccessibleName = resources.GetString("sptIngNut.AccessibleName")
        Me.sptIngNut.Anchor = CType(resources.GetObject("sptIngNut.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.sptIngNut.BackgroundImage = CType(resources.GetObject("sptIngNut.BackgroundImage"), System.Drawing.Image)
        Me.sptIngNut.Dock = CType(resources.GetObject("sptIngNut.Dock"), System.Windows.Forms.DockStyle)
        Me.sptIngNut.Enabled = CType(resources.GetObject("sptIngNut.Enabled"), Boolean)
        Me.sptIngNut.Font = CType(resources.GetObject("sptIngNut.Font"), System.Drawing.Font)
        Me.sptIngNut.ImeMode = CType(resources.GetObject("sptIngNut.ImeMode"), System.Windows.Forms.ImeMode)
        Me.sptIngNut.Location = CType(resources.GetObject("sptIngNut.Location"), System.Drawing.Point)
        Me.sptIngNut.MinExtra = CType(resources.GetObject("sptIngNut.MinExtra"), Integer)
        Me.sptIngNut.MinSize = CType(resources.GetObject("sptIngNut.MinSize"), Integer)
        Me.sptIngNut.Name = "sptIngNut"
        Me.sptIngNut.RightToLeft = CType(resources.GetObject("sptIngNut.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.sptIngNut.Size = CType(resources.GetObject("sptIngNut.Size"), System.Drawing.Size)
        Me.sptIngNut.TabIndex = CType(resources.GetObject("sptIngNut.TabIndex"), Integer)
        Me.sptIngNut.TabStop = False
        Me.ToolTip1.SetToolTip(Me.sptIngNut, resources.GetString("sptIngNut.ToolTip"))
        Me.sptIngNut.Visible = CType(resources.GetObject("sptIngNut.Visible"), Boolean)
        '
        'sptButtom
        '
        Me.sptButtom.AccessibleDescription = resources.GetString("sptButtom.AccessibleDescription")
        Me.sptButtom.AccessibleName = resources.GetString("sptButtom.AccessibleName")
        Me.sptButtom.Anchor = CType(resources.GetObject("sptButtom.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.sptButtom.BackgroundImage = CType(resources.GetObject("sptButtom.BackgroundImage"), System.Drawing.Image)
        Me.sptButtom.Dock = CType(resources.GetObject("sptButtom.Dock"), System.Windows.Forms.DockStyle)
        Me.sptButtom.Enabled = CType(resources.GetObject("sptButtom.Enabled"), Boolean)
        Me.sptButtom.Font = CType(resources.GetObject("sptButtom.Font"), System.Drawing.Font)
        Me.sptButtom.ImeMode = CType(resources.GetObject("sptButtom.ImeMode"), System.Windows.Forms.ImeMode)
        Me.sptButtom.Location = CType(resources.GetObject("sptButtom.Location"), System.Drawing.Point)
        Me.sptButtom.MinExtra = CType(resources.GetObject("sptButtom.MinExtra"), Integer)
        Me.sptButtom.MinSize = CType(resources.GetObject("sptButtom.MinSize"), Integer)
        Me.sptButtom.Name = "sptButtom"
        Me.sptButtom.RightToLeft = CType(resources.GetObject("sptButtom.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.sptButtom.Size = CType(resources.GetObject("sptButtom.Size"), System.Drawing.Size)
        Me.sptButtom.TabIndex = CType(resources.GetObject("sptButtom.TabIndex"), Integer)
        Me.sptButtom.TabStop = False
        Me.ToolTip1.SetToolTip(Me.sptButtom, resources.GetString("sptButtom.ToolTip"))
        Me.sptButtom.Visible = CType(resources.GetObject("sptButtom.Visible"), Boolean)
        '
        'cmnAnalyze
        '
        Me.cmnAnalyze.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.cmnAnaIngAdd, Me.cmnAnaIngEdit, Me.cmnBar0, Me.cmnAnaIngDelete})
        Me.cmnAnalyze.RightToLeft = CType(resources.GetObject("cmnAnalyze.RightToLeft"), System.Windows.Forms.RightToLeft)
        '
        'cmnAnaIngAdd
        '
        Me.cmnAnaIngAdd.Enabled = CType(resources.GetObject("cmnAnaIngAdd.Enabled"), Boolean)
        Me.cmnAnaIngAdd.Index = 0
        Me.cmnAnaIngAdd.Shortcut = CType(resources.GetObject("cmnAnaIngAdd.Shortcut"), System.Windows.Forms.Shortcut)
        Me.cmnAnaIngAdd.ShowShortcut = CType(resources.GetObject("cmnAnaIngAdd.ShowShortcut"), Boolean)
        Me.cmnAnaIngAdd.Text = resources.GetString("cmnAnaIngAdd.Text")
        Me.cmnAnaIngAdd.Visible = CType(resources.GetObject("cmnAnaIngAdd.Visible"), Boolean)
        '
        'cmnAnaIngEdit
        '
        Me.cmnAnaIngEdit.Enabled = CType(resources.GetObject("cmnAnaIngEdit.Enabled"), Boolean)
        Me.cmnAnaIngEdit.Index = 1
        Me.cmnAnaIngEdit.Shortcut = CType(resources.GetObject("cmnAnaIngEdit.Shortcut"), System.Windows.Forms.Shortcut)
        Me.cmnAnaIngEdit.ShowShortcut = CType(resources.GetObject("cmnAnaIngEdit.ShowShortcut"), Boolean)
        Me.cmnAnaIngEdit.Text = resources.GetString("cmnAnaIngEdit.Text")
        Me.cmnAnaIngEdit.Visible = CType(resources.GetObject("cmnAnaIngEdit.Visible"), Boolean)
        '
        'cmnBar0
        '
        Me.cmnBar0.Enabled = CType(resources.GetObject("cmnBar0.Enabled"), Boolean)
        Me.cmnBar0.Index = 2
        Me.cmnBar0.Shortcut = CType(resources.GetObject("cmnBar0.Shortcut"), System.Windows.Forms.Shortcut)
        Me.cmnBar0.ShowShortcut = CType(resources.GetObject("cmnBar0.ShowShortcut"), Boolean)
        Me.cmnBar0.Text = resources.GetString("cmnBar0.Text")
        Me.cmnBar0.Visible = CType(resources.GetObject("cmnBar0.Visible"), Boolean)
        '
        'cmnAnaIngDelete
        '
        Me.cmnAnaIngDelete.Enabled = CType(resources.GetObject("cmnAnaIngDelete.Enabled"), Boolean)
        Me.cmnAnaIngDelete.Index = 3
        Me.cmnAnaIngDelete.Shortcut = CType(resources.GetObject("cmnAnaIngDelete.Shortcut"), System.Windows.Forms.Shortcut)
        Me.cmnAnaIngDelete.ShowShortcut = CType(resources.GetObject("cmnAnaIngDelete.ShowShortcut"), Boolean)
        Me.cmnAnaIngDelete.Text = resources.GetString("cmnAnaIngDelete.Text")
        Me.cmnAnaIngDelete.Visible = CType(resources.GetObject("cmnAnaIngDelete.Visible"), Boolean)
        '
        'frmAnalysis
        '
        Me.AccessibleDescription = resources.GetString("$this.AccessibleDescription")
        Me.AccessibleName = resources.GetString("$this.AccessibleName")
        Me.AutoScaleBaseSize = CType(resources.GetObject("$this.AutoScaleBaseSize"), System.Drawing.Size)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = CType(resources.GetObject("$this.ClientSize"), System.Drawing.Size)
        Me.Controls.Add(Me.sptButtom)
        Me.Controls.Add(Me.pnlCenter)
        Me.Controls.Add(Me.pnlCustomer)
        Me.Controls.Add(Me.pnlBottom)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.KeyPreview = True
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.MaximumSize = CType(resources.GetObject("$this.MaximumSize"), System.Drawing.Size)
        Me.Menu = Me.MainMenu1
        Me.MinimumSize = CType(resources.GetObject("$this.MinimumSize"), System.Drawing.Size)
        Me.Name = "frmAnalysis"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ShowInTaskbar = False
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        Me.ToolTip1.SetToolTip(Me, resources.GetString("$this.ToolTip"))
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.pnlCustomer.ResumeLayout(False)
        Me.gpbNutrient.ResumeLayout(False)
        Me.pnlIngredient.ResumeLayout(False)
        Me.pnlBottom.ResumeLayout(False)
        Me.pnlEquation.ResumeLayout(False)
        Me.pnlDescription.ResumeLayout(False)
        Me.pnlCenter.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
