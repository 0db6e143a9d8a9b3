<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
    Inherits System.Windows.Forms.Form

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    Friend WithEvents mnuMain As System.Windows.Forms.MainMenu
    Friend WithEvents mnuFile As System.Windows.Forms.MenuItem
    Friend WithEvents mnuExit As System.Windows.Forms.MenuItem
    Friend WithEvents mnuTools As System.Windows.Forms.MenuItem
    Friend WithEvents mnuLanguage As System.Windows.Forms.MenuItem
    Friend WithEvents mnuBackup As System.Windows.Forms.MenuItem
    Friend WithEvents mnuRestore As System.Windows.Forms.MenuItem
    Friend WithEvents mnuExport As System.Windows.Forms.MenuItem
    Friend WithEvents mnuImport As System.Windows.Forms.MenuItem
    Friend WithEvents mnuPreferences As System.Windows.Forms.MenuItem
    Friend WithEvents mnuCompact As System.Windows.Forms.MenuItem
    Friend WithEvents mnuHelp As System.Windows.Forms.MenuItem
    Friend WithEvents mnuLicense As System.Windows.Forms.MenuItem
    Friend WithEvents mnuAbout As System.Windows.Forms.MenuItem
    Friend WithEvents mnuData As System.Windows.Forms.MenuItem
    Friend WithEvents mnuNutrients As System.Windows.Forms.MenuItem
    Friend WithEvents mnuIngredients As System.Windows.Forms.MenuItem
    Friend WithEvents mnuRequirements As System.Windows.Forms.MenuItem
    Friend WithEvents mnuEquations As System.Windows.Forms.MenuItem
    Friend WithEvents mnuReqEquations As System.Windows.Forms.MenuItem
    Friend WithEvents mnuOptions As System.Windows.Forms.MenuItem
    Friend WithEvents mnuNutTypes As System.Windows.Forms.MenuItem
    Friend WithEvents mnuIngGroups As System.Windows.Forms.MenuItem
    Friend WithEvents mnuUnits As System.Windows.Forms.MenuItem
    Friend WithEvents mnuFormula As System.Windows.Forms.MenuItem
    Friend WithEvents mnuNewAnalysis As System.Windows.Forms.MenuItem
    Friend WithEvents mnuOpenAnalysis As System.Windows.Forms.MenuItem
    Friend WithEvents mnuReport As System.Windows.Forms.MenuItem
    Friend WithEvents tlbAnalyse As BeldaBex.VSToolbar
    Friend WithEvents stbMain As System.Windows.Forms.StatusBar
    Friend WithEvents stbPanelMessage As System.Windows.Forms.StatusBarPanel

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.mnuMain = New System.Windows.Forms.MainMenu(Me.components)
        Me.mnuFile = New System.Windows.Forms.MenuItem()
        Me.mnuExit = New System.Windows.Forms.MenuItem()
        Me.mnuTools = New System.Windows.Forms.MenuItem()
        Me.mnuLanguage = New System.Windows.Forms.MenuItem()
        Me.mnuBackup = New System.Windows.Forms.MenuItem()
        Me.mnuRestore = New System.Windows.Forms.MenuItem()
        Me.mnuExport = New System.Windows.Forms.MenuItem()
        Me.mnuImport = New System.Windows.Forms.MenuItem()
        Me.mnuPreferences = New System.Windows.Forms.MenuItem()
        Me.mnuCompact = New System.Windows.Forms.MenuItem()
        Me.mnuHelp = New System.Windows.Forms.MenuItem()
        Me.mnuLicense = New System.Windows.Forms.MenuItem()
        Me.mnuAbout = New System.Windows.Forms.MenuItem()
        Me.mnuData = New System.Windows.Forms.MenuItem()
        Me.mnuNutrients = New System.Windows.Forms.MenuItem()
        Me.mnuIngredients = New System.Windows.Forms.MenuItem()
        Me.mnuRequirements = New System.Windows.Forms.MenuItem()
        Me.mnuEquations = New System.Windows.Forms.MenuItem()
        Me.mnuReqEquations = New System.Windows.Forms.MenuItem()
        Me.mnuOptions = New System.Windows.Forms.MenuItem()
        Me.mnuNutTypes = New System.Windows.Forms.MenuItem()
        Me.mnuIngGroups = New System.Windows.Forms.MenuItem()
        Me.mnuUnits = New System.Windows.Forms.MenuItem()
        Me.mnuFormula = New System.Windows.Forms.MenuItem()
        Me.mnuNewAnalysis = New System.Windows.Forms.MenuItem()
        Me.mnuOpenAnalysis = New System.Windows.Forms.MenuItem()
        Me.mnuReport = New System.Windows.Forms.MenuItem()
        Me.tlbAnalyse = New BeldaBex.VSToolbar()
        Me.stbMain = New System.Windows.Forms.StatusBar()
        Me.stbPanelMessage = New System.Windows.Forms.StatusBarPanel()
        CType(Me.stbPanelMessage, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'mnuMain
        '
        Me.mnuMain.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuFile, Me.mnuData, Me.mnuFormula, Me.mnuTools, Me.mnuHelp})
        '
        'mnuFile
        '
        Me.mnuFile.Index = 0
        Me.mnuFile.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuExit})
        Me.mnuFile.Text = "&File"
        '
        'mnuExit
        '
        Me.mnuExit.Index = 0
        Me.mnuExit.Text = "E&xit"
        '
        'mnuData
        '
        Me.mnuData.Index = 1
        Me.mnuData.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuNutrients, Me.mnuIngredients, Me.mnuRequirements, Me.mnuEquations, Me.mnuReqEquations})
        Me.mnuData.Text = "&Data"
        '
        'mnuNutrients
        '
        Me.mnuNutrients.Index = 0
        Me.mnuNutrients.Text = "&Nutrients..."
        '
        'mnuIngredients
        '
        Me.mnuIngredients.Index = 1
        Me.mnuIngredients.Text = "&Ingredients..."
        '
        'mnuRequirements
        '
        Me.mnuRequirements.Index = 2
        Me.mnuRequirements.Text = "&Requirements..."
        '
        'mnuEquations
        '
        Me.mnuEquations.Index = 3
        Me.mnuEquations.Text = "&Equations..."
        '
        'mnuReqEquations
        '
        Me.mnuReqEquations.Index = 4
        Me.mnuReqEquations.Text = "Requirement e&quations..."
        '
        'mnuOptions
        '
        Me.mnuOptions.Index = 0
        Me.mnuOptions.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuNutTypes, Me.mnuIngGroups, Me.mnuUnits})
        Me.mnuOptions.Text = "&Options"
        '
        'mnuNutTypes
        '
        Me.mnuNutTypes.Index = 0
        Me.mnuNutTypes.Text = "Nutrient &types..."
        '
        'mnuIngGroups
        '
        Me.mnuIngGroups.Index = 1
        Me.mnuIngGroups.Text = "Ingredient &groups..."
        '
        'mnuUnits
        '
        Me.mnuUnits.Index = 2
        Me.mnuUnits.Text = "&Units..."
        '
        'mnuFormula
        '
        Me.mnuFormula.Index = 2
        Me.mnuFormula.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuNewAnalysis, Me.mnuOpenAnalysis, Me.mnuReport})
        Me.mnuFormula.Text = "F&ormula"
        '
        'mnuNewAnalysis
        '
        Me.mnuNewAnalysis.Index = 0
        Me.mnuNewAnalysis.Text = "&New analysis"
        '
        'mnuOpenAnalysis
        '
        Me.mnuOpenAnalysis.Index = 1
        Me.mnuOpenAnalysis.Text = "&Open analysis..."
        '
        'mnuReport
        '
        Me.mnuReport.Index = 2
        Me.mnuReport.Text = "&Report..."
        '
        'tlbAnalyse
        '
        Me.tlbAnalyse.Dock = System.Windows.Forms.DockStyle.Top
        Me.tlbAnalyse.Name = "tlbAnalyse"
        Me.tlbAnalyse.Size = New System.Drawing.Size(900, 30)
        Me.tlbAnalyse.Visible = False
        Dim analyseButtons() As String = {"Save", "Least cost (F12)", "Auto (F11)", "Print preview"}
        For i As Integer = 0 To analyseButtons.Length - 1
            Dim button As New BeldaBex.VSToolbarButton()
            button.Text = analyseButtons(i)
            button.Width = 110
            button.Top = 3
            button.Height = 24
            Me.tlbAnalyse.Buttons.Add(button)
        Next
        '
        'mnuTools
        '
        Me.mnuTools.Index = 3
        Me.mnuTools.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuOptions, Me.mnuBackup, Me.mnuRestore, Me.mnuExport, Me.mnuImport, Me.mnuCompact, Me.mnuLanguage, Me.mnuPreferences})
        Me.mnuTools.Text = "&Tools"
        '
        'mnuBackup
        '
        Me.mnuBackup.Index = 1
        Me.mnuBackup.Text = "&Backup..."
        '
        'mnuRestore
        '
        Me.mnuRestore.Index = 2
        Me.mnuRestore.Text = "&Restore..."
        '
        'mnuExport
        '
        Me.mnuExport.Index = 3
        Me.mnuExport.Text = "&Export..."
        '
        'mnuImport
        '
        Me.mnuImport.Index = 4
        Me.mnuImport.Text = "&Import..."
        '
        'mnuCompact
        '
        Me.mnuCompact.Index = 5
        Me.mnuCompact.Text = "&Compact and repair database"
        '
        'mnuLanguage
        '
        Me.mnuLanguage.Index = 6
        Me.mnuLanguage.Text = "&Language..."
        '
        'mnuPreferences
        '
        Me.mnuPreferences.Index = 7
        Me.mnuPreferences.Text = "&Preferences..."
        '
        'mnuHelp
        '
        Me.mnuHelp.Index = 4
        Me.mnuHelp.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuLicense, Me.mnuAbout})
        Me.mnuHelp.Text = "&Help"
        '
        'mnuLicense
        '
        Me.mnuLicense.Index = 0
        Me.mnuLicense.Text = "&Licence..."
        '
        'mnuAbout
        '
        Me.mnuAbout.Index = 1
        Me.mnuAbout.Text = "&About QualaDex..."
        '
        'stbMain
        '
        Me.stbMain.Location = New System.Drawing.Point(0, 578)
        Me.stbMain.Name = "stbMain"
        Me.stbMain.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.stbPanelMessage})
        Me.stbMain.ShowPanels = True
        Me.stbMain.Size = New System.Drawing.Size(900, 22)
        Me.stbMain.TabIndex = 0
        '
        'stbPanelMessage
        '
        Me.stbPanelMessage.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Spring
        Me.stbPanelMessage.Name = "stbPanelMessage"
        Me.stbPanelMessage.Text = "Ready"
        '
        'frmMain
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 13)
        Me.ClientSize = New System.Drawing.Size(900, 600)
        Me.Controls.Add(Me.tlbAnalyse)
        Me.Controls.Add(Me.stbMain)
        Me.IsMdiContainer = True
        Me.Menu = Me.mnuMain
        Me.Name = "frmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "QualaDex"
        CType(Me.stbPanelMessage, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
