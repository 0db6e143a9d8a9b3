<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSplash
   Inherits System.Windows.Forms.Form

   'Form overrides dispose to clean up the component list.
   <System.Diagnostics.DebuggerNonUserCode()> _
   Protected Overrides Sub Dispose(ByVal disposing As Boolean)
      If disposing Then
         If Not (components Is Nothing) Then
            components.Dispose()
         End If
      End If
      MyBase.Dispose(disposing)
   End Sub
   Friend WithEvents lblLicensedTo As System.Windows.Forms.Label

   Friend WithEvents tmrSplash As System.Windows.Forms.Timer
   Friend WithEvents picEEgg As System.Windows.Forms.PictureBox

   Friend WithEvents tmrEEgg As System.Windows.Forms.Timer
   Friend WithEvents lblExpiration As System.Windows.Forms.Label
   Friend WithEvents lblSoftwareCode As System.Windows.Forms.Label
   Friend WithEvents ProgNameThLabel As System.Windows.Forms.Label
   Friend WithEvents ProductThLabel As System.Windows.Forms.Label
   Friend WithEvents CopyRightThLabel As System.Windows.Forms.Label
   Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
   Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
   Friend WithEvents StatusLabel As System.Windows.Forms.Label
   Friend WithEvents OrderButton As System.Windows.Forms.Button
   Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
   Friend WithEvents FeeSoftLabel As System.Windows.Forms.Label
   Friend WithEvents Label1 As System.Windows.Forms.Label
   Friend WithEvents HomeLinkLabel As System.Windows.Forms.LinkLabel
   Friend WithEvents DownloadLinkLabel As System.Windows.Forms.LinkLabel

   'Required by the Windows Form Designer
   Private components As System.ComponentModel.IContainer

   'NOTE: The following procedure is required by the Windows Form Designer
   'It can be modified using the Windows Form Designer.  
   'Do not modify it using the code editor.
   <System.Diagnostics.DebuggerStepThrough()> _
   Private Sub InitializeComponent()
      Me.components = New System.ComponentModel.Container()
      Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmSplash))
      Me.lblLicensedTo = New System.Windows.Forms.Label()
      Me.lblExpiration = New System.Windows.Forms.Label()
      Me.tmrSplash = New System.Windows.Forms.Timer(Me.components)
      Me.picEEgg = New System.Windows.Forms.PictureBox()
      Me.tmrEEgg = New System.Windows.Forms.Timer(Me.components)
      Me.lblSoftwareCode = New System.Windows.Forms.Label()
      Me.StatusLabel = New System.Windows.Forms.Label()
      Me.ProgNameThLabel = New System.Windows.Forms.Label()
      Me.ProductThLabel = New System.Windows.Forms.Label()
      Me.CopyRightThLabel = New System.Windows.Forms.Label()
      Me.GroupBox1 = New System.Windows.Forms.GroupBox()
      Me.GroupBox2 = New System.Windows.Forms.GroupBox()
      Me.OrderButton = New System.Windows.Forms.Button()
      Me.PictureBox1 = New System.Windows.Forms.PictureBox()
      Me.FeeSoftLabel = New System.Windows.Forms.Label()
      Me.Label1 = New System.Windows.Forms.Label()
      Me.HomeLinkLabel = New System.Windows.Forms.LinkLabel()
      Me.DownloadLinkLabel = New System.Windows.Forms.LinkLabel()
      Me.GroupBox1.SuspendLayout()
      Me.GroupBox2.SuspendLayout()
      Me.SuspendLayout()
      '
      'lblLicensedTo
      '
      Me.lblLicensedTo.AccessibleDescription = resources.GetString("lblLicensedTo.AccessibleDescription")
      Me.lblLicensedTo.AccessibleName = resources.GetString("lblLicensedTo.AccessibleName")
      Me.lblLicensedTo.Anchor = CType(resources.GetObject("lblLicensedTo.Anchor"), System.Windows.Forms.AnchorStyles)
      Me.lblLicensedTo.AutoSize = CType(resources.GetObject("lblLicensedTo.AutoSize"), Boolean)
      Me.lblLicensedTo.BackColor = System.Drawing.Color.Transparent
      Me.lblLicensedTo.Dock = CType(resources.GetObject("lblLicensedTo.Dock"), System.Windows.Forms.DockStyle)
      Me.lblLicensedTo.Enabled = CType(resources.GetObject("lblLicensedTo.Enabled"), Boolean)
      Me.lblLicensedTo.Font = CType(resources.GetObject("lblLicensedTo.Font"), System.Drawing.Font)
      Me.lblLicensedTo.ForeColor = System.Drawing.Color.Gold
      Me.lblLicensedTo.Image = CType(resources.GetObject("lblLicensedTo.Image"), System.Drawing.Image)
      Me.lblLicensedTo.ImageAlign = CType(resources.GetObject("lblLicensedTo.ImageAlign"), System.Drawing.ContentAlignment)
      Me.lblLicensedTo.ImageIndex = CType(resources.GetObject("lblLicensedTo.ImageIndex"), Integer)
      Me.lblLicensedTo.ImeMode = CType(resources.GetObject("lblLicensedTo.ImeMode"), System.Windows.Forms.ImeMode)
      Me.lblLicensedTo.Location = CType(resources.GetObject("lblLicensedTo.Location"), System.Drawing.Point)
      Me.lblLicensedTo.Name = "lblLicensedTo"
      Me.lblLicensedTo.RightToLeft = CType(resources.GetObject("lblLicensedTo.RightToLeft"), System.Windows.Forms.RightToLeft)
      Me.lblLicensedTo.Size = CType(resources.GetObject("lblLicensedTo.Size"), System.Drawing.Size)
      Me.lblLicensedTo.TabIndex = CType(resources.GetObject("lblLicensedTo.TabIndex"), Integer)
      Me.lblLicensedTo.Text = resources.GetString("lblLicensedTo.Text")
      Me.lblLicensedTo.TextAlign = CType(resources.GetObject("lblLicensedTo.TextAlign"), System.Drawing.ContentAlignment)
      Me.lblLicensedTo.Visible = CType(resources.GetObject("lblLicensedTo.Visible"), Boolean)
      '
      'lblExpiration
      '
      Me.lblExpiration.AccessibleDescription = resources.GetString("lblExpiration.AccessibleDescription")
      Me.lblExpiration.AccessibleName = resources.GetString("lblExpiration.AccessibleName")
      Me.lblExpiration.Anchor = CType(resources.GetObject("lblExpiration.Anchor"), System.Windows.Forms.AnchorStyles)
      Me.lblExpiration.AutoSize = CType(resources.GetObject("lblExpiration.AutoSize"), Boolean)
      Me.lblExpiration.BackColor = System.Drawing.Color.Transparent
      Me.lblExpiration.Dock = CType(resources.GetObject("lblExpiration.Dock"), System.Windows.Forms.DockStyle)
      Me.lblExpiration.Enabled = CType(resources.GetObject("lblExpiration.Enabled"), Boolean)
      Me.lblExpiration.Font = CType(resources.GetObject("lblExpiration.Font"), System.Drawing.Font)
      Me.lblExpiration.ForeColor = System.Drawing.Color.Gold
      Me.lblExpiration.Image = CType(resources.GetObject("lblExpiration.Image"), System.Drawing.Image)
      Me.lblExpiration.ImageAlign = CType(resources.GetObject("lblExpiration.ImageAlign"), System.Drawing.ContentAlignment)
      Me.lblExpiration.ImageIndex = CType(resources.GetObject("lblExpiration.ImageIndex"), Integer)
      Me.lblExpiration.ImeMode = CType(resources.GetObject("lblExpiration.ImeMode"), System.Windows.Forms.ImeMode)
      Me.lblExpiration.Location = CType(resources.GetObject("lblExpiration.Location"), System.Drawing.Point)
      Me.lblExpiration.Name = "lblExpiration"
      Me.lblExpiration.RightToLeft = CType(resources.GetObject("lblExpiration.RightToLeft"), System.Windows.Forms.RightToLeft)
      Me.lblExpiration.Size = CType(resources.GetObject("lblExpiration.Size"), System.Drawing.Size)
      Me.lblExpiration.TabIndex = CType(resources.GetObject("lblExpiration.TabIndex"), Integer)
      Me.lblExpiration.Text = resources.GetString("lblExpiration.Text")
      Me.lblExpiration.TextAlign = CType(resources.GetObject("lblExpiration.TextAlign"), System.Drawing.ContentAlignment)
      Me.lblExpiration.Visible = CType(resources.GetObject("lblExpiration.Visible"), Boolean)
      '
      'tmrSplash
      '
      Me.tmrSplash.Interval = 3000
      '
      'picEEgg
      '
      Me.picEEgg.AccessibleDescription = resources.GetString("picEEgg.AccessibleDescription")
      Me.picEEgg.AccessibleName = resources.GetString("picEEgg.AccessibleName")
      Me.picEEgg.Anchor = CType(resources.GetObject("picEEgg.Anchor"), System.Windows.Forms.AnchorStyles)
      Me.picEEgg.BackColor = System.Drawing.Color.Transparent
      Me.picEEgg.BackgroundImage = CType(resources.GetObject("picEEgg.BackgroundImage"), System.Drawing.Image)
      Me.picEEgg.Dock = CType(resources.GetObject("picEEgg.Dock"), System.Windows.Forms.DockStyle)
      Me.picEEgg.Enabled = CType(resources.GetObject("picEEgg.Enabled"), Boolean)
      Me.picEEgg.Font = CType(resources.GetObject("picEEgg.Font"), System.Drawing.Font)
      Me.picEEgg.Image = CType(resources.GetObject("picEEgg.Image"), System.Drawing.Image)
      Me.picEEgg.ImeMode = CType(resources.GetObject("picEEgg.ImeMode"), System.Windows.Forms.ImeMode)
      Me.picEEgg.Location = CType(resources.GetObject("picEEgg.Location"), System.Drawing.Point)
      Me.picEEgg.Name = "picEEgg"
      Me.picEEgg.RightToLeft = CType(resources.GetObject("picEEgg.RightToLeft"), System.Windows.Forms.RightToLeft)
      Me.picEEgg.Size = CType(resources.GetObject("picEEgg.Size"), System.Drawing.Size)
      Me.picEEgg.SizeMode = CType(resources.GetObject("picEEgg.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
      Me.picEEgg.TabIndex = CType(resources.GetObject("picEEgg.TabIndex"), Integer)
      Me.picEEgg.TabStop = False
      Me.picEEgg.Text = resources.GetString("picEEgg.Text")
      Me.picEEgg.Visible = CType(resources.GetObject("picEEgg.Visible"), Boolean)
      '
      'tmrEEgg
      '
      Me.tmrEEgg.Enabled = True
      Me.tmrEEgg.Interval = 5000
      '
      'lblSoftwareCode
      '
      Me.lblSoftwareCode.AccessibleDescription = resources.GetString("lblSoftwareCode.AccessibleDescription")
      Me.lblSoftwareCode.AccessibleName = resources.GetString("lblSoftwareCode.AccessibleName")
      Me.lblSoftwareCode.Anchor = CType(resources.GetObject("lblSoftwareCode.Anchor"), System.Windows.Forms.AnchorStyles)
      Me.lblSoftwareCode.AutoSize = CType(resources.GetObject("lblSoftwareCode.AutoSize"), Boolean)
      Me.lblSoftwareCode.BackColor = System.Drawing.Color.Transparent
      Me.lblSoftwareCode.Dock = CType(resources.GetObject("lblSoftwareCode.Dock"), System.Windows.Forms.DockStyle)
      Me.lblSoftwareCode.Enabled = CType(resources.GetObject("lblSoftwareCode.Enabled"), Boolean)
      Me.lblSoftwareCode.Font = CType(resources.GetObject("lblSoftwareCode.Font"), System.Drawing.Font)
      Me.lblSoftwareCode.ForeColor = System.Drawing.Color.Gold
      Me.lblSoftwareCode.Image = CType(resources.GetObject("lblSoftwareCode.Image"), System.Drawing.Image)
      Me.lblSoftwareCode.ImageAlign = CType(resources.GetObject("lblSoftwareCode.ImageAlign"), System.Drawing.ContentAlignment)
      Me.lblSoftwareCode.ImageIndex = CType(resources.GetObject("lblSoftwareCode.ImageIndex"), Integer)
      Me.lblSoftwareCode.ImeMode = CType(resources.GetObject("lblSoftwareCode.ImeMode"), System.Windows.Forms.ImeMode)
      Me.lblSoftwareCode.Location = CType(resources.GetObject("lblSoftwareCode.Location"), System.Drawing.Point)
      Me.lblSoftwareCode.Name = "lblSoftwareCode"
      Me.lblSoftwareCode.RightToLeft = CType(resources.GetObject("lblSoftwareCode.RightToLeft"), System.Windows.Forms.RightToLeft)
      Me.lblSoftwareCode.Size = CType(resources.GetObject("lblSoftwareCode.Size"), System.Drawing.Size)
      Me.lblSoftwareCode.TabIndex = CType(resources.GetObject("lblSoftwareCode.TabIndex"), Integer)
      Me.lblSoftwareCode.Text = resources.GetString("lblSoftwareCode.Text")
      Me.lblSoftwareCode.TextAlign = CType(resources.GetObject("lblSoftwareCode.TextAlign"), System.Drawing.ContentAlignment)
      Me.lblSoftwareCode.Visible = CType(resources.GetObject("lblSoftwareCode.Visible"), Boolean)
      '
      'StatusLabel
      '
      Me.StatusLabel.AccessibleDescription = resources.GetString("StatusLabel.AccessibleDescription")
      Me.StatusLabel.AccessibleName = resources.GetString("StatusLabel.AccessibleName")
      Me.StatusLabel.Anchor = CType(resources.GetObject("StatusLabel.Anchor"), System.Windows.Forms.AnchorStyles)
      Me.StatusLabel.AutoSize = CType(resources.GetObject("StatusLabel.AutoSize"), Boolean)
      Me.StatusLabel.BackColor = System.Drawing.Color.Transparent
      Me.StatusLabel.Dock = CType(resources.GetObject("StatusLabel.Dock"), System.Windows.Forms.DockStyle)
      Me.StatusLabel.Enabled = CType(resources.GetObject("StatusLabel.Enabled"), Boolean)
      Me.StatusLabel.Font = CType(resources.GetObject("StatusLabel.Font"), System.Drawing.Font)
      Me.StatusLabel.ForeColor = System.Drawing.Color.Yellow
      Me.StatusLabel.Image = CType(resources.GetObject("StatusLabel.Image"), System.Drawing.Image)
      Me.StatusLabel.ImageAlign = CType(resources.GetObject("StatusLabel.ImageAlign"), System.Drawing.ContentAlignment)
      Me.StatusLabel.ImageIndex = CType(resources.GetObject("StatusLabel.ImageIndex"), Integer)
      Me.StatusLabel.ImeMode = CType(resources.GetObject("StatusLabel.ImeMode"), System.Windows.Forms.ImeMode)
      Me.StatusLabel.Location = CType(resources.GetObject("StatusLabel.Location"), System.Drawing.Point)
      Me.StatusLabel.Name = "StatusLabel"
      Me.StatusLabel.RightToLeft = CType(resources.GetObject("StatusLabel.RightToLeft"), System.Windows.Forms.RightToLeft)
      Me.StatusLabel.Size = CType(resources.GetObject("StatusLabel.Size"), System.Drawing.Size)
      Me.StatusLabel.TabIndex = CType(resources.GetObject("StatusLabel.TabIndex"), Integer)
      Me.StatusLabel.Text = resources.GetString("StatusLabel.Text")
      Me.StatusLabel.TextAlign = CType(resources.GetObject("StatusLabel.TextAlign"), System.Drawing.ContentAlignment)
      Me.StatusLabel.Visible = CType(resources.GetObject("StatusLabel.Visible"), Boolean)
      '
      'ProgNameThLabel
      '
      Me.ProgNameThLabel.AccessibleDescription = resources.GetString("ProgNameThLabel.AccessibleDescription")
      Me.ProgNameThLabel.AccessibleName = resources.GetString("ProgNameThLabel.AccessibleName")
      Me.ProgNameThLabel.Anchor = CType(resources.GetObject("ProgNameThLabel.Anchor"), System.Windows.Forms.AnchorStyles)
      Me.ProgNameThLabel.AutoSize = CType(resources.GetObject("ProgNameThLabel.AutoSize"), Boolean)
      Me.ProgNameThLabel.BackColor = System.Drawing.Color.Transparent
      Me.ProgNameThLabel.Dock = CType(resources.GetObject("ProgNameThLabel.Dock"), System.Windows.Forms.DockStyle)
      Me.ProgNameThLabel.Enabled = CType(resources.GetObject("ProgNameThLabel.Enabled"), Boolean)
      Me.ProgNameThLabel.Font = CType(resources.GetObject("ProgNameThLabel.Font"), System.Drawing.Font)
      Me.ProgNameThLabel.ForeColor = System.Drawing.Color.Yellow
      Me.ProgNameThLabel.Image = CType(resources.GetObject("ProgNameThLabel.Image"), System.Drawing.Image)
      Me.ProgNameThLabel.ImageAlign = CType(resources.GetObject("ProgNameThLabel.ImageAlign"), System.Drawing.ContentAlignment)
      Me.ProgNameThLabel.ImageIndex = CType(resources.GetObject("ProgNameThLabel.ImageIndex"), Integer)
      Me.ProgNameThLabel.ImeMode = CType(resources.GetObject("ProgNameThLabel.ImeMode"), System.Windows.Forms.ImeMode)
      Me.ProgNameThLabel.Location = CType(resources.GetObject("ProgNameThLabel.Location"), System.Drawing.Point)
      Me.ProgNameThLabel.Name = "ProgNameThLabel"
      Me.ProgNameThLabel.RightToLeft = CType(resources.GetObject("ProgNameThLabel.RightToLeft"), System.Windows.Forms.RightToLeft)
      Me.ProgNameThLabel.Size = CType(resources.GetObject("ProgNameThLabel.Size"), System.Drawing.Size)
      Me.ProgNameThLabel.TabIndex = CType(resources.GetObject("ProgNameThLabel.TabIndex"), Integer)
      Me.ProgNameThLabel.Text = resources.GetString("ProgNameThLabel.Text")
      Me.ProgNameThLabel.TextAlign = CType(resources.GetObject("ProgNameThLabel.TextAlign"), System.Drawing.ContentAlignment)
      Me.ProgNameThLabel.Visible = CType(resources.GetObject("ProgNameThLabel.Visible"), Boolean)
      '
      'ProductThLabel
      '
      Me.ProductThLabel.AccessibleDescription = resources.GetString("ProductThLabel.AccessibleDescription")
      Me.ProductThLabel.AccessibleName = resources.GetString("ProductThLabel.AccessibleName")
      Me.ProductThLabel.Anchor = CType(resources.GetObject("ProductThLabel.Anchor"), System.Windows.Forms.AnchorStyles)
      Me.ProductThLabel.AutoSize = CType(resources.GetObject("ProductThLabel.AutoSize"), Boolean)
      Me.ProductThLabel.BackColor = System.Drawing.Color.Transparent
      Me.ProductThLabel.Dock = CType(resources.GetObject("ProductThLabel.Dock"), System.Windows.Forms.DockStyle)
      Me.ProductThLabel.Enabled = CType(resources.GetObject("ProductThLabel.Enabled"), Boolean)
      Me.ProductThLabel.Font = CType(resources.GetObject("ProductThLabel.Font"), System.Drawing.Font)
      Me.ProductThLabel.ForeColor = System.Drawing.Color.Yellow
      Me.ProductThLabel.Image = CType(resources.GetObject("ProductThLabel.Image"), System.Drawing.Image)
      Me.ProductThLabel.ImageAlign = CType(resources.GetObject("ProductThLabel.ImageAlign"), System.Drawing.ContentAlignment)
      Me.ProductThLabel.ImageIndex = CType(resources.GetObject("ProductThLabel.ImageIndex"), Integer)
      Me.ProductThLabel.ImeMode = CType(resources.GetObject("ProductThLabel.ImeMode"), System.Windows.Forms.ImeMode)
      Me.ProductThLabel.Location = CType(resources.GetObject("ProductThLabel.Location"), System.Drawing.Point)
      Me.ProductThLabel.Name = "ProductThLabel"
      Me.ProductThLabel.RightToLeft = CType(resources.GetObject("ProductThLabel.RightToLeft"), System.Windows.Forms.RightToLeft)
      Me.ProductThLabel.Size = CType(resources.GetObject("ProductThLabel.Size"), System.Drawing.Size)
      Me.ProductThLabel.TabIndex = CType(resources.GetObject("ProductThLabel.TabIndex"), Integer)
      Me.ProductThLabel.Text = resources.GetString("ProductThLabel.Text")
      Me.ProductThLabel.TextAlign = CType(resources.GetObject("ProductThLabel.TextAlign"), System.Drawing.ContentAlignment)
      Me.ProductThLabel.Visible = CType(resources.GetObject("ProductThLabel.Visible"), Boolean)
      '
      'CopyRightThLabel
      '
      Me.CopyRightThLabel.AccessibleDescription = resources.GetString("CopyRightThLabel.AccessibleDescription")
      Me.CopyRightThLabel.AccessibleName = resources.GetString("CopyRightThLabel.AccessibleName")
      Me.CopyRightThLabel.Anchor = CType(resources.GetObject("CopyRightThLabel.Anchor"), System.Windows.Forms.AnchorStyles)
      Me.CopyRightThLabel.AutoSize = CType(resources.GetObject("CopyRightThLabel.AutoSize"), Boolean)
      Me.CopyRightThLabel.BackColor = System.Drawing.Color.Transparent
      Me.CopyRightThLabel.Dock = CType(resources.GetObject("CopyRightThLabel.Dock"), System.Windows.Forms.DockStyle)
      Me.CopyRightThLabel.Enabled = CType(resources.GetObject("CopyRightThLabel.Enabled"), Boolean)
      Me.CopyRightThLabel.Font = CType(resources.GetObject("CopyRightThLabel.Font"), System.Drawing.Font)
      Me.CopyRightThLabel.ForeColor = System.Drawing.Color.Gold
      Me.CopyRightThLabel.Image = CType(resources.GetObject("CopyRightThLabel.Image"), System.Drawing.Image)
      Me.CopyRightThLabel.ImageAlign = CType(resources.GetObject("CopyRightThLabel.ImageAlign"), System.Drawing.ContentAlignment)
      Me.CopyRightThLabel.ImageIndex = CType(resources.GetObject("CopyRightThLabel.ImageIndex"), Integer)
      Me.CopyRightThLabel.ImeMode = CType(resources.GetObject("CopyRightThLabel.ImeMode"), System.Windows.Forms.ImeMode)
      Me.CopyRightThLabel.Location = CType(resources.GetObject("CopyRightThLabel.Location"), System.Drawing.Point)
      Me.CopyRightThLabel.Name = "CopyRightThLabel"
      Me.CopyRightThLabel.RightToLeft = CType(resources.GetObject("CopyRightThLabel.RightToLeft"), System.Windows.Forms.RightToLeft)
      Me.CopyRightThLabel.Size = CType(resources.GetObject("CopyRightThLabel.Size"), System.Drawing.Size)
      Me.CopyRightThLabel.TabIndex = CType(resources.GetObject("CopyRightThLabel.TabIndex"), Integer)
      Me.CopyRightThLabel.Text = resources.GetString("CopyRightThLabel.Text")
      Me.CopyRightThLabel.TextAlign = CType(resources.GetObject("CopyRightThLabel.TextAlign"), System.Drawing.ContentAlignment)
      Me.CopyRightThLabel.Visible = CType(resources.GetObject("CopyRightThLabel.Visible"), Boolean)
      '
      'GroupBox1
      '
      Me.GroupBox1.AccessibleDescription = resources.GetString("GroupBox1.AccessibleDescription")
      Me.GroupBox1.AccessibleName = resources.GetString("GroupBox1.AccessibleName")
      Me.GroupBox1.Anchor = CType(resources.GetObject("GroupBox1.Anchor"), System.Windows.Forms.AnchorStyles)
      Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
      Me.GroupBox1.BackgroundImage = CType(resources.GetObject("GroupBox1.BackgroundImage"), System.Drawing.Image)
      Me.GroupBox1.Controls.Add(Me.GroupBox2)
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
      'GroupBox2
      '
      Me.GroupBox2.AccessibleDescription = resources.GetString("GroupBox2.AccessibleDescription")
      Me.GroupBox2.AccessibleName = resources.GetString("GroupBox2.AccessibleName")
      Me.GroupBox2.Anchor = CType(resources.GetObject("GroupBox2.Anchor"), System.Windows.Forms.AnchorStyles)
      Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
      Me.GroupBox2.BackgroundImage = CType(resources.GetObject("GroupBox2.BackgroundImage"), System.Drawing.Image)
      Me.GroupBox2.Controls.Add(Me.lblLicensedTo)
      Me.GroupBox2.Controls.Add(Me.lblExpiration)
      Me.GroupBox2.Controls.Add(Me.lblSoftwareCode)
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
      'OrderButton
      '
      Me.OrderButton.AccessibleDescription = resources.GetString("OrderButton.AccessibleDescription")
      Me.OrderButton.AccessibleName = resources.GetString("OrderButton.AccessibleName")
      Me.OrderButton.Anchor = CType(resources.GetObject("OrderButton.Anchor"), System.Windows.Forms.AnchorStyles)
      Me.OrderButton.BackColor = System.Drawing.Color.Plum
      Me.OrderButton.BackgroundImage = CType(resources.GetObject("OrderButton.BackgroundImage"), System.Drawing.Image)
      Me.OrderButton.Dock = CType(resources.GetObject("OrderButton.Dock"), System.Windows.Forms.DockStyle)
      Me.OrderButton.Enabled = CType(resources.GetObject("OrderButton.Enabled"), Boolean)
      Me.OrderButton.FlatStyle = CType(resources.GetObject("OrderButton.FlatStyle"), System.Windows.Forms.FlatStyle)
      Me.OrderButton.Font = CType(resources.GetObject("OrderButton.Font"), System.Drawing.Font)
      Me.OrderButton.ForeColor = System.Drawing.Color.DarkBlue
      Me.OrderButton.Image = CType(resources.GetObject("OrderButton.Image"), System.Drawing.Image)
      Me.OrderButton.ImageAlign = CType(resources.GetObject("OrderButton.ImageAlign"), System.Drawing.ContentAlignment)
      Me.OrderButton.ImageIndex = CType(resources.GetObject("OrderButton.ImageIndex"), Integer)
      Me.OrderButton.ImeMode = CType(resources.GetObject("OrderButton.ImeMode"), System.Windows.Forms.ImeMode)
      Me.OrderButton.Location = CType(resources.GetObject("OrderButton.Location"), System.Drawing.Point)
      Me.OrderButton.Name = "OrderButton"
      Me.OrderButton.RightToLeft = CType(resources.GetObject("OrderButton.RightToLeft"), System.Windows.Forms.RightToLeft)
      Me.OrderButton.Size = CType(resources.GetObject("OrderButton.Size"), System.Drawing.Size)
      Me.OrderButton.TabIndex = CType(resources.GetObject("OrderButton.TabIndex"), Integer)
      Me.OrderButton.Text = resources.GetString("OrderButton.Text")
      Me.OrderButton.TextAlign = CType(resources.GetObject("OrderButton.TextAlign"), System.Drawing.ContentAlignment)
      Me.OrderButton.Visible = CType(resources.GetObject("OrderButton.Visible"), Boolean)
      '
      'PictureBox1
      '
      Me.PictureBox1.AccessibleDescription = resources.GetString("PictureBox1.AccessibleDescription")
      Me.PictureBox1.AccessibleName = resources.GetString("PictureBox1.AccessibleName")
      Me.PictureBox1.Anchor = CType(resources.GetObject("PictureBox1.Anchor"), System.Windows.Forms.AnchorStyles)
      Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
      Me.PictureBox1.BackgroundImage = CType(resources.GetObject("PictureBox1.BackgroundImage"), System.Drawing.Image)
      Me.PictureBox1.Dock = CType(resources.GetObject("PictureBox1.Dock"), System.Windows.Forms.DockStyle)
      Me.PictureBox1.Enabled = CType(resources.GetObject("PictureBox1.Enabled"), Boolean)
      Me.PictureBox1.Font = CType(resources.GetObject("PictureBox1.Font"), System.Drawing.Font)
      Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
      Me.PictureBox1.ImeMode = CType(resources.GetObject("PictureBox1.ImeMode"), System.Windows.Forms.ImeMode)
      Me.PictureBox1.Location = CType(resources.GetObject("PictureBox1.Location"), System.Drawing.Point)
      Me.PictureBox1.Name = "PictureBox1"
      Me.PictureBox1.RightToLeft = CType(resources.GetObject("PictureBox1.RightToLeft"), System.Windows.Forms.RightToLeft)
      Me.PictureBox1.Size = CType(resources.GetObject("PictureBox1.Size"), System.Drawing.Size)
      Me.PictureBox1.SizeMode = CType(resources.GetObject("PictureBox1.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
      Me.PictureBox1.TabIndex = CType(resources.GetObject("PictureBox1.TabIndex"), Integer)
      Me.PictureBox1.TabStop = False
      Me.PictureBox1.Text = resources.GetString("PictureBox1.Text")
      Me.PictureBox1.Visible = CType(resources.GetObject("PictureBox1.Visible"), Boolean)
      '
      'FeeSoftLabel
      '
      Me.FeeSoftLabel.AccessibleDescription = resources.GetString("FeeSoftLabel.AccessibleDescription")
      Me.FeeSoftLabel.AccessibleName = resources.GetString("FeeSoftLabel.AccessibleName")
      Me.FeeSoftLabel.Anchor = CType(resources.GetObject("FeeSoftLabel.Anchor"), System.Windows.Forms.AnchorStyles)
      Me.FeeSoftLabel.AutoSize = CType(resources.GetObject("FeeSoftLabel.AutoSize"), Boolean)
      Me.FeeSoftLabel.BackColor = System.Drawing.Color.Transparent
      Me.FeeSoftLabel.Dock = CType(resources.GetObject("FeeSoftLabel.Dock"), System.Windows.Forms.DockStyle)
      Me.FeeSoftLabel.Enabled = CType(resources.GetObject("FeeSoftLabel.Enabled"), Boolean)
      Me.FeeSoftLabel.Font = CType(resources.GetObject("FeeSoftLabel.Font"), System.Drawing.Font)
      Me.FeeSoftLabel.ForeColor = System.Drawing.Color.Yellow
      Me.FeeSoftLabel.Image = CType(resources.GetObject("FeeSoftLabel.Image"), System.Drawing.Image)
      Me.FeeSoftLabel.ImageAlign = CType(resources.GetObject("FeeSoftLabel.ImageAlign"), System.Drawing.ContentAlignment)
      Me.FeeSoftLabel.ImageIndex = CType(resources.GetObject("FeeSoftLabel.ImageIndex"), Integer)
      Me.FeeSoftLabel.ImeMode = CType(resources.GetObject("FeeSoftLabel.ImeMode"), System.Windows.Forms.ImeMode)
      Me.FeeSoftLabel.Location = CType(resources.GetObject("FeeSoftLabel.Location"), System.Drawing.Point)
      Me.FeeSoftLabel.Name = "FeeSoftLabel"
      Me.FeeSoftLabel.RightToLeft = CType(resources.GetObject("FeeSoftLabel.RightToLeft"), System.Windows.Forms.RightToLeft)
      Me.FeeSoftLabel.Size = CType(resources.GetObject("FeeSoftLabel.Size"), System.Drawing.Size)
      Me.FeeSoftLabel.TabIndex = CType(resources.GetObject("FeeSoftLabel.TabIndex"), Integer)
      Me.FeeSoftLabel.Text = resources.GetString("FeeSoftLabel.Text")
      Me.FeeSoftLabel.TextAlign = CType(resources.GetObject("FeeSoftLabel.TextAlign"), System.Drawing.ContentAlignment)
      Me.FeeSoftLabel.Visible = CType(resources.GetObject("FeeSoftLabel.Visible"), Boolean)
      '
      'Label1
      '
      Me.Label1.AccessibleDescription = resources.GetString("Label1.AccessibleDescription")
      Me.Label1.AccessibleName = resources.GetString("Label1.AccessibleName")
      Me.Label1.Anchor = CType(resources.GetObject("Label1.Anchor"), System.Windows.Forms.AnchorStyles)
      Me.Label1.AutoSize = CType(resources.GetObject("Label1.AutoSize"), Boolean)
      Me.Label1.BackColor = System.Drawing.Color.Transparent
      Me.Label1.Dock = CType(resources.GetObject("Label1.Dock"), System.Windows.Forms.DockStyle)
      Me.Label1.Enabled = CType(resources.GetObject("Label1.Enabled"), Boolean)
      Me.Label1.Font = CType(resources.GetObject("Label1.Font"), System.Drawing.Font)
      Me.Label1.ForeColor = System.Drawing.Color.Yellow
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
      'HomeLinkLabel
      '
      Me.HomeLinkLabel.AccessibleDescription = resources.GetString("HomeLinkLabel.AccessibleDescription")
      Me.HomeLinkLabel.AccessibleName = resources.GetString("HomeLinkLabel.AccessibleName")
      Me.HomeLinkLabel.Anchor = CType(resources.GetObject("HomeLinkLabel.Anchor"), System.Windows.Forms.AnchorStyles)
      Me.HomeLinkLabel.AutoSize = CType(resources.GetObject("HomeLinkLabel.AutoSize"), Boolean)
      Me.HomeLinkLabel.BackColor = System.Drawing.Color.Transparent
      Me.HomeLinkLabel.Dock = CType(resources.GetObject("HomeLinkLabel.Dock"), System.Windows.Forms.DockStyle)
      Me.HomeLinkLabel.Enabled = CType(resources.GetObject("HomeLinkLabel.Enabled"), Boolean)
      Me.HomeLinkLabel.Font = CType(resources.GetObject("HomeLinkLabel.Font"), System.Drawing.Font)
      Me.HomeLinkLabel.ForeColor = System.Drawing.Color.Gold
      Me.HomeLinkLabel.Image = CType(resources.GetObject("HomeLinkLabel.Image"), System.Drawing.Image)
      Me.HomeLinkLabel.ImageAlign = CType(resources.GetObject("HomeLinkLabel.ImageAlign"), System.Drawing.ContentAlignment)
      Me.HomeLinkLabel.ImageIndex = CType(resources.GetObject("HomeLinkLabel.ImageIndex"), Integer)
      Me.HomeLinkLabel.ImeMode = CType(resources.GetObject("HomeLinkLabel.ImeMode"), System.Windows.Forms.ImeMode)
      Me.HomeLinkLabel.LinkArea = CType(resources.GetObject("HomeLinkLabel.LinkArea"), System.Windows.Forms.LinkArea)
      Me.HomeLinkLabel.LinkColor = System.Drawing.Color.Yellow
      Me.HomeLinkLabel.Location = CType(resources.GetObject("HomeLinkLabel.Location"), System.Drawing.Point)
      Me.HomeLinkLabel.Name = "HomeLinkLabel"
      Me.HomeLinkLabel.RightToLeft = CType(resources.GetObject("HomeLinkLabel.RightToLeft"), System.Windows.Forms.RightToLeft)
      Me.HomeLinkLabel.Size = CType(resources.GetObject("HomeLinkLabel.Size"), System.Drawing.Size)
      Me.HomeLinkLabel.TabIndex = CType(resources.GetObject("HomeLinkLabel.TabIndex"), Integer)
      Me.HomeLinkLabel.TabStop = True
      Me.HomeLinkLabel.Text = resources.GetString("HomeLinkLabel.Text")
      Me.HomeLinkLabel.TextAlign = CType(resources.GetObject("HomeLinkLabel.TextAlign"), System.Drawing.ContentAlignment)
      Me.HomeLinkLabel.Visible = CType(resources.GetObject("HomeLinkLabel.Visible"), Boolean)
      '
      'DownloadLinkLabel
      '
      Me.DownloadLinkLabel.AccessibleDescription = resources.GetString("DownloadLinkLabel.AccessibleDescription")
      Me.DownloadLinkLabel.AccessibleName = resources.GetString("DownloadLinkLabel.AccessibleName")
      Me.DownloadLinkLabel.Anchor = CType(resources.GetObject("DownloadLinkLabel.Anchor"), System.Windows.Forms.AnchorStyles)
      Me.DownloadLinkLabel.AutoSize = CType(resources.GetObject("DownloadLinkLabel.AutoSize"), Boolean)
      Me.DownloadLinkLabel.BackColor = System.Drawing.Color.Transparent
      Me.DownloadLinkLabel.Dock = CType(resources.GetObject("DownloadLinkLabel.Dock"), System.Windows.Forms.DockStyle)
      Me.DownloadLinkLabel.Enabled = CType(resources.GetObject("DownloadLinkLabel.Enabled"), Boolean)
      Me.DownloadLinkLabel.Font = CType(resources.GetObject("DownloadLinkLabel.Font"), System.Drawing.Font)
      Me.DownloadLinkLabel.ForeColor = System.Drawing.Color.Gold
      Me.DownloadLinkLabel.Image = CType(resources.GetObject("DownloadLinkLabel.Image"), System.Drawing.Image)
      Me.DownloadLinkLabel.ImageAlign = CType(resources.GetObject("DownloadLinkLabel.ImageAlign"), System.Drawing.ContentAlignment)
      Me.DownloadLinkLabel.ImageIndex = CType(resources.GetObject("DownloadLinkLabel.ImageIndex"), Integer)
      Me.DownloadLinkLabel.ImeMode = CType(resources.GetObject("DownloadLinkLabel.ImeMode"), System.Windows.Forms.ImeMode)
      Me.DownloadLinkLabel.LinkArea = CType(resources.GetObject("DownloadLinkLabel.LinkArea"), System.Windows.Forms.LinkArea)
      Me.DownloadLinkLabel.LinkColor = System.Drawing.Color.Yellow
      Me.DownloadLinkLabel.Location = CType(resources.GetObject("DownloadLinkLabel.Location"), System.Drawing.Point)
      Me.DownloadLinkLabel.Name = "DownloadLinkLabel"
      Me.DownloadLinkLabel.RightToLeft = CType(resources.GetObject("DownloadLinkLabel.RightToLeft"), System.Windows.Forms.RightToLeft)
      Me.DownloadLinkLabel.Size = CType(resources.GetObject("DownloadLinkLabel.Size"), System.Drawing.Size)
      Me.DownloadLinkLabel.TabIndex = CType(resources.GetObject("DownloadLinkLabel.TabIndex"), Integer)
      Me.DownloadLinkLabel.TabStop = True
      Me.DownloadLinkLabel.Text = resources.GetString("DownloadLinkLabel.Text")
      Me.DownloadLinkLabel.TextAlign = CType(resources.GetObject("DownloadLinkLabel.TextAlign"), System.Drawing.ContentAlignment)
      Me.DownloadLinkLabel.Visible = CType(resources.GetObject("DownloadLinkLabel.Visible"), Boolean)
      '
      'frmSplash
      '
      Me.AccessibleDescription = resources.GetString("$this.AccessibleDescription")
      Me.AccessibleName = resources.GetString("$this.AccessibleName")
      Me.AutoScaleBaseSize = CType(resources.GetObject("$this.AutoScaleBaseSize"), System.Drawing.Size)
      Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
      Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
      Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
      Me.BackColor = System.Drawing.Color.White
      Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
      Me.ClientSize = CType(resources.GetObject("$this.ClientSize"), System.Drawing.Size)
      Me.ControlBox = False
      Me.Controls.Add(Me.DownloadLinkLabel)
      Me.Controls.Add(Me.HomeLinkLabel)
      Me.Controls.Add(Me.Label1)
      Me.Controls.Add(Me.FeeSoftLabel)
      Me.Controls.Add(Me.PictureBox1)
      Me.Controls.Add(Me.OrderButton)
      Me.Controls.Add(Me.GroupBox1)
      Me.Controls.Add(Me.CopyRightThLabel)
      Me.Controls.Add(Me.ProductThLabel)
      Me.Controls.Add(Me.ProgNameThLabel)
      Me.Controls.Add(Me.StatusLabel)
      Me.Controls.Add(Me.picEEgg)
      Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
      Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
      Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
      Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
      Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
      Me.KeyPreview = True
      Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
      Me.MaximizeBox = False
      Me.MaximumSize = CType(resources.GetObject("$this.MaximumSize"), System.Drawing.Size)
      Me.MinimizeBox = False
      Me.MinimumSize = CType(resources.GetObject("$this.MinimumSize"), System.Drawing.Size)
      Me.Name = "frmSplash"
      Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
      Me.ShowInTaskbar = False
      Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
      Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
      Me.Text = resources.GetString("$this.Text")
      Me.TransparencyKey = System.Drawing.Color.Transparent
      Me.GroupBox1.ResumeLayout(False)
      Me.GroupBox2.ResumeLayout(False)
      Me.ResumeLayout(False)

   End Sub

End Class
