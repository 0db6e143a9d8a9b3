<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmNagScreen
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
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents btnQuit As System.Windows.Forms.Button
    Friend WithEvents btnAgree As System.Windows.Forms.Button
    Friend WithEvents btnRegister As System.Windows.Forms.Button
    Friend WithEvents cpgDayUsed As BeldaBex.CoolProgressbar
    Friend WithEvents picBanner As System.Windows.Forms.PictureBox
    Friend WithEvents picFeature As System.Windows.Forms.PictureBox
    Friend WithEvents lblInfo As System.Windows.Forms.Label
    Friend WithEvents lblVersion As System.Windows.Forms.Label
    Friend WithEvents lblSoftwareCode As System.Windows.Forms.Label

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmNagScreen))
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.btnQuit = New System.Windows.Forms.Button
        Me.btnAgree = New System.Windows.Forms.Button
        Me.lblInfo = New System.Windows.Forms.Label
        Me.btnRegister = New System.Windows.Forms.Button
        Me.cpgDayUsed = New BeldaBex.CoolProgressbar
        Me.picBanner = New System.Windows.Forms.PictureBox
        Me.picFeature = New System.Windows.Forms.PictureBox
        Me.lblVersion = New System.Windows.Forms.Label
        Me.lblSoftwareCode = New System.Windows.Forms.Label
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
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
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.btnQuit)
        Me.Panel1.Controls.Add(Me.btnAgree)
        Me.Panel1.Controls.Add(Me.lblInfo)
        Me.Panel1.Controls.Add(Me.btnRegister)
        Me.Panel1.Controls.Add(Me.cpgDayUsed)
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
        'btnQuit
        '
        Me.btnQuit.AccessibleDescription = resources.GetString("btnQuit.AccessibleDescription")
        Me.btnQuit.AccessibleName = resources.GetString("btnQuit.AccessibleName")
        Me.btnQuit.Anchor = CType(resources.GetObject("btnQuit.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnQuit.BackColor = System.Drawing.Color.Lime
        Me.btnQuit.BackgroundImage = CType(resources.GetObject("btnQuit.BackgroundImage"), System.Drawing.Image)
        Me.btnQuit.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnQuit.Dock = CType(resources.GetObject("btnQuit.Dock"), System.Windows.Forms.DockStyle)
        Me.btnQuit.Enabled = CType(resources.GetObject("btnQuit.Enabled"), Boolean)
        Me.btnQuit.FlatStyle = CType(resources.GetObject("btnQuit.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnQuit.Font = CType(resources.GetObject("btnQuit.Font"), System.Drawing.Font)
        Me.btnQuit.Image = CType(resources.GetObject("btnQuit.Image"), System.Drawing.Image)
        Me.btnQuit.ImageAlign = CType(resources.GetObject("btnQuit.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnQuit.ImageIndex = CType(resources.GetObject("btnQuit.ImageIndex"), Integer)
        Me.btnQuit.ImeMode = CType(resources.GetObject("btnQuit.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnQuit.Location = CType(resources.GetObject("btnQuit.Location"), System.Drawing.Point)
        Me.btnQuit.Name = "btnQuit"
        Me.btnQuit.RightToLeft = CType(resources.GetObject("btnQuit.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnQuit.Size = CType(resources.GetObject("btnQuit.Size"), System.Drawing.Size)
        Me.btnQuit.TabIndex = CType(resources.GetObject("btnQuit.TabIndex"), Integer)
        Me.btnQuit.Text = resources.GetString("btnQuit.Text")
        Me.btnQuit.TextAlign = CType(resources.GetObject("btnQuit.TextAlign"), System.Drawing.ContentAlignment)
        Me.btnQuit.Visible = CType(resources.GetObject("btnQuit.Visible"), Boolean)
        '
        'btnAgree
        '
        Me.btnAgree.AccessibleDescription = resources.GetString("btnAgree.AccessibleDescription")
        Me.btnAgree.AccessibleName = resources.GetString("btnAgree.AccessibleName")
        Me.btnAgree.Anchor = CType(resources.GetObject("btnAgree.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnAgree.BackColor = System.Drawing.Color.MediumTurquoise
        Me.btnAgree.BackgroundImage = CType(resources.GetObject("btnAgree.BackgroundImage"), System.Drawing.Image)
        Me.btnAgree.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnAgree.Dock = CType(resources.GetObject("btnAgree.Dock"), System.Windows.Forms.DockStyle)
        Me.btnAgree.Enabled = CType(resources.GetObject("btnAgree.Enabled"), Boolean)
        Me.btnAgree.FlatStyle = CType(resources.GetObject("btnAgree.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnAgree.Font = CType(resources.GetObject("btnAgree.Font"), System.Drawing.Font)
        Me.btnAgree.Image = CType(resources.GetObject("btnAgree.Image"), System.Drawing.Image)
        Me.btnAgree.ImageAlign = CType(resources.GetObject("btnAgree.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnAgree.ImageIndex = CType(resources.GetObject("btnAgree.ImageIndex"), Integer)
        Me.btnAgree.ImeMode = CType(resources.GetObject("btnAgree.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnAgree.Location = CType(resources.GetObject("btnAgree.Location"), System.Drawing.Point)
        Me.btnAgree.Name = "btnAgree"
        Me.btnAgree.RightToLeft = CType(resources.GetObject("btnAgree.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnAgree.Size = CType(resources.GetObject("btnAgree.Size"), System.Drawing.Size)
        Me.btnAgree.TabIndex = CType(resources.GetObject("btnAgree.TabIndex"), Integer)
        Me.btnAgree.Text = resources.GetString("btnAgree.Text")
        Me.btnAgree.TextAlign = CType(resources.GetObject("btnAgree.TextAlign"), System.Drawing.ContentAlignment)
        Me.btnAgree.Visible = CType(resources.GetObject("btnAgree.Visible"), Boolean)
        '
        'lblInfo
        '
        Me.lblInfo.AccessibleDescription = resources.GetString("lblInfo.AccessibleDescription")
        Me.lblInfo.AccessibleName = resources.GetString("lblInfo.AccessibleName")
        Me.lblInfo.Anchor = CType(resources.GetObject("lblInfo.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lblInfo.AutoSize = CType(resources.GetObject("lblInfo.AutoSize"), Boolean)
        Me.lblInfo.Dock = CType(resources.GetObject("lblInfo.Dock"), System.Windows.Forms.DockStyle)
        Me.lblInfo.Enabled = CType(resources.GetObject("lblInfo.Enabled"), Boolean)
        Me.lblInfo.Font = CType(resources.GetObject("lblInfo.Font"), System.Drawing.Font)
        Me.lblInfo.Image = CType(resources.GetObject("lblInfo.Image"), System.Drawing.Image)
        Me.lblInfo.ImageAlign = CType(resources.GetObject("lblInfo.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lblInfo.ImageIndex = CType(resources.GetObject("lblInfo.ImageIndex"), Integer)
        Me.lblInfo.ImeMode = CType(resources.GetObject("lblInfo.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lblInfo.Location = CType(resources.GetObject("lblInfo.Location"), System.Drawing.Point)
        Me.lblInfo.Name = "lblInfo"
        Me.lblInfo.RightToLeft = CType(resources.GetObject("lblInfo.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lblInfo.Size = CType(resources.GetObject("lblInfo.Size"), System.Drawing.Size)
        Me.lblInfo.TabIndex = CType(resources.GetObject("lblInfo.TabIndex"), Integer)
        Me.lblInfo.Text = resources.GetString("lblInfo.Text")
        Me.lblInfo.TextAlign = CType(resources.GetObject("lblInfo.TextAlign"), System.Drawing.ContentAlignment)
        Me.lblInfo.Visible = CType(resources.GetObject("lblInfo.Visible"), Boolean)
        '
        'btnRegister
        '
        Me.btnRegister.AccessibleDescription = resources.GetString("btnRegister.AccessibleDescription")
        Me.btnRegister.AccessibleName = resources.GetString("btnRegister.AccessibleName")
        Me.btnRegister.Anchor = CType(resources.GetObject("btnRegister.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnRegister.BackColor = System.Drawing.Color.Khaki
        Me.btnRegister.BackgroundImage = CType(resources.GetObject("btnRegister.BackgroundImage"), System.Drawing.Image)
        Me.btnRegister.Dock = CType(resources.GetObject("btnRegister.Dock"), System.Windows.Forms.DockStyle)
        Me.btnRegister.Enabled = CType(resources.GetObject("btnRegister.Enabled"), Boolean)
        Me.btnRegister.FlatStyle = CType(resources.GetObject("btnRegister.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnRegister.Font = CType(resources.GetObject("btnRegister.Font"), System.Drawing.Font)
        Me.btnRegister.Image = CType(resources.GetObject("btnRegister.Image"), System.Drawing.Image)
        Me.btnRegister.ImageAlign = CType(resources.GetObject("btnRegister.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnRegister.ImageIndex = CType(resources.GetObject("btnRegister.ImageIndex"), Integer)
        Me.btnRegister.ImeMode = CType(resources.GetObject("btnRegister.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnRegister.Location = CType(resources.GetObject("btnRegister.Location"), System.Drawing.Point)
        Me.btnRegister.Name = "btnRegister"
        Me.btnRegister.RightToLeft = CType(resources.GetObject("btnRegister.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnRegister.Size = CType(resources.GetObject("btnRegister.Size"), System.Drawing.Size)
        Me.btnRegister.TabIndex = CType(resources.GetObject("btnRegister.TabIndex"), Integer)
        Me.btnRegister.Text = resources.GetString("btnRegister.Text")
        Me.btnRegister.TextAlign = CType(resources.GetObject("btnRegister.TextAlign"), System.Drawing.ContentAlignment)
        Me.btnRegister.Visible = CType(resources.GetObject("btnRegister.Visible"), Boolean)
        '
        'cpgDayUsed
        '
        Me.cpgDayUsed.AccessibleDescription = resources.GetString("cpgDayUsed.AccessibleDescription")
        Me.cpgDayUsed.AccessibleName = resources.GetString("cpgDayUsed.AccessibleName")
        Me.cpgDayUsed.AfterText = ""
        Me.cpgDayUsed.Anchor = CType(resources.GetObject("cpgDayUsed.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.cpgDayUsed.AutoScroll = CType(resources.GetObject("cpgDayUsed.AutoScroll"), Boolean)
        Me.cpgDayUsed.AutoScrollMargin = CType(resources.GetObject("cpgDayUsed.AutoScrollMargin"), System.Drawing.Size)
        Me.cpgDayUsed.AutoScrollMinSize = CType(resources.GetObject("cpgDayUsed.AutoScrollMinSize"), System.Drawing.Size)
        Me.cpgDayUsed.BackColor = System.Drawing.SystemColors.Control
        Me.cpgDayUsed.BackFill = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.cpgDayUsed.BackgroundImage = CType(resources.GetObject("cpgDayUsed.BackgroundImage"), System.Drawing.Image)
        Me.cpgDayUsed.BeforeText = ""
        Me.cpgDayUsed.Border = System.Drawing.SystemColors.ControlDark
        Me.cpgDayUsed.Borderwidth = 2
        Me.cpgDayUsed.Dock = CType(resources.GetObject("cpgDayUsed.Dock"), System.Windows.Forms.DockStyle)
        Me.cpgDayUsed.Enabled = CType(resources.GetObject("cpgDayUsed.Enabled"), Boolean)
        Me.cpgDayUsed.Fill = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.cpgDayUsed.Font = CType(resources.GetObject("cpgDayUsed.Font"), System.Drawing.Font)
        Me.cpgDayUsed.ForeColor = System.Drawing.Color.Brown
        Me.cpgDayUsed.Gradient_BackFill_1 = System.Drawing.Color.Yellow
        Me.cpgDayUsed.Gradient_BackFill_2 = System.Drawing.Color.YellowGreen
        Me.cpgDayUsed.Gradient_Fill_1 = System.Drawing.Color.RoyalBlue
        Me.cpgDayUsed.Gradient_Fill_2 = System.Drawing.Color.LightSteelBlue
        Me.cpgDayUsed.ImeMode = CType(resources.GetObject("cpgDayUsed.ImeMode"), System.Windows.Forms.ImeMode)
        Me.cpgDayUsed.Location = CType(resources.GetObject("cpgDayUsed.Location"), System.Drawing.Point)
        Me.cpgDayUsed.Maximum = 100
        Me.cpgDayUsed.Name = "cpgDayUsed"
        Me.cpgDayUsed.RightToLeft = CType(resources.GetObject("cpgDayUsed.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.cpgDayUsed.ShadowColor = System.Drawing.Color.Black
        Me.cpgDayUsed.Showborder = True
        Me.cpgDayUsed.ShowPercent = False
        Me.cpgDayUsed.ShowText = True
        Me.cpgDayUsed.Size = CType(resources.GetObject("cpgDayUsed.Size"), System.Drawing.Size)
        Me.cpgDayUsed.TabIndex = CType(resources.GetObject("cpgDayUsed.TabIndex"), Integer)
        Me.cpgDayUsed.Text = resources.GetString("cpgDayUsed.Text")
        Me.cpgDayUsed.TextColor = System.Drawing.Color.White
        Me.cpgDayUsed.Value = 50
        Me.cpgDayUsed.Visible = CType(resources.GetObject("cpgDayUsed.Visible"), Boolean)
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
        Me.picBanner.Visible = CType(resources.GetObject("picBanner.Visible"), Boolean)
        '
        'picFeature
        '
        Me.picFeature.AccessibleDescription = resources.GetString("picFeature.AccessibleDescription")
        Me.picFeature.AccessibleName = resources.GetString("picFeature.AccessibleName")
        Me.picFeature.Anchor = CType(resources.GetObject("picFeature.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.picFeature.BackgroundImage = CType(resources.GetObject("picFeature.BackgroundImage"), System.Drawing.Image)
        Me.picFeature.Dock = CType(resources.GetObject("picFeature.Dock"), System.Windows.Forms.DockStyle)
        Me.picFeature.Enabled = CType(resources.GetObject("picFeature.Enabled"), Boolean)
        Me.picFeature.Font = CType(resources.GetObject("picFeature.Font"), System.Drawing.Font)
        Me.picFeature.Image = CType(resources.GetObject("picFeature.Image"), System.Drawing.Image)
        Me.picFeature.ImeMode = CType(resources.GetObject("picFeature.ImeMode"), System.Windows.Forms.ImeMode)
        Me.picFeature.Location = CType(resources.GetObject("picFeature.Location"), System.Drawing.Point)
        Me.picFeature.Name = "picFeature"
        Me.picFeature.RightToLeft = CType(resources.GetObject("picFeature.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.picFeature.Size = CType(resources.GetObject("picFeature.Size"), System.Drawing.Size)
        Me.picFeature.SizeMode = CType(resources.GetObject("picFeature.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.picFeature.TabIndex = CType(resources.GetObject("picFeature.TabIndex"), Integer)
        Me.picFeature.TabStop = False
        Me.picFeature.Text = resources.GetString("picFeature.Text")
        Me.picFeature.Visible = CType(resources.GetObject("picFeature.Visible"), Boolean)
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
        Me.lblVersion.Visible = CType(resources.GetObject("lblVersion.Visible"), Boolean)
        '
        'lblSoftwareCode
        '
        Me.lblSoftwareCode.AccessibleDescription = resources.GetString("lblSoftwareCode.AccessibleDescription")
        Me.lblSoftwareCode.AccessibleName = resources.GetString("lblSoftwareCode.AccessibleName")
        Me.lblSoftwareCode.Anchor = CType(resources.GetObject("lblSoftwareCode.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lblSoftwareCode.AutoSize = CType(resources.GetObject("lblSoftwareCode.AutoSize"), Boolean)
        Me.lblSoftwareCode.Dock = CType(resources.GetObject("lblSoftwareCode.Dock"), System.Windows.Forms.DockStyle)
        Me.lblSoftwareCode.Enabled = CType(resources.GetObject("lblSoftwareCode.Enabled"), Boolean)
        Me.lblSoftwareCode.Font = CType(resources.GetObject("lblSoftwareCode.Font"), System.Drawing.Font)
        Me.lblSoftwareCode.ForeColor = System.Drawing.Color.Green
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
        'frmNagScreen
        '
        Me.AccessibleDescription = resources.GetString("$this.AccessibleDescription")
        Me.AccessibleName = resources.GetString("$this.AccessibleName")
        Me.AutoScaleBaseSize = CType(resources.GetObject("$this.AutoScaleBaseSize"), System.Drawing.Size)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = CType(resources.GetObject("$this.ClientSize"), System.Drawing.Size)
        Me.Controls.Add(Me.lblSoftwareCode)
        Me.Controls.Add(Me.lblVersion)
        Me.Controls.Add(Me.picFeature)
        Me.Controls.Add(Me.picBanner)
        Me.Controls.Add(Me.Panel1)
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
        Me.Name = "frmNagScreen"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
