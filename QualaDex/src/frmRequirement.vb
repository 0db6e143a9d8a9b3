' Declares the state and controls of a Windows Forms window for editing requirements and their
' nutrient lines, with OleDb data access objects, a record cursor and edit-mode flags. The window
' is built by its constructor, then populated through three write-only properties. These
' properties copy a nutrient's ID, name and unit straight into controls. Because they have no
' getters, the controls themselves are the only place those values can be read back. Dispose
' releases the component container before the base form.
Imports System.Data.OleDb
Imports System.Resources

'----------------------------------------------------------------------------------------------------------------------
' Module Name:          Requirement
' File Name:            frmRequirement.vb
' Description:          Contains the users interactive requirement form.
' Original Date:        Mar 2005
' Modified History:
'
'----------------------------------------------------------------------------------------------------------------------
Partial Public Class frmRequirement
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Receives the constructor's Index argument, so it is 0 whenever the caller omits it.
    ''' </summary>
    Private InitOption As Integer

    ''' <summary>
    ''' Created with no connection string, so a string must be assigned before the connection is
    ''' opened, or Open throws.
    ''' </summary>
    Private ReqConnect As OleDbConnection = New OleDbConnection
    'Declare data adapters to connect the access tables
    Private ReqDataAdapter As OleDbDataAdapter
    ''' <summary>
    ''' Created eagerly so a fill can add tables to it without first checking for Nothing.
    ''' </summary>
    Private ReqDataSet As DataSet = New DataSet
    ''' <summary>
    ''' Both counters start at zero before any rows are loaded.
    ''' </summary>
    Private CurrentRecord As Integer = 0
    Private RecordCount As Integer = 0
    Private Curr_Defualt_NutID As Integer
    Private Total_Default_NutID As Integer
    Private Nutrient_Order As Integer = 0
    Private ActionFlag As String = ""
    Private ActionFlag_RN As String = ""
    ''' <summary>
    ''' All of these flags start False.
    ''' </summary>
    Private IsFindRequirement As Boolean = False
    Private IsFindReqNutrient As Boolean = False
    Private IsFindUnit As Boolean = False
    Private IsFindDefaultNut As Boolean = False
    Private IsFind As Boolean = False
    Private ToClose As Boolean = False
    Private AutoAddNutrient As Boolean = False

    Private _fbLoadingForm As Boolean
    Private _fbDataChanged As Boolean

    ''' <summary>
    ''' Looks up strings under the given base name in the assembly that contains this form, so that
    ''' resource must be embedded there under exactly that name.
    ''' </summary>
    Private MyResMgr As ResourceManager = New ResourceManager("QualaDex.Message_String", GetType(QualaDex.frmRequirement).Module.Assembly)

    Private components As System.ComponentModel.IContainer

#Region "Property"
    ''' <summary>
    ''' Writing this sets the text box directly, so any TextChanged handler on txtNutrientID runs
    ''' during the assignment.
    ''' </summary>
    Public WriteOnly Property NutrientID() As String
        Set(ByVal Value As String)
            txtNutrientID.Text = Value
        End Set
    End Property

    ''' <summary>
    ''' Shows the name on a label only; nothing here stores it in a field.
    ''' </summary>
    Public WriteOnly Property NutrientName() As String
        Set(ByVal Value As String)
            lblNutrientName.Text = Value
        End Set
    End Property

    Public WriteOnly Property NutrientUnit() As String
        Set(ByVal Value As String)
            ' Assigns text rather than selecting an item; with a DropDownList style only text
            ' matching an existing item takes effect.
            cboUnit.Text = Value
        End Set
    End Property
#End Region

    ''' <summary>
    ''' InitializeComponent must run before anything touches the controls, because it is what
    ''' creates them.
    ''' </summary>
    Public Sub New(Optional ByVal Index As Integer = 0)
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Stored after the controls exist, so handlers raised during InitializeComponent still see
        ' the default 0.
        InitOption = Index
    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container can be Nothing, and AndAlso skips the call in that case and when
        ' finalizing.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Called on every path so the base form always releases its own window resources.
        MyBase.Dispose(disposing)
    End Sub

    ''' <summary>
    ''' WithEvents lets handlers in the class attach to these controls' events through Handles
    ''' clauses.
    ''' </summary>
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents cmdAdd As System.Windows.Forms.Button
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents lblNutrientName As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents cmdNutrientList As System.Windows.Forms.Button
    Friend WithEvents txtNutrientID As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents cmdEdit As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtMin As System.Windows.Forms.TextBox
    Friend WithEvents txtMax As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtSuggest As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents imlToolbar As System.Windows.Forms.ImageList
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents lsvReqNutrient As System.Windows.Forms.ListView
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents lblID As System.Windows.Forms.Label
    Friend WithEvents lstRequirement As System.Windows.Forms.ListBox
    Friend WithEvents btnSortIDAsc As System.Windows.Forms.Button
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents cmnRequirement As System.Windows.Forms.ContextMenu
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents cmnReqNutAdd As System.Windows.Forms.MenuItem
    Friend WithEvents btnEdit As System.Windows.Forms.Button
    Friend WithEvents cmnReqNutEdit As System.Windows.Forms.MenuItem
    Friend WithEvents btnSortDes As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtNote As System.Windows.Forms.TextBox
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents lblTotalNut As System.Windows.Forms.Label
    Friend WithEvents cboUnit As System.Windows.Forms.ComboBox
    Friend WithEvents cmnReqNutDelete As System.Windows.Forms.MenuItem
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents btnSortIDDes As System.Windows.Forms.Button
    Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents lblTotalRec As System.Windows.Forms.Label
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents cmdSave As System.Windows.Forms.Button
    Friend WithEvents btnSortAsc As System.Windows.Forms.Button
End Class
