<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRequirmentEquation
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
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cboRequirement As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cboEquation As System.Windows.Forms.ComboBox
    Friend WithEvents lstEquation As System.Windows.Forms.ListBox
    Friend WithEvents btnLink As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnUnLink As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtValue As System.Windows.Forms.TextBox
    Friend WithEvents lblLink As System.Windows.Forms.Label

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmRequirmentEquation))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cboRequirement = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cboEquation = New System.Windows.Forms.ComboBox()
        Me.lblLink = New System.Windows.Forms.Label()
        Me.lstEquation = New System.Windows.Forms.ListBox()
        Me.btnLink = New System.Windows.Forms.Button()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.btnUnLink = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtValue = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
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
        'cboRequirement
        '
        Me.cboRequirement.AccessibleDescription = resources.GetString("cboRequirement.AccessibleDescription")
        Me.cboRequirement.AccessibleName = resources.GetString("cboRequirement.AccessibleName")
        Me.cboRequirement.Anchor = CType(resources.GetObject("cboRequirement.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.cboRequirement.BackgroundImage = CType(resources.GetObject("cboRequirement.BackgroundImage"), System.Drawing.Image)
        Me.cboRequirement.Dock = CType(resources.GetObject("cboRequirement.Dock"), System.Windows.Forms.DockStyle)
        Me.cboRequirement.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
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
        Me.cboRequirement.Visible = CType(resources.GetObject("cboRequirement.Visible"), Boolean)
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
        'cboEquation
        '
        Me.cboEquation.AccessibleDescription = resources.GetString("cboEquation.AccessibleDescription")
        Me.cboEquation.AccessibleName = resources.GetString("cboEquation.AccessibleName")
        Me.cboEquation.Anchor = CType(resources.GetObject("cboEquation.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.cboEquation.BackgroundImage = CType(resources.GetObject("cboEquation.BackgroundImage"), System.Drawing.Image)
        Me.cboEquation.Dock = CType(resources.GetObject("cboEquation.Dock"), System.Windows.Forms.DockStyle)
        Me.cboEquation.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboEquation.Enabled = CType(resources.GetObject("cboEquation.Enabled"), Boolean)
        Me.cboEquation.Font = CType(resources.GetObject("cboEquation.Font"), System.Drawing.Font)
        Me.cboEquation.ImeMode = CType(resources.GetObject("cboEquation.ImeMode"), System.Windows.Forms.ImeMode)
        Me.cboEquation.IntegralHeight = CType(resources.GetObject("cboEquation.IntegralHeight"), Boolean)
        Me.cboEquation.ItemHeight = CType(resources.GetObject("cboEquation.ItemHeight"), Integer)
        Me.cboEquation.Location = CType(resources.GetObject("cboEquation.Location"), System.Drawing.Point)
        Me.cboEquation.MaxDropDownItems = CType(resources.GetObject("cboEquation.MaxDropDownItems"), Integer)
        Me.cboEquation.MaxLength = CType(resources.GetObject("cboEquation.MaxLength"), Integer)
        Me.cboEquation.Name = "cboEquation"
        Me.cboEquation.RightToLeft = CType(resources.GetObject("cboEquation.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.cboEquation.Size = CType(resources.GetObject("cboEquation.Size"), System.Drawing.Size)
        Me.cboEquation.TabIndex = CType(resources.GetObject("cboEquation.TabIndex"), Integer)
        Me.cboEquation.Text = resources.GetString("cboEquation.Text")
        Me.cboEquation.Visible = CType(resources.GetObject("cboEquation.Visible"), Boolean)
        '
        'lblLink
        '
        Me.lblLink.AccessibleDescription = resources.GetString("lblLink.AccessibleDescription")
        Me.lblLink.AccessibleName = resources.GetString("lblLink.AccessibleName")
        Me.lblLink.Anchor = CType(resources.GetObject("lblLink.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lblLink.AutoSize = CType(resources.GetObject("lblLink.AutoSize"), Boolean)
        Me.lblLink.Dock = CType(resources.GetObject("lblLink.Dock"), System.Windows.Forms.DockStyle)
        Me.lblLink.Enabled = CType(resources.GetObject("lblLink.Enabled"), Boolean)
        Me.lblLink.Font = CType(resources.GetObject("lblLink.Font"), System.Drawing.Font)
        Me.lblLink.Image = CType(resources.GetObject("lblLink.Image"), System.Drawing.Image)
        Me.lblLink.ImageAlign = CType(resources.GetObject("lblLink.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lblLink.ImageIndex = CType(resources.GetObject("lblLink.ImageIndex"), Integer)
        Me.lblLink.ImeMode = CType(resources.GetObject("lblLink.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lblLink.Location = CType(resources.GetObject("lblLink.Location"), System.Drawing.Point)
        Me.lblLink.Name = "lblLink"
        Me.lblLink.RightToLeft = CType(resources.GetObject("lblLink.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lblLink.Size = CType(resources.GetObject("lblLink.Size"), System.Drawing.Size)
        Me.lblLink.TabIndex = CType(resources.GetObject("lblLink.TabIndex"), Integer)
        Me.lblLink.Text = resources.GetString("lblLink.Text")
        Me.lblLink.TextAlign = CType(resources.GetObject("lblLink.TextAlign"), System.Drawing.ContentAlignment)
        Me.lblLink.Visible = CType(resources.GetObject("lblLink.Visible"), Boolean)
        '
        'lstEquation
        '
        Me.lstEquation.AccessibleDescription = resources.GetString("lstEquation.AccessibleDescription")
        Me.lstEquation.AccessibleName = resources.GetString("lstEquation.AccessibleName")
        Me.lstEquation.Anchor = CType(resources.GetObject("lstEquation.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lstEquation.BackgroundImage = CType(resources.GetObject("lstEquation.BackgroundImage"), System.Drawing.Image)
        Me.lstEquation.ColumnWidth = CType(resources.GetObject("lstEquation.ColumnWidth"), Integer)
        Me.lstEquation.Dock = CType(resources.GetObject("lstEquation.Dock"), System.Windows.Forms.DockStyle)
        Me.lstEquation.Enabled = CType(resources.GetObject("lstEquation.Enabled"), Boolean)
        Me.lstEquation.Font = CType(resources.GetObject("lstEquation.Font"), System.Drawing.Font)
        Me.lstEquation.HorizontalExtent = CType(resources.GetObject("lstEquation.HorizontalExtent"), Integer)
        Me.lstEquation.HorizontalScrollbar = CType(resources.GetObject("lstEquation.HorizontalScrollbar"), Boolean)
        Me.lstEquation.ImeMode = CType(resources.GetObject("lstEquation.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lstEquation.IntegralHeight = CType(resources.GetObject("lstEquation.IntegralHeight"), Boolean)
        Me.lstEquation.ItemHeight = CType(resources.GetObject("lstEquation.ItemHeight"), Integer)
        Me.lstEquation.Location = CType(resources.GetObject("lstEquation.Location"), System.Drawing.Point)
        Me.lstEquation.Name = "lstEquation"
        Me.lstEquation.RightToLeft = CType(resources.GetObject("lstEquation.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lstEquation.ScrollAlwaysVisible = CType(resources.GetObject("lstEquation.ScrollAlwaysVisible"), Boolean)
        Me.lstEquation.Size = CType(resources.GetObject("lstEquation.Size"), System.Drawing.Size)
        Me.lstEquation.TabIndex = CType(resources.GetObject("lstEquation.TabIndex"), Integer)
        Me.lstEquation.Visible = CType(resources.GetObject("lstEquation.Visible"), Boolean)
        '
        'btnLink
        '
        Me.btnLink.AccessibleDescription = resources.GetString("btnLink.AccessibleDescription")
        Me.btnLink.AccessibleName = resources.GetString("btnLink.AccessibleName")
        Me.btnLink.Anchor = CType(resources.GetObject("btnLink.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnLink.BackColor = System.Drawing.Color.LightSalmon
        Me.btnLink.BackgroundImage = CType(resources.GetObject("btnLink.BackgroundImage"), System.Drawing.Image)
        Me.btnLink.Dock = CType(resources.GetObject("btnLink.Dock"), System.Windows.Forms.DockStyle)
        Me.btnLink.Enabled = CType(resources.GetObject("btnLink.Enabled"), Boolean)
        Me.btnLink.FlatStyle = CType(resources.GetObject("btnLink.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnLink.Font = CType(resources.GetObject("btnLink.Font"), System.Drawing.Font)
        Me.btnLink.Image = CType(resources.GetObject("btnLink.Image"), System.Drawing.Image)
        Me.btnLink.ImageAlign = CType(resources.GetObject("btnLink.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnLink.ImageIndex = CType(resources.GetObject("btnLink.ImageIndex"), Integer)
        Me.btnLink.ImeMode = CType(resources.GetObject("btnLink.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnLink.Location = CType(resources.GetObject("btnLink.Location"), System.Drawing.Point)
        Me.btnLink.Name = "btnLink"
        Me.btnLink.RightToLeft = CType(resources.GetObject("btnLink.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnLink.Size = CType(resources.GetObject("btnLink.Size"), System.Drawing.Size)
        Me.btnLink.TabIndex = CType(resources.GetObject("btnLink.TabIndex"), Integer)
        Me.btnLink.Text = resources.GetString("btnLink.Text")
        Me.btnLink.TextAlign = CType(resources.GetObject("btnLink.TextAlign"), System.Drawing.ContentAlignment)
        Me.btnLink.Visible = CType(resources.GetObject("btnLink.Visible"), Boolean)
        '
        'btnClose
        '
        Me.btnClose.AccessibleDescription = resources.GetString("btnClose.AccessibleDescription")
        Me.btnClose.AccessibleName = resources.GetString("btnClose.AccessibleName")
        Me.btnClose.Anchor = CType(resources.GetObject("btnClose.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnClose.BackColor = System.Drawing.Color.LemonChiffon
        Me.btnClose.BackgroundImage = CType(resources.GetObject("btnClose.BackgroundImage"), System.Drawing.Image)
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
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
        'btnUnLink
        '
        Me.btnUnLink.AccessibleDescription = resources.GetString("btnUnLink.AccessibleDescription")
        Me.btnUnLink.AccessibleName = resources.GetString("btnUnLink.AccessibleName")
        Me.btnUnLink.Anchor = CType(resources.GetObject("btnUnLink.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnUnLink.BackColor = System.Drawing.Color.LightSalmon
        Me.btnUnLink.BackgroundImage = CType(resources.GetObject("btnUnLink.BackgroundImage"), System.Drawing.Image)
        Me.btnUnLink.Dock = CType(resources.GetObject("btnUnLink.Dock"), System.Windows.Forms.DockStyle)
        Me.btnUnLink.Enabled = CType(resources.GetObject("btnUnLink.Enabled"), Boolean)
        Me.btnUnLink.FlatStyle = CType(resources.GetObject("btnUnLink.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnUnLink.Font = CType(resources.GetObject("btnUnLink.Font"), System.Drawing.Font)
        Me.btnUnLink.Image = CType(resources.GetObject("btnUnLink.Image"), System.Drawing.Image)
        Me.btnUnLink.ImageAlign = CType(resources.GetObject("btnUnLink.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnUnLink.ImageIndex = CType(resources.GetObject("btnUnLink.ImageIndex"), Integer)
        Me.btnUnLink.ImeMode = CType(resources.GetObject("btnUnLink.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnUnLink.Location = CType(resources.GetObject("btnUnLink.Location"), System.Drawing.Point)
        Me.btnUnLink.Name = "btnUnLink"
        Me.btnUnLink.RightToLeft = CType(resources.GetObject("btnUnLink.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnUnLink.Size = CType(resources.GetObject("btnUnLink.Size"), System.Drawing.Size)
        Me.btnUnLink.TabIndex = CType(resources.GetObject("btnUnLink.TabIndex"), Integer)
        Me.btnUnLink.Text = resources.GetString("btnUnLink.Text")
        Me.btnUnLink.TextAlign = CType(resources.GetObject("btnUnLink.TextAlign"), System.Drawing.ContentAlignment)
        Me.btnUnLink.Visible = CType(resources.GetObject("btnUnLink.Visible"), Boolean)
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        '
        'Timer2
        '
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
        'txtValue
        '
        Me.txtValue.AccessibleDescription = resources.GetString("txtValue.AccessibleDescription")
        Me.txtValue.AccessibleName = resources.GetString("txtValue.AccessibleName")
        Me.txtValue.Anchor = CType(resources.GetObject("txtValue.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtValue.AutoSize = CType(resources.GetObject("txtValue.AutoSize"), Boolean)
        Me.txtValue.BackgroundImage = CType(resources.GetObject("txtValue.BackgroundImage"), System.Drawing.Image)
        Me.txtValue.Dock = CType(resources.GetObject("txtValue.Dock"), System.Windows.Forms.DockStyle)
        Me.txtValue.Enabled = CType(resources.GetObject("txtValue.Enabled"), Boolean)
        Me.txtValue.Font = CType(resources.GetObject("txtValue.Font"), System.Drawing.Font)
        Me.txtValue.ImeMode = CType(resources.GetObject("txtValue.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtValue.Location = CType(resources.GetObject("txtValue.Location"), System.Drawing.Point)
        Me.txtValue.MaxLength = CType(resources.GetObject("txtValue.MaxLength"), Integer)
        Me.txtValue.Multiline = CType(resources.GetObject("txtValue.Multiline"), Boolean)
        Me.txtValue.Name = "txtValue"
        Me.txtValue.PasswordChar = CType(resources.GetObject("txtValue.PasswordChar"), Char)
        Me.txtValue.RightToLeft = CType(resources.GetObject("txtValue.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtValue.ScrollBars = CType(resources.GetObject("txtValue.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtValue.Size = CType(resources.GetObject("txtValue.Size"), System.Drawing.Size)
        Me.txtValue.TabIndex = CType(resources.GetObject("txtValue.TabIndex"), Integer)
        Me.txtValue.Text = resources.GetString("txtValue.Text")
        Me.txtValue.TextAlign = CType(resources.GetObject("txtValue.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.txtValue.Visible = CType(resources.GetObject("txtValue.Visible"), Boolean)
        Me.txtValue.WordWrap = CType(resources.GetObject("txtValue.WordWrap"), Boolean)
        '
        'frmRequirmentEquation
        '
        Me.AccessibleDescription = resources.GetString("$this.AccessibleDescription")
        Me.AccessibleName = resources.GetString("$this.AccessibleName")
        Me.AutoScaleBaseSize = CType(resources.GetObject("$this.AutoScaleBaseSize"), System.Drawing.Size)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.CancelButton = Me.btnClose
        Me.ClientSize = CType(resources.GetObject("$this.ClientSize"), System.Drawing.Size)
        Me.Controls.Add(Me.txtValue)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.btnUnLink)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnLink)
        Me.Controls.Add(Me.lstEquation)
        Me.Controls.Add(Me.lblLink)
        Me.Controls.Add(Me.cboEquation)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.cboRequirement)
        Me.Controls.Add(Me.Label1)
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
        Me.Name = "frmRequirmentEquation"
        Me.Opacity = 0.5
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ShowInTaskbar = False
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        Me.ResumeLayout(False)

    End Sub

End Class
