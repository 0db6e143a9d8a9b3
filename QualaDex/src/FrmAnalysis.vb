' Declares the controls and working state of a Windows Forms form that holds an OleDb connection,
' adapter and data set, an lpsolve55 handle, solver arrays and an expression evaluator, along with
' list views for raw materials, requirements and equations. The constructor builds a resource
' manager for message strings before the designer creates the controls, and Dispose releases the
' designer's component container before the base form cleans up. Option Strict Off lets the whole
' class use late binding and implicit narrowing conversions.
Option Strict Off
Option Explicit On 
Imports System.Math
Imports System.Resources
Imports System.Data.OleDb
Imports QualaDex.LpSolveApi
Partial Public Class frmAnalysis
    Inherits System.Windows.Forms.Form

#Region "Define Variable"

    Friend WithEvents cmnAnalyze As System.Windows.Forms.ContextMenu
	Friend WithEvents cmnAnaIngAdd As System.Windows.Forms.MenuItem
	Friend WithEvents cmnAnaIngEdit As System.Windows.Forms.MenuItem
	Friend WithEvents cmnAnaIngDelete As System.Windows.Forms.MenuItem
	Friend WithEvents mnuAnalyse_Print As System.Windows.Forms.MenuItem
	Friend WithEvents mnuFileBar0 As System.Windows.Forms.MenuItem
    Friend WithEvents txtRMCode As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Created by its field initializer when the form is constructed, but given no connection
    ''' string here, so it must be configured before it is opened.
    ''' </summary>
    Dim Conn As New OleDbConnection
    Dim da As OleDbDataAdapter
    ''' <summary>
    ''' The data set is created once with the form, so tables filled into it stay in it until they
    ''' are removed or cleared.
    ''' </summary>
    Dim ds As New DataSet
    Friend WithEvents mnuAnalyseBar0 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuAnalyseBar1 As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' NewFormula starts True while every IsFind flag below starts False.
    ''' </summary>
    Dim NewFormula As Boolean = True
    Dim IsFindReqNutrient As Boolean = False
    Dim IsFindIngNUt As Boolean = False
    Dim IsFindFormula As Boolean = False
    Dim IsFindFormulaIng As Boolean = False
    Dim IsFindFormulaNut As Boolean = False
    Dim IsFindEquation As Boolean = False
    Friend WithEvents cmnBar0 As System.Windows.Forms.MenuItem
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Dim ActionFlag As String = String.Empty
    Dim LPSolve As lpsolve55
    Dim IngredientCount As Integer = 0
    Friend WithEvents lsvEquation As System.Windows.Forms.ListView
    Dim AnalyseID As Integer = 0
    Dim OpenID As Integer = 0
    Dim RequirementNutrientCount As Integer = 0
    ''' <summary>
    ''' Declared without bounds, so the array is Nothing until it is ReDim'd;
    ''' RequirementNutrientCount starts at zero independently of it.
    ''' </summary>
    Dim RequirementNutrientValue() As NutrientValue
    Friend WithEvents pnlDescription As System.Windows.Forms.Panel
    Friend WithEvents pnlEquation As System.Windows.Forms.Panel
    Friend WithEvents pnlCenter As System.Windows.Forms.Panel
    Friend WithEvents sptButtom As System.Windows.Forms.Splitter
    Friend WithEvents sptIngNut As System.Windows.Forms.Splitter
    Friend WithEvents sptEqDes As System.Windows.Forms.Splitter
    Friend WithEvents lsvRequirement As System.Windows.Forms.ListView
    Dim lpVal As LP_Data
    ''' <summary>
    ''' Data, Var and Funct are also Nothing until dimensioned; Data and Var are two-dimensional,
    ''' Funct is one-dimensional.
    ''' </summary>
    Dim Data(,) As Double
    Dim Var(,) As String
    Dim Funct() As String
    Friend WithEvents cmdRMList As System.Windows.Forms.Button
    ''' <summary>
    ''' WithEvents lets Handles clauses in this class receive the evaluator's events once an
    ''' instance is assigned; while it is Nothing, no handler fires.
    ''' </summary>
    Dim WithEvents MuEvaluator As Evaluator

    ''' <summary>
    ''' These four private flags default to False when the form is created.
    ''' </summary>
    Private _fmInitializing As Boolean
    Private _fmDataChanged As Boolean
    Private _fmCancelChanged As Boolean
    Private _fmNoSaved As Boolean
    ''' <summary>
    ''' Assigned in the constructor, so it is non-null for the rest of the form's life.
    ''' </summary>
    Dim AnaResMgr As ResourceManager
#End Region

    Friend WithEvents txtFormulaName As System.Windows.Forms.TextBox
	Friend WithEvents pnlCustomer As System.Windows.Forms.Panel
	Friend WithEvents gpbNutrient As System.Windows.Forms.GroupBox
	Friend WithEvents pnlIngredient As System.Windows.Forms.Panel
	Friend WithEvents txtAmount As System.Windows.Forms.TextBox
	Friend WithEvents txtPrice As System.Windows.Forms.TextBox
	Friend WithEvents Label2 As System.Windows.Forms.Label
	Friend WithEvents Label1 As System.Windows.Forms.Label
	Friend WithEvents lblIngName As System.Windows.Forms.Label
	''' <summary>
	''' Can be Nothing if the designer adds no components, which is why Dispose checks it before
	''' calling it.
	''' </summary>
	Private components As System.ComponentModel.IContainer
    #Region "Windows Form Designer generated code "
	Public Sub New()
		MyBase.New()

        ' Looks up the resource set with base name QualaDex.Message_String in the assembly that
        ' defines this form, and is created before InitializeComponent, so it is already set when
        ' control setup runs.
        AnaResMgr = New ResourceManager("QualaDex.Message_String", GetType(frmAnalysis).Module.Assembly)
        '该调用是Windows窗体设计器所必需的。
        InitializeComponent()

	End Sub

	'窗体重写Dispose，以清理组件列表。
	Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
		' Components are released only on an explicit Dispose; when called from finalization,
		' disposing is False and the container is left alone.
		If disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		' Runs in both cases so the base form always releases its own resources.
		MyBase.Dispose(disposing)
	End Sub

	'Windows 窗体设计器所必需的
	Friend WithEvents cboRequirement As System.Windows.Forms.ComboBox
	Friend WithEvents Label5 As System.Windows.Forms.Label
	Friend WithEvents Label4 As System.Windows.Forms.Label
	Friend WithEvents imlToolbar As System.Windows.Forms.ImageList
	Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
	Friend WithEvents cmdCustomerList As System.Windows.Forms.Button
	Friend WithEvents cmdEdit As System.Windows.Forms.Button
	Friend WithEvents cmdSave As System.Windows.Forms.Button
	Friend WithEvents cmdCancel As System.Windows.Forms.Button
	Friend WithEvents cmdAdd As System.Windows.Forms.Button
	Friend WithEvents lblSumAmount As System.Windows.Forms.Label
	Friend WithEvents lblPrice As System.Windows.Forms.Label
	Friend WithEvents mnuFile As System.Windows.Forms.MenuItem
	Friend WithEvents mnuFileClose As System.Windows.Forms.MenuItem
	Friend WithEvents mnuAnalyse As System.Windows.Forms.MenuItem
    Friend WithEvents mnuAnalyse_New As System.Windows.Forms.MenuItem
	Friend WithEvents mnuAnalyse_Open As System.Windows.Forms.MenuItem
	Friend WithEvents pnlBottom As System.Windows.Forms.Panel
	Friend WithEvents mnuAnalyse_Save As System.Windows.Forms.MenuItem
	Friend WithEvents mnuAnalyse_SaveAs As System.Windows.Forms.MenuItem
	Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
	Friend WithEvents txtCustomer As System.Windows.Forms.TextBox
	Friend WithEvents Label3 As System.Windows.Forms.Label
	Friend WithEvents Label6 As System.Windows.Forms.Label
	Friend WithEvents Label11 As System.Windows.Forms.Label
	Friend WithEvents Label10 As System.Windows.Forms.Label
	Friend WithEvents Label8 As System.Windows.Forms.Label
	Friend WithEvents lsvRawMaterial As System.Windows.Forms.ListView
	Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtAnalyser As System.Windows.Forms.TextBox
	Friend WithEvents txtADFI As System.Windows.Forms.TextBox
	Friend WithEvents Label12 As System.Windows.Forms.Label
	Friend WithEvents txtDescription As System.Windows.Forms.TextBox
#End Region
End Class
