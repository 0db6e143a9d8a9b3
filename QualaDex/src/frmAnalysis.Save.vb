' Saves the current analysis to the database from the analysis form and handles the form's delete
' and shortcut keys. SaveAnalysed checks the form, then inserts or updates the Analysis header row
' and sets its names through a stored query. It then calls SaveAnaIng and SaveAnaNut, which copy
' the ingredient and nutrient list views into the AnaIng and AnaNut tables. NewFormula chooses
' between insert and update in all three, and AnalyseID keys every row. Each step reopens and
' closes the shared Conn, and the header row is deleted again if a child save fails.
Imports System.Data.OleDb

Partial Public Class frmAnalysis
    Inherits System.Windows.Forms.Form

#Region "Declare Varibles"


#End Region

#Region "Save Analysing"

    Public Sub SaveAnalysed()
        'Return if analysis hasn't been done yet!
        Cursor.Current = Cursors.WaitCursor
        Dim Sql As String = String.Empty
        Dim cmd As New OleDbCommand
        Dim SqlSub As String = String.Empty

        ' Nothing is saved unless both list views hold at least one row.
        If IngredientCount = 0 Then Return
        If RequirementNutrientCount = 0 Then Return

        ' Saving is refused while the form is in its add or edit state, so only a finished
        ' ingredient list is stored.
        If ActionFlag = "Add" Then Return
        If ActionFlag = "Edit" Then Return

        If txtAnalyser.Text = String.Empty Then
            MessageBox.Show(AnaResMgr.GetString("MsgFormulator"), AnaResMgr.GetString("MsgCaption"), MessageBoxButtons.OK, MessageBoxIcon.Information)
            txtAnalyser.Focus()
            Return
        End If

        If txtCustomer.Text = String.Empty Then
            MessageBox.Show(AnaResMgr.GetString("MsgFarmName"), AnaResMgr.GetString("MsgCaption"), MessageBoxButtons.OK, MessageBoxIcon.Information)
            txtCustomer.Focus()
            Return
        End If

        If txtFormulaName.Text = String.Empty Then
            MessageBox.Show(AnaResMgr.GetString("MsgFormulaName"), AnaResMgr.GetString("MsgCaption"), MessageBoxButtons.OK, MessageBoxIcon.Information)
            txtFormulaName.Focus()
            Return
        End If

        ' A missing feed intake is only a warning. Answering Yes returns to the field, and No
        ' saves with the "0.0" fallback passed to CheckTextValue.
        If txtADFI.Text = String.Empty Then
            Dim dlg As DialogResult = MessageBox.Show(AnaResMgr.GetString("MsgFeedIntake"), AnaResMgr.GetString("MsgCaption"), MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If dlg = Windows.Forms.DialogResult.Yes Then
                txtADFI.Focus()
                Return
            End If
        End If

        ' The customer's key travels in Tag. A form with no chosen customer writes CustID as 0.
        If txtCustomer.Tag = Nothing Then txtCustomer.Tag = "0"

        Try
            ' NewFormula is True for a new analysis or after SaveAs, giving an INSERT with the
            ' AnalyseID already set. Otherwise the existing row with that ID is updated, and
            ' CreatedOn is left alone.
            If NewFormula = True Then
                ' Dates are written as Access date literals. Now.ToString("s") gives the sortable
                ' year-month-day, "T", time pattern, and replacing the T with a space gives a form
                ' that Jet parses between # signs.
                Sql = "INSERT INTO Analysis (ID, CustID, ReqID, ADFI, BatchSize, AveCost, CreatedOn, UpdatedOn) " & _
                      "VALUES (" & AnalyseID & ", " & txtCustomer.Tag & ", " & cboRequirement.SelectedValue & ", " & CheckTextValue(txtADFI.Text, GetType(Single), "0.0") & ", " & CheckTextValue(lblSumAmount.Text, GetType(Single), "0.0") & _
                      ", " & CheckTextValue(lblPrice.Text, GetType(Single), "0.0") & ", #" & Now.ToString("s").Replace("T", " ") & "#, #" & Now.ToString("s").Replace("T", " ") & "#)"
            Else
                Sql = "UPDATE Analysis SET CustID = " & txtCustomer.Tag & _
                      ", ReqID = " & cboRequirement.SelectedValue & _
                      ", ADFI = " & CheckTextValue(txtADFI.Text, GetType(Single), "0.0") & _
                      ", BatchSize = " & CheckTextValue(lblSumAmount.Text, GetType(Single), "0.0") & _
                      ", AveCost = " & CheckTextValue(lblPrice.Text, GetType(Single), "0.0") & _
                      ", UpdatedOn = #" & Now.ToString("s").Replace("T", " ") & "# WHERE (ID = " & AnalyseID & ")"
            End If

            With Conn
                ' Conn is shared with the other methods, so it is closed and reopened with strConn
                ' to start from a known state.
                If .State = ConnectionState.Open Then .Close()
                .ConnectionString = strConn
                .Open()
            End With

            With cmd
                .CommandType = CommandType.Text
                .CommandText = Sql
                .Connection = Conn
                .ExecuteNonQuery()

                ' The text SQL has already run here, so these parameters are used only by the
                ' stored query below. OleDb binds parameters by position, so this order must match
                ' the parameter order in QryUpdateAnalyseNameDescription.
                .Parameters.Add("Formula_Name", txtFormulaName.Text)
                .Parameters.Add("Customer_Name", txtCustomer.Text)
                .Parameters.Add("Analyser_Name", txtAnalyser.Text)
                .Parameters.Add("FormulaDescription", txtDescription.Text)
                .Parameters.Add("AnalysisID", AnalyseID)

                .CommandType = CommandType.StoredProcedure
                .CommandText = "QryUpdateAnalyseNameDescription"
                .ExecuteNonQuery()
            End With

            ' The ingredients are saved before the nutrients. Each helper returns False instead of
            ' throwing, so the cleanup below runs inside this Try.
            If SaveAnaIng() Then
                If SaveAnaNut() Then
                Else
                    MessageBox.Show(AnaResMgr.GetString("MsgSaveNutError"), AnaResMgr.GetString("MsgCaption"), MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Sql = "DELETE FROM AnaIng WHERE AnaID = " & AnalyseID

                    ' SaveAnaNut closes Conn in its Finally, so the connection has to be reopened
                    ' before the cleanup deletes.
                    If Conn.State <> ConnectionState.Open Then Conn.Open()

                    With cmd
                        .CommandType = CommandType.Text
                        ' The command still holds the five stored-query parameters, so they are
                        ' cleared before running plain DELETE statements.
                        .Parameters.Clear()
                        .CommandText = Sql
                        .ExecuteNonQuery()
                    End With

                    ' The AnaIng rows are removed first and then the header row, so no ingredient
                    ' rows are left pointing at a deleted analysis.
                    Sql = "DELETE FROM Analysis WHERE ID = " & AnalyseID

                    With cmd
                        .CommandText = Sql
                        .ExecuteNonQuery()
                    End With

                    Return
                End If
            Else
                MessageBox.Show(AnaResMgr.GetString("MsgSaveIngError"), AnaResMgr.GetString("MsgCaption"), MessageBoxButtons.OK, MessageBoxIcon.Error)
                ' Only the header row is deleted here, because SaveAnaIng failed before all of its
                ' rows were written.
                Sql = "DELETE FROM Analysis WHERE ID = " & AnalyseID

                If Conn.State <> ConnectionState.Open Then Conn.Open()

                With cmd
                    .CommandType = CommandType.Text
                    .Parameters.Clear()
                    .CommandText = Sql
                    .ExecuteNonQuery()
                End With
                Return
            End If

            MessageBox.Show(AnaResMgr.GetString("MsgSaveSuccess"), AnaResMgr.GetString("MsgCaption"), MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' Once saved, later saves take the UPDATE path and its delete-and-reinsert of the
            ' child rows.
            NewFormula = False 'Already in save status
            _fmDataChanged = False
        Catch exp As Exception
            MessageBox.Show(AnaResMgr.GetString("MsgSaveError") & exp.Message, AnaResMgr.GetString("MsgCaption"), MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' This runs on every exit path, including the early Returns after a failed child save.
            Conn.Close()
            Cursor.Current = Cursors.Default
        End Try
    End Sub


    ''' <summary>
    ''' Stores the current form data as another analysis under a freshly generated ID. Setting
    ''' NewFormula forces INSERTs rather than updating the old row.
    ''' </summary>
    Private Sub SaveAs()
        If NewFormula Then
            ' An analysis that was never saved is already new. The message is shown, and the save
            ' still goes ahead with the new ID.
            MessageBox.Show(AnaResMgr.GetString("MsgSaveAs"), AnaResMgr.GetString("MsgCaption"), MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            NewFormula = True
        End If
        AnalyseID = CInt(AutoGenID("Analysis"))
        SaveAnalysed()
    End Sub

    ''' <summary>
    ''' Writes one AnaIng row for each ingredient list item and returns False on any exception
    ''' instead of throwing. Conn is left closed in every case.
    ''' </summary>
    Private Function SaveAnaIng() As Boolean
        Dim cmd As New OleDbCommand
        Dim Sql As String

        Try
            With Conn
                If .State = ConnectionState.Open Then .Close()
                .ConnectionString = strConn
                .Open()
            End With

            With cmd
                .CommandType = CommandType.Text
                .Connection = Conn
            End With

            ' For an existing analysis, all of its ingredient rows are deleted and then written
            ' again from the list view, so removed or reordered items are not left behind.
            If Not NewFormula Then
                'If Not state deletes all the ingredients and nutrients
                'recording items for this Formula.
                Sql = "DELETE FROM AnaIng WHERE AnaID = " & AnalyseID

                With cmd
                    .CommandText = Sql
                    .ExecuteNonQuery()
                End With
            End If

            ' The subitem columns are read as 0 for IngID, 1 for the OrderID sequence number, 2
            ' for the name and 3 to 8 for the percentages, limits, quantity and price.
            For i As Integer = 0 To IngredientCount - 1
                Sql = "INSERT INTO AnaIng (OrderID, AnaID, IngID, IngName, AsFed_Percent, DM_Percent, Min_Limit, Max_Limit, AsFed_Quantity, IngPrice) " & _
                      "VALUES (" & lsvRawMaterial.Items(i).SubItems(1).Text & ", " & AnalyseID & _
                      ", " & lsvRawMaterial.Items(i).SubItems(0).Text & _
                      ", ?, " & CheckTextValue(lsvRawMaterial.Items(i).SubItems(3).Text, GetType(Double), "0.0") & _
                      ", " & CheckTextValue(lsvRawMaterial.Items(i).SubItems(4).Text, GetType(Double), "0.0") & _
                      ", " & CheckTextValue(lsvRawMaterial.Items(i).SubItems(5).Text, GetType(Double), "0.0") & _
                      ", " & CheckTextValue(lsvRawMaterial.Items(i).SubItems(6).Text, GetType(Double), "0.0") & _
                      ", " & CheckTextValue(lsvRawMaterial.Items(i).SubItems(7).Text, GetType(Double), "0.0") & _
                      ", " & CheckTextValue(lsvRawMaterial.Items(i).SubItems(8).Text, GetType(Double), "0.0") & ")"

                With cmd
                    .CommandText = Sql
                    .Parameters.Clear()
                    ' The ingredient name is the only value bound to the "?" placeholder. The
                    ' parameters are cleared on each pass so that exactly one positional value is
                    ' present.
                    .Parameters.AddWithValue("IngName", lsvRawMaterial.Items(i).SubItems(2).Text)
                    .ExecuteNonQuery()
                End With
            Next

            Return True
        Catch exp As Exception
            Return False
        Finally
            Conn.Close()
        End Try
    End Function

    ''' <summary>
    ''' Mirrors SaveAnaIng for the nutrient list and writes AnaNut rows keyed by AnalyseID. It
    ''' returns False on any exception, and Conn is closed afterwards.
    ''' </summary>
    Private Function SaveAnaNut() As Boolean
        Dim cmd As New OleDbCommand
        Dim Sql As String

        Try
            With Conn
                If .State = ConnectionState.Open Then .Close()
                .ConnectionString = strConn
                .Open()
            End With

            With cmd
                .CommandType = CommandType.Text
                .Connection = Conn
            End With

            'If Not state deletes all the ingredients and nutrients
            'recording items for this Formula.
            If Not NewFormula Then
                Sql = "DELETE FROM AnaNut WHERE AnaID = " & AnalyseID

                With cmd
                    .CommandText = Sql
                    .ExecuteNonQuery()
                End With
            End If

            ' Subitems 0 and 1 give NutID and OrderID, and 4 to 7 give the minimum, maximum,
            ' calculated and difference values. Columns 2 and 3 are not stored.
            For j As Integer = 0 To RequirementNutrientCount - 1
                Sql = "INSERT INTO AnaNut (OrderID, AnaID, NutID, MinNut, MaxNut, CalNut, DiffNut) " & _
                      "VALUES (" & lsvRequirement.Items(j).SubItems(1).Text & ", " & AnalyseID & _
                      ", " & lsvRequirement.Items(j).SubItems(0).Text & _
                      ", " & CheckTextValue(lsvRequirement.Items(j).SubItems(4).Text, GetType(Double), "0.0") & _
                      ", " & CheckTextValue(lsvRequirement.Items(j).SubItems(5).Text, GetType(Double), "0.0") & _
                      ", " & CheckTextValue(lsvRequirement.Items(j).SubItems(6).Text, GetType(Double), "0.0") & _
                      ", " & CheckTextValue(lsvRequirement.Items(j).SubItems(7).Text, GetType(Double), "0.0") & ")"

                With cmd
                    .CommandText = Sql
                    .ExecuteNonQuery()
                End With
            Next

            Return True
        Catch exp As Exception
            Return False
        Finally
            Conn.Close()
        End Try
    End Function

#End Region

    ''' <summary>
    ''' Removes the selected ingredient after confirmation. It then rebuilds the nutrient list and
    ''' reruns the calculations, because every computed value depends on the full ingredient set.
    ''' </summary>
    Private Sub DelIngFromLsv()
        ' Delete Ingredients Information From ListView
        If lsvRawMaterial.SelectedItems.Count = 0 Then Exit Sub
        ' The name in subitem 2 is inserted into the localized confirmation text.
        Dim DlgMsg As String = String.Format(AnaResMgr.GetString("MsgDelIng"), lsvRawMaterial.SelectedItems(0).SubItems(2).Text)
        Dim dlgResult As DialogResult = MessageBox.Show(DlgMsg, AnaResMgr.GetString("MsgCaption"), MessageBoxButtons.YesNo, MessageBoxIcon.Question)

        If dlgResult = Windows.Forms.DialogResult.Yes Then
            lsvRawMaterial.SelectedItems(0).Remove()
            ' IngredientCount is kept equal to the list size, since the save loops and the
            ' renumbering below iterate up to it.
            IngredientCount = lsvRawMaterial.Items.Count ' Reset the IngredientCount
            cmdEdit.Enabled = False
            ClearData() ' Reset the array
            lsvRequirement.Items.Clear()
            ShowReqNutrient() ' Show nutrient information
            CalculateQuantity()
            'Calculate the total dry matter 
            CalculateDryMatter()
            'Calculate all the nutrient value providing for this ration
            CalculateNutrient()
            'Calculate the Sum(Xi*Ai) for each nutrient
            CalculateEquation()

            'Sets sequence number...
            For i As Integer = 0 To IngredientCount - 1
                ' The sequence column is renumbered from 1, and SaveAnaIng stores it as OrderID.
                ' For example, deleting the second of three items leaves 1 and 2 rather than 1 and
                ' 3.
                lsvRawMaterial.Items(i).SubItems(1).Text = CStr(i + 1)
            Next
        End If
    End Sub

    Private Sub frmAnalysis_KeyDown(ByVal sender As Object, _
                                    ByVal e As System.Windows.Forms.KeyEventArgs) _
                                    Handles Me.KeyDown

        ' Handle the Formula information function keys for add/edit state
        If ActionFlag = "Add" OrElse ActionFlag = "Edit" Then
            ' In add or edit state the keys drive list editing. Insert or + adds, Delete or −
            ' removes when items exist, Esc cancels and F5 opens the material list.
            Select Case e.KeyCode
                Case Keys.Insert, Keys.Add
                    cmdAdd.PerformClick()
                Case Keys.Subtract, Keys.Delete
                    If lsvRawMaterial.Items.Count > 0 Then
                        DelIngFromLsv()
                    End If
                Case Keys.Escape
                    CancelAddEdit()
                Case Keys.F5
                    cmdRMList.PerformClick()
            End Select
        Else

            ' Outside add or edit state, only the two formulation keys respond.
            Select Case e.KeyCode
                ' Least-cost Formulate 
                Case Keys.F11
                    Formulation_Auto()

                    'Limit-least-cost Formulate
                Case Keys.F12
                    Formulation_LP()
            End Select
        End If
    End Sub

    Public Sub SetMainFormToolbar(ByVal bShow As Boolean)
        ' The form must be an MDI child of frmMain, or the cast fails.
        CType(MdiParent, frmMain).SetAnalyseToolbar(bShow)
    End Sub

End Class
