' Builds the ingredient tree from the IngList and IngGroup tables and handles the nutrient list
' view's keyboard, context-menu and selection events. It also reformats numeric text boxes, routes
' tree picks either to editing or back to an analysis form, and duplicates the current ingredient
' with its nutrients. State is shared through the IngDS tables, the IngConnect connection (closed
' and reopened before each query), ActionFlag ("Add"/"Edit" enables editing keys and menus) and
' InitOption (0 means edit, anything else means select-and-return). Duplication inserts the row,
' sets its name and description, commits, saves nutrients, then rebinds the list and tree.
Option Strict Off
Option Explicit On
Imports System.Resources
Imports Microsoft.Win32
Partial Public Class frmIngredient
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Rebuilds the tree inside BeginUpdate/EndUpdate. The root node's text holds the IngList row
	''' count. Group children are added only when IsFindIngGroup is set, and each group runs its own
	''' query. strSort is concatenated into ORDER BY, so it must be a column expression. For
	''' example, a group with three ingredients becomes "Name (3)" with three child nodes.
	''' </summary>
	Private Sub Bind2TreeView(Optional ByVal strSort As String = "ID")

		Dim i As Integer
		Dim z As Integer
		Dim SQLStr As String
		Dim RecCnt As Integer
		Dim SubNodes() As TreeNode
		Dim IngNode As TreeNode
		Dim IngGroupNode As TreeNode

		Cursor.Current = Cursors.WaitCursor

		tvwIngredient.BeginUpdate()

		tvwIngredient.Nodes.Clear()

		IngNode = New TreeNode(String.Format(MyResMgr.GetString("MsgTotalRec"), IngDS.Tables("IngList").Rows.Count), 2, 2)

		If Me.IsFindIngGroup Then

			For i = 0 To IngDS.Tables("IngGroup").Rows.Count - 1
				' A null group ID falls back to -1 through Null_Long before it is put into the
				' WHERE clause.
				SQLStr = "SELECT * FROM Ingredient WHERE (IngGroupID) = " & DBUtil.Null_Long(CObj(IngDS.Tables("IngGroup").Rows(i)("ID")), -1) & " ORDER BY " & strSort

				With IngConnect
					If .State = ConnectionState.Open Then .Close()
					.ConnectionString = strConn
					.Open()
				End With

				' Fill appends to IngView, so rows left from the previous group are cleared first.
				' The flag shows whether that earlier fill produced any rows.
				If Me.IsFindIngView Then
					IngDS.Tables("IngView").Clear()
					Me.IsFindIngView = False
				End If

				IngDA = New OleDb.OleDbDataAdapter(SQLStr, IngConnect)
				IngDA.Fill(IngDS, "IngView")

				RecCnt = IngDS.Tables("IngView").Rows.Count

				If RecCnt <> 0 Then
					Me.IsFindIngView = True
					For z = 0 To RecCnt - 1
						ReDim Preserve SubNodes(z)
						SubNodes(z) = New TreeNode(DBUtil.Null_String(IngDS.Tables("IngView").Rows(z)("Name"), ""), 1, 1)
						' Ingredient nodes carry the ingredient ID in Tag. Root and group nodes
						' have no Tag, which is how the AfterSelect, DoubleClick and KeyDown
						' handlers tell them apart.
						SubNodes(z).Tag = DBUtil.Null_Long(CObj(IngDS.Tables("IngView").Rows(z)("ID")), -1)

					Next z
				Else
					Me.IsFindIngView = False
					SubNodes = Nothing
				End If

				' A group with no ingredients still gets a node, labelled with "(0)" and without
				' children.
				If SubNodes Is Nothing Then
					IngGroupNode = New TreeNode(DBUtil.Null_String(IngDS.Tables("IngGroup").Rows(i)("Name"), "") & " (" & CStr(RecCnt) & ")", 0, 0)
				Else
					IngGroupNode = New TreeNode(DBUtil.Null_String(IngDS.Tables("IngGroup").Rows(i)("Name"), "") & " (" & CStr(RecCnt) & ")", 0, 0, SubNodes)
				End If

				IngNode.Nodes.Add(IngGroupNode)
			Next i

		End If

		tvwIngredient.Nodes.Add(IngNode)

		tvwIngredient.EndUpdate()
		Cursor.Current = Cursors.Default
	End Sub

	''' <summary>
	''' Asks for confirmation using the text in column 2 of the first selected row, and removes only
	''' that row. The remaining rows are then renumbered in column 1 from 1 upward. Deleting the
	''' second of four rows leaves them numbered 1, 2, 3.
	''' </summary>
	Private Sub DeleteNutrient()
		If lsvIngNutrient.SelectedItems.Count = 0 Then Exit Sub
		Dim myMessage As String
		Dim MyTitle As String
		Dim i As Integer
		myMessage = String.Format(MyResMgr.GetString("MsgDelIng"), lsvIngNutrient.SelectedItems(0).SubItems(2).Text)
		MyTitle = MyResMgr.GetString("MsgCaption")

		If MessageBox.Show(myMessage, MyTitle, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
			lsvIngNutrient.SelectedItems(0).Remove()
			IngNutrientCount = lsvIngNutrient.Items.Count
			cmdEdit.Enabled = False

			ClearNutrientData()
			For i = 0 To IngNutrientCount - 1
				lsvIngNutrient.Items.Item(i).SubItems(1).Text = CStr(i + 1)
			Next

			lblTotalNut.Text = String.Format(MyResMgr.GetString("MsgTotalRec"), IngNutrientCount)
		End If
	End Sub

	''' <summary>
	''' F4/Enter edit the selection, Insert/numpad + add a row, and Delete/numpad - remove one.
	''' These keys work only while the form is in Add or Edit mode.
	''' </summary>
	Private Sub lsvIngNutrient_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lsvIngNutrient.KeyDown
		If ActionFlag = "Add" OrElse ActionFlag = "Edit" Then

			Select Case e.KeyCode
				Case Keys.F4, Keys.Enter
					If lsvIngNutrient.SelectedItems.Count > 0 Then EditNutrient()

				Case Keys.Insert, Keys.Add
					AddNewNutrient()

				Case Keys.Subtract, Keys.Delete
					If lsvIngNutrient.Items.Count > 0 Then DeleteNutrient()

			End Select


		End If

	End Sub

	Private Sub txtMoisture_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtMoisture.KeyPress
		' Setting Handled discards any keystroke that ValidateNumeric rejects for the current
		' text.
		If Not ValidateNumeric(Asc(e.KeyChar), txtMoisture.Text, False) Then e.Handled = True
	End Sub

	Private Sub txtMoisture_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMoisture.LostFocus
		' Normalises the entry to two decimals with thousands separators, so 1234.5 becomes
		' "1,234.50".
		If txtMoisture.Text <> "" Then txtMoisture.Text = CDbl(txtMoisture.Text).ToString("#,##0.00")
	End Sub

	Private Sub txtQuantStart_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtQuantStart.KeyPress
		If Not ValidateNumeric(Asc(e.KeyChar), txtQuantStart.Text, False) Then e.Handled = True
	End Sub

	Private Sub txtQuantStart_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtQuantStart.LostFocus
		If txtQuantStart.Text <> "" Then txtQuantStart.Text = CDbl(txtQuantStart.Text).ToString("#,##0.00")
	End Sub

	''' <summary>
	''' Up arrow sends Shift+Tab to move to the previous control, and Down or Enter sends Tab to
	''' move to the next one. This applies only in Add or Edit mode.
	''' </summary>
	Private Sub TextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtIngLimitMin.KeyDown, txtIngPrice.KeyDown, txtIngLimitMax.KeyDown, txtIngSize.KeyDown, txtIngName.KeyDown, txtMoisture.KeyDown, txtQuantStart.KeyDown
		If ActionFlag = "Add" OrElse ActionFlag = "Edit" Then

			Select Case e.KeyCode

				Case Keys.Up
					SendKeys.Send("+{Tab}")

				Case Keys.Down, Keys.Enter
					SendKeys.Send("{Tab}")

			End Select

		End If
	End Sub

	Private Sub txtNutrientValue_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtNutrientValue.KeyPress
		If Not ValidateNumeric(Asc(e.KeyChar), txtNutrientValue.Text, False) Then e.Handled = True
	End Sub

	''' <summary>
	''' In Add or Edit mode, Enter in these combo boxes moves focus on with Tab.
	''' </summary>
	Private Sub ComboBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboUnit.KeyDown, cboIngGroup.KeyDown, cboNutUnit.KeyDown
		If ActionFlag = "Add" OrElse ActionFlag = "Edit" Then

			If e.KeyCode = Keys.Enter Then
				SendKeys.Send("{Tab}")
			End If

		End If
	End Sub


	Private Sub cmnIngNutAdd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmnIngNutAdd.Click
		AddNewNutrient()
	End Sub

	Private Sub cmnIngNutDelete_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmnIngNutDelete.Click
		DeleteNutrient()
	End Sub

	Private Sub cmnIngNutEdit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmnIngNutEdit.Click
		EditNutrient()
	End Sub

	''' <summary>
	''' Right-click shows the context menu only in Add or Edit mode. On empty space, Edit and Delete
	''' are disabled. On a row, the row is selected and loaded into the editing controls before the
	''' menu opens.
	''' </summary>
	Private Sub lsvIngNutrient_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lsvIngNutrient.MouseUp

		Dim thePoint As New Point
		thePoint.X = e.X
		thePoint.Y = e.Y

		If e.Button = MouseButtons.Right Then ' Check if right mouse button

			If ActionFlag <> "Add" AndAlso ActionFlag <> "Edit" Then
				sender = System.EventArgs.Empty
			Else
				If lsvIngNutrient.GetItemAt(e.X, e.Y) Is Nothing Then
					cmnIngNutEdit.Enabled = False
					cmnIngNutDelete.Enabled = False
					cmnIngredient.Show(lsvIngNutrient, thePoint)
				Else
					lsvIngNutrient.GetItemAt(e.X, e.Y).Selected = True
					GetNutrient2Control()
					cmnIngNutEdit.Enabled = True
					cmnIngNutDelete.Enabled = True
					cmnIngredient.Show(lsvIngNutrient, thePoint)
				End If
			End If

		End If
	End Sub

	''' <summary>
	''' Copies the selected row's five columns into the editing controls. The Tags keep the sequence
	''' number and the original unit and value alongside the editable text.
	''' </summary>
	Private Sub lsvIngNutrient_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lsvIngNutrient.SelectedIndexChanged
		Dim lvItem As ListViewItem

		If lsvIngNutrient.SelectedItems.Count > 0 Then

			lvItem = lsvIngNutrient.SelectedItems(0)
			txtNutrientID.Text = lvItem.SubItems(0).Text
			txtNutrientID.Tag = lvItem.SubItems(1).Text
			lblNutrientName.Text = lvItem.SubItems(2).Text
			cboNutUnit.Text = lvItem.SubItems(3).Text
			cboNutUnit.Tag = lvItem.SubItems(3).Text
			txtNutrientValue.Text = lvItem.SubItems(4).Text
			txtNutrientValue.Tag = lvItem.SubItems(4).Text

			lvItem = Nothing
			cmdEdit.Enabled = True

		End If
	End Sub

	Private Sub cmdEdit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdEdit.Click
		' The nutrient edit button acts only when the form was opened in edit mode (InitOption 0).
		If InitOption = 0 Then EditNutrient()
	End Sub

#Region "Private Sub TreeView Event"

	''' <summary>
	''' Only ingredient nodes carry a Tag. Selecting one syncs lstIngredient to that ID and loads
	''' its data, while group and root nodes are ignored.
	''' </summary>
	Private Sub tvwIngredient_AfterSelect(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles tvwIngredient.AfterSelect
		Dim itemTag As String
		Dim TreeNode1 As TreeNode

		TreeNode1 = e.Node

		If TreeNode1 Is Nothing Then Exit Sub
		itemTag = CStr(TreeNode1.Tag)
		If Not itemTag Is Nothing Then
			lstIngredient.SelectedValue = itemTag
			PutData2Control(itemTag)
		End If

	End Sub

	''' <summary>
	''' Double-clicking an ingredient node edits it when InitOption is 0, and otherwise returns it
	''' to the calling analysis form.
	''' </summary>
	Private Sub tvwIngredient_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tvwIngredient.DoubleClick

		' Select ingredient
		If InitOption = 0 Then
			If tvwIngredient.SelectedNode.Tag Is Nothing Then Exit Sub
			EditData()
		Else

			If tvwIngredient.SelectedNode.Tag Is Nothing Then Exit Sub
			SelectIngredient()

		End If

	End Sub

	''' <summary>
	''' Enter behaves like a double-click. In edit mode it also syncs lstIngredient to the node's ID
	''' before EditData runs.
	''' </summary>
	Private Sub tvwIngredient_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tvwIngredient.KeyDown

		If e.KeyCode = Keys.Enter Then
			If InitOption = 0 Then
				If tvwIngredient.SelectedNode.Tag Is Nothing Then Exit Sub
				lstIngredient.SelectedValue = tvwIngredient.SelectedNode.Tag
				EditData()
			Else
				If tvwIngredient.SelectedNode.Tag Is Nothing Then Exit Sub
				SelectIngredient()
			End If
		End If

	End Sub

#End Region

	Private Sub txtNutrientID_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNutrientID.LostFocus
		FindNutrientName()
	End Sub

	Private Sub txtNutrientValue_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNutrientValue.LostFocus
		If txtNutrientValue.Text <> "" Then txtNutrientValue.Text = CDbl(txtNutrientValue.Text).ToString("#,##0.00")
	End Sub

	''' <summary>
	''' The list's selection handler is detached first so that it does not run while the dataset is
	''' cleared and the connection closed.
	''' </summary>
	Private Sub CloseForm()
		RemoveHandler lstIngredient.SelectedIndexChanged, AddressOf lstIngredient_SelectedIndexChanged

		IngDS.Clear()
		IngConnect.Close()
		Me.Close()

	End Sub

	''' <summary>
	''' Casts the owner's active MDI child to frmAnalysis and hands it the ingredient's ID, name,
	''' price and limits. The price is converted to Single from the price text box. The form then
	''' closes itself.
	''' </summary>
	Private Sub SelectIngredient()

		Dim fin As frmMain = CType(Me.Owner, frmMain)
		Dim fa As frmAnalysis = CType(fin.ActiveMdiChild, frmAnalysis)
		With fa
			.IngredientID = lblIngredientID.Text
			.IngredientName = txtIngName.Text
			.IngredientPrice = CSng(txtIngPrice.Text)
			.IngredientMinLimit = txtIngLimitMin.Text
			.IngredientMaxLimit = txtIngLimitMax.Text
		End With

		fa = Nothing
		CloseForm()

	End Sub

	''' <summary>
	''' The copy gets a new ID from AutoGenID and the current name with "-1" appended, so "Corn"
	''' becomes "Corn-1". Blank numeric fields default through CheckTextValue.
	''' </summary>
	Private Sub btnDuplicate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDuplicate.Click

		Dim SQLStr As String = String.Empty
		Dim newIngredientID As String = AutoGenID("Ingredient").ToString
		Dim newIngredientName As String = txtIngName.Text & "-1"

		Application.DoEvents()
		' The timestamps use the sortable "s" format with the T replaced by a space. They are
		' wrapped in # as Access-style date literals for both CreatedOn and UpdatedOn.
		SQLStr = "INSERT INTO Ingredient (ID, IngGroupID, UnitID, PackSize, Price, MinLimit, MaxLimit, Moisture, StartQuantity, CreatedOn, UpdatedOn) " & "VALUES (" & newIngredientID & ", " & cboIngGroup.SelectedValue & ", " & cboUnit.SelectedValue & ", " & CheckTextValue(txtIngSize.Text, GetType(Integer), "0.0") & ", " & CheckTextValue(txtIngPrice.Text, GetType(Double), "0.0") & ", " & CheckTextValue(txtIngLimitMin.Text, GetType(Double), "0.0") & ", " & CheckTextValue(txtIngLimitMax.Text, GetType(Double), "0.0") & ", " & CheckTextValue(txtMoisture.Text, GetType(Double), "0.0") & ", " & CheckTextValue(txtQuantStart.Text, GetType(Double), "0.0") & ", #" & Now.ToString("s").Replace("T", " ") & "#, #" & Now.ToString("s").Replace("T", " ") & "#)"

		With IngConnect
			If .State = ConnectionState.Open Then .Close()
			.ConnectionString = strConn
			.Open()
		End With

		Dim iCmd As System.Data.OleDb.OleDbCommand
		iCmd = IngConnect.CreateCommand()
		' The INSERT and the name/description update run in one transaction. Any failure rolls
		' both back and rethrows to the caller.
		Dim oTrans As System.Data.OleDb.OleDbTransaction = IngConnect.BeginTransaction
		Try

			With iCmd
				.Connection = IngConnect
				.Transaction = oTrans
				.CommandType = CommandType.Text
				.CommandText = SQLStr
				.ExecuteNonQuery()

				' OleDb binds parameters by position, not by name, so this order must match the
				' stored procedure's parameter order.
				.Parameters.Add("IngredientName", newIngredientName)
				.Parameters.Add("IngredientDescription", txtNote.Text)
				.Parameters.Add("IngredientID", newIngredientID)

				.CommandType = CommandType.StoredProcedure
				.CommandText = "QryUpdateIngredientNameDescription"
				.ExecuteNonQuery()
			End With
		Catch
			oTrans.Rollback()
			oTrans.Dispose()
			Throw
		End Try

		' The commit comes before SaveNutrient. If the nutrient save then fails, the duplicated
		' ingredient row stays in the database and the form is not reset.
		oTrans.Commit()
		If SaveNutrient(newIngredientID) Then
			System.Windows.Forms.MessageBox.Show(MyResMgr.GetString("MsgDuplicateSuccess"), MyResMgr.GetString("MsgCaption"), System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Information)
			AutoAddNutrient = False
			ButtonShow(True)
			ClearData()
			ControlStatus(False)
			btnEdit.Enabled = False
			btnDuplicate.Enabled = False
			CommandShow(True)
			CommandStatus(False)
			ClearNutrientData()
			IN_ControlStatus(False)
			lsvIngNutrient.Items.Clear()
			ActionFlag = String.Empty
			ActionFlag_IN = String.Empty


			' The list is rebound before the tree so that the root node's record count includes
			' the new ingredient.
			Me.tabIngredient.Enabled = True
			Bind2List("ID")
			Bind2TreeView()

		End If
	End Sub

End Class 'frmIngredient
