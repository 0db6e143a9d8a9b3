Imports System.Data.OleDb

''' <summary>
''' Lists the saved formulas to choose one. Mode 2 hands the chosen formula to the analysis form
''' that owns this dialog, to open it; mode 1 previews its report (modReport).
''' </summary>
Public Class frmSelFormula

    Private ReadOnly m_Mode As Integer

    Public Sub New(ByVal Mode As Integer)
        MyBase.New()
        InitializeComponent()
        m_Mode = Mode
    End Sub

    Private Sub frmSelFormula_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim ds As New DataSet
        Dim da As New OleDbDataAdapter("SELECT ID, FormulaName, CustomerName, CreatedOn FROM Analysis ORDER BY ID", New OleDbConnection(strConn))
        da.Fill(ds, "Formulas")
        For Each row As DataRow In ds.Tables("Formulas").Rows
            lsvFormula.Items.Add(New ListViewItem(New String() {DBUtil.Null_String(row("ID")), DBUtil.Null_String(row("FormulaName")), DBUtil.Null_String(row("CustomerName")), DBUtil.Null_Date(row("CreatedOn")).ToString("dd/MM/yyyy")}))
        Next
        If lsvFormula.Items.Count > 0 Then lsvFormula.Items(0).Selected = True
    End Sub

    ''' <summary>Hands the chosen formula on (0 when none is chosen).</summary>
    Private Sub Choose(ByVal ID As Integer)
        If m_Mode = 2 Then
            ' A dialog shown from an MDI child is owned by the main window; the analysis is its
            ' active child.
            Dim analysis As frmAnalysis = TryCast(Me.Owner, frmAnalysis)
            If analysis Is Nothing Then analysis = CType(CType(Me.Owner, frmMain).ActiveMdiChild, frmAnalysis)
            analysis.OpenFormulaID = ID
        ElseIf ID > 0 Then
            modReport.SelectID = ID
            modReport.PreviewSelectedFormula()
        End If
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click, lsvFormula.DoubleClick
        If lsvFormula.SelectedItems.Count = 0 Then Return
        Dim ID As Integer = CInt(lsvFormula.SelectedItems(0).Text)
        Me.DialogResult = DialogResult.OK
        Me.Hide()
        Choose(ID)
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub frmSelFormula_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles MyBase.FormClosed
        If Me.DialogResult <> DialogResult.OK Then Choose(0)
    End Sub
End Class
