' Runs the ingredient form: loading and browse state, keyboard commands, fade-in and fade-out,
' showing an ingredient's nutrients in a list view, adding nutrient rows, and saving. Two mode
' strings decide which commands are live: ActionFlag for the ingredient record and ActionFlag_IN
' for the nutrient entry row, with the nutrient mode checked first. A save has two stages.
' SaveAddEdit writes the Ingredient row inside a transaction, then SaveNutrient rebuilds the
' IngNut rows from the list view. Before each database step IngConnect is closed if open and
' reopened with strConn.
Imports System.data
Imports System.data.oledb

Partial Public Class frmIngredient
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the combos, list and tree, then locks the ingredient fields, nutrient fields and
    ''' nutrient commands so the form opens in browse mode with nothing chosen.
    ''' </summary>
    Private Sub frmIngredient_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Cursor.Current = Cursors.WaitCursor

        Me.AddIngGroupCombo()
        Me.AddUnitCombo()
        Me.FormatListView()
        Me.Bind2List("Name")
        Me.Bind2TreeView("ID")
        Me.ControlStatus(False)
        Me.IN_ControlStatus(False)
        Me.CommandShow(True)
        Me.CommandStatus(False)
        Me.ButtonShow(True)
        Me.cboIngGroup.SelectedIndex = -1
        Me.cboUnit.SelectedIndex = -1
        Me.cboNutUnit.SelectedIndex = -1
        Me.tabIngredient.TabIndex = 1
        ' Subscribed only after Bind2List has filled the list, so selection changes raised during
        ' that binding never reach the handler.
        AddHandler lstIngredient.SelectedIndexChanged, AddressOf lstIngredient_SelectedIndexChanged

        Cursor.Current = Cursors.Default
    End Sub
    ''' <summary>
    ''' Enables or disables the four nutrient-row buttons as a group. CommandShow and ButtonShow are
    ''' called separately to set visibility.
    ''' </summary>
    Private Sub CommandStatus(ByVal blnStatus As Boolean)
        Me.cmdAdd.Enabled = blnStatus
        Me.cmdEdit.Enabled = blnStatus
        Me.cmdCancel.Enabled = blnStatus
        Me.cmdSave.Enabled = blnStatus
    End Sub

    ''' <summary>
    ''' Covers only the ingredient fields. The nutrient entry fields are switched by
    ''' IN_ControlStatus, so callers usually set both.
    ''' </summary>
    Private Sub ControlStatus(ByVal blnStatus As Boolean)
        Me.txtIngName.Enabled = blnStatus
        Me.txtNote.Enabled = blnStatus
        Me.txtIngPrice.Enabled = blnStatus
        Me.cboUnit.Enabled = blnStatus
        Me.cboIngGroup.Enabled = blnStatus
        Me.txtIngSize.Enabled = blnStatus
        Me.txtIngLimitMin.Enabled = blnStatus
        Me.txtIngLimitMax.Enabled = blnStatus
        Me.txtMoisture.Enabled = blnStatus
        Me.txtQuantStart.Enabled = blnStatus

    End Sub

    ''' <summary>
    ''' Fades the form in by 0.1 per tick and stops the timer at full opacity. Starting from 0, this
    ''' takes ten ticks.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Me.Opacity = Me.Opacity + 0.1
        If Me.Opacity >= 1 Then
            Me.Timer1.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Fades the form out by 0.3 per tick. From 1 it goes to about 0.7, 0.4 and 0.1, and on the
    ''' fourth tick the negative result is clamped to 0 by Form.Opacity. ToClose is set before Close
    ''' so the Closing handler lets that second close through.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        Me.Opacity = Me.Opacity - 0.3
        If Me.Opacity = 0 Then
            Me.ToClose = True
            Me.Close()
            Cursor.Current = Cursors.Default
        End If
    End Sub

    ''' <summary>
    ''' Cancels the first close request and starts the fade-out instead. The real close comes later
    ''' from Timer2 once ToClose is True.
    ''' </summary>
    Private Sub frmIngredient_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        If Not ToClose Then
            e.Cancel = True
            Timer2.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Keys are handled in three tiers. While a nutrient row is being entered, Esc, F2 and F5 act
    ''' on that row. While the ingredient is being added or edited, Esc cancels, F2 saves, and
    ''' Insert or numpad plus starts a nutrient row. Otherwise Esc closes the form and F3/F4 start
    ''' add/edit, but only when InitOption is 0.
    ''' </summary>
    Private Sub frmIngredient_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If Me.ActionFlag_IN = "Add" Or Me.ActionFlag_IN = "Edit" Then
            Select Case e.KeyCode
                Case Keys.Escape  ' Huy lenh Add or Edit
                    Call CancelAddEditNutrient()
                Case Keys.F2     ' Luu lenh them or sua
                    Call AddNutrient2ListView()
                Case Keys.F5
                    Call NutrientList()
            End Select
        ElseIf Me.ActionFlag = "Add" Or Me.ActionFlag = "Edit" Then
            Select Case e.KeyCode
                Case Keys.Escape ' Huy lenh Add or Edit
                    Call CancelAddEdit()
                Case Keys.F2     ' Luu lenh them or sua
                    Call SaveAddEdit()
                Case Keys.Insert, Keys.Add
                    Call AddNewNutrient()
            End Select
        Else
            Select Case e.KeyCode
                Case Keys.Escape ' Close Form
                    Call CloseForm()
                Case Keys.F3  ' Them moi
                    If Me.InitOption = 0 Then Call AddNewData()
                Case Keys.F4
                    ' Edit needs a loaded ingredient, shown by a non-empty ID label.
                    If Not Me.lblIngredientID.Text = String.Empty And Me.InitOption = 0 Then Call EditData() '  sua
                Case Else
                    Exit Sub
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Loads the nutrients of the ingredient in lblIngredientID by joining Unit, Nutrient,
    ''' Ingredient and IngNut, ordered by OrderID. The ID is placed unquoted into the SQL, so the
    ''' label must hold numeric text.
    ''' </summary>
    Private Sub ShowNutrient()
        Dim pintCounter, pintNutCount As Integer
        Dim pstrSQL As String = String.Empty
        pstrSQL = "SELECT Nutrient.ID, Nutrient.Name AS [Nut Name], Unit.Name AS [Unit Name], IngNut.NutValue, IngNut.OrderID FROM Unit INNER JOIN (Nutrient INNER JOIN (Ingredient INNER JOIN IngNut ON Ingredient.ID = IngNut.IngID) ON Nutrient.ID = IngNut.NutID) ON Unit.ID = Nutrient.UnitID WHERE (((IngNut.IngID) = " & Me.lblIngredientID.Text & ")) ORDER BY IngNut.OrderID"
        With Me.IngConnect
            If .State = ConnectionState.Open Then .Close()
            .ConnectionString = strConn
            .Open()
        End With
        ' Fill adds rows to the existing IngNutrient table, so rows left from the previous
        ' ingredient are cleared first whenever the last load found some.
        If Me.IsFindIngNutrient Then
            Me.IngDS.Tables("IngNutrient").Clear()
            Me.lsvIngNutrient.Items.Clear()
        End If
        Me.IngDA.SelectCommand.CommandText = pstrSQL
        Me.IngDA.Fill(Me.IngDS, "IngNutrient")

        pintNutCount = Me.IngDS.Tables("IngNutrient").Rows.Count
        Me.lblTotalNut.Text = String.Format(MyResMgr.GetString("MsgTotIngNut"), Me.txtIngName.Text, pintNutCount)

        ' The integer count is used as a condition: zero means no nutrients, and any other value
        ' means at least one.
        If pintNutCount Then

            Me.IsFindIngNutrient = True
            Dim pNutValue As Double
            Dim strArray As String()
            Dim item As ListViewItem

            For pintCounter = 0 To pintNutCount - 1
                pNutValue = Null_Double(Me.IngDS.Tables("IngNutrient").Rows(pintCounter).Item("NutValue"), -1)

                ' Column order matters to other methods. SubItems(0) holds the nutrient ID,
                ' checked for duplicates in AddNutrient2ListView and saved by SaveNutrient, and
                ' SubItems(4) holds the value that SaveNutrient stores. With the #,##0.00 format,
                ' 1234.5 would read 1,234.50.
                strArray = New String() {Null_Long(Me.IngDS.Tables("IngNutrient").Rows(pintCounter).Item("ID"), -1), Null_Long(Me.IngDS.Tables("IngNutrient").Rows(pintCounter).Item("OrderID"), -1), Null_String(Me.IngDS.Tables("IngNutrient").Rows(pintCounter).Item("Nut Name"), ""), Null_String(Me.IngDS.Tables("IngNutrient").Rows(pintCounter).Item("Unit Name"), ""), ReturnStringValue(pNutValue, GetType(Double), "#,##0.00", "")}
                item = New ListViewItem(strArray)
                Me.lsvIngNutrient.Items.Add(item)
            Next pintCounter
        Else

            Me.IsFindIngNutrient = False
            Me.lsvIngNutrient.Items.Clear()

        End If

    End Sub

    Private Sub cmdNutrientList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNutrientList.Click
        If Me.ActionFlag_IN = "Add" Or Me.ActionFlag_IN = "Edit" Then
            Call NutrientList()
        End If
    End Sub

    ''' <summary>
    ''' Opens frmNutrient modally with argument 2. When the dialog returns, focus moves to the value
    ''' box so a value can be typed for the chosen nutrient.
    ''' </summary>
    Private Sub NutrientList()
        Dim pfrmNutrient As New frmNutrient(2)
        pfrmNutrient.ShowDialog(Me)
        Me.txtNutrientValue.Focus()
        pfrmNutrient.Dispose()
        pfrmNutrient = Nothing
    End Sub

    ''' <summary>
    ''' Enter resolves the typed ID to a name through FindNutrientName. AddNutrient2ListView refuses
    ''' the row until lblNutrientName is filled.
    ''' </summary>
    Private Sub txtNutrientID_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtNutrientID.KeyDown
        If e.KeyCode = Keys.Enter Then
            Call FindNutrientName()
        End If
    End Sub

    Private Sub txtNutrientID_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtNutrientID.KeyPress
        ' Characters that ValidateNumeric rejects are swallowed by setting Handled, so they never
        ' reach the text box.
        If Not ValidateNumeric(Asc(e.KeyChar)) Then e.Handled = True
    End Sub

    Private Sub cmdAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAdd.Click
        AddNewNutrient()
    End Sub

    ''' <summary>
    ''' Appends the entry row to the list view after checking that the ID and its resolved name are
    ''' present and the ID is not already in column 0. It then either moves on to the next default
    ''' nutrient or ends nutrient entry.
    ''' </summary>
    Private Sub AddNutrient2ListView()
        If Me.txtNutrientID.Text = String.Empty Or Me.lblNutrientName.Text = String.Empty Then
            Me.txtNutrientID.Focus()
            Exit Sub
        End If
        Dim pintCounter As Integer
        Dim pNutID As String = String.Empty
        For pintCounter = 0 To Me.lsvIngNutrient.Items.Count - 1
            pNutID = Me.lsvIngNutrient.Items(pintCounter).SubItems(0).Text
            If Me.txtNutrientID.Text = pNutID Then
                MessageBox.Show(MyResMgr.GetString("MsgRedundantNut"), MyResMgr.GetString("MsgCaption"), MessageBoxButtons.OK, MessageBoxIcon.Information)
                Me.txtNutrientID.Focus()
                Me.txtNutrientID.SelectAll()
                Exit Sub
            End If
        Next pintCounter

        ' The sorter orders rows by column 1, the order number taken from txtNutrientID.Tag,
        ' ascending.
        Dim pSorter As New cListViewSorter(1, cListViewSorter.EnumSortOrder.Ascending)
        Dim strNutValue As String = String.Empty
        strNutValue = ReturnStringValue(Me.txtNutrientValue.Text, GetType(Double), "#,##0.00", "")
        Dim strArray As String() = New String() {Me.txtNutrientID.Text, Me.txtNutrientID.Tag, Me.lblNutrientName.Text, Me.cboNutUnit.Text, strNutValue}
        Dim item As New ListViewItem(strArray)

        Me.lsvIngNutrient.Items.Add(item)
        Me.lsvIngNutrient.ListViewItemSorter = pSorter
        Me.lsvIngNutrient.Refresh()
        Me.lblTotalNut.Text = String.Format(MyResMgr.GetString("MsgTotalRec"), Me.lsvIngNutrient.Items.Count)
        Call ClearNutrientData()

        ' Auto-add walks the DefaultNutID table one row per call. With 5 default rows and
        ' Curr_Defualt_NutID at 3, it advances to index 4, the last row. On the next call 4 < 4
        ' fails, so the walk stops and no index past the table is read.
        If Me.AutoAddNutrient AndAlso Me.Curr_Defualt_NutID < (Me.Total_Default_NutID - 1) Then
            ' The next order number is one past the current row count. For example, with 3 rows
            ' the next entry gets order 4.
            Me.IngNutrientCount = Me.lsvIngNutrient.Items.Count + 1
            Me.txtNutrientID.Tag = Me.IngNutrientCount
            Me.Curr_Defualt_NutID = Me.Curr_Defualt_NutID + 1
            Me.txtNutrientID.Text = Null_String(Me.IngDS.Tables("DefaultNutID").Rows(Me.Curr_Defualt_NutID).Item("ID"), "").ToString
            Me.FindNutrientName()
        Else
            ' Finishing an edited nutrient row restores the command buttons, locks the entry
            ' fields and unlocks the list.
            If Me.ActionFlag_IN = "Edit" Then
                Call Me.CommandShow(True)
                Call Me.IN_ControlStatus(False)
                Me.cmdEdit.Enabled = False
                Me.lsvIngNutrient.Enabled = True
                Me.ActionFlag_IN = String.Empty
            End If
            ' The next row's order number is kept in the ID box's Tag and becomes column 1 when
            ' the row is added.
            Me.txtNutrientID.Tag = (Me.lsvIngNutrient.Items.Count + 1)
            Me.txtNutrientID.Focus()
        End If

    End Sub

    ''' <summary>
    ''' Only active while the ingredient is in add or edit mode. Up sends Shift+Tab to move to the
    ''' previous control, and Enter commits the nutrient row.
    ''' </summary>
    Private Sub txtNutrientValue_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtNutrientValue.KeyDown
        If Me.ActionFlag = "Add" Or Me.ActionFlag = "Edit" Then
            Select Case e.KeyCode
                Case Keys.Up
                    SendKeys.Send("+{Tab}")
                Case Keys.Enter
                    Call AddNutrient2ListView()
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Validates the name, then the group and unit combos; missing combo choices return silently
    ''' with no message. The name and description are not in the SQL text; they are written by the
    ''' stored procedure below in the same transaction.
    ''' </summary>
    Private Sub SaveAddEdit()
        Dim strSQL As String = String.Empty
        If Me.ActionFlag = "" Then Exit Sub
        Application.DoEvents()

        If Me.txtIngName.Text = String.Empty Then
            MessageBox.Show(MyResMgr.GetString("MsgIngName"), MyResMgr.GetString("MsgCaption"), MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Me.txtIngName.Focus()
            Exit Sub
        End If
        If Me.cboIngGroup.SelectedItem Is Nothing Then Exit Sub
        If Me.cboUnit.SelectedItem Is Nothing Then Exit Sub

        Dim pTrans As OleDbTransaction = Nothing
        Dim pcmd As OleDbCommand
        Try
            If Me.ActionFlag = "Add" Then
                ' The timestamp uses the sortable "s" pattern yyyy-MM-ddTHH:mm:ss with T replaced
                ' by a space, wrapped in # as a date literal. PackSize is checked as Integer,
                ' while the other numeric fields are checked as Double.
                strSQL = "INSERT INTO Ingredient (ID, IngGroupID, UnitID, PackSize, Price, MinLimit, MaxLimit, Moisture, StartQuantity, CreatedOn, UpdatedOn) " & _
                         "VALUES (" & Me.lblIngredientID.Text & ", " & Me.cboIngGroup.SelectedValue & ", " & _
                         Me.cboUnit.SelectedValue & ", " & CheckTextValue(Me.txtIngSize.Text, GetType(Integer), "0.0") & ", " & CheckTextValue(Me.txtIngPrice.Text, GetType(Double), "0.0") & ", " & _
                         CheckTextValue(Me.txtIngLimitMin.Text, GetType(Double), "0.0") & ", " & CheckTextValue(Me.txtIngLimitMax.Text, GetType(Double), "0.0") & ", " & _
                         CheckTextValue(Me.txtMoisture.Text, GetType(Double), "0.0") & ", " & _
                         CheckTextValue(Me.txtQuantStart.Text, GetType(Double), "0.0") & ", " & _
                         "#" & Now.ToString("s").Replace("T", " ") & "#, #" & Now.ToString("s").Replace("T", " ") & "#)"


            ElseIf Me.ActionFlag = "Edit" Then
                strSQL = "UPDATE Ingredient SET IngGroupID = " & Me.cboIngGroup.SelectedValue & ", " & _
                            "UnitID = " & Me.cboUnit.SelectedValue & ", " & _
                            "PackSize = " & CheckTextValue(Me.txtIngSize.Text, GetType(Integer), "0.0") & ", " & _
                            "Price = " & CheckTextValue(Me.txtIngPrice.Text, GetType(Double), "0.0") & ", " & _
                            "MinLimit = " & CheckTextValue(Me.txtIngLimitMin.Text, GetType(Double), "0.0") & ", " & _
                            "MaxLimit = " & CheckTextValue(Me.txtIngLimitMax.Text, GetType(Double), "0.0") & ", " & _
                            "Moisture = " & CheckTextValue(Me.txtMoisture.Text, GetType(Double), "0.0") & ", " & _
                            "StartQuantity = " & CheckTextValue(Me.txtQuantStart.Text, GetType(Double), "0.0") & ", " & _
                            "UpdatedOn = #" & Now.ToString("s").Replace("T", " ") & _
                            "# WHERE (ID = " & Me.lblIngredientID.Text & ")"
            End If

            With Me.IngConnect
                If .State = ConnectionState.Open Then .Close()
                .ConnectionString = strConn
                .Open()
            End With

            pcmd = IngConnect.CreateCommand()

            ' Both the SQL text command and the stored procedure below run on this transaction, so
            ' the ingredient row and its name and description are committed or rolled back
            ' together.
            pTrans = IngConnect.BeginTransaction()

            With pcmd
                .Connection = IngConnect
                .Transaction = pTrans
                .CommandType = CommandType.Text
                .CommandText = strSQL
                .ExecuteNonQuery()

                ' OleDb parameters are matched by position, not by name, so this order (name,
                ' description, ID) must match the order the stored procedure declares them.
                .Parameters.Add("IngredientName", Me.txtIngName.Text)
                .Parameters.Add("IngredientDescription", Me.txtNote.Text)
                .Parameters.Add("IngredientID", Me.lblIngredientID.Text)

                .CommandType = CommandType.StoredProcedure
                .CommandText = "QryUpdateIngredientNameDescription"
                .ExecuteNonQuery()

            End With

            ' Nutrient rows are written after this commit, outside the transaction, on a reopened
            ' connection. If SaveNutrient fails, the ingredient row stays saved and the form stays
            ' in Edit mode, so saving again updates that row.
            pTrans.Commit()
            If Me.ActionFlag = "Add" Then Me.ActionFlag = "Edit"

            ' The form returns to browse state and the list and tree are rebound only when the
            ' nutrient rows also saved. On failure SaveNutrient has already reported the error,
            ' and the form stays in Edit mode.
            If Me.SaveNutrient() Then
                MessageBox.Show(MyResMgr.GetString("MsgSaveSuccess"), MyResMgr.GetString("MsgCaption"), MessageBoxButtons.OK, MessageBoxIcon.Information)
                Me.AutoAddNutrient = False
                Me.ButtonShow(True)
                Me.ClearData()
                Call Me.ControlStatus(False)
                Me.btnEdit.Enabled = False
                Me.btnDuplicate.Enabled = False
                Me.CommandShow(True)
                Me.CommandStatus(False)
                Call Me.ClearNutrientData()
                Call Me.IN_ControlStatus(False)
                Me.lsvIngNutrient.Items.Clear()
                Me.ActionFlag = String.Empty
                Me.ActionFlag_IN = String.Empty
                Me.tabIngredient.Enabled = True
                Call Me.Bind2List("ID")
                Call Me.Bind2TreeView("ID")
            End If
        Catch ex As Exception
            ' pTrans is still Nothing if the failure happened before BeginTransaction, and a
            ' rollback after Commit also throws. The inner Try absorbs either case so the error
            ' message below is still shown.
            Try
                ' Neu co loi thi back lai cac gia tri truoc do
                pTrans.Rollback()
            Catch innerex As Exception

            End Try
            MessageBox.Show(MyResMgr.GetString("MsgSaveError") & ex.Message, MyResMgr.GetString("MsgCaption"), MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try

    End Sub

    ''' <summary>
    ''' Rebuilds all IngNut rows for the ingredient from the list view, using lblIngredientID unless
    ''' IngID is given. The current rows are first copied to IngNut_Temp; on failure they are
    ''' deleted and restored from that copy. No transaction is used, so each statement takes effect
    ''' on its own. Returns True only when every insert ran.
    ''' </summary>
    Private Function SaveNutrient(Optional ByVal IngID As String = "") As Boolean
        Dim pcmd As New OleDbCommand
        Dim pIngID As String = IIf(IngID = "", Me.lblIngredientID.Text, IngID)
        Dim intCounter As Integer
        Dim strSQL As String
        Dim blnRunGood As Boolean = False

        Try
            ' SELECT * means IngNut_Temp must have the same column layout as IngNut. The restore
            ' copies the whole temp table back, so it must hold only this ingredient's rows; the
            ' Finally block empties it after every call.
            strSQL = "INSERT INTO IngNut_Temp SELECT * FROM IngNut WHERE IngID = " & pIngID
            With Me.IngConnect
                If .State = ConnectionState.Open Then .Close()
                .ConnectionString = strConn
                .Open()
            End With
            With pcmd
                .CommandType = CommandType.Text
                .CommandText = strSQL
                .Connection = Me.IngConnect
                .ExecuteNonQuery()
            End With

            ' Xoa gia tri Nutrient truoc do
            strSQL = "DELETE FROM IngNut WHERE IngID = " & pIngID
            With pcmd
                .CommandType = CommandType.Text
                .CommandText = strSQL
                .Connection = Me.IngConnect
                .ExecuteNonQuery()
            End With

            ' OrderID comes from the row's position in the list, not from column 1. For example,
            ' the third row is saved with OrderID 3. Column 0 is converted with CLng, so it must
            ' be numeric.
            For intCounter = 0 To Me.lsvIngNutrient.Items.Count - 1
                strSQL = "INSERT INTO IngNut (IngID, OrderID, NutID, NutValue) " & _
                            "VALUES (" & (CLng(pIngID) & ", ") & (intCounter + 1 & ", ") & _
                            (CLng(Me.lsvIngNutrient.Items(intCounter).SubItems(0).Text) & ", ") & _
                            (CheckTextValue(Me.lsvIngNutrient.Items(intCounter).SubItems(4).Text, GetType(Double), "0.0")) & ")"

                With pcmd
                    .CommandText = strSQL
                    .ExecuteNonQuery()
                End With
            Next intCounter
            blnRunGood = True
        Catch ex As Exception
            MessageBox.Show(MyResMgr.GetString("MsgSaveError") & ex.Message, MyResMgr.GetString("MsgCaption"), MessageBoxButtons.OK, MessageBoxIcon.Error)
            strSQL = "DELETE FROM IngNut WHERE IngID = " & pIngID
            With pcmd
                .CommandType = CommandType.Text
                .CommandText = strSQL
                .Connection = Me.IngConnect
                .ExecuteNonQuery()
            End With
            strSQL = "INSERT INTO IngNut SELECT * FROM IngNut_Temp"
            With pcmd
                .CommandType = CommandType.Text
                .CommandText = strSQL
                .Connection = Me.IngConnect
                .ExecuteNonQuery()
            End With
        Finally
            ' Runs on both success and failure, so the next call starts with an empty backup
            ' table. The connection is closed afterwards.
            strSQL = "DELETE FROM IngNut_Temp"
            With pcmd
                .CommandType = CommandType.Text
                .CommandText = strSQL
                .Connection = Me.IngConnect
                .ExecuteNonQuery()
            End With
            pcmd.Dispose()
            Me.IngConnect.Close()
        End Try
        Return blnRunGood
    End Function

    ''' <summary>
    ''' Asks for confirmation before discarding. Yes returns the form to browse mode without
    ''' touching the database, and No returns focus to the name field with its text selected.
    ''' </summary>
    Private Sub CancelAddEdit()
        If MessageBox.Show(MyResMgr.GetString("MsgCancelAddEdit"), MyResMgr.GetString("MsgCaption"), MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
            Me.ActionFlag = String.Empty
            Me.ButtonShow(True)
            Me.ControlStatus(False)
            Me.ClearData()
            Me.ClearNutrientData()
            Me.IN_ControlStatus(False)
            Me.CommandShow(True)
            Me.CommandStatus(False)
            Me.lsvIngNutrient.Items.Clear()
            Me.lsvIngNutrient.Enabled = True
            Me.btnEdit.Enabled = False
            Me.btnDuplicate.Enabled = False
            Me.tabIngredient.Enabled = True
        Else
            Me.txtIngName.Focus()
            Me.txtIngName.SelectAll()
        End If
    End Sub

End Class
