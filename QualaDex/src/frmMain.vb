''' <summary>
''' The main window: the MDI container that holds the program's screens, its menu and status bar.
''' </summary>
Public Class frmMain

    ''' <summary>
    ''' Looks up the localized messages for this window, such as the status text shown after a
    ''' database compact, from the Message_String resources in this program's assembly.
    ''' </summary>
    Private MyResMgr As System.Resources.ResourceManager = New Resources.ResourceManager("QualaDex.Message_String", GetType(frmMain).Module.Assembly)

    Public Sub New()
        MyBase.New()
        InitializeComponent()
        ' The splash is kept in Splash_Screen rather than a local, so the Shown handler can reach
        ' the same instance once the window has been painted.
        Splash_Screen = New frmSplash
        Splash_Screen.ShowSplash(Me)
    End Sub

    ' Mono never gives the mouse to a window first shown while disabled: ShowSplash disabled it in
    ' New, so it is enabled for its first showing and disabled again until the splash goes. It is
    ' maximized here too: maximized before its first showing, it takes no click under Mono either.
    Private Sub frmMain_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Enabled = True
        Me.WindowState = FormWindowState.Maximized
    End Sub

    Private Sub frmMain_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        Me.Enabled = False
        ' Shown runs only after Load has enabled and maximized the window. Disabling it again
        ' first means the splash is told the program is ready while the window still takes no
        ' clicks.
        Splash_Screen.MainProgramIsReady()
    End Sub

    ''' <summary>Shows the analysis toolbar while an analysis is the active window.</summary>
    Public Sub SetAnalyseToolbar(ByVal bShow As Boolean)
        ' Only the visibility changes. The buttons stay bound to whichever analysis is the active
        ' MDI child when one is clicked.
        tlbAnalyse.Visible = bShow
    End Sub

    Private Sub tlbAnalyse_ButtonClick(ByVal Index As Integer) Handles tlbAnalyse.ButtonClick
        ' TryCast gives Nothing when no MDI child is active or when the active child is not an
        ' analysis, so a click then does nothing.
        Dim analysis As frmAnalysis = TryCast(ActiveMdiChild, frmAnalysis)
        If analysis Is Nothing Then Return
        ' Button index 0 saves, 1 runs the LP formulation, 2 the automatic one, and 3 previews the
        ' formula. Any other index falls through and nothing happens.
        Select Case Index
            Case 0
                analysis.SaveAnalysed()
            Case 1
                analysis.Formulation_LP()
            Case 2
                analysis.Formulation_Auto()
            Case 3
                analysis.PreviewFormula()
        End Select
    End Sub

    Private Sub mnuNewAnalysis_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuNewAnalysis.Click
        Dim analysis As New frmAnalysis
        ' MdiParent must be set before Show so the analysis opens inside this window. Each click
        ' makes a new analysis, so several can be open at once.
        analysis.MdiParent = Me
        analysis.Show()
    End Sub

    Private Sub mnuOpenAnalysis_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuOpenAnalysis.Click
        Dim analysis As New frmAnalysis
        analysis.MdiParent = Me
        ' Show runs first, so the new analysis is already the active MDI child when OpenFormula is
        ' called on it.
        analysis.Show()
        analysis.OpenFormula()
    End Sub

    Private Sub mnuReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuReport.Click
        ' Mode 1 makes the picker preview the chosen formula's report through modReport. It does
        ' nothing when the picker closes without a choice.
        Dim fSelect As New frmSelFormula(1)
        fSelect.ShowDialog(Me)
    End Sub

    Private Sub ShowOptions(ByVal tab As Integer)
        Dim fOption As New frmOption
        ' The tab index picks the page the options dialog opens on. The menu items pass 0 for
        ' nutrient types, 1 for ingredient groups and 2 for units.
        fOption.SelectedTab = tab
        fOption.ShowDialog(Me)
    End Sub

    Private Sub mnuNutTypes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuNutTypes.Click
        ShowOptions(0)
    End Sub

    Private Sub mnuIngGroups_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuIngGroups.Click
        ShowOptions(1)
    End Sub

    Private Sub mnuUnits_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuUnits.Click
        ShowOptions(2)
    End Sub

    Private Sub mnuNutrients_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuNutrients.Click
        Dim fNutrient As New frmNutrient(0)
        fNutrient.ShowDialog(Me)
    End Sub

    ''' <summary>Top-level dialogs owned by this window: their nutrient pick finds them by Owner.Name.</summary>
    Private Sub mnuIngredients_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuIngredients.Click
        Dim fIngredient As New frmIngredient(0)
        fIngredient.ShowDialog(Me)
    End Sub

    Private Sub mnuRequirements_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuRequirements.Click
        Dim fRequirement As New frmRequirement(0)
        fRequirement.ShowDialog(Me)
    End Sub

    Private Sub mnuEquations_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuEquations.Click
        Dim fEquation As New frmEquation
        fEquation.ShowDialog(Me)
    End Sub

    Private Sub mnuReqEquations_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuReqEquations.Click
        Dim fReqEquation As New frmRequirmentEquation
        fReqEquation.ShowDialog(Me)
    End Sub

    Private Sub mnuBackup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuBackup.Click
        Dim fBackup As New frmBackup
        fBackup.ShowDialog(Me)
    End Sub

    Private Sub mnuRestore_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuRestore.Click
        Dim fRestore As New frmRestore
        fRestore.ShowDialog(Me)
    End Sub

    Private Sub mnuExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuExport.Click
        Dim fExport As New frmExportData
        fExport.ShowDialog(Me)
    End Sub

    Private Sub mnuImport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuImport.Click
        Dim fImport As New frmImportData
        fImport.ShowDialog(Me)
    End Sub

    Private Sub mnuPreferences_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuPreferences.Click
        Dim fPreferences As New frmPreferences
        fPreferences.ShowDialog(Me)
    End Sub

    Private Sub mnuExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuExit.Click
        Me.Close()
    End Sub

    Private Sub mnuLanguage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuLanguage.Click
        Dim fLanguage As New frmLanguage
        fLanguage.ShowDialog(Me)
        ' ShowDialog blocks until the language dialog closes, so this loop runs after any change.
        ' Each open analysis then rebuilds its text, and children of other types are left as they
        ' are.
        For Each child As Form In MdiChildren
            If TypeOf child Is frmAnalysis Then CType(child, frmAnalysis).ChangeAnalysisFormUI()
        Next
    End Sub

    Private Sub mnuCompact_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCompact.Click
        Dim db As New DBUtil
        ' The wait cursor is shown while the database file is compacted.
        Cursor.Current = Cursors.WaitCursor
        ' This is the same folder and file that strConn opens. The status bar shows the compacted
        ' message only when CompactRepairAccessDB returns True, and otherwise it is left
        ' unchanged.
        If db.CompactRepairAccessDB(AppPath() & "\Data\", "FeedData.FMD") Then
            stbMain.Panels(0).Text = MyResMgr.GetString("MsgCompacted")
        End If
        ' The default cursor comes back whether or not the compact succeeded.
        Cursor.Current = Cursors.Default
    End Sub

    Private Sub mnuLicense_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuLicense.Click
        Dim fLicense As New frmLicense
        fLicense.ShowDialog(Me)
    End Sub

    Private Sub mnuAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAbout.Click
        Dim fAbout As New frmSplash
        ' The About box reuses the splash form through ShowAbout, shown over this window.
        fAbout.ShowAbout(Me)
    End Sub
End Class
