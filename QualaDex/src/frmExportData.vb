' A two-step export wizard. Step one picks ingredients or requirements with IngRadioButton. Next
' reads every row of that table into ExportListView and swaps the step panels. In step two the
' user checks items, and Export writes each checked record with its nutrient rows to its own XML
' file in ExportedPath. One OleDb connection is shared by loading and exporting, and the Is...
' flags track whether reused datasets already hold tables. Those flags must be cleared before
' refilling.
Option Strict On

Imports VB = Microsoft.VisualBasic
Imports System.Windows.Forms
Imports System.Resources
Imports System.Data.SqlClient
Imports System.DirectoryServices
Imports System.Data.OleDb
Imports System.Math

Partial Public Class frmExportData
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' Panels are switched by moving them, not by hiding them. Hidden_X_Value puts a panel far off
    ''' the left edge and Show_X_Value puts it in the visible slot, so only one step panel is on
    ''' screen at a time.
    ''' </summary>
    Const Hidden_X_Value As Integer = -20000
    Const Show_X_Value As Integer = 8
    ''' <summary>
    ''' frmExportData_Load fills these points from the constants above, and the Back and Next
    ''' handlers reuse them.
    ''' </summary>
    Dim ShowPanelPoint As Point
    Dim HidePanelPoint As Point
    ''' <summary>
    ''' Each file name is appended directly to this folder path, so the path must end in a
    ''' backslash.
    ''' </summary>
    Dim ExportedPath As String = MyDocPath() & "\QualaDex\Exported\ImportFile\"
    ''' <summary>
    ''' The list loaders and both export methods each close and reopen this connection with strConn.
    ''' FormClosed closes it at the end.
    ''' </summary>
    Private ExportConnect As New OleDbConnection
    Private ExportDataDA As OleDbDataAdapter
    Private ExportNutrientDA As OleDbDataAdapter
    ''' <summary>
    ''' These datasets hold the tables for one exported record at a time. IsFindExportedIngredient
    ''' and IsFindExportedRequirement record whether a previous item's tables are still in them.
    ''' </summary>
    Private ExportIngredientDS As New DataSet
    Private ExportRequirementDS As New DataSet
    Private IngredientDS As New DataSet
    Private IngredientDA As OleDbDataAdapter
    Private RequirementDS As New DataSet
    Private RequirementDA As OleDbDataAdapter
    ''' <summary>
    ''' True once a list table has been filled with rows, so the next load clears those rows before
    ''' filling again.
    ''' </summary>
    Private IsFindIngredient, IsFindRequirement As Boolean
    Private IsFindExportedIngredient, IsFindExportedRequirement As Boolean
    Dim fStatus As frmStatus

    ''' <summary>
    ''' Remembers only the last Check All or Uncheck All command, not individual checks. It decides
    ''' which of the two the context menu offers.
    ''' </summary>
    Dim IsCheckAll As Boolean
    ''' <summary>
    ''' Supplies every caption and message on this form from the Message_String resources.
    ''' </summary>
    Private MyResMgr As ResourceManager = New _
    ResourceManager("QualaDex.Message_String", GetType(frmExportData).Module.Assembly)

