Option Strict Off
Option Explicit On 
Partial Class frmLicense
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
	Friend WithEvents btnClose As System.Windows.Forms.Button
	Friend WithEvents lblVersion As System.Windows.Forms.Label
	Friend WithEvents lblProduct As System.Windows.Forms.Label
	Friend WithEvents lblCopyRights As System.Windows.Forms.Label
	Friend WithEvents Panel1 As System.Windows.Forms.Panel
	Friend WithEvents Panel2 As System.Windows.Forms.Panel
	Friend WithEvents picBanner As System.Windows.Forms.PictureBox
	Friend WithEvents lblWarning As System.Windows.Forms.Label
	Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
	Friend WithEvents MoreInfoLinkLabel As System.Windows.Forms.LinkLabel
	Friend WithEvents EmailLinkLabel As System.Windows.Forms.LinkLabel
	Friend WithEvents ExpirationLabel As System.Windows.Forms.Label
	Friend WithEvents LicensedToLabel As System.Windows.Forms.Label
	Friend WithEvents SoftwareCodeLabel As System.Windows.Forms.Label
	Friend WithEvents Label1 As System.Windows.Forms.Label
	Friend WithEvents Label2 As System.Windows.Forms.Label
	Friend WithEvents Label3 As System.Windows.Forms.Label
	'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmLicense))
        Me.btnClose = New System.Windows.Forms.Button
        Me.lblVersion = New System.Windows.Forms.Label
        Me.lblProduct = New System.Windows.Forms.Label
        Me.lblCopyRights = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.picBanner = New System.Windows.Forms.PictureBox
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.EmailLinkLabel = New System.Windows.Forms.LinkLabel
        Me.MoreInfoLinkLabel = New System.Windows.Forms.LinkLabel
        Me.lblWarning = New System.Windows.Forms.Label
        Me.ExpirationLabel = New System.Windows.Forms.Label
        Me.LicensedToLabel = New System.Windows.Forms.Label
        Me.SoftwareCodeLabel = New System.Windows.Forms.Label
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnClose
        '
        Me.btnClose.AccessibleDescription = resources.GetString("btnClose.AccessibleDescription")
        Me.btnClose.AccessibleName = resources.GetString("btnClose.AccessibleName")
        Me.btnClose.Anchor = CType(resources.GetObject("btnClose.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnClose.BackColor = System.Drawing.Color.LightSkyBlue
        Me.btnClose.BackgroundImage = CType(resources.GetObject("btnClose.BackgroundImage"), System.Drawing.Image)
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnClose.Dock = CType(resources.GetObject("btnClose.Dock"), System.Windows.Forms.DockStyle)
        Me.btnClose.Enabled = CType(resources.GetObject("btnClose.Enabled"), Boolean)
        Me.btnClose.FlatStyle = CType(resources.GetObject("btnClose.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnClose.Font = CType(resources.GetObject("btnClose.Font"), System.Drawing.Font)
        Me.btnClose.ForeColor = System.Drawing.SystemColors.ControlText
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
        Me.ToolTip.SetToolTip(Me.btnClose, resources.GetString("btnClose.ToolTip"))
        Me.btnClose.Visible = CType(resources.GetObject("btnClose.Visible"), Boolean)
        '
        'lblVersion
        '
        Me.lblVersion.AccessibleDescription = resources.GetString("lblVersion.AccessibleDescription")
        Me.lblVersion.AccessibleName = resources.GetString("lblVersion.AccessibleName")
        Me.lblVersion.Anchor = CType(resources.GetObject("lblVersion.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lblVersion.AutoSize = CType(resources.GetObject("lblVersion.AutoSize"), Boolean)
        Me.lblVersion.Dock = CType(resources.GetObject("lblVersion.Dock"), System.Windows.Forms.DockStyle)
        Me.lblVersion.Enabled = CType(resources.GetObject("lblVersion.Enabled"), Boolean)
        Me.lblVersion.Font = CType(resources.GetObject("lblVersion.Font"), System.Drawing.Font)
        Me.lblVersion.ForeColor = System.Drawing.Color.ForestGreen
        Me.lblVersion.Image = CType(resources.GetObject("lblVersion.Image"), System.Drawing.Image)
        Me.lblVersion.ImageAlign = CType(resources.GetObject("lblVersion.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lblVersion.ImageIndex = CType(resources.GetObject("lblVersion.ImageIndex"), Integer)
        Me.lblVersion.ImeMode = CType(resources.GetObject("lblVersion.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lblVersion.Location = CType(resources.GetObject("lblVersion.Location"), System.Drawing.Point)
        Me.lblVersion.Name = "lblVersion"
        Me.lblVersion.RightToLeft = CType(resources.GetObject("lblVersion.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lblVersion.Size = CType(resources.GetObject("lblVersion.Size"), System.Drawing.Size)
        Me.lblVersion.TabIndex = CType(resources.GetObject("lblVersion.TabIndex"), Integer)
        Me.lblVersion.Text = resources.GetString("lblVersion.Text")
        Me.lblVersion.TextAlign = CType(resources.GetObject("lblVersion.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip.SetToolTip(Me.lblVersion, resources.GetString("lblVersion.ToolTip"))
        Me.lblVersion.Visible = CType(resources.GetObject("lblVersion.Visible"), Boolean)
        '
        'lblProduct
        '
        Me.lblProduct.AccessibleDescription = resources.GetString("lblProduct.AccessibleDescription")
        Me.lblProduct.AccessibleName = resources.GetString("lblProduct.AccessibleName")
        Me.lblProduct.Anchor = CType(resources.GetObject("lblProduct.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lblProduct.AutoSize = CType(resources.GetObject("lblProduct.AutoSize"), Boolean)
        Me.lblProduct.Dock = CType(resources.GetObject("lblProduct.Dock"), System.Windows.Forms.DockStyle)
        Me.lblProduct.Enabled = CType(resources.GetObject("lblProduct.Enabled"), Boolean)
        Me.lblProduct.Font = CType(resources.GetObject("lblProduct.Font"), System.Drawing.Font)
        Me.lblProduct.ForeColor = System.Drawing.Color.ForestGreen
        Me.lblProduct.Image = CType(resources.GetObject("lblProduct.Image"), System.Drawing.Image)
        Me.lblProduct.ImageAlign = CType(resources.GetObject("lblProduct.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lblProduct.ImageIndex = CType(resources.GetObject("lblProduct.ImageIndex"), Integer)
        Me.lblProduct.ImeMode = CType(resources.GetObject("lblProduct.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lblProduct.Location = CType(resources.GetObject("lblProduct.Location"), System.Drawing.Point)
        Me.lblProduct.Name = "lblProduct"
        Me.lblProduct.RightToLeft = CType(resources.GetObject("lblProduct.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lblProduct.Size = CType(resources.GetObject("lblProduct.Size"), System.Drawing.Size)
        Me.lblProduct.TabIndex = CType(resources.GetObject("lblProduct.TabIndex"), Integer)
        Me.lblProduct.Text = resources.GetString("lblProduct.Text")
        Me.lblProduct.TextAlign = CType(resources.GetObject("lblProduct.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip.SetToolTip(Me.lblProduct, resources.GetString("lblProduct.ToolTip"))
        Me.lblProduct.Visible = CType(resources.GetObject("lblProduct.Visible"), Boolean)
        '
        'lblCopyRights
        '
        Me.lblCopyRights.AccessibleDescription = resources.GetString("lblCopyRights.AccessibleDescription")
        Me.lblCopyRights.AccessibleName = resources.GetString("lblCopyRights.AccessibleName")
        Me.lblCopyRights.Anchor = CType(resources.GetObject("lblCopyRights.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lblCopyRights.AutoSize = CType(resources.GetObject("lblCopyRights.AutoSize"), Boolean)
        Me.lblCopyRights.Dock = CType(resources.GetObject("lblCopyRights.Dock"), System.Windows.Forms.DockStyle)
        Me.lblCopyRights.Enabled = CType(resources.GetObject("lblCopyRights.Enabled"), Boolean)
        Me.lblCopyRights.Font = CType(resources.GetObject("lblCopyRights.Font"), System.Drawing.Font)
        Me.lblCopyRights.ForeColor = System.Drawing.Color.Red
        Me.lblCopyRights.Image = CType(resources.GetObject("lblCopyRights.Image"), System.Drawing.Image)
        Me.lblCopyRights.ImageAlign = CType(resources.GetObject("lblCopyRights.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lblCopyRights.ImageIndex = CType(resources.GetObject("lblCopyRights.ImageIndex"), Integer)
        Me.lblCopyRights.ImeMode = CType(resources.GetObject("lblCopyRights.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lblCopyRights.Location = CType(resources.GetObject("lblCopyRights.Location"), System.Drawing.Point)
        Me.lblCopyRights.Name = "lblCopyRights"
        Me.lblCopyRights.RightToLeft = CType(resources.GetObject("lblCopyRights.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lblCopyRights.Size = CType(resources.GetObject("lblCopyRights.Size"), System.Drawing.Size)
        Me.lblCopyRights.TabIndex = CType(resources.GetObject("lblCopyRights.TabIndex"), Integer)
        Me.lblCopyRights.Text = resources.GetString("lblCopyRights.Text")
        Me.lblCopyRights.TextAlign = CType(resources.GetObject("lblCopyRights.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip.SetToolTip(Me.lblCopyRights, resources.GetString("lblCopyRights.ToolTip"))
        Me.lblCopyRights.Visible = CType(resources.GetObject("lblCopyRights.Visible"), Boolean)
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
        Me.Panel1.Controls.Add(Me.picBanner)
        Me.Panel1.Controls.Add(Me.lblVersion)
        Me.Panel1.Controls.Add(Me.lblProduct)
        Me.Panel1.Controls.Add(Me.lblCopyRights)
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
        Me.ToolTip.SetToolTip(Me.Panel1, resources.GetString("Panel1.ToolTip"))
        Me.Panel1.Visible = CType(resources.GetObject("Panel1.Visible"), Boolean)
        '
        'picBanner
        '
        Me.picBanner.AccessibleDescription = resources.GetString("picBanner.AccessibleDescription")
        Me.picBanner.AccessibleName = resources.GetString("picBanner.AccessibleName")
        Me.picBanner.Anchor = CType(resources.GetObject("picBanner.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.picBanner.BackgroundImage = CType(resources.GetObject("picBanner.BackgroundImage"), System.Drawing.Image)
        Me.picBanner.Dock = CType(resources.GetObject("picBanner.Dock"), System.Windows.Forms.DockStyle)
        Me.picBanner.Enabled = CType(resources.GetObject("picBanner.Enabled"), Boolean)
        Me.picBanner.Font = CType(resources.GetObject("picBanner.Font"), System.Drawing.Font)
        Me.picBanner.Image = CType(resources.GetObject("picBanner.Image"), System.Drawing.Image)
        Me.picBanner.ImeMode = CType(resources.GetObject("picBanner.ImeMode"), System.Windows.Forms.ImeMode)
        Me.picBanner.Location = CType(resources.GetObject("picBanner.Location"), System.Drawing.Point)
        Me.picBanner.Name = "picBanner"
        Me.picBanner.RightToLeft = CType(resources.GetObject("picBanner.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.picBanner.Size = CType(resources.GetObject("picBanner.Size"), System.Drawing.Size)
        Me.picBanner.SizeMode = CType(resources.GetObject("picBanner.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.picBanner.TabIndex = CType(resources.GetObject("picBanner.TabIndex"), Integer)
        Me.picBanner.TabStop = False
        Me.picBanner.Text = resources.GetString("picBanner.Text")
        Me.ToolTip.SetToolTip(Me.picBanner, resources.GetString("picBanner.ToolTip"))
        Me.picBanner.Visible = CType(resources.GetObject("picBanner.Visible"), Boolean)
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
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Controls.Add(Me.EmailLinkLabel)
        Me.Panel2.Controls.Add(Me.MoreInfoLinkLabel)
        Me.Panel2.Controls.Add(Me.lblWarning)
        Me.Panel2.Controls.Add(Me.ExpirationLabel)
        Me.Panel2.Controls.Add(Me.LicensedToLabel)
        Me.Panel2.Controls.Add(Me.SoftwareCodeLabel)
        Me.Panel2.Controls.Add(Me.btnClose)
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
        Me.ToolTip.SetToolTip(Me.Panel2, resources.GetString("Panel2.ToolTip"))
        Me.Panel2.Visible = CType(resources.GetObject("Panel2.Visible"), Boolean)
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
        Me.ToolTip.SetToolTip(Me.Label3, resources.GetString("Label3.ToolTip"))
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
        Me.ToolTip.SetToolTip(Me.Label2, resources.GetString("Label2.ToolTip"))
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
        Me.ToolTip.SetToolTip(Me.Label1, resources.GetString("Label1.ToolTip"))
        Me.Label1.Visible = CType(resources.GetObject("Label1.Visible"), Boolean)
        '
        'EmailLinkLabel
        '
        Me.EmailLinkLabel.AccessibleDescription = resources.GetString("EmailLinkLabel.AccessibleDescription")
        Me.EmailLinkLabel.AccessibleName = resources.GetString("EmailLinkLabel.AccessibleName")
        Me.EmailLinkLabel.Anchor = CType(resources.GetObject("EmailLinkLabel.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.EmailLinkLabel.AutoSize = CType(resources.GetObject("EmailLinkLabel.AutoSize"), Boolean)
        Me.EmailLinkLabel.Dock = CType(resources.GetObject("EmailLinkLabel.Dock"), System.Windows.Forms.DockStyle)
        Me.EmailLinkLabel.Enabled = CType(resources.GetObject("EmailLinkLabel.Enabled"), Boolean)
        Me.EmailLinkLabel.Font = CType(resources.GetObject("EmailLinkLabel.Font"), System.Drawing.Font)
        Me.EmailLinkLabel.Image = CType(resources.GetObject("EmailLinkLabel.Image"), System.Drawing.Image)
        Me.EmailLinkLabel.ImageAlign = CType(resources.GetObject("EmailLinkLabel.ImageAlign"), System.Drawing.ContentAlignment)
        Me.EmailLinkLabel.ImageIndex = CType(resources.GetObject("EmailLinkLabel.ImageIndex"), Integer)
        Me.EmailLinkLabel.ImeMode = CType(resources.GetObject("EmailLinkLabel.ImeMode"), System.Windows.Forms.ImeMode)
        Me.EmailLinkLabel.LinkArea = CType(resources.GetObject("EmailLinkLabel.LinkArea"), System.Windows.Forms.LinkArea)
        Me.EmailLinkLabel.Location = CType(resources.GetObject("EmailLinkLabel.Location"), System.Drawing.Point)
        Me.EmailLinkLabel.Name = "EmailLinkLabel"
        Me.EmailLinkLabel.RightToLeft = CType(resources.GetObject("EmailLinkLabel.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.EmailLinkLabel.Size = CType(resources.GetObject("EmailLinkLabel.Size"), System.Drawing.Size)
        Me.EmailLinkLabel.TabIndex = CType(resources.GetObject("EmailLinkLabel.TabIndex"), Integer)
        Me.EmailLinkLabel.TabStop = True
        Me.EmailLinkLabel.Text = resources.GetString("EmailLinkLabel.Text")
        Me.EmailLinkLabel.TextAlign = CType(resources.GetObject("EmailLinkLabel.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip.SetToolTip(Me.EmailLinkLabel, resources.GetString("EmailLinkLabel.ToolTip"))
        Me.EmailLinkLabel.Visible = CType(resources.GetObject("EmailLinkLabel.Visible"), Boolean)
        '
        'MoreInfoLinkLabel
        '
        Me.MoreInfoLinkLabel.AccessibleDescription = resources.GetString("MoreInfoLinkLabel.AccessibleDescription")
        Me.MoreInfoLinkLabel.AccessibleName = resources.GetString("MoreInfoLinkLabel.AccessibleName")
        Me.MoreInfoLinkLabel.Anchor = CType(resources.GetObject("MoreInfoLinkLabel.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.MoreInfoLinkLabel.AutoSize = CType(resources.GetObject("MoreInfoLinkLabel.AutoSize"), Boolean)
        Me.MoreInfoLinkLabel.Dock = CType(resources.GetObject("MoreInfoLinkLabel.Dock"), System.Windows.Forms.DockStyle)
        Me.MoreInfoLinkLabel.Enabled = CType(resources.GetObject("MoreInfoLinkLabel.Enabled"), Boolean)
        Me.MoreInfoLinkLabel.Font = CType(resources.GetObject("MoreInfoLinkLabel.Font"), System.Drawing.Font)
        Me.MoreInfoLinkLabel.Image = CType(resources.GetObject("MoreInfoLinkLabel.Image"), System.Drawing.Image)
        Me.MoreInfoLinkLabel.ImageAlign = CType(resources.GetObject("MoreInfoLinkLabel.ImageAlign"), System.Drawing.ContentAlignment)
        Me.MoreInfoLinkLabel.ImageIndex = CType(resources.GetObject("MoreInfoLinkLabel.ImageIndex"), Integer)
        Me.MoreInfoLinkLabel.ImeMode = CType(resources.GetObject("MoreInfoLinkLabel.ImeMode"), System.Windows.Forms.ImeMode)
        Me.MoreInfoLinkLabel.LinkArea = CType(resources.GetObject("MoreInfoLinkLabel.LinkArea"), System.Windows.Forms.LinkArea)
        Me.MoreInfoLinkLabel.Location = CType(resources.GetObject("MoreInfoLinkLabel.Location"), System.Drawing.Point)
        Me.MoreInfoLinkLabel.Name = "MoreInfoLinkLabel"
        Me.MoreInfoLinkLabel.RightToLeft = CType(resources.GetObject("MoreInfoLinkLabel.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.MoreInfoLinkLabel.Size = CType(resources.GetObject("MoreInfoLinkLabel.Size"), System.Drawing.Size)
        Me.MoreInfoLinkLabel.TabIndex = CType(resources.GetObject("MoreInfoLinkLabel.TabIndex"), Integer)
        Me.MoreInfoLinkLabel.TabStop = True
        Me.MoreInfoLinkLabel.Text = resources.GetString("MoreInfoLinkLabel.Text")
        Me.MoreInfoLinkLabel.TextAlign = CType(resources.GetObject("MoreInfoLinkLabel.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip.SetToolTip(Me.MoreInfoLinkLabel, resources.GetString("MoreInfoLinkLabel.ToolTip"))
        Me.MoreInfoLinkLabel.Visible = CType(resources.GetObject("MoreInfoLinkLabel.Visible"), Boolean)
        '
        'lblWarning
        '
        Me.lblWarning.AccessibleDescription = resources.GetString("lblWarning.AccessibleDescription")
        Me.lblWarning.AccessibleName = resources.GetString("lblWarning.AccessibleName")
        Me.lblWarning.Anchor = CType(resources.GetObject("lblWarning.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lblWarning.AutoSize = CType(resources.GetObject("lblWarning.AutoSize"), Boolean)
        Me.lblWarning.Dock = CType(resources.GetObject("lblWarning.Dock"), System.Windows.Forms.DockStyle)
        Me.lblWarning.Enabled = CType(resources.GetObject("lblWarning.Enabled"), Boolean)
        Me.lblWarning.Font = CType(resources.GetObject("lblWarning.Font"), System.Drawing.Font)
        Me.lblWarning.Image = CType(resources.GetObject("lblWarning.Image"), System.Drawing.Image)
        Me.lblWarning.ImageAlign = CType(resources.GetObject("lblWarning.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lblWarning.ImageIndex = CType(resources.GetObject("lblWarning.ImageIndex"), Integer)
        Me.lblWarning.ImeMode = CType(resources.GetObject("lblWarning.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lblWarning.Location = CType(resources.GetObject("lblWarning.Location"), System.Drawing.Point)
        Me.lblWarning.Name = "lblWarning"
        Me.lblWarning.RightToLeft = CType(resources.GetObject("lblWarning.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lblWarning.Size = CType(resources.GetObject("lblWarning.Size"), System.Drawing.Size)
        Me.lblWarning.TabIndex = CType(resources.GetObject("lblWarning.TabIndex"), Integer)
        Me.lblWarning.Text = resources.GetString("lblWarning.Text")
        Me.lblWarning.TextAlign = CType(resources.GetObject("lblWarning.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip.SetToolTip(Me.lblWarning, resources.GetString("lblWarning.ToolTip"))
        Me.lblWarning.Visible = CType(resources.GetObject("lblWarning.Visible"), Boolean)
        '
        'ExpirationLabel
        '
        Me.ExpirationLabel.AccessibleDescription = resources.GetString("ExpirationLabel.AccessibleDescription")
        Me.ExpirationLabel.AccessibleName = resources.GetString("ExpirationLabel.AccessibleName")
        Me.ExpirationLabel.Anchor = CType(resources.GetObject("ExpirationLabel.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ExpirationLabel.AutoSize = CType(resources.GetObject("ExpirationLabel.AutoSize"), Boolean)
        Me.ExpirationLabel.Dock = CType(resources.GetObject("ExpirationLabel.Dock"), System.Windows.Forms.DockStyle)
        Me.ExpirationLabel.Enabled = CType(resources.GetObject("ExpirationLabel.Enabled"), Boolean)
        Me.ExpirationLabel.Font = CType(resources.GetObject("ExpirationLabel.Font"), System.Drawing.Font)
        Me.ExpirationLabel.ForeColor = System.Drawing.Color.Navy
        Me.ExpirationLabel.Image = CType(resources.GetObject("ExpirationLabel.Image"), System.Drawing.Image)
        Me.ExpirationLabel.ImageAlign = CType(resources.GetObject("ExpirationLabel.ImageAlign"), System.Drawing.ContentAlignment)
        Me.ExpirationLabel.ImageIndex = CType(resources.GetObject("ExpirationLabel.ImageIndex"), Integer)
        Me.ExpirationLabel.ImeMode = CType(resources.GetObject("ExpirationLabel.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ExpirationLabel.Location = CType(resources.GetObject("ExpirationLabel.Location"), System.Drawing.Point)
        Me.ExpirationLabel.Name = "ExpirationLabel"
        Me.ExpirationLabel.RightToLeft = CType(resources.GetObject("ExpirationLabel.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ExpirationLabel.Size = CType(resources.GetObject("ExpirationLabel.Size"), System.Drawing.Size)
        Me.ExpirationLabel.TabIndex = CType(resources.GetObject("ExpirationLabel.TabIndex"), Integer)
        Me.ExpirationLabel.Text = resources.GetString("ExpirationLabel.Text")
        Me.ExpirationLabel.TextAlign = CType(resources.GetObject("ExpirationLabel.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip.SetToolTip(Me.ExpirationLabel, resources.GetString("ExpirationLabel.ToolTip"))
        Me.ExpirationLabel.Visible = CType(resources.GetObject("ExpirationLabel.Visible"), Boolean)
        '
        'LicensedToLabel
        '
        Me.LicensedToLabel.AccessibleDescription = resources.GetString("LicensedToLabel.AccessibleDescription")
        Me.LicensedToLabel.AccessibleName = resources.GetString("LicensedToLabel.AccessibleName")
        Me.LicensedToLabel.Anchor = CType(resources.GetObject("LicensedToLabel.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LicensedToLabel.AutoSize = CType(resources.GetObject("LicensedToLabel.AutoSize"), Boolean)
        Me.LicensedToLabel.Dock = CType(resources.GetObject("LicensedToLabel.Dock"), System.Windows.Forms.DockStyle)
        Me.LicensedToLabel.Enabled = CType(resources.GetObject("LicensedToLabel.Enabled"), Boolean)
        Me.LicensedToLabel.Font = CType(resources.GetObject("LicensedToLabel.Font"), System.Drawing.Font)
        Me.LicensedToLabel.ForeColor = System.Drawing.Color.Navy
        Me.LicensedToLabel.Image = CType(resources.GetObject("LicensedToLabel.Image"), System.Drawing.Image)
        Me.LicensedToLabel.ImageAlign = CType(resources.GetObject("LicensedToLabel.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LicensedToLabel.ImageIndex = CType(resources.GetObject("LicensedToLabel.ImageIndex"), Integer)
        Me.LicensedToLabel.ImeMode = CType(resources.GetObject("LicensedToLabel.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LicensedToLabel.Location = CType(resources.GetObject("LicensedToLabel.Location"), System.Drawing.Point)
        Me.LicensedToLabel.Name = "LicensedToLabel"
        Me.LicensedToLabel.RightToLeft = CType(resources.GetObject("LicensedToLabel.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LicensedToLabel.Size = CType(resources.GetObject("LicensedToLabel.Size"), System.Drawing.Size)
        Me.LicensedToLabel.TabIndex = CType(resources.GetObject("LicensedToLabel.TabIndex"), Integer)
        Me.LicensedToLabel.Text = resources.GetString("LicensedToLabel.Text")
        Me.LicensedToLabel.TextAlign = CType(resources.GetObject("LicensedToLabel.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip.SetToolTip(Me.LicensedToLabel, resources.GetString("LicensedToLabel.ToolTip"))
        Me.LicensedToLabel.Visible = CType(resources.GetObject("LicensedToLabel.Visible"), Boolean)
        '
        'SoftwareCodeLabel
        '
        Me.SoftwareCodeLabel.AccessibleDescription = resources.GetString("SoftwareCodeLabel.AccessibleDescription")
        Me.SoftwareCodeLabel.AccessibleName = resources.GetString("SoftwareCodeLabel.AccessibleName")
        Me.SoftwareCodeLabel.Anchor = CType(resources.GetObject("SoftwareCodeLabel.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.SoftwareCodeLabel.AutoSize = CType(resources.GetObject("SoftwareCodeLabel.AutoSize"), Boolean)
        Me.SoftwareCodeLabel.Dock = CType(resources.GetObject("SoftwareCodeLabel.Dock"), System.Windows.Forms.DockStyle)
        Me.SoftwareCodeLabel.Enabled = CType(resources.GetObject("SoftwareCodeLabel.Enabled"), Boolean)
        Me.SoftwareCodeLabel.Font = CType(resources.GetObject("SoftwareCodeLabel.Font"), System.Drawing.Font)
        Me.SoftwareCodeLabel.ForeColor = System.Drawing.Color.Green
        Me.SoftwareCodeLabel.Image = CType(resources.GetObject("SoftwareCodeLabel.Image"), System.Drawing.Image)
        Me.SoftwareCodeLabel.ImageAlign = CType(resources.GetObject("SoftwareCodeLabel.ImageAlign"), System.Drawing.ContentAlignment)
        Me.SoftwareCodeLabel.ImageIndex = CType(resources.GetObject("SoftwareCodeLabel.ImageIndex"), Integer)
        Me.SoftwareCodeLabel.ImeMode = CType(resources.GetObject("SoftwareCodeLabel.ImeMode"), System.Windows.Forms.ImeMode)
        Me.SoftwareCodeLabel.Location = CType(resources.GetObject("SoftwareCodeLabel.Location"), System.Drawing.Point)
        Me.SoftwareCodeLabel.Name = "SoftwareCodeLabel"
        Me.SoftwareCodeLabel.RightToLeft = CType(resources.GetObject("SoftwareCodeLabel.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.SoftwareCodeLabel.Size = CType(resources.GetObject("SoftwareCodeLabel.Size"), System.Drawing.Size)
        Me.SoftwareCodeLabel.TabIndex = CType(resources.GetObject("SoftwareCodeLabel.TabIndex"), Integer)
        Me.SoftwareCodeLabel.Text = resources.GetString("SoftwareCodeLabel.Text")
        Me.SoftwareCodeLabel.TextAlign = CType(resources.GetObject("SoftwareCodeLabel.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip.SetToolTip(Me.SoftwareCodeLabel, resources.GetString("SoftwareCodeLabel.ToolTip"))
        Me.SoftwareCodeLabel.Visible = CType(resources.GetObject("SoftwareCodeLabel.Visible"), Boolean)
        '
        'frmLicense
        '
        Me.AcceptButton = Me.btnClose
        Me.AccessibleDescription = resources.GetString("$this.AccessibleDescription")
        Me.AccessibleName = resources.GetString("$this.AccessibleName")
        Me.AutoScaleBaseSize = CType(resources.GetObject("$this.AutoScaleBaseSize"), System.Drawing.Size)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.CancelButton = Me.btnClose
        Me.ClientSize = CType(resources.GetObject("$this.ClientSize"), System.Drawing.Size)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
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
        Me.Name = "frmLicense"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ShowInTaskbar = False
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        Me.ToolTip.SetToolTip(Me, resources.GetString("$this.ToolTip"))
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
#End Region
End Class
