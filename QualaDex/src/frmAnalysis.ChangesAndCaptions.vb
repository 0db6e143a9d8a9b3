' Reads ingredient figures back from the raw-material list, tracks unsaved edits and reloads
' localized captions on the analysis form. The text-box handlers raise the shared _fmDataChanged
' flag. The closing handler and OpenFormula both pass that flag to KeepChangedData and act on its
' answer of 0, 1 or 2 by saving, going on without saving, or stopping. ChangeAnalysisFormUI
' reapplies captions and tooltips, then calls ChangeListViewUI for the column headers that
' GetIngredientValue's column indexes rely on.
Option Strict Off
Option Explicit On
Partial Public Class frmAnalysis
	Inherits System.Windows.Forms.Form

    '''''''''''''''''''''''''''''''''''''''''''''''
    '''变量声明
    ''''''''''''''''''''''''''''''''''''''''''''''

    Private Structure NutrientValue
        ''' <summary>
        ''' Pairs an integer ID with a double value.
        ''' </summary>
        Public ID As Integer
        Public Value As Double
    End Structure

    ''''''''''''''''''''''''''''''''''''''''''''''''''''''
    '''GetIngredientValue 获取原料的各种参数
    ''''''''''''''''''''''''''''''''''''''''''''''''''''''
    Private Function GetIngredientValue(ByVal ID As String, ByVal ValueType As String) As Double

        Dim i As Integer
        Dim s As String
        Dim IngItem As ListViewItem

        ' With no ingredients the function returns without assigning, so the caller gets the
        ' Double default of 0. The same 0 comes back when no row matches ID or when ValueType is
        ' not one of the four names.
        If IngredientCount = 0 Then Exit Function
        ' Only the first IngredientCount rows are scanned, so that count must not exceed
        ' lsvRawMaterial.Items.Count or Items(i) throws.
        For i = 0 To IngredientCount - 1

            IngItem = lsvRawMaterial.Items(i)
            ' Matching is an exact, case-sensitive comparison against column 0, and the first
            ' matching row wins because each Case leaves the loop.
            If IngItem.SubItems(0).Text = ID Then
                s = ValueType
                ' Column indexes match the headers set in ChangeListViewUI: 3 is as-fed, 4 is dry
                ' matter, 7 is quantity and 8 is unit price. For example, "Price" on a row whose
                ' column 8 reads "12.5" returns 12.5. CDbl parses with the current culture and
                ' throws on empty or non-numeric text.
                Select Case s
                    Case "AsFed_Percent"
                        GetIngredientValue = CDbl(IngItem.SubItems(3).Text)
                        Exit For
                    Case "DM_Percent"
                        GetIngredientValue = CDbl(IngItem.SubItems(4).Text)
                        Exit For
                    Case "Quantity"
                        GetIngredientValue = CDbl(IngItem.SubItems(7).Text)
                        Exit For
                    Case "Price"
                        GetIngredientValue = CDbl(IngItem.SubItems(8).Text)
                        Exit For
                End Select
            End If
            IngItem = Nothing
        Next i

    End Function
    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    '''数据修改事件，对所有的文字和数值框的修改都有同样的数据设置
    ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    Private Sub txtADFI_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtADFI.TextChanged
        ' These handlers only raise the flag. Nothing here clears it except OpenFormula after a
        ' successful load.
        _fmDataChanged = True
    End Sub
    Private Sub txtAnalyser_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAnalyser.TextChanged
        _fmDataChanged = True
    End Sub
    Private Sub txtCustomer_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCustomer.TextChanged
        _fmDataChanged = True
    End Sub
    Private Sub txtDescription_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDescription.TextChanged
        _fmDataChanged = True
    End Sub

    Private Sub txtFormulaName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFormulaName.TextChanged
        _fmDataChanged = True
    End Sub


    '分析窗口关闭之前要询问用户是否需要保存已经改变的数据
    Private Sub frmAnalysis_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing

        ' Both outcome flags are cleared first, so values left from an earlier close attempt
        ' cannot be read as this one's answer.
        _fmCancelChanged = False
        _fmNoSaved = False

        ' Answer 0 saves by clicking the save menu item, so closing goes through the same handler
        ' as a user save. Answer 1 records that changes were left unsaved. Answer 2 sets e.Cancel
        ' to keep the form open and records the cancellation.
        Select Case KeepChangedData(Me, _fmDataChanged, Nothing)
            Case 0
                mnuAnalyse_Save.PerformClick()
            Case 1
                _fmNoSaved = True
            Case 2
                e.Cancel = True
                _fmCancelChanged = True
        End Select

    End Sub

    ''' <summary>
    ''' Unlike the closing handler, answer 0 calls SaveAnalysed directly, and answer 2 returns
    ''' before the selection dialog is ever shown.
    ''' </summary>
    Public Sub OpenFormula()

        '打开用户选择的配方============
        Select Case KeepChangedData(Me, _fmDataChanged, Nothing)
            Case 0
                SaveAnalysed()
            Case 1
            Case 2
                Exit Sub
        End Select

        ' The selector is built with 2 and shown modally, then disposed before the chosen formula
        ' is loaded.
        Dim formSelFormula As New frmSelFormula(2)
        formSelFormula.ShowDialog(Me)
        formSelFormula.Dispose()
        ' _fmInitializing stays raised during the load. If OpenOldFormula returns False, the
        ' method exits here and skips both resets below.
        _fmInitializing = True
        If Not OpenOldFormula() Then Exit Sub
        _fmInitializing = False
        ' The flag is cleared after loading because filling the text boxes can fire the
        ' TextChanged handlers, which would otherwise mark a freshly opened formula as changed.
        _fmDataChanged = False

    End Sub
    Public Sub ChangeAnalysisFormUI()
        ' A new ResourceManager for frmAnalysis looks keys up in the current UI culture, so
        ' calling this after a culture change relabels the form in the new language. Keys are the
        ' control name plus ".Text" or ".ToolTip", and "$this" stands for the form itself.
        Dim AResMgr As New System.Resources.ResourceManager(GetType(frmAnalysis))
        Label3.Text = AResMgr.GetString("Label3.Text")
        Me.ToolTip1.SetToolTip(Label3, AResMgr.GetString("Label3.ToolTip"))

        Label11.Text = AResMgr.GetString("Label11.Text")
        Me.ToolTip1.SetToolTip(Label11, AResMgr.GetString("Label11.ToolTip"))

        Label10.Text = AResMgr.GetString("Label10.Text")
        Me.ToolTip1.SetToolTip(Label10, AResMgr.GetString("Label10.ToolTip"))

        Label5.Text = AResMgr.GetString("Label5.Text")
        Me.ToolTip1.SetToolTip(Label5, AResMgr.GetString("Label5.ToolTip"))

        Label6.Text = AResMgr.GetString("Label6.Text")
        Me.ToolTip1.SetToolTip(Label6, AResMgr.GetString("Label6.ToolTip"))

        Me.ToolTip1.SetToolTip(cmdCustomerList, AResMgr.GetString("cmdCustomerList.ToolTip"))
        Label4.Text = AResMgr.GetString("Label4.Text")
        Me.ToolTip1.SetToolTip(Label4, AResMgr.GetString("Label4.ToolTip"))

        gpbNutrient.Text = AResMgr.GetString("gpbNutrient.Text")
        Me.ToolTip1.SetToolTip(gpbNutrient, AResMgr.GetString("gpbNutrient.ToolTip"))

        Me.ToolTip1.SetToolTip(lsvRequirement, AResMgr.GetString("lsvRequirement.ToolTip"))

        Me.ToolTip1.SetToolTip(cmdCancel, AResMgr.GetString("cmdCancel.ToolTip"))

        Me.ToolTip1.SetToolTip(cmdSave, AResMgr.GetString("cmdSave.ToolTip"))

        Me.ToolTip1.SetToolTip(cmdAdd, AResMgr.GetString("cmdAdd.ToolTip"))

        Me.ToolTip1.SetToolTip(txtAmount, AResMgr.GetString("txtAmount.ToolTip"))

        Me.ToolTip1.SetToolTip(txtPrice, AResMgr.GetString("txtPrice.ToolTip"))

        Label2.Text = AResMgr.GetString("Label2.Text")
        Me.ToolTip1.SetToolTip(Label2, AResMgr.GetString("Label2.ToolTip"))

        Label1.Text = AResMgr.GetString("Label1.Text")
        Me.ToolTip1.SetToolTip(Label1, AResMgr.GetString("Label1.ToolTip"))

        Me.ToolTip1.SetToolTip(lblIngName, AResMgr.GetString("lblIngName.ToolTip"))

        Label8.Text = AResMgr.GetString("Label8.Text")
        Me.ToolTip1.SetToolTip(Label8, AResMgr.GetString("Label8.ToolTip"))

        Me.ToolTip1.SetToolTip(cmdRMList, AResMgr.GetString("cmdRMList.ToolTip"))

        Me.ToolTip1.SetToolTip(txtRMCode, AResMgr.GetString("txtRMCode.ToolTip"))

        Label7.Text = AResMgr.GetString("Label7.Text")
        Me.ToolTip1.SetToolTip(Label7, AResMgr.GetString("Label7.ToolTip"))

        Label9.Text = AResMgr.GetString("Label9.Text")
        Me.ToolTip1.SetToolTip(Label9, AResMgr.GetString("Label9.ToolTip"))

        Me.ToolTip1.SetToolTip(cmdEdit, AResMgr.GetString("cmdEdit.ToolTip"))

        Me.ToolTip1.SetToolTip(lsvEquation, AResMgr.GetString("lsvEquation.ToolTip"))

        Label13.Text = AResMgr.GetString("Label13.Text")
        Me.ToolTip1.SetToolTip(Label13, AResMgr.GetString("Label13.ToolTip"))

        Label12.Text = AResMgr.GetString("Label12.Text")
        Me.ToolTip1.SetToolTip(Label12, AResMgr.GetString("Label12.ToolTip"))

        mnuFile.Text = AResMgr.GetString("mnuFile.Text")
        mnuFileClose.Text = AResMgr.GetString("mnuFileClose.Text")
        mnuAnalyse.Text = AResMgr.GetString("mnuAnalyse.Text")
        mnuAnalyse_New.Text = AResMgr.GetString("mnuAnalyse_New.Text")
        mnuAnalyse_Open.Text = AResMgr.GetString("mnuAnalyse_Open.Text")
        mnuAnalyseBar0.Text = AResMgr.GetString("mnuAnalyseBar0.Text")
        mnuAnalyse_Save.Text = AResMgr.GetString("mnuAnalyse_Save.Text")
        mnuAnalyse_SaveAs.Text = AResMgr.GetString("mnuAnalyse_SaveAs.Text")
        mnuAnalyseBar1.Text = AResMgr.GetString("mnuAnalyseBar1.Text")
        mnuAnalyse_Print.Text = AResMgr.GetString("mnuAnalyse_Print.Text")

        cmnAnaIngAdd.Text = AResMgr.GetString("cmnAnaIngAdd.Text")
        cmnAnaIngEdit.Text = AResMgr.GetString("cmnAnaIngEdit.Text")
        cmnBar0.Text = AResMgr.GetString("cmnBar0.Text")
        cmnAnaIngDelete.Text = AResMgr.GetString("cmnAnaIngDelete.Text")
        Me.Text = AResMgr.GetString("$this.Text")

        Me.ToolTip1.SetToolTip(Me, AResMgr.GetString("$this.ToolTip"))
        ' Column headers come from a separate manager, AnaResMgr, and use generic keys, so they
        ' are refreshed in their own routine.
        ChangeListViewUI()

    End Sub
    ''' <summary>
    ''' Column 0 of each list is never relabeled, and lsvRequirement skips column 7, so those
    ''' headers keep their current text. Each list needs at least as many columns as the highest
    ''' index used here, or Columns throws.
    ''' </summary>
    Private Sub ChangeListViewUI()
        'lsvRawMaterial
        With Me.lsvRawMaterial
            .Columns(1).Text = Me.AnaResMgr.GetString("Number")
            .Columns(2).Text = Me.AnaResMgr.GetString("IngName")
            .Columns(3).Text = Me.AnaResMgr.GetString("AsFed")
            .Columns(4).Text = Me.AnaResMgr.GetString("DryMatter")
            .Columns(5).Text = Me.AnaResMgr.GetString("Min")
            .Columns(6).Text = Me.AnaResMgr.GetString("Max")
            .Columns(7).Text = Me.AnaResMgr.GetString("Quantity")
            .Columns(8).Text = Me.AnaResMgr.GetString("UnitPrice")
            .Columns(9).Text = Me.AnaResMgr.GetString("ShadowPrice")
            .View = System.Windows.Forms.View.Details
            .GridLines = True
        End With
        With Me.lsvRequirement
            .Columns(1).Text = Me.AnaResMgr.GetString("Number")
            .Columns(2).Text = Me.AnaResMgr.GetString("NutName")
            .Columns(3).Text = Me.AnaResMgr.GetString("Unit")
            .Columns(4).Text = Me.AnaResMgr.GetString("Min")
            .Columns(5).Text = Me.AnaResMgr.GetString("Max")
            .Columns(6).Text = Me.AnaResMgr.GetString("CalculatedValue")
            .Columns(8).Text = Me.AnaResMgr.GetString("ShadowPrice")
            .View = System.Windows.Forms.View.Details
            .GridLines = True
        End With
        With Me.lsvEquation
            .Columns(1).Text = Me.AnaResMgr.GetString("Number")
            .Columns(2).Text = Me.AnaResMgr.GetString("EquationName")
            .Columns(3).Text = Me.AnaResMgr.GetString("Value")
            .Columns(4).Text = Me.AnaResMgr.GetString("DefaultValue")
            .View = System.Windows.Forms.View.Details
            .GridLines = True
        End With
    End Sub
End Class