#Region " Private Sub "

    ''' <summary>
    ''' Both points take BeginPanel's designer Y, so Step2Panel lands on the same row when it is
    ''' swapped in. Only X differs between showing and hiding.
    ''' </summary>
    Private Sub frmExportData_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ShowPanelPoint.X = Show_X_Value
        ShowPanelPoint.Y = Me.BeginPanel.Location.Y
        HidePanelPoint.X = Hidden_X_Value
        HidePanelPoint.Y = Me.BeginPanel.Location.Y

        Me.BeginPanel.Location = ShowPanelPoint

    End Sub

    ''' <summary>
    ''' Returns to step one. The list keeps its items until Next reloads it.
    ''' </summary>
    Private Sub ButtonBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonBack.Click
        Me.ButtonBack.Visible = False
        Me.ButtonNext.Visible = True
        Me.ButtonExport.Visible = False
        Me.ExportGroupBox.Text = MyResMgr.GetString("StepOne")

        Me.BeginPanel.Location = ShowPanelPoint
        Me.Step2Panel.Location = HidePanelPoint
    End Sub

    Private Sub ButtonCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Closes the shared connection, which the export and list methods leave open after their last
    ''' query.
    ''' </summary>
    Private Sub frmExportData_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        ExportConnect.Close()
    End Sub

    Private Sub ButtonExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonExport.Click
        If IngRadioButton.Checked Then
            ExportIngredientData()
        Else
            ExportRequirementData()
        End If
    End Sub

    ''' <summary>
    ''' The list is loaded before the panels swap. If loading finds no rows or fails, step two still
    ''' appears, with an empty list.
    ''' </summary>
    Private Sub ButtonNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonNext.Click
        If IngRadioButton.Checked Then
            AddIngredient2ListView()
        Else
            AddRequirement2ListView()
        End If
        Me.ButtonBack.Visible = True
        Me.ButtonNext.Visible = False
        Me.ButtonExport.Visible = True
        Me.ExportGroupBox.Text = MyResMgr.GetString("StepTwo")

        Me.BeginPanel.Location = HidePanelPoint
        Me.Step2Panel.Location = ShowPanelPoint
    End Sub

    ''' <summary>
    ''' For each checked item, queries the Ingredient row and its IngNut rows by the ID in column 0.
    ''' It writes both tables to one XML file named from column 1 plus ".FMI". For example, an item
    ''' named Corn becomes Corn.FMI in ExportedPath. The form closes afterwards, even when nothing
    ''' was checked.
    ''' </summary>
    Private Sub ExportIngredientData()

        Dim CountItems As Integer
        CountItems = ExportListView.CheckedItems.Count

        If CountItems > 0 Then
            Dim CheckedItems As ListView.CheckedListViewItemCollection
            CheckedItems = ExportListView.CheckedItems

            Dim Title As String
            Dim dbCmd As String
            Dim Xitem As ListViewItem
            ' DoEvents lets pending paint messages run before the loop starts. CreateDirectory
            ' does nothing when the folder already exists.
            Windows.Forms.Application.DoEvents()
            IO.Directory.CreateDirectory(ExportedPath)

            fStatus = New frmStatus
            fStatus.Message = MyResMgr.GetString("MsgExportData")
            fStatus.Type = QualaDex.frmStatus.StatusType.Scan
            fStatus.Show()
            For Each Xitem In CheckedItems
                fStatus.Message = String.Format(MyResMgr.GetString("MsgExportingIngredient"), Xitem.SubItems(1).Text)
                ' ConnectionString can only be set on a closed connection, so an open one is
                ' closed first.
                With ExportConnect
                    If .State = ConnectionState.Open Then
                        .Close()
                    End If
                    .ConnectionString = strConn
                    .Open()
                End With

                ' Drops the previous item's tables so each file holds only the current record. The
                ' first item fills an empty dataset and sets the flag; from the second item on,
                ' both tables are cleared before refilling.
                If IsFindExportedIngredient Then
                    ExportIngredientDS.Tables.Clear()
                End If

                ' OleDb binds ? placeholders by position, so the parameter name is only a label.
                ' The ID is passed as the list item's text.
                dbCmd = "SELECT * FROM Ingredient WHERE ID = ?"
                ExportDataDA = New OleDbDataAdapter(dbCmd, ExportConnect)
                ExportDataDA.SelectCommand.Parameters.AddWithValue("@ID", Xitem.SubItems(0).Text)
                ExportDataDA.Fill(ExportIngredientDS, "IngredientData")

                dbCmd = "SELECT * FROM IngNut WHERE IngID = ?"
                ExportNutrientDA = New OleDbDataAdapter(dbCmd, ExportConnect)
                ExportNutrientDA.SelectCommand.Parameters.AddWithValue("@IngID", Xitem.SubItems(0).Text)
                ' Both tables sit in one dataset, so WriteXml puts the record and its nutrient
                ' rows into a single document.
                ExportNutrientDA.Fill(ExportIngredientDS, "IngredientNutrient")

                IsFindExportedIngredient = True
                Title = ExportedPath & Xitem.SubItems(1).Text & ".FMI"
                ' If writing fails, for example when the name cannot be used as a file name, the
                ' status window is hidden and the user is asked for another name. An empty reply,
                ' which InputBox also returns on Cancel, skips this item with a message. A second
                ' failure is reported and the loop moves on.
                Try
                    ExportIngredientDS.WriteXml(Title)
                Catch ex As Exception
                    fStatus.Visible = False
                    Dim StrTemp As String
                    StrTemp = InputBox(String.Format(MyResMgr.GetString("MsgXMLError"), Xitem.SubItems(1).Text), MyResMgr.GetString("MsgCaption"), Xitem.SubItems(1).Text)

                    If StrTemp <> "" Then
                        Title = ExportedPath & StrTemp & ".FMI"
                        Try
                            ExportIngredientDS.WriteXml(Title)
                        Catch ex2 As Exception
                            MessageBox.Show(MyResMgr.GetString("MsgError") & ex2.Message, MyResMgr.GetString("MsgCaption"), MessageBoxButtons.OK, MessageBoxIcon.Stop)
                        End Try
                        fStatus.Visible = True
                    Else
                        MessageBox.Show(String.Format(MyResMgr.GetString("MsgXMLNoFileName"), Xitem.SubItems(1).Text), MyResMgr.GetString("MsgCaption"), MessageBoxButtons.OK, MessageBoxIcon.Information)
                    End If
                End Try
            Next
            fStatus.Close()
            ' Shown once after the loop. Items that were skipped or failed have already been
            ' reported one by one.
            MessageBox.Show(MyResMgr.GetString("MsgExportSuccess"), MyResMgr.GetString("MsgCaption"), MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            MessageBox.Show(MyResMgr.GetString("MsgNoSelection"), MyResMgr.GetString("MsgCaption"), MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If

        ' Runs after both branches, so the wizard ends whether or not anything was exported.
        Me.Close()
    End Sub
    ''' <summary>
    ''' Mirrors ExportIngredientData, but reads the Requirement and ReqNut rows into RequirementData
    ''' and RequirementNutrient and writes ".FMR" files.
    ''' </summary>
    Private Sub ExportRequirementData()
        Dim CountItems As Integer
        CountItems = ExportListView.CheckedItems.Count

        If CountItems > 0 Then
            Dim CheckedItems As ListView.CheckedListViewItemCollection
            CheckedItems = ExportListView.CheckedItems

            Dim Title As String
            Dim dbCmd As String
            Dim Xitem As ListViewItem
            Windows.Forms.Application.DoEvents()
            IO.Directory.CreateDirectory(ExportedPath)
            fStatus = New frmStatus
            fStatus.Message = MyResMgr.GetString("MsgExportData")
            fStatus.Type = QualaDex.frmStatus.StatusType.Scan
            fStatus.Show()

            For Each Xitem In CheckedItems
                fStatus.Message = String.Format(MyResMgr.GetString("MsgExportingRequirement"), Xitem.SubItems(1).Text)
                With ExportConnect
                    If .State = ConnectionState.Open Then
                        .Close()
                    End If
                    .ConnectionString = strConn
                    .Open()
                End With

                ' Same rule as for ingredients: from the second item on, the previous item's
                ' tables are cleared so each file holds one requirement.
                If IsFindExportedRequirement Then
                    ExportRequirementDS.Tables.Clear()
                End If

                dbCmd = "SELECT * FROM Requirement WHERE ID = ?"
                ExportDataDA = New OleDbDataAdapter(dbCmd, ExportConnect)
                ExportDataDA.SelectCommand.Parameters.AddWithValue("@ID", Xitem.SubItems(0).Text)
                ExportDataDA.Fill(ExportRequirementDS, "RequirementData")

                dbCmd = "SELECT * FROM ReqNut WHERE ReqID = ?"
                ExportNutrientDA = New OleDbDataAdapter(dbCmd, ExportConnect)
                ExportNutrientDA.SelectCommand.Parameters.AddWithValue("@ReqID", Xitem.SubItems(0).Text)
                ExportNutrientDA.Fill(ExportRequirementDS, "RequirementNutrient")

                IsFindExportedRequirement = True
                ' The file is named from the Name column, with ".FMR" telling requirement files
                ' apart from ingredient ".FMI" files.
                Title = ExportedPath & Xitem.SubItems(1).Text & ".FMR"
                Try
                    ExportRequirementDS.WriteXml(Title)
                Catch ex As Exception
                    fStatus.Visible = False
                    Dim StrTemp As String
                    StrTemp = InputBox(String.Format(MyResMgr.GetString("MsgXMLError"), Xitem.SubItems(1).Text), MyResMgr.GetString("MsgCaption"), Xitem.SubItems(1).Text)

                    If StrTemp <> "" Then
                        Title = ExportedPath & StrTemp & ".FMR"
                        Try
                            ExportRequirementDS.WriteXml(Title)
                        Catch ex2 As Exception
                            MessageBox.Show(MyResMgr.GetString("MsgError") & ex2.Message, MyResMgr.GetString("MsgCaption"), MessageBoxButtons.OK, MessageBoxIcon.Stop)
                        End Try
                        fStatus.Visible = True
                    Else
                        MessageBox.Show(String.Format(MyResMgr.GetString("MsgXMLNoFileName"), Xitem.SubItems(1).Text), MyResMgr.GetString("MsgCaption"), MessageBoxButtons.OK, MessageBoxIcon.Information)
                    End If
                End Try
            Next
            fStatus.Close()
            MessageBox.Show(MyResMgr.GetString("MsgExportSuccess"), MyResMgr.GetString("MsgCaption"), MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            MessageBox.Show(MyResMgr.GetString("MsgNoSelection"), MyResMgr.GetString("MsgCaption"), MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If

        Me.Close()
    End Sub
    ''' <summary>
    ''' Rebuilds ExportListView from every Ingredient row in ID order, with the ID in column 0 and
    ''' the Name in column 1. The export methods read these back through SubItems(0) and
    ''' SubItems(1). Any error is shown in a message box.
    ''' </summary>
    Private Sub AddIngredient2ListView()
        Cursor.Current = Cursors.WaitCursor

        Dim TotalRecord As Integer
        Dim dbCmd As String
        Dim Xitem As ListViewItem
        Dim item(1) As String
        Dim index As Integer

        Me.ExportListView.Items.Clear()
        Try
            With Me.ExportConnect
                If .State = ConnectionState.Open Then
                    .Close()
                End If
                .ConnectionString = strConn
                .Open()
            End With

            ' Fill adds rows to an existing table, so rows kept from an earlier Next are removed
            ' first. Without this, the list would show each ingredient twice after Back and Next.
            If IsFindIngredient Then
                Me.IngredientDS.Tables("IngredientList").Clear()
            End If

            dbCmd = "SELECT * FROM Ingredient ORDER BY ID"

            Me.IngredientDA = New OleDbDataAdapter(dbCmd, Me.ExportConnect)
            Me.IngredientDA.Fill(Me.IngredientDS, "IngredientList")
            TotalRecord = Me.IngredientDS.Tables("IngredientList").Rows.Count

            ' With zero rows the flag is reset, the user is told, and the list is left empty.
            If TotalRecord <> 0 Then
                IsFindIngredient = True
                Me.TotalItemsLabel.Text = String.Format(MyResMgr.GetString("MsgTotalRec"), TotalRecord)
                For index = 0 To TotalRecord - 1
                    ' CStr throws on a null ID or Name. The Catch below reports it, and the list
                    ' is left filled only up to that row.
                    item(0) = CStr(Me.IngredientDS.Tables("IngredientList").Rows(index)("ID"))
                    item(1) = CStr(Me.IngredientDS.Tables("IngredientList").Rows(index)("Name"))
                    Xitem = New ListViewItem(item)
                    Me.ExportListView.Items.Add(Xitem)
                    ' Items(index) is the item just added, because the list was emptied before the
                    ' loop. Image 0 marks ingredients; requirements use 1.
                    Me.ExportListView.Items(index).ImageIndex = 0
                Next
            Else
                IsFindIngredient = False
                MessageBox.Show(MyResMgr.GetString("MsgBlankData"), MyResMgr.GetString("MsgCaption"), MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If

        Catch ex As Exception
            MessageBox.Show(MyResMgr.GetString("MsgError") & ex.Message, MyResMgr.GetString("MsgCaption"), MessageBoxButtons.OK, MessageBoxIcon.Stop)
        End Try
        Cursor.Current = Cursors.Default
    End Sub
    ''' <summary>
    ''' Requirement counterpart of AddIngredient2ListView, using RequirementList and image 1.
    ''' </summary>
    Private Sub AddRequirement2ListView()
        Cursor.Current = Cursors.WaitCursor

        Dim TotalRecord As Integer
        Dim dbCmd As String
        Dim Xitem As ListViewItem
        Dim item(1) As String
        Dim index As Integer

        Me.ExportListView.Items.Clear()
        Try
            With Me.ExportConnect
                If .State = ConnectionState.Open Then
                    .Close()
                End If
                .ConnectionString = strConn
                .Open()
            End With

            If IsFindRequirement Then
                Me.RequirementDS.Tables("RequirementList").Clear()
            End If

            dbCmd = "SELECT * FROM Requirement ORDER BY ID"

            Me.RequirementDA = New OleDbDataAdapter(dbCmd, Me.ExportConnect)
            Me.RequirementDA.Fill(Me.RequirementDS, "RequirementList")
            TotalRecord = Me.RequirementDS.Tables("RequirementList").Rows.Count

            If TotalRecord <> 0 Then
                IsFindRequirement = True
                Me.TotalItemsLabel.Text = String.Format(MyResMgr.GetString("MsgTotalRec"), TotalRecord)
                For index = 0 To TotalRecord - 1
                    item(0) = CStr(Me.RequirementDS.Tables("RequirementList").Rows(index)("ID"))
                    item(1) = CStr(Me.RequirementDS.Tables("RequirementList").Rows(index)("Name"))
                    Xitem = New ListViewItem(item)
                    Me.ExportListView.Items.Add(Xitem)
                    Me.ExportListView.Items(index).ImageIndex = 1
                Next
            Else
                IsFindRequirement = False
                MessageBox.Show(MyResMgr.GetString("MsgBlankData"), MyResMgr.GetString("MsgCaption"), MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If

        Catch ex As Exception
            MessageBox.Show(MyResMgr.GetString("MsgError") & ex.Message, MyResMgr.GetString("MsgCaption"), MessageBoxButtons.OK, MessageBoxIcon.Stop)
        End Try
        Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' Builds the context menu on a right click. The single-item Check or Uncheck entry reflects
    ''' the clicked item's state, and Check All or Uncheck All reflects IsCheckAll.
    ''' </summary>
    Private Sub ExportListView_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ExportListView.MouseUp
        Dim ClickPoint As Point
        ClickPoint.X = e.X
        ClickPoint.Y = e.Y
        If e.Button = MouseButtons.Right Then
            ' On blank space there is no item for Check or Uncheck to act on, so both are hidden.
            If Me.ExportListView.GetItemAt(e.X, e.Y) Is Nothing Then

                Me.CheckMenuItem.Visible = False
                Me.UnCheckMenuItem.Visible = False

                If Me.IsCheckAll Then
                    Me.CheckAllMenuItem.Visible = False
                    Me.CheckAllMenuItem.Enabled = False
                    Me.UnCheckAllMenuItem.Visible = True
                    Me.UnCheckAllMenuItem.Enabled = True
                Else
                    Me.CheckAllMenuItem.Visible = True
                    Me.CheckAllMenuItem.Enabled = True
                    Me.UnCheckAllMenuItem.Visible = False
                    Me.UnCheckAllMenuItem.Enabled = False
                End If

                Me.ExportContextMenu.Show(Me.ExportListView, ClickPoint)
            Else
                ' Selecting the clicked item is what CheckMenuItem_Click and UnCheckMenuItem_Click
                ' rely on, since they act on SelectedItems(0).
                Me.ExportListView.GetItemAt(e.X, e.Y).Selected = True

                If Me.ExportListView.GetItemAt(e.X, e.Y).Checked Then
                    Me.CheckMenuItem.Visible = False
                    Me.CheckMenuItem.Enabled = False
                    Me.UnCheckMenuItem.Visible = True
                    Me.UnCheckMenuItem.Enabled = True
                Else
                    Me.CheckMenuItem.Visible = True
                    Me.CheckMenuItem.Enabled = True
                    Me.UnCheckMenuItem.Visible = False
                    Me.UnCheckMenuItem.Enabled = False
                End If

                If Me.IsCheckAll Then
                    Me.CheckAllMenuItem.Visible = False
                    Me.CheckAllMenuItem.Enabled = False
                    Me.UnCheckAllMenuItem.Visible = True
                    Me.UnCheckAllMenuItem.Enabled = True
                Else
                    Me.CheckAllMenuItem.Visible = True
                    Me.CheckAllMenuItem.Enabled = True
                    Me.UnCheckAllMenuItem.Visible = False
                    Me.UnCheckAllMenuItem.Enabled = False
                End If

                Me.ExportContextMenu.Show(Me.ExportListView, ClickPoint)

            End If

        End If
    End Sub

    ''' <summary>
    ''' The flag is set inside the loop, so with an empty list IsCheckAll keeps its old value.
    ''' </summary>
    Private Sub CheckAllMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckAllMenuItem.Click
        Dim index As Integer
        For index = 0 To Me.ExportListView.Items.Count - 1
            Me.ExportListView.Items(index).Checked = True
            Me.IsCheckAll = True
        Next
    End Sub

    ''' <summary>
    ''' Acts on the item that MouseUp selected when the menu was opened.
    ''' </summary>
    Private Sub CheckMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckMenuItem.Click
        Me.ExportListView.SelectedItems(0).Checked = True
    End Sub

    ''' <summary>
    ''' As with Check All, an empty list leaves IsCheckAll unchanged.
    ''' </summary>
    Private Sub UnCheckAllMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UnCheckAllMenuItem.Click
        Dim index As Integer
        For index = 0 To Me.ExportListView.Items.Count - 1
            Me.ExportListView.Items(index).Checked = False
            Me.IsCheckAll = False
        Next
    End Sub

    Private Sub UnCheckMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UnCheckMenuItem.Click
        Me.ExportListView.SelectedItems(0).Checked = False
    End Sub

#End Region


End Class
