' Manages the nutrient rows of one requirement on a Windows form. A list view holds the working
' set, and editor controls below it show one row at a time. SaveNutrient writes the list back to
' the ReqNut table. Rows move from the list into the editor through GetNutrient2Control or the
' selection-change handler; they are edited there, and the Save button and Enter in the suggest
' box hand the row to AddNutrient2Table. ActionFlag gates keyboard, menu and edit-button actions
' for the whole requirement, while ActionFlag_RN ("Add", "Edit" or empty) tracks the row open in
' the editor. Database reads share ReqConnect, ReqDataAdapter and ReqDataSet, and each routine
' reopens the connection from strConn first.
Imports System.Data.OleDb
Imports ADODB
Imports System.DBNull
Imports System.Text
Imports QualaDex.modFillGrid
Imports QualaDex.DBUtil


Partial Public Class frmRequirement
    Inherits System.Windows.Forms.Form
#Region " Windows Form Designer generated code "


#End Region

    ''' <summary>
    ''' Loads every Unit row, ordered by ID, into the "Units" table and binds cboUnit to show Name
    ''' and carry ID as its value. When no units come back it leaves before binding, so the combo
    ''' keeps its earlier binding and IsFindUnit keeps its earlier value.
    ''' </summary>
    Private Sub AddUnitCombo()
        Dim strSQL As String

        With ReqConnect
            ' Closing first lets ConnectionString be reassigned, which ADO.NET only permits on a
            ' closed connection.
            If .State = ConnectionState.Open Then .Close()
            .ConnectionString = strConn
            .Open()
        End With

        strSQL = "SELECT * FROM Unit ORDER BY ID"
        ' Guarded by IsFindUnit because the Units table exists in the data set only after an
        ' earlier Fill created it; clearing stops a reload from appending duplicate rows.
        If IsFindUnit = True Then ReqDataSet.Tables("Units").Clear()

        ReqDataAdapter = New OleDbDataAdapter(strSQL, ReqConnect)
        ReqDataAdapter.Fill(ReqDataSet, "Units")

        If ReqDataSet.Tables("Units").Rows.Count = 0 Then
            Exit Sub
        Else
            IsFindUnit = True
        End If

        With cboUnit
            .DataSource = ReqDataSet.Tables("Units")
            .DisplayMember = "Name"
            .ValueMember = "ID"
        End With

    End Sub
    ''' <summary>
    ''' These buttons act only when InitOption is 0; any other value makes the click do nothing
    ''' here.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        If InitOption = 0 Then CancelAddEdit()

    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        If InitOption = 0 Then AddNewData()

    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        If InitOption = 0 Then SaveAddEdit()
    End Sub
    ''' <summary>
    ''' True shows the browse buttons (add, edit); False shows only Save and Cancel while a row is
    ''' being entered.
    ''' </summary>
    Private Sub CommandShow(ByVal blnStatus As Boolean)
        cmdAdd.Visible = blnStatus
        cmdEdit.Visible = blnStatus
        cmdSave.Visible = Not blnStatus
        cmdCancel.Visible = Not blnStatus
    End Sub
    ''' <summary>
    ''' SelectedIndex -1 leaves no unit chosen; txtNutrientID.Tag holds the row's order number and
    ''' is blanked with the rest.
    ''' </summary>
    Private Sub ClearNutrientData()
        txtNutrientID.Text = String.Empty
        txtNutrientID.Tag = String.Empty
        lblNutrientName.Text = String.Empty
        cboUnit.SelectedIndex = -1
        txtMin.Text = String.Empty
        txtMax.Text = String.Empty
        txtSuggest.Text = String.Empty

    End Sub
    ''' <summary>
    ''' Opens the editor for a new row. AutoAddNutrient ends True only if the user accepts
    ''' prefilling and Find_Default_NutID finds at least one default nutrient. The order number is
    ''' the current count plus one, e.g. 4 when three rows are listed. With prefill, the first
    ''' default ID is placed and the cursor goes to Min; otherwise the user types an ID.
    ''' </summary>
    Private Sub AddNewNutrient()
        ' Once defaults have been found, the question is skipped and AutoAddNutrient keeps its
        ' current value, which CancelAddEditNutrient resets to False.
        If IsFindDefaultNut = False Then
            AutoAddNutrient = False

            If MessageBox.Show(MyResMgr.GetString("MsgDefaultNut"), MyResMgr.GetString("MsgCaption"), _
                            MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then


                AutoAddNutrient = True
                Find_Default_NutID()
                ' Copying the lookup result makes a Yes answer with no default nutrients fall back
                ' to manual entry.
                AutoAddNutrient = IsFindDefaultNut
            End If
        End If

        ClearNutrientData()
        RN_ControlStatus(True)
        CommandShow(False)
        ' The list is locked so a click cannot overwrite the editor fields mid-entry.
        lsvReqNutrient.Enabled = False
        txtNutrientID.Tag = lsvReqNutrient.Items.Count + 1

        ActionFlag_RN = "Add"

        If AutoAddNutrient = True Then
            ' Curr_Defualt_NutID is used as a row index into DefNutID, reset here to the first
            ' row.
            Curr_Defualt_NutID = 0
            txtNutrientID.Text = Null_String(ReqDataSet.Tables("DefNutID").Rows(Curr_Defualt_NutID).Item("ID"), "")

            FindNutrientName()

            txtMin.Focus()
            txtMin.SelectAll()
        Else
            txtNutrientID.Focus()
            txtNutrientID.SelectAll()
        End If
    End Sub
    ''' <summary>
    ''' Moves the selected row into the editor by removing it from the list, so the editor fields
    ''' are its only copy until the row is saved or restored by CancelAddEditNutrient. ID and the
    ''' nutrient lookup button stay disabled, so only the unit and values can change.
    ''' </summary>
    Private Sub EditNutrient()
        If lsvReqNutrient.SelectedItems.Count = 0 Then Exit Sub

        CommandShow(False)
        RN_ControlStatus(True)
        txtNutrientID.Enabled = False
        cmdNutrientList.Enabled = False

        ActionFlag_RN = "Edit"
        ' Relies on the editor having been filled from this row by a click, selection change or
        ' right-click before this call.
        lsvReqNutrient.SelectedItems(0).Remove()
        lsvReqNutrient.Enabled = False
        txtMin.Focus()
        txtMin.SelectAll()
    End Sub
    ''' <summary>
    ''' Ends an add or edit. For an edit it rebuilds the removed row from the Tag copies saved when
    ''' the row was shown, so typed changes are discarded; a cancelled add simply drops the editor
    ''' contents. It then returns the buttons and list to browse state.
    ''' </summary>
    Private Sub CancelAddEditNutrient()

        If ActionFlag_RN = "Edit" Then

            Dim itmNutrient As ListViewItem
            Dim ColSort As cListViewSorter
            Dim dblMin, dblMax, dblSuggest As Double
            Dim strValue(6) As String

            ' Tags hold the list's formatted text, e.g. "1,234.50", which is parsed back to a
            ' Double and formatted again the same way below.
            dblMin = CheckTextValue(txtMin.Tag, GetType(Double), "0.0")
            dblMax = CheckTextValue(txtMax.Tag, GetType(Double), "0.0")
            dblSuggest = CheckTextValue(txtSuggest.Tag, GetType(Double), "0.0")

            ' Sorting on column 1, the order number, puts the restored row back in its old place
            ' rather than at the end.
            ColSort = New cListViewSorter(1, cListViewSorter.EnumSortOrder.Ascending)

            With lsvReqNutrient
                strValue(0) = txtNutrientID.Text
                strValue(1) = txtNutrientID.Tag
                strValue(2) = lblNutrientName.Text
                ' Uses cboUnit.Tag, the unit text when the row was loaded, not the current combo
                ' choice.
                strValue(3) = cboUnit.Tag
                ' "#,##0.00" gives two decimals with group separators, e.g. 1234.5 becomes
                ' "1,234.50".
                strValue(4) = dblMin.ToString("#,##0.00")
                strValue(5) = dblMax.ToString("#,##0.00")
                strValue(6) = dblSuggest.ToString("#,##0.00")

                itmNutrient = New ListViewItem(strValue)
                .Items.Add(itmNutrient)
                .ListViewItemSorter = ColSort
                .Refresh()
            End With


        End If

        ActionFlag_RN = String.Empty
        CommandShow(True)
        RN_ControlStatus(False)

        ' Edit is disabled because nothing is loaded in the cleared editor.
        cmdEdit.Enabled = False
        ClearNutrientData()
        lsvReqNutrient.Enabled = True

        AutoAddNutrient = False

    End Sub
    Private Sub RN_ControlStatus(ByVal blnStatus As Boolean)
        txtNutrientID.Enabled = blnStatus
        cboUnit.Enabled = blnStatus
        txtMin.Enabled = blnStatus
        txtMax.Enabled = blnStatus
        txtSuggest.Enabled = blnStatus
        cmdNutrientList.Enabled = blnStatus

    End Sub
    ''' <summary>
    ''' Enables or disables all four editor buttons together, whereas CommandShow changes which ones
    ''' are visible.
    ''' </summary>
    Private Sub CommandStatus(ByVal blnStatus As Boolean)
        cmdAdd.Enabled = blnStatus
        cmdEdit.Enabled = blnStatus
        cmdSave.Enabled = blnStatus
        cmdCancel.Enabled = blnStatus
    End Sub
    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        CancelAddEditNutrient()
    End Sub

    Private Sub cmdEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEdit.Click
        EditNutrient()
    End Sub

    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        AddNutrient2Table()

    End Sub
    ''' <summary>
    ''' Copies the selected row's seven columns into the editor: 0 ID, 1 order number, 2 name, 3
    ''' unit, 4 min, 5 max, 6 suggested. Tag copies of the unit and values are kept so
    ''' CancelAddEditNutrient can restore the row.
    ''' </summary>
    Private Sub GetNutrient2Control()
        If lsvReqNutrient.SelectedItems.Count = 0 Then Exit Sub

        With lsvReqNutrient.SelectedItems(0)
            txtNutrientID.Text = .SubItems(0).Text
            txtNutrientID.Tag = .SubItems(1).Text
            lblNutrientName.Text = .SubItems(2).Text

            cboUnit.Text = .SubItems(3).Text
            cboUnit.Tag = .SubItems(3).Text


            txtMin.Text = .SubItems(4).Text
            txtMin.Tag = .SubItems(4).Text
            txtMax.Text = .SubItems(5).Text
            txtMax.Tag = .SubItems(5).Text
            txtSuggest.Text = .SubItems(6).Text
            txtSuggest.Tag = .SubItems(6).Text
        End With
    End Sub

    ''' <summary>
    ''' Edit becomes available only while the requirement itself is in add or edit mode.
    ''' </summary>
    Private Sub lsvReqNutrient_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lsvReqNutrient.Click
        GetNutrient2Control()

        If ActionFlag = "Add" OrElse ActionFlag = "Edit" Then
            cmdEdit.Enabled = True
        End If

    End Sub
    ''' <summary>
    ''' Fetches IDs of nutrients flagged IsDefault into "DefNutID". Later calls return at once while
    ''' IsFindDefaultNut is True. Total_Default_NutID is updated only when at least one row came
    ''' back.
    ''' </summary>
    Private Sub Find_Default_NutID()
        Dim strSQL As String
        Dim intNum As Integer

        strSQL = String.Empty

        If IsFindDefaultNut = True Then
            Exit Sub

        End If


        ' Concatenating the Boolean True yields the text "True", so the query reads WHERE
        ' IsDefault = True.
        strSQL = "SELECT ID FROM Nutrient WHERE IsDefault = " & True

        With ReqConnect
            If .State = ConnectionState.Open Then .Close()
            .ConnectionString = strConn
            .Open()
        End With

        ReqDataAdapter = New OleDbDataAdapter(strSQL, ReqConnect)
        ' The table is Nothing before the first Fill; afterwards it is cleared so a repeat lookup
        ' doesn't add to old rows.
        If ReqDataSet.Tables("DefNutID") IsNot Nothing Then ReqDataSet.Tables("DefNutID").Clear()
        ReqDataAdapter.Fill(ReqDataSet, "DefNutID")


        intNum = ReqDataSet.Tables("DefNutID").Rows.Count

        If intNum = 0 Then
            IsFindDefaultNut = False

        Else
            IsFindDefaultNut = True
            Total_Default_NutID = intNum

        End If


    End Sub
    ''' <summary>
    ''' Replaces this requirement's rows in ReqNut with the list's contents and returns True on
    ''' success. It backs the old rows up to ReqNut_Temp, deletes them, then inserts one row per
    ''' list item. On an error it shows the message, removes partial inserts and copies the backup
    ''' back. Finally empties ReqNut_Temp and closes the connection.
    ''' </summary>
    Private Function SaveNutrient() As Boolean
        Dim cmdSave As OleDb.OleDbCommand = New OleDb.OleDbCommand
        Dim intI As Integer

        Dim blnStatus As Boolean
        Dim blnCopied As Boolean

        Dim strSQL As String
        Try

            ' A non-numeric lblID makes CLng throw here, before blnCopied is set, so the Catch
            ' skips its delete step.
            strSQL = "INSERT INTO ReqNut_Temp SELECT * FROM ReqNut WHERE ReqID = " & CLng(lblID.Text).ToString

            With ReqConnect
                If .State = ConnectionState.Open Then .Close()
                .ConnectionString = strConn
                .Open()
            End With

            With cmdSave
                .CommandType = CommandType.Text
                .CommandText = strSQL
                .Connection = ReqConnect
                .ExecuteNonQuery()
            End With

            ' From here on, a failure must delete any partial inserts before the backup is
            ' restored.
            blnCopied = True

            strSQL = "DELETE FROM ReqNut WHERE ReqID = " & CLng(lblID.Text).ToString

            With cmdSave
                .CommandType = CommandType.Text
                .CommandText = strSQL
                .Connection = ReqConnect
                .ExecuteNonQuery()
            End With


            ' OrderID follows list position, e.g. the third item gets 3. Column 0 supplies NutID,
            ' and columns 4 to 6 supply Min_Value, Max_Value and Ana_Value.
            For intI = 0 To lsvReqNutrient.Items.Count - 1

                strSQL = "INSERT INTO ReqNut(OrderID, ReqID, NutID, Min_Value, Max_Value, Ana_Value)" + _
                         " VALUES (" + (intI + 1).ToString + ", " + _
                         CLng(lblID.Text).ToString + ", " + _
                         CLng(lsvReqNutrient.Items(intI).SubItems(0).Text).ToString + ", " + _
                         CheckTextValue(lsvReqNutrient.Items(intI).SubItems(4).Text, GetType(Double), "0.0").ToString + ", " + _
                         CheckTextValue(lsvReqNutrient.Items(intI).SubItems(5).Text, GetType(Double), "0.0").ToString + ", " + _
                         CheckTextValue(lsvReqNutrient.Items(intI).SubItems(6).Text, GetType(Double), "0.0").ToString + ")"


                With cmdSave
                    .CommandText = strSQL
                    .ExecuteNonQuery()

                End With
            Next

            blnStatus = True


        Catch ex As Exception
            MessageBox.Show(MyResMgr.GetString("MsgSaveError") & ex.Message, MyResMgr.GetString("MsgCaption"), MessageBoxButtons.OK, MessageBoxIcon.Error)

            If blnCopied Then
                strSQL = "DELETE FROM ReqNut WHERE ReqID = " & CLng(lblID.Text).ToString

                With cmdSave
                    .CommandType = CommandType.Text
                    .CommandText = strSQL
                    .Connection = ReqConnect
                    .ExecuteNonQuery()
                End With
            End If

            ' Copies back everything in ReqNut_Temp, relying on Finally having emptied that table
            ' after each earlier save so it holds only this save's backup.
            strSQL = "INSERT INTO ReqNut SELECT * FROM ReqNut_Temp"

            With cmdSave
                .CommandType = CommandType.Text
                .CommandText = strSQL
                .Connection = ReqConnect
                .ExecuteNonQuery()
            End With

            blnStatus = False

        Finally

            strSQL = "DELETE FROM ReqNut_Temp"

            With cmdSave
                .CommandType = CommandType.Text
                .CommandText = strSQL
                .Connection = ReqConnect
                .ExecuteNonQuery()
            End With


            ' Dispose and Close run whether or not the save succeeded.
            cmdSave.Dispose()
            ReqConnect.Close()

        End Try

        Return blnStatus

    End Function


    ''' <summary>
    ''' Each sort button passes a sort expression to Bind2List; a DESC suffix asks for descending
    ''' order.
    ''' </summary>
    Private Sub btnSortIDAsc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSortIDAsc.Click
        Bind2List("ID")
    End Sub

    Private Sub btnSortIDDes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSortIDDes.Click
        Bind2List("ID DESC")
    End Sub

    Private Sub btnSortAsc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSortAsc.Click
        Bind2List("Name")
    End Sub

    Private Sub btnSortDes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSortDes.Click
        Bind2List("Name DESC")
    End Sub


    ''' <summary>
    ''' After the user confirms, removes the selected row and renumbers column 1 so order numbers
    ''' stay gapless. For example, deleting the second of four rows turns 1,3,4 into 1,2,3. The
    ''' total label is then refreshed.
    ''' </summary>
    Private Sub DeleteNutrient()
        Dim intI As Integer

        If lsvReqNutrient.SelectedItems.Count <> 0 Then

            If _
               MessageBox.Show(MyResMgr.GetString("MsgDelIng") & lsvReqNutrient.SelectedItems(0).SubItems(2).Text, _
               MyResMgr.GetString("MsgCaption"), MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then

                lsvReqNutrient.SelectedItems(0).Remove()
                cmdEdit.Enabled = False
                ClearNutrientData()

                For intI = 0 To lsvReqNutrient.Items.Count - 1
                    lsvReqNutrient.Items(intI).SubItems(1).Text = CStr(intI + 1)
                Next

                lblTotalNut.Text = String.Format(MyResMgr.GetString("MsgTotalRec"), lsvReqNutrient.Items.Count)
            End If


        End If
    End Sub

    ''' <summary>
    ''' Shortcuts work only while the requirement is in add or edit mode: F4 or Enter edits, Insert
    ''' or keypad plus adds, and Delete or keypad minus deletes.
    ''' </summary>
    Private Sub lsvReqNutrient_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lsvReqNutrient.KeyDown

        If ActionFlag = "Add" OrElse ActionFlag = "Edit" Then

            Select Case e.KeyCode
                Case Keys.F4, Keys.Enter
                    If lsvReqNutrient.SelectedItems.Count > 0 Then EditNutrient()

                    'Edit data

                Case Keys.Add, Keys.Insert
                    AddNewNutrient()

                Case Keys.Delete, Keys.Subtract
                    'Delete Data

                    If lsvReqNutrient.Items.Count > 0 Then DeleteNutrient()

            End Select
        End If
    End Sub

    ''' <summary>
    ''' On leaving the box, the text is reformatted to the two-decimal form the list uses.
    ''' </summary>
    Private Sub txtMax_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMax.LostFocus
        txtMax.Text = ReturnStringValue(txtMax.Text, GetType(Double), "#,##0.00", "")
    End Sub

    ''' <summary>
    ''' Blocks leaving Max when both bounds are positive and Min exceeds Max, e.g. Min 10 with Max
    ''' 5. A zero or empty value counts as no bound, so Max 0 with Min 10 passes. The check applies
    ''' only while a row is open in the editor.
    ''' </summary>
    Private Sub txtMax_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtMax.Validating
        Dim dblMin, dblMax As Double

        dblMin = CheckTextValue(txtMin.Text, GetType(Double), "0.0")
        dblMax = CheckTextValue(txtMax.Text, GetType(Double), "0.0")

        If ActionFlag_RN <> String.Empty Then

            If dblMin > 0 AndAlso dblMax > 0 AndAlso dblMin > dblMax Then
                MessageBox.Show(MyResMgr.GetString("MsgMaxMinReq"), MyResMgr.GetString("MsgCaption"), MessageBoxButtons.OK, MessageBoxIcon.Warning)
                e.Cancel = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Up sends Shift+Tab to move back a field; Down and Enter send Tab to move forward.
    ''' </summary>
    Private Sub TextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) _
        Handles txtMin.KeyDown, txtMax.KeyDown, txtName.KeyDown

        If ActionFlag = "Add" OrElse ActionFlag = "Edit" Then

            Select Case e.KeyCode
                Case Keys.Up : SendKeys.Send("+{Tab}")
                Case Keys.Down, Keys.Enter : SendKeys.Send("{Tab}")

            End Select

        End If
    End Sub

    ''' <summary>
    ''' Setting Handled discards the keystroke whenever ValidateNumeric rejects it.
    ''' </summary>
    Private Sub txtMax_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtMax.KeyPress
        If Not ValidateNumeric(Asc(e.KeyChar), txtMax.Text, False) Then e.Handled = True
    End Sub

    Private Sub txtMin_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtMin.KeyPress
        If Not ValidateNumeric(Asc(e.KeyChar), txtMin.Text, False) Then e.Handled = True
    End Sub

    Private Sub txtMin_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMin.LostFocus
        txtMin.Text = ReturnStringValue(txtMin.Text, GetType(Double), "#,##0.00", "")
    End Sub

    ''' <summary>
    ''' Only Max has to be positive here, so Min 10 with Max 5 is blocked while Min 10 with Max 0 is
    ''' allowed.
    ''' </summary>
    Private Sub txtMin_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtMin.Validating

        Dim dblMin, dblMax As Double

        dblMin = CheckTextValue(txtMin.Text, GetType(Double), "0.0")
        dblMax = CheckTextValue(txtMax.Text, GetType(Double), "0.0")

        If ActionFlag_RN <> String.Empty Then
            If dblMax > 0.0 AndAlso dblMin > dblMax Then
                MessageBox.Show(MyResMgr.GetString("MsgReqMinMax"), MyResMgr.GetString("MsgCaption"), MessageBoxButtons.OK, MessageBoxIcon.Warning)
                e.Cancel = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' In the last value box, Enter commits the row through AddNutrient2Table instead of tabbing
    ''' on.
    ''' </summary>
    Private Sub txtSuggest_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtSuggest.KeyDown

        If ActionFlag = "Add" OrElse ActionFlag = "Edit" Then

            Select Case e.KeyCode
                Case Keys.Up : SendKeys.Send("+{Tab}")
                Case Keys.Enter : AddNutrient2Table()

            End Select

        End If
    End Sub

    Private Sub txtSuggest_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtSuggest.KeyPress
        If Not ValidateNumeric(Asc(e.KeyChar), txtSuggest.Text, False) Then e.Handled = True

    End Sub

    Private Sub txtSuggest_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSuggest.LostFocus
        txtSuggest.Text = ReturnStringValue(txtSuggest.Text, GetType(Double), "#,##0.00", "")


    End Sub

    Private Sub txtName_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtName.GotFocus
        txtName.SelectAll()

    End Sub

    Private Sub cboUnit_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboUnit.KeyDown

        If ActionFlag = "Add" OrElse ActionFlag = "Edit" Then

            If e.KeyCode = Keys.Enter Then SendKeys.Send("{Tab}")

        End If
    End Sub

    ''' <summary>
    ''' Right-click opens the context menu at the cursor, only in add or edit mode. Over empty
    ''' space, Edit and Delete are disabled. Over a row, that row is selected and loaded into the
    ''' editor first, so the menu actions work on it.
    ''' </summary>
    Private Sub lsvReqNutrient_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lsvReqNutrient.MouseUp
        Dim PopupMenuPoint As Drawing.Point


        Select Case e.Button
            Case MouseButtons.Right

                If ActionFlag = "Add" OrElse ActionFlag = "Edit" Then

                    PopupMenuPoint.X = e.X
                    PopupMenuPoint.Y = e.Y

                    If lsvReqNutrient.GetItemAt(e.X, e.Y) Is Nothing Then
                        cmnReqNutEdit.Enabled = False
                        cmnReqNutDelete.Enabled = False
                        cmnRequirement.Show(Me.lsvReqNutrient, PopupMenuPoint)

                    Else
                        lsvReqNutrient.GetItemAt(e.X, e.Y).Selected = True
                        GetNutrient2Control()
                        cmnReqNutEdit.Enabled = True
                        cmnReqNutDelete.Enabled = True
                        cmnRequirement.Show(Me.lsvReqNutrient, PopupMenuPoint)
                    End If
                Else
                    sender = System.EventArgs.Empty

                End If
        End Select


    End Sub

    Private Sub cmnReqNutAdd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmnReqNutAdd.Click
        AddNewNutrient()

    End Sub

    Private Sub cmnReqNutDelete_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmnReqNutDelete.Click
        DeleteNutrient()

    End Sub

    Private Sub cmnReqNutEdit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmnReqNutEdit.Click
        EditNutrient()

    End Sub

    ''' <summary>
    ''' Copies the row into the editor as GetNutrient2Control does, but enables Edit whatever
    ''' ActionFlag holds, unlike the Click handler.
    ''' </summary>
    Private Sub lsvReqNutrient_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lsvReqNutrient.SelectedIndexChanged
        If lsvReqNutrient.SelectedItems.Count = 0 Then Exit Sub

        With lsvReqNutrient.SelectedItems(0)
            txtNutrientID.Text = .SubItems(0).Text
            txtNutrientID.Tag = .SubItems(1).Text
            lblNutrientName.Text = .SubItems(2).Text

            cboUnit.Text = .SubItems(3).Text
            cboUnit.Tag = .SubItems(3).Text


            txtMin.Text = .SubItems(4).Text
            txtMin.Tag = .SubItems(4).Text
            txtMax.Text = .SubItems(5).Text
            txtMax.Tag = .SubItems(5).Text
            txtSuggest.Text = .SubItems(6).Text
            txtSuggest.Tag = .SubItems(6).Text
        End With

        cmdEdit.Enabled = True

    End Sub

    ''' <summary>
    ''' Double-clicking a requirement in the list opens it through EditData.
    ''' </summary>
    Private Sub lstRequirement_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstRequirement.DoubleClick
        EditData()

    End Sub

End Class
