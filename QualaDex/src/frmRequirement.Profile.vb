' Lists requirements from an OLE DB database, shows the nutrient limits of the selected one, and
' lets the user add or edit a requirement's name, note and nutrient rows. Load runs Bind2List,
' which fills the "ReqList" table and binds it to lstRequirement; choosing an entry runs
' PutData2Control, which reads the header and then ShowNutrient, which fills lsvReqNutrient. Two
' string flags steer the form: ActionFlag for the requirement being added or edited and
' ActionFlag_RN for the nutrient row being edited. ShowNutrient, SaveAddEdit and Bind2List share
' ReqConnect, ReqDataAdapter and ReqDataSet, while PutData2Control and FindNutrientName open their
' own local connections. Closing is always routed through a Timer2 fade-out.
Imports System.Data.OleDb
Imports System.Resources

Partial Public Class frmRequirement
   Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

#End Region


   '0 = show
   '1 = select requirement



   Private Sub frmRequirement_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

      ' The wait cursor covers the database work done by Bind2List.
      Cursor.Current = Cursors.WaitCursor

      ' Bind2List must run first because it creates ReqDataAdapter, and ShowNutrient later reuses
      ' that adapter by replacing its select text.
      Bind2List()
      ' Adds the seven columns whose order matches the seven-element arrays built in ShowNutrient
      ' and AddNutrient2Table; calling it again would duplicate them.
      FormatListView()
      AddUnitCombo()

      'Default Control
      txtName.Enabled = False
      txtNote.Enabled = False

      ButtonShow(True)
      RN_ControlStatus(False)
      CommandShow(True)

      cboUnit.SelectedIndex = -1
      ' InitOption 0 is browse mode, where Edit waits for a selection; any other value is select
      ' mode, where btnAdd is relabelled as the select button.
      If InitOption = 0 Then
         btnEdit.Enabled = False

      Else
         btnAdd.Text = MyResMgr.GetString("MsgSelect")

      End If
      Cursor.Current = Cursors.Default


   End Sub

   ''' <summary>
   ''' Fade-in: each tick adds 0.1 opacity, so from 0 it takes ten ticks to reach 1, and then the
   ''' timer stops.
   ''' </summary>
   Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick


      Me.Opacity = Me.Opacity + 0.1

      If Me.Opacity >= 1 Then
         Timer1.Enabled = False
      End If

   End Sub

   ''' <summary>
   ''' Fade-out: each tick removes 0.3 opacity. A Form clamps a negative opacity to 0, so from 1.0
   ''' the steps are 0.7, 0.4, 0.1 and then 0, and the form closes on the fourth tick.
   ''' </summary>
   Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick

      Me.Opacity = Me.Opacity - 0.3

      If Me.Opacity = 0 Then
         ' Set before Close so the Closing handler lets this second close request through.
         ToClose = True
         Me.Close()
         Cursor.Current = Cursors.Default
      End If

   End Sub

   ''' <summary>
   ''' The first close request is cancelled and starts the fade-out, and Timer2 closes the form once
   ''' it is invisible. btnClose and Escape both pass through here.
   ''' </summary>
   Private Sub frmRequirement_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing

      If ToClose = False Then
         e.Cancel = True
         Timer2.Enabled = True
      End If
   End Sub

   Private Sub frmRequirement_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

      ' Key handling has a fixed precedence: nutrient-row editing first, then requirement editing,
      ' then browse. F2 therefore adds a row in the first case and saves the whole requirement in
      ' the second.
      If ActionFlag_RN = "Add" OrElse ActionFlag_RN = "Edit" Then

         Select Case e.KeyCode

            Case Keys.Escape
               CancelAddEditNutrient()

            Case Keys.F2
               AddNutrient2Table()

            Case Keys.F5
               NutrientList()

         End Select

      ElseIf ActionFlag = "Add" OrElse ActionFlag = "Edit" Then

         Select Case e.KeyCode

            Case Keys.Escape
               CancelAddEdit()

            Case Keys.F2
               SaveAddEdit()

            ' Both Insert and the numeric-pad plus key start a new nutrient row.
            Case Keys.Insert, Keys.Add
               AddNewNutrient()

         End Select

      Else
         Select Case e.KeyCode

            Case Keys.F3
               AddNewData()

            Case Keys.F4
               ' F4 edits only when a requirement is loaded, which PutData2Control shows by
               ' filling lblID.
               If lblID.Text <> String.Empty Then
                  EditData()
               End If

            Case Keys.Escape
               Me.Close()

         End Select
      End If

   End Sub

   ''' <summary>
   ''' Loads the nutrient rows of the requirement whose ID is in lblID into the "ReqNutrient" table
   ''' and the list view, ordered by OrderID, and returns early when no requirement is shown.
   ''' </summary>
   Private Sub ShowNutrient()

      Dim strSql As String = String.Empty
      Dim i As Integer

      If lblID.Text = String.Empty Then
         Exit Sub
      End If

      ' The aliases [Nut Name] and [Unit Name] are the column names read back from each row below.
      strSql = "SELECT Nutrient.ID, Nutrient.Name AS [Nut Name], Unit.Name AS [Unit Name], " & _
            "ReqNut.OrderID, ReqNut.Min_Value, ReqNut.Max_Value, ReqNut.Ana_Value FROM " & _
            "Unit INNER JOIN (Nutrient INNER JOIN (Requirement INNER JOIN ReqNut " & _
            "ON Requirement.ID = ReqNut.ReqID) ON Nutrient.ID = ReqNut.NutID) " & _
            "ON Unit.ID = Nutrient.UnitID WHERE (Requirement.ID = " & lblID.Text & ") " & _
            "ORDER BY OrderID"

      With ReqConnect
         If .State = ConnectionState.Open Then .Close()
         .ConnectionString = strConn
         .Open()
      End With

      'Clear Before Add
      If IsFindReqNutrient = True Then
         ' Fill appends to an existing table, so rows from the previously shown requirement are
         ' cleared first; IsFindReqNutrient records that the table was filled before.
         ReqDataSet.Tables("ReqNutrient").Clear()
         lsvReqNutrient.Items.Clear()
      End If

      'Add Value
      ReqDataAdapter.SelectCommand.CommandText = strSql
      ReqDataAdapter.Fill(ReqDataSet, "ReqNutrient")

      Dim intTotalRec As Integer = ReqDataSet.Tables("ReqNutrient").Rows.Count

      lblTotalNut.Text = String.Format(MyResMgr.GetString("MsgTotalRec"), intTotalRec)

      If intTotalRec <> 0 Then

         Dim dblMinValue As Double
         Dim dblMaxValue As Double
         Dim dblAnaValue As Double
         Dim aryItem(6) As String
         Dim lvwItem As ListViewItem

         Dim aryListItem() As String
         Dim lngNutID As Long
         Dim lngOrder As Long

         IsFindReqNutrient = True
         For i = 0 To intTotalRec - 1

            ' Null limits become -1 before being formatted.
            dblMinValue = DBUtil.Null_Double(ReqDataSet.Tables("ReqNutrient").Rows(i).Item("Min_Value"), -1)
            dblMaxValue = DBUtil.Null_Double(ReqDataSet.Tables("ReqNutrient").Rows(i).Item("Max_Value"), -1)
            dblAnaValue = DBUtil.Null_Double(ReqDataSet.Tables("ReqNutrient").Rows(i).Item("Ana_Value"), -1)

            lngNutID = DBUtil.Null_Long(ReqDataSet.Tables("ReqNutrient").Rows(i).Item("ID"), -1)
            lngOrder = DBUtil.Null_Long(ReqDataSet.Tables("ReqNutrient").Rows(i).Item("OrderID"), -1)

            ' The field order matches FormatListView: nutrient ID in the hidden column 0, then
            ' order, name, unit, minimum, maximum and suggested value (Ana_Value).
            aryItem = New String() {lngNutID.ToString, _
               lngOrder.ToString, _
               DBUtil.Null_String(ReqDataSet.Tables("ReqNutrient").Rows(i).Item("Nut Name"), ""), _
               DBUtil.Null_String(ReqDataSet.Tables("ReqNutrient").Rows(i).Item("Unit Name"), ""), _
               ReturnStringValue(dblMinValue, GetType(Double), "#,##0.00", ""), _
               ReturnStringValue(dblMaxValue, GetType(Double), "#,##0.00", ""), _
               ReturnStringValue(dblAnaValue, GetType(Double), "#,##0.00", "")}

            aryListItem = aryItem

            lvwItem = New ListViewItem(aryListItem)
            lsvReqNutrient.Items.Add(lvwItem)

         Next

      Else
         ' When there are no rows the flag is reset, so the next call skips the clear.
         IsFindReqNutrient = False
         lsvReqNutrient.Items.Clear()

      End If

   End Sub

   Private Sub cmdNutrientList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNutrientList.Click

      ' Works only while a nutrient row is being added or edited, the same condition as F5.
      If ActionFlag_RN = "Add" OrElse ActionFlag_RN = "Edit" Then
         NutrientList()
      End If

   End Sub

   Private Sub NutrientList()
      ' Opens frmNutrient with argument 2 as a modal dialog, then sends focus to the minimum field
      ' once it closes.
      Dim frmNut As New frmNutrient(2)
      frmNut.ShowDialog(Me)
      txtMin.Focus()

      frmNut = Nothing
   End Sub

   Private Sub txtNutrientID_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtNutrientID.KeyDown

      If e.KeyCode = Keys.Enter Then
         FindNutrientName()
      End If

   End Sub

   Private Sub txtNutrientID_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtNutrientID.KeyPress

      ' Typed input is limited to 0 to 9 and Backspace, since FindNutrientName converts the text with CLng.
      If (e.KeyChar < "0" OrElse e.KeyChar > "9") AndAlso e.KeyChar <> ControlChars.Back Then
         e.Handled = True
      End If

   End Sub

   Private Sub txtNutrientID_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNutrientID.LostFocus

      ' FindNutrientName moves focus to txtMin after Enter, which raises this event and repeats
      ' the lookup.
      FindNutrientName()

   End Sub

   Private Sub cmdAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAdd.Click
      AddNewNutrient()
   End Sub

   ''' <summary>
   ''' Appends the nutrient row being edited to the list view, then either loads the next default
   ''' nutrient or ends row editing.
   ''' </summary>
   Private Sub AddNutrient2Table()

      ' lblNutrientName is filled only by a successful FindNutrientName, so an empty label means
      ' the ID was never resolved.
      If txtNutrientID.Text = String.Empty OrElse lblNutrientName.Text = String.Empty Then
         txtNutrientID.Focus()
         Exit Sub
      End If

      Dim i As Integer
      Dim aryItem() As String
      Dim h As ListViewItem
      Dim prevItemOrder As String = String.Empty
      Dim prevItemValue As String = String.Empty

      'Check Redundant Nutrient
      For i = 0 To lsvReqNutrient.Items.Count - 1
         ' Compares against column 0, which holds the nutrient ID, so a nutrient can appear only
         ' once per requirement.
         prevItemOrder = lsvReqNutrient.Items(i).SubItems(0).Text
         If txtNutrientID.Text = prevItemOrder Then
            MessageBox.Show(MyResMgr.GetString("MsgRedundantNut"), MyResMgr.GetString("MsgCaption"), MessageBoxButtons.OK, MessageBoxIcon.Information)
            txtNutrientID.Focus()
            txtNutrientID.SelectAll()
            Exit Sub
         End If
      Next

      'Add Row
      Dim itmc As New cListViewSorter(1, cListViewSorter.EnumSortOrder.Ascending)

      ' Reformats the three values to two decimals with thousands separators, the same format
      ' ShowNutrient uses.
      txtMin.Text = ReturnStringValue(txtMin.Text, GetType(Double), "#,##0.00", "")
      txtMax.Text = ReturnStringValue(txtMax.Text, GetType(Double), "#,##0.00", "")
      txtSuggest.Text = ReturnStringValue(txtSuggest.Text, GetType(Double), "#,##0.00", "")

      ' txtNutrientID.Tag carries the row's order number, set below to the row count plus one, so
      ' with three rows the next row gets order 4.
      aryItem = New String() {txtNutrientID.Text, CStr(txtNutrientID.Tag), lblNutrientName.Text, cboUnit.Text, txtMin.Text, txtMax.Text, txtSuggest.Text}

      h = New ListViewItem(aryItem)
      With lsvReqNutrient
         .Items.Add(h)

         ' Assigns a cListViewSorter built for column 1 in ascending order, then refreshes the
         ' list.
         .ListViewItemSorter = itmc
         .Refresh()

         lblTotalNut.Text = String.Format(MyResMgr.GetString("MsgTotalRed"), .Items.Count)

      End With

      ClearNutrientData()

      ' In auto-add mode Curr_Defualt_NutID indexes the "DefNutID" table, so each save loads the
      ' next default nutrient. With three defaults the index moves 0 to 1, then 1 to 2, and at 2
      ' it stops.
      If AutoAddNutrient = True AndAlso Curr_Defualt_NutID < Total_Default_NutID - 1 Then

         txtNutrientID.Tag = lsvReqNutrient.Items.Count + 1
         Curr_Defualt_NutID += 1
         txtNutrientID.Text = DBUtil.Null_String(ReqDataSet.Tables("DefNutID").Rows(Curr_Defualt_NutID).Item("ID"), "")
         FindNutrientName()

      Else
         ' In row edit mode a single save ends the edit and re-enables the list view.
         If ActionFlag_RN = "Edit" Then
            CommandShow(True)
            RN_ControlStatus(False)
            cmdEdit.Enabled = False
            lsvReqNutrient.Enabled = True
            ActionFlag_RN = String.Empty
         End If

         txtNutrientID.Tag = lsvReqNutrient.Items.Count + 1
         txtNutrientID.Focus()
      End If

   End Sub

   ''' <summary>
   ''' Switches to requirement edit mode and keeps the displayed nutrient rows, locking the
   ''' requirement list until Save or Cancel.
   ''' </summary>
   Private Sub EditData()

      ActionFlag = "Edit"
      txtName.Enabled = True
      txtNote.Enabled = True
      ButtonShow(False)
      CommandShow(True)
      CommandStatus(True)
      cmdEdit.Enabled = False
      lstRequirement.Enabled = False

      IsFindDefaultNut = True

      txtName.Focus()
      txtName.SelectAll()

   End Sub

   ''' <summary>
   ''' Clears the form for a new requirement and reserves its ID through AutoGenID; SaveAddEdit
   ''' later inserts that ID.
   ''' </summary>
   Private Sub AddNewData()

      ActionFlag = "Add"
      txtName.Enabled = True
      txtNote.Enabled = True
      ButtonShow(False)
      ClearData()
      CommandStatus(True)
      CommandShow(True)
      cmdEdit.Enabled = False
      ClearNutrientData()
      lstRequirement.Enabled = False
      lblID.Text = AutoGenID("Requirement").ToString

      IsFindDefaultNut = False

      Dim i As Integer

      ' Rows already on screen can be kept as a template. Yes blanks the minimum, maximum and
      ' suggested values (columns 4 to 6) but keeps the nutrients and their order.
      If lsvReqNutrient.Items.Count <> 0 Then
         If MessageBox.Show(MyResMgr.GetString("MsgOldNut"), MyResMgr.GetString("MsgCaption"), MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.No Then
            lsvReqNutrient.Items.Clear()
         Else
            For i = 0 To lsvReqNutrient.Items.Count - 1
               lsvReqNutrient.Items(i).SubItems(4).Text = String.Empty
               lsvReqNutrient.Items(i).SubItems(5).Text = String.Empty
               lsvReqNutrient.Items(i).SubItems(6).Text = String.Empty

            Next
            IsFindDefaultNut = True
         End If
      End If

      txtName.Focus()

   End Sub

   ''' <summary>
   ''' Writes the requirement header inside a transaction, commits it, and then saves the nutrient
   ''' rows through SaveNutrient. The form returns to browse mode only when SaveNutrient reports
   ''' success.
   ''' </summary>
   Private Sub SaveAddEdit()

      Dim cmd As OleDbCommand
      Dim sqlTran As OleDbTransaction
      Dim strSql As String = String.Empty

      If txtName.Text = String.Empty Then
         MessageBox.Show(MyResMgr.GetString("MsgReqName"), MyResMgr.GetString("MsgCaption"), MessageBoxButtons.OK, MessageBoxIcon.Warning)
         txtName.Focus()
         Exit Sub

      End If


      Try

         If ActionFlag = "Add" Then

            ' Format "s" gives yyyy-MM-ddTHH:mm:ss; replacing T with a space and wrapping the
            ' value in # makes an Access date literal.
            strSql = "INSERT INTO Requirement (ID, CreatedOn, UpdatedOn) " & _
            "VALUES (" & lblID.Text & ", #" & Now.ToString("s").Replace("T", " ") & _
            "#, #" & Now.ToString("s").Replace("T", " ") & "#) "


         ElseIf ActionFlag = "Edit" Then

            strSql = "UPDATE Requirement SET UpdatedOn = #" & Now.ToString("s").Replace("T", " ") & _
            "# WHERE (ID = " & lblID.Text & ")"
         End If

         With ReqConnect
            If .State = ConnectionState.Open Then .Close()
            .ConnectionString = strConn
            .Open()
         End With

         cmd = ReqConnect.CreateCommand
         sqlTran = ReqConnect.BeginTransaction

         With cmd
            .Connection = ReqConnect
            .Transaction = sqlTran
            .CommandType = CommandType.Text

            'Update/Insert Requirement
            .CommandText = strSql
            .ExecuteNonQuery()

            'Update Requirement Name and RemarkParameter
            .Parameters.Add("RequirementName", txtName.Text)
            .Parameters.Add("RequirementDescription", txtNote.Text)
            .Parameters.Add("RequirementID", lblID.Text)
            .CommandType = CommandType.StoredProcedure
            .CommandText = "QryUpdateRequirementNameDescription"
            .ExecuteNonQuery()

         End With

         ' SaveNutrient runs after this commit, so the header stays saved whatever SaveNutrient
         ' returns.
         sqlTran.Commit()


         'Update/Insert Requirement Nutrient
         If SaveNutrient() Then
            MessageBox.Show(MyResMgr.GetString("MsgSaveSuccess"), MyResMgr.GetString("MsgCaption"), MessageBoxButtons.OK, MessageBoxIcon.Information)
            ButtonShow(True)
            txtName.Enabled = False
            txtNote.Enabled = False
            btnEdit.Enabled = False
            ClearData()
            CommandShow(True)
            CommandStatus(False)
            RN_ControlStatus(False)
            ClearNutrientData()
            lsvReqNutrient.Items.Clear()
            ActionFlag = String.Empty
            ActionFlag_RN = String.Empty
            lstRequirement.Enabled = True
            Bind2List()
         End If

      Catch ex As Exception
         ' The rollback has its own Try because sqlTran is Nothing if the failure came before
         ' BeginTransaction; any rollback error is ignored so the original message is shown.
         Try
            sqlTran.Rollback()
         Catch exRollback As Exception
         End Try

         MessageBox.Show(MyResMgr.GetString("MsgSaveError") & ex.Message, MyResMgr.GetString("MsgCaption"), MessageBoxButtons.OK, MessageBoxIcon.Error)

      End Try

   End Sub

   Private Sub CancelAddEdit()

      Dim strMsg As String

      strMsg = "คุณต้องการยกเลิกการเพิ่ม/แก้ไขข้อมูลจริงหรือคะ?"
      ' Yes returns the form to browse mode and discards unsaved changes; No keeps editing with
      ' the name selected.
      If MessageBox.Show(MyResMgr.GetString("MsgCancelAddEdit"), MyResMgr.GetString("MsgCaption"), MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
         ButtonShow(True)
         txtName.Enabled = False
         txtNote.Enabled = False
         btnEdit.Enabled = False
         ClearData()
         CommandShow(True)
         CommandStatus(False)
         RN_ControlStatus(False)
         ClearNutrientData()
         lsvReqNutrient.Items.Clear()
         lsvReqNutrient.Enabled = True
         ActionFlag = String.Empty
         lstRequirement.Enabled = True
      Else
         txtName.Focus()
         txtName.SelectAll()
      End If

   End Sub

   ''' <summary>
   ''' Loads the selected requirement's ID, name and description with a parameterized query on a
   ''' local connection, then fills its nutrient rows through ShowNutrient.
   ''' </summary>
   Private Sub PutData2Control()

      Cursor.Current = Cursors.WaitCursor

      Dim strSql As String = String.Empty
      Dim ReqConnect As New OleDbConnection
      Dim ReqCommand As New OleDbCommand
      Dim ReqReader As OleDbDataReader
      Dim i As Integer = 0

      If lstRequirement.SelectedValue Is Nothing Then
         Exit Sub
      End If

      txtName.Enabled = False
      txtNote.Enabled = False

      RN_ControlStatus(False)
      ClearNutrientData()

      btnEdit.Enabled = True

      strSql = "SELECT * FROM Requirement WHERE ID = ?"

      With ReqConnect
         If .State = ConnectionState.Open Then .Close()
         .ConnectionString = strConn
         .Open()
      End With

      Try

         With ReqCommand
            .CommandType = CommandType.Text
            .CommandText = strSql
            .Parameters.AddWithValue("ReqID", lstRequirement.SelectedValue)
            .Connection = ReqConnect

            ReqReader = .ExecuteReader

            ' If no row matches, Read returns False and the Item access throws, which the Catch
            ' reports as MsgCannotFind.
            ReqReader.Read()

            lblID.Text = DBUtil.Null_String(ReqReader.Item("ID"), "")
            txtName.Text = DBUtil.Null_String(ReqReader.Item("Name"), "")
            txtNote.Text = DBUtil.Null_String(ReqReader.Item("Description"), "")

            btnEdit.Enabled = True

            ClearNutrientData()
            ShowNutrient()


         End With

      Catch ex As Exception
         MessageBox.Show(MyResMgr.GetString("MsgCannotFind") & ex.Message, MyResMgr.GetString("MsgCaption"), MessageBoxButtons.OK, MessageBoxIcon.Warning)
         lsvReqNutrient.Items.Clear()

      End Try

      ' ReqReader is still Nothing if ExecuteReader threw, hence the check.
      If ReqReader IsNot Nothing Then ReqReader.Close()
      ReqConnect.Close()

      Cursor.Current = Cursors.Default


   End Sub
   ''' <summary>
   ''' Resets the header fields and the Nutrient_Order counter.
   ''' </summary>
   Private Sub ClearData()
      lblID.Text = String.Empty
      txtName.Text = String.Empty
      txtNote.Text = String.Empty
      Nutrient_Order = 0
   End Sub

   ''' <summary>
   ''' Looks up the typed nutrient ID, shows its name and unit, and moves to the minimum field. An
   ''' empty box does nothing.
   ''' </summary>
   Private Sub FindNutrientName()

      Dim strSql As String = String.Empty
      Dim ReqConnect As New OleDbConnection
      Dim ReqCommand As New OleDbCommand
      Dim ReqReader As OleDbDataReader
      Dim i As Integer = 0

      If txtNutrientID.Text = String.Empty Then
         Exit Sub
      End If

      strSql = "SELECT Nutrient.ID, Nutrient.Name AS [Nutrient Name], " & _
            "Unit.Name AS [Unit Name] FROM Unit INNER JOIN Nutrient ON Unit.ID = Nutrient.UnitID " & _
            "WHERE (Nutrient.ID = ?)"

      With ReqConnect
         If .State = ConnectionState.Open Then .Close()
         .ConnectionString = strConn
         .Open()
      End With

      Try
         With ReqCommand
            .CommandType = CommandType.Text
            .CommandText = strSql
            ' Pasted text can bypass the KeyPress filter, so CLng can fail here; that failure,
            ' like an ID that matches nothing, ends in the Catch below.
            .Parameters.AddWithValue("NutrientID", CLng(txtNutrientID.Text))
            .Connection = ReqConnect

            ReqReader = .ExecuteReader

            ReqReader.Read()

            ' The ID is written back from the database, so a typed "007" is shown as 7.
            txtNutrientID.Text = CStr(ReqReader.Item("ID"))
            lblNutrientName.Text = CStr(ReqReader.Item("Nutrient Name"))
            ' The unit shown here is the text AddNutrient2Table stores in column 3.
            cboUnit.Text = CStr(ReqReader.Item("Unit Name"))

            txtMin.Focus()
            txtMin.SelectAll()

         End With

      Catch ex As Exception
         MessageBox.Show(MyResMgr.GetString("MsgNutID"), MyResMgr.GetString("MsgCaption"), MessageBoxButtons.OK, MessageBoxIcon.Information)
         txtNutrientID.Focus()
         txtNutrientID.SelectAll()

      End Try

      If ReqReader IsNot Nothing Then ReqReader.Close()
      ReqConnect.Close()

   End Sub

   Private Sub lsvReqNutrient_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lsvReqNutrient.DoubleClick

      ' In browse mode a double-click starts requirement editing and then row editing.
      ' PerformClick does nothing when a button cannot be selected, so nothing happens until a
      ' requirement is loaded. In select mode it acts as the select button.
      If InitOption = 0 Then
         If lsvReqNutrient.SelectedItems.Count > 0 Then
            btnEdit.PerformClick()
            cmdEdit.PerformClick()
         End If
      Else
         btnAdd.PerformClick()
      End If

   End Sub

   ''' <summary>
   ''' Rebinds lstRequirement to all requirements, sorted by the given column name (Name by
   ''' default), and builds a new ReqDataAdapter on the shared connection.
   ''' </summary>
   Private Sub Bind2List(Optional ByVal strSort As String = "Name")

      Cursor.Current = Cursors.WaitCursor

      ButtonShow(True)
      btnEdit.Enabled = False
      ClearData()

      Dim i As Integer
      Dim strSql As String

      With ReqConnect
         If .State = ConnectionState.Open Then .Close()
         .ConnectionString = strConn
         .Open()
      End With

      'Clear Before Add
      If IsFindRequirement = True Then
         ' The table is cleared first so that refilling does not duplicate entries.
         ReqDataSet.Tables("ReqList").Clear()
      End If

      strSql = "SELECT * FROM Requirement ORDER BY " & strSort

      ReqDataAdapter = New OleDbDataAdapter(strSql, ReqConnect)
      ReqDataAdapter.Fill(ReqDataSet, "ReqList")
      i = ReqDataSet.Tables("ReqList").Rows.Count

      If i <> 0 Then
         IsFindRequirement = True
         With lstRequirement
            .DisplayMember = "Name"
            .ValueMember = "ID"
            .DataSource = ReqDataSet.Tables("ReqList")
            ' With no selection no requirement is loaded, so the header and nutrient list are
            ' cleared below.
            .SelectedIndex = -1
         End With
         lblTotalRec.Text = String.Format(MyResMgr.GetString("MsgTotalRec"), i)

         ClearData()
         lblTotalNut.Text = String.Empty
         lsvReqNutrient.Items.Clear()

      Else
         IsFindRequirement = False
         ' An empty table leaves the list unbound and only shows a message.
         MessageBox.Show(MyResMgr.GetString("MsgBlankData"), MyResMgr.GetString("MsgCaption"), MessageBoxButtons.OK, MessageBoxIcon.Information)
         Exit Sub
      End If

      Cursor.Current = Cursors.Default

   End Sub

   Private Sub btnClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.Click

      ' Releases the cached data and the shared connection; Close then goes through the fade-out
      ' in the Closing handler.
      ReqDataSet.Clear()
      ReqConnect.Close()
      Me.Close()

   End Sub

   ''' <summary>
   ''' True shows the browse buttons (Add, Close) and False shows Save and Cancel. btnEdit follows
   ''' the browse set in mode 0 and the editing set in select mode.
   ''' </summary>
   Private Sub ButtonShow(ByVal blnStatus As Boolean)

      btnAdd.Visible = blnStatus
      btnClose.Visible = blnStatus
      btnSave.Visible = Not blnStatus
      btnCancel.Visible = Not blnStatus

      If InitOption = 0 Then
         btnEdit.Visible = blnStatus
      Else
         btnEdit.Visible = Not blnStatus
      End If

   End Sub

   Private Sub FormatListView()

      'Set listview header
      With Me.lsvReqNutrient
         'Initial Header
         .Columns.Add(String.Empty, 0, HorizontalAlignment.Center)
         ' The zero-width first column keeps the nutrient ID as subitem 0 for lookups without
         ' showing it.
         .Columns.Add(MyResMgr.GetString("Number"), 45, HorizontalAlignment.Center)
         .Columns.Add(MyResMgr.GetString("NutName"), 150, HorizontalAlignment.Left)
         .Columns.Add(MyResMgr.GetString("Unit"), 70, HorizontalAlignment.Left)
         .Columns.Add(MyResMgr.GetString("MinLimit"), 65, HorizontalAlignment.Right)
         .Columns.Add(MyResMgr.GetString("MaxLimit"), 65, HorizontalAlignment.Right)
         .Columns.Add(MyResMgr.GetString("SuggestedValue"), 65, HorizontalAlignment.Right)

         .View = View.Details
         .GridLines = True

      End With

   End Sub
   Private Sub lstRequirement_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstRequirement.Click

      PutData2Control()

   End Sub

   ''' <summary>
   ''' Releasing an arrow key reloads the details, so keyboard moves through the list also update
   ''' the form.
   ''' </summary>
   Private Sub lstRequirement_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lstRequirement.KeyUp

      If e.KeyCode = Keys.Down OrElse e.KeyCode = Keys.Up Then
         PutData2Control()
      End If

   End Sub

   Private Sub btnEdit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnEdit.Click
      ' Only browse mode starts editing from this button.
      If InitOption = 0 Then
         EditData()
      End If

   End Sub
End Class
