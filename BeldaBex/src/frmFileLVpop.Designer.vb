Partial Public Class frmFileLVpop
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
    Friend WithEvents FileListView1 As FileListView
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.FileListView1 = New FileListView()
        Me.SuspendLayout()
        '
        'FileListView1
        '
        Me.FileListView1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
        Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.FileListView1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FileListView1.Directory = Nothing
        Me.FileListView1.Filter = "*.*"
        Me.FileListView1.FullRowSelect = True
        Me.FileListView1.HideSelection = False
        Me.FileListView1.MultiSelect = False
        Me.FileListView1.Name = "FileListView1"
        Me.FileListView1.Size = New System.Drawing.Size(312, 136)
        Me.FileListView1.TabIndex = 0
        Me.FileListView1.View = System.Windows.Forms.View.Details
        '
        'frmFileLVpop
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(312, 136)
        Me.ControlBox = False
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.FileListView1})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmFileLVpop"
        Me.ShowInTaskbar = False
        Me.TopMost = True
        Me.ResumeLayout(False)

    End Sub
End Class
