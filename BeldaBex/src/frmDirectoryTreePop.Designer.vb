Partial Public Class frmDirectoryTreePop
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
    Friend WithEvents DirectoryTree1 As DirectoryTree
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.DirectoryTree1 = New DirectoryTree
        Me.SuspendLayout()
        '
        'DirectoryTree1
        '
        Me.DirectoryTree1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
        Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.DirectoryTree1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DirectoryTree1.Directory = "C:\"
        Me.DirectoryTree1.HideSelection = False
        Me.DirectoryTree1.Indent = 18
        Me.DirectoryTree1.ItemHeight = 18
        Me.DirectoryTree1.Name = "DirectoryTree1"
        Me.DirectoryTree1.Nodes.AddRange(New System.Windows.Forms.TreeNode() {New System.Windows.Forms.TreeNode("Desktop", 8, 8), New System.Windows.Forms.TreeNode("My Computer", 9, 9, New System.Windows.Forms.TreeNode() {New System.Windows.Forms.TreeNode("A:\", 0, 0), New System.Windows.Forms.TreeNode("C:\", 1, 1, New System.Windows.Forms.TreeNode() {New System.Windows.Forms.TreeNode("3dsmax2", 5, 6), New System.Windows.Forms.TreeNode("ATI", 5, 6), New System.Windows.Forms.TreeNode("backup", 5, 6), New System.Windows.Forms.TreeNode("BCdesktop", 5, 6), New System.Windows.Forms.TreeNode("Documents and Settings", 5, 6), New System.Windows.Forms.TreeNode("DreamEditor", 5, 6), New System.Windows.Forms.TreeNode("Eye Candy 4000", 5, 6), New System.Windows.Forms.TreeNode("Indy", 5, 6), New System.Windows.Forms.TreeNode("Inetpub", 5, 6), New System.Windows.Forms.TreeNode("Kudzu", 5, 6), New System.Windows.Forms.TreeNode("MSSQL7", 5, 6), New System.Windows.Forms.TreeNode("Program Files", 5, 6), New System.Windows.Forms.TreeNode("RECYCLER", 5, 6), New System.Windows.Forms.TreeNode("SIERRA", 5, 6), New System.Windows.Forms.TreeNode("System Volume Information", 5, 6), New System.Windows.Forms.TreeNode("UT2003", 5, 6), New System.Windows.Forms.TreeNode("UT2004Demo", 5, 6), New System.Windows.Forms.TreeNode("WINDOWS", 5, 6)}), New System.Windows.Forms.TreeNode("D:\", 1, 1), New System.Windows.Forms.TreeNode("E:\", 2, 2), New System.Windows.Forms.TreeNode("F:\", 2, 2)}), New System.Windows.Forms.TreeNode("My Documents", 5, 6)})
        Me.DirectoryTree1.Size = New System.Drawing.Size(312, 136)
        Me.DirectoryTree1.TabIndex = 0
        '
        'frmDirectoryTreePop
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(312, 136)
        Me.ControlBox = False
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.DirectoryTree1})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmDirectoryTreePop"
        Me.ShowInTaskbar = False
        Me.TopMost = True
        Me.ResumeLayout(False)

    End Sub
End Class
