Imports System.Data.OleDb


Module modReport

    ''' <summary>
    ''' Stays 0 until SelectID is set, and then PreviewSelectedFormula does nothing.
    ''' </summary>
    Private SelectedID As Long

    ''' <summary>
    ''' SelectedID is the only input PreviewSelectedFormula, SetRptFormulaHeader and
    ''' SetRptFormulaDetails read. Because it is module state, a value set once stays in place for
    ''' every later preview until SelectID is set again.
    ''' </summary>
    Public WriteOnly Property SelectID() As Long
        Set(ByVal Value As Long)
            SelectedID = Value
        End Set
    End Property

    ''' <summary>
    ''' The order of steps matters: both report tables are emptied, the header row is written, the
    ''' detail rows are written, and only then is the report form opened. The form therefore reads
    ''' rows for one analysis only.
    ''' </summary>
    Public Sub PreviewSelectedFormula()
        Cursor.Current = Cursors.WaitCursor

        ' An ID of zero or below skips everything, so no window opens and the report tables keep
        ' whatever rows they already held.
        If SelectedID > 0 Then

            ' Clears every row, so the report shows only this formula. This must happen before the
            ' inserts.
            Call DeleteOldReport("RptFormulaHead")
            Call DeleteOldReport("RptFormulaDetails")

            ' With no analysis header no details are written and no report opens. The return value
            ' of SetRptFormulaDetails is ignored.
            If SetRptFormulaHeader() Then
                Call SetRptFormulaDetails()

                ' ShowDialog blocks until the user closes the report form, so the report rows stay
                ' unchanged for as long as the form is open.
                Dim Rpt As New frmReport
                Rpt.ReportIndex = 8
                Rpt.ShowDialog()
                Rpt = Nothing
            End If
        End If

        Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' Each call opens its own connection with strConn, runs one unconditional delete and closes
    ''' the connection again. PreviewSelectedFormula calls it only with the two fixed report table
    ''' names.
    ''' </summary>
    Public Sub DeleteOldReport(ByVal TableName As String)

        Dim strSQL As String = ""
        Dim cnn As New OleDbConnection
        Dim cmd As New OleDbCommand

        With cnn
            If .State = ConnectionState.Open Then .Close()
            .ConnectionString = strConn
            .Open()
        End With

        With cmd
            .CommandType = CommandType.Text
            .Connection = cnn
        End With

        ' The table name is pasted straight into the SQL, so pass only fixed table names.
        strSQL = "DELETE * FROM " & TableName
        With cmd
            .CommandText = strSQL
            .ExecuteNonQuery()
        End With

        cmd.Dispose()
        cnn.Close()

    End Sub

    ''' <summary>
    ''' Counts the analysis's ingredient rows, reads the analysis joined with its requirement name,
    ''' and writes one RptFormulaHead row for each joined row. It returns False only when the join
    ''' finds no row, and PreviewSelectedFormula uses that to stop.
    ''' </summary>
    Private Function SetRptFormulaHeader() As Boolean
        Dim strSQL As String
        Dim i As Integer, IngNum As Integer, ANum As Integer
        Dim cnn As New OleDbConnection
        Dim da As OleDbDataAdapter
        Dim ds As New DataSet()
        Dim cmd As New OleDbCommand
        Dim strVal() As String
        Dim strTemp As String()

        With cnn
            If .State = ConnectionState.Open Then .Close()
            .ConnectionString = strConn
            .Open()
        End With

        '=============================
        'get ingrdients number

        strSQL = "SELECT * FROM AnaIng WHERE AnaID = " & SelectedID
        If ds.Tables("tmpAnaIng") IsNot Nothing Then ds.Tables("tmpAnaIng").Clear()
        da = New OleDbDataAdapter(strSQL, cnn)
        ' Fill creates the table named tmpAnaIng inside ds on first use. ds is new on every call,
        ' so the count holds only this analysis's rows.
        da.Fill(ds, "tmpAnaIng")
        ' This count is stored as TotalIng on every header row.
        IngNum = ds.Tables("tmpAnaIng").Rows.Count

        '===========================================
        'insert data into RptFormulaHead table

        strSQL = "SELECT Analysis.*, Requirement.Name AS RequirementName " & _
                 "FROM Requirement INNER JOIN Analysis ON Requirement.ID = Analysis.ReqID " & _
                 "WHERE Analysis.ID = " & SelectedID & " ORDER BY Analysis.ID"
        If ds.Tables("RptAnaHead") IsNot Nothing Then ds.Tables("RptAnaHead").Clear()
        da = New OleDbDataAdapter(strSQL, cnn)
        da.Fill(ds, "RptAnaHead")
        ' The INNER JOIN also drops an analysis whose ReqID matches no Requirement row, so such an
        ' analysis gives ANum = 0 just as an unknown ID does.
        ANum = ds.Tables("RptAnaHead").Rows.Count

        With cmd
            .CommandType = CommandType.Text
            .Connection = cnn
        End With

        ' An unknown analysis ID ends the preview here.
        If ANum = 0 Then
            cnn.Close()
            Return False
        End If

        For i = 0 To ANum - 1

            ' The pieces are joined in index order into one INSERT. strTemp holds the fields up to
            ' ADFI, and strVal wraps it with the rest.
            ReDim strVal(8)
            ReDim strTemp(4)
            With strTemp
                ' The pieces add up to one statement. Example: ID 1, formula 'Starter 1', customer
                ' 'C', analyser 'A', ADFI 1.2, requirement 'Broiler starter', batch 900, cost 12.6
                ' and 3 ingredients give VALUES (1, 'Starter 1', 'C', 'A', 1.2, 'Broiler starter',
                ' 900, 12.6, 3, ?, ''). The column list and the value order must change together.
                .SetValue("INSERT INTO RptFormulaHead (AnalyseID, FormulaName, CustomerName, Analyser, ADFI, " & _
                                                      "RequirementName, BatchSize, AveCost, TotalIng, CreatedOn, Description) " & _
                          "VALUES (" & DBUtil.Null_String(ds.Tables("RptAnaHead").Rows(i)("ID"), "") & _
                          ", '" & SqlText(DBUtil.Null_String(ds.Tables("RptAnaHead").Rows(i)("FormulaName"), "")) & _
                          "', '" & SqlText(DBUtil.Null_String(ds.Tables("RptAnaHead").Rows(i)("CustomerName"), "")), 0)
                .SetValue("', '", 1)
                .SetValue(SqlText(DBUtil.Null_String(ds.Tables("RptAnaHead").Rows(i)("Analyser"), "")), 2)
                .SetValue("', ", 3)
                ' -1 is the fallback passed for missing numbers.
                .SetValue(CStr(DBUtil.Null_Single(ds.Tables("RptAnaHead").Rows(i)("ADFI"), -1)), 4)
            End With
            With strVal
                .SetValue(String.Concat(strTemp), 0)
                .SetValue(", '", 1)
                .SetValue(SqlText(DBUtil.Null_String(ds.Tables("RptAnaHead").Rows(i)("RequirementName"), "")), 2)
                .SetValue("', ", 3)
                .SetValue(CStr(DBUtil.Null_Single(ds.Tables("RptAnaHead").Rows(i)("BatchSize"), -1)), 4)
                .SetValue(", ", 5)
                .SetValue(CStr(DBUtil.Null_Single(ds.Tables("RptAnaHead").Rows(i)("AveCost"), -1)), 6)
                .SetValue(", ", 7)
                .SetValue(CStr(IngNum), 8)
            End With
            ' The date goes as a parameter, so neither the locale's date format nor a null reaches the SQL.
            strSQL = String.Concat(strVal) & ", ?, '" & SqlText(DBUtil.Null_String(ds.Tables("RptAnaHead").Rows(i)("Description"), "")) & "')"
            With cmd
                .CommandText = strSQL
                ' cmd is reused on each pass of the loop. Without Clear, a second row would carry
                ' two parameters for the single positional ? placeholder.
                .Parameters.Clear()
                .Parameters.AddWithValue("CreatedOn", ds.Tables("RptAnaHead").Rows(i)("CreatedOn"))
                .ExecuteNonQuery()
            End With
        Next i

        cmd = Nothing
        cnn.Close()

        ' True means at least one header row was written; SetRptFormulaDetails runs only after
        ' this.
        Return True

    End Function

    Private Function SetRptFormulaDetails() As Boolean
        Dim strSQL As String = "", NutName As String = ""
        Dim i As Integer, IngNum As Integer, NutNum As Integer
        Dim cnn As New OleDbConnection
        Dim da As OleDbDataAdapter
        Dim ds As New DataSet()
        Dim cmd As New OleDbCommand
        Dim strVal() As String
        Dim strTemp1 As String()
        Dim strTemp2 As String()

        With cnn
            If .State = ConnectionState.Open Then .Close()
            .ConnectionString = strConn
            .Open()
        End With

        '==============================
        'insert data   AnaIngedient into RptFormulaDetails

        strSQL = "SELECT AnaIng.*, Ingredient.Name AS IngName " & _
                 "FROM Ingredient INNER JOIN AnaIng ON Ingredient.ID = AnaIng.IngID " & _
                 "WHERE AnaIng.AnaID = " & SelectedID
        ' Ordering by OrderID keeps the position-based pairing with nutrient rows stable.
        strSQL = strSQL & " ORDER BY AnaIng.AnaID, AnaIng.OrderID"
        If ds.Tables("RptAnaIng") IsNot Nothing Then ds.Tables("RptAnaIng").Clear()
        da = New OleDbDataAdapter(strSQL, cnn)
        da.Fill(ds, "RptAnaIng")
        IngNum = ds.Tables("RptAnaIng").Rows.Count
        '===================================================================================================

        strSQL = "SELECT AnaNut.*, Nutrient.Name AS NutName, Unit.Name AS UnitName " & _
                 "FROM (Unit INNER JOIN Nutrient ON Unit.ID = Nutrient.UnitID) INNER JOIN AnaNut ON Nutrient.ID = AnaNut.NutID" & _
                 " WHERE AnaNut.AnaID = " & SelectedID
        ' Nutrients are sorted by their own OrderID, so the i-th nutrient lines up with the i-th
        ' ingredient on the same report line.
        strSQL = strSQL & " ORDER BY AnaNut.AnaID, AnaNut.OrderID"
        If ds.Tables("RptAnaNut") IsNot Nothing Then ds.Tables("RptAnaNut").Clear()
        da = New OleDbDataAdapter(strSQL, cnn)
        da.Fill(ds, "RptAnaNut")
        NutNum = ds.Tables("RptAnaNut").Rows.Count
        '===================================================================================================

        With cmd
            .CommandType = CommandType.Text
            .Connection = cnn
        End With
        ' With no ingredient rows nothing is inserted and False is returned.
        If IngNum <> 0 Then
            For i = 0 To IngNum - 1
                ' Ingredient row i and nutrient row i share one report line, matched by position. A
                ' formula with more ingredients than nutrients leaves the nutrient half of the
                ' later rows empty.
                Dim NutRow As DataRow = Nothing
                ' Rows(i) is read only while i < NutNum, so a formula with fewer nutrients than
                ' ingredients raises no index error.
                If i < NutNum Then NutRow = ds.Tables("RptAnaNut").Rows(i)
                ' The nutrient label joins the name and the unit. For example, Protein with unit %
                ' gives Protein(%).
                If NutRow Is Nothing Then NutName = "" Else NutName = CStr(NutRow("NutName")) & "(" & CStr(NutRow("UnitName")) & ")"
                ' Three arrays of 12, 5 and 9 pieces are concatenated into one INSERT.
                ReDim strVal(11)
                ReDim strTemp1(4)
                ReDim strTemp2(8)
                With strTemp2
                    ' OrderID is the line's position i + 1, not AnaIng.OrderID. For example, the
                    ' first line starts VALUES (1, SelectedID.
                    .SetValue("INSERT INTO RptFormulaDetails (OrderID, AnalyseID, IngName,IngPrice,  AsFed_Quantity, AsFed_Percent, " & _
                                                              "DM_Percent, Min_Limit, Max_Limit, NutName, MinNut, MaxNut, NutCalc, NutDiff)" & _
                              " VALUES (" & i + 1 & ", " & SelectedID, 0)
                    .SetValue(", '", 1)
                    .SetValue(SqlText(DBUtil.Null_String(ds.Tables("RptAnaIng").Rows(i)("IngName"), "")), 2)
                    .SetValue("', ", 3)
                    .SetValue(CStr(DBUtil.Null_Single(ds.Tables("RptAnaIng").Rows(i)("IngPrice"), -1)), 4)
                    .SetValue(", ", 5)
                    .SetValue(CStr(DBUtil.Null_Single(ds.Tables("RptAnaIng").Rows(i)("AsFed_Quantity"), -1)), 6)
                    .SetValue(", ", 7)
                    .SetValue(CStr(DBUtil.Null_Single(ds.Tables("RptAnaIng").Rows(i)("AsFed_Percent"), -1)), 8)
                End With
                With strTemp1
                    .SetValue(String.Concat(strTemp2), 0)
                    ' DM_Percent is always written as 0.
                    .SetValue(", 0, ", 1)
                    .SetValue(CStr(DBUtil.Null_Single(ds.Tables("RptAnaIng").Rows(i)("Min_Limit"), -1)), 2)
                    .SetValue(", ", 3)
                    .SetValue(CStr(DBUtil.Null_Single(ds.Tables("RptAnaIng").Rows(i)("Max_Limit"), -1)), 4)
                End With
                ' These values follow the column list: NutName, MinNut, MaxNut, then CalNut goes
                ' into NutCalc and DiffNut into NutDiff.
                With strVal
                    .SetValue(String.Concat(strTemp1), 0)
                    .SetValue(", '", 1)
                    .SetValue(SqlText(NutName), 2)
                    .SetValue("', ", 3)
                    .SetValue(CStr(DBUtil.Null_Single(If(NutRow Is Nothing, Nothing, NutRow("MinNut")), -1)), 4)
                    .SetValue(", ", 5)
                    .SetValue(CStr(DBUtil.Null_Single(If(NutRow Is Nothing, Nothing, NutRow("MaxNut")), -1)), 6)
                    .SetValue(", ", 7)
                    .SetValue(CStr(DBUtil.Null_Single(If(NutRow Is Nothing, Nothing, NutRow("CalNut")), -1)), 8)
                    .SetValue(", ", 9)
                    .SetValue(CStr(DBUtil.Null_Single(If(NutRow Is Nothing, Nothing, NutRow("DiffNut")), -1)), 10)
                    .SetValue(")", 11)
                End With
                strSQL = String.Concat(strVal)
                With cmd
                    .CommandText = strSQL
                    .ExecuteNonQuery()
                End With
            Next i

            '========================================================
            'insert data NutrientInfo into RptFormulaDetails
            For i = IngNum To NutNum - 1
                ' This loop runs only when there are more nutrients than ingredients. OrderID goes
                ' on counting from IngNum + 1, so the nutrient-only lines follow the combined
                ' ones.
                NutName = CStr(ds.Tables("RptAnaNut").Rows(i)("NutName")) & "(" & CStr(ds.Tables("RptAnaNut").Rows(i)("UnitName")) & ")"
                ReDim strVal(11)
                strVal.SetValue("INSERT INTO RptFormulaDetails (OrderID, AnalyseID, IngName,IngPrice,  AsFed_Quantity, AsFed_Percent, " & _
                                                              "DM_Percent, Min_Limit, Max_Limit, NutName, MinNut, MaxNut, NutCalc, NutDiff)" & _
                                  " VALUES (" & i + 1 & ", " & SelectedID, 0)
                ' An empty ingredient name and six zeros fill IngPrice through Max_Limit.
                strVal.SetValue(", '', 0, 0, 0, 0, 0, 0, '", 1)
                strVal.SetValue(SqlText(NutName), 2)
                strVal.SetValue("', ", 3)
                strVal.SetValue(CStr(DBUtil.Null_Single(ds.Tables("RptAnaNut").Rows(i)("MinNut"), -1)), 4)
                strVal.SetValue(", ", 5)
                strVal.SetValue(CStr(DBUtil.Null_Single(ds.Tables("RptAnaNut").Rows(i)("MaxNut"), -1)), 6)
                strVal.SetValue(", ", 7)
                strVal.SetValue(CStr(DBUtil.Null_Single(ds.Tables("RptAnaNut").Rows(i)("CalNut"), -1)), 8)
                strVal.SetValue(", ", 9)
                strVal.SetValue(CStr(DBUtil.Null_Single(ds.Tables("RptAnaNut").Rows(i)("DiffNut"), -1)), 10)
                strVal.SetValue(")", 11)
                strSQL = String.Concat(strVal)
                With cmd
                    .CommandText = strSQL
                    .ExecuteNonQuery()
                End With
            Next i
            '===========================================================

            cmd = Nothing
            cnn.Close()

            Return True
        End If

        cnn.Close()

        Return False
    End Function

    ''' <summary>
    ''' Each text value in both INSERT builders passes through SqlText; numbers go in through CStr
    ''' and need no quoting.
    ''' </summary>
    Private Function SqlText(ByVal Value As String) As String
        ' Doubles single quotes for Jet string literals, for example Farmer's mix becomes
        ' Farmer''s mix.
        Return Replace(Value, "'", "''")
    End Function

End Module
