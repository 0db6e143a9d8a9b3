' A Windows Forms dialog for ingredient records: it declares the controls, timers, context menu
' and image lists it shows, plus per-form data state built on OleDb (a connection, a data adapter
' and a DataSet). Three write-only properties let a caller push a nutrient's ID, name and unit
' straight into the matching controls. The constructor builds the controls first and then stores
' its optional index. Dispose releases the component container before handing off to the base
' form.
Imports System
Imports System.ComponentModel
Imports System.Data.OleDb

Partial Public Class frmIngredient
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Because these fields are declared WithEvents, any handler attached to them with a Handles
    ''' clause stays bound to whatever control is currently stored in the field.
    ''' </summary>
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents btnEdit As System.Windows.Forms.Button
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents txtNote As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btnDuplicate As System.Windows.Forms.Button
    Friend WithEvents IngNutGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents IngDetailsGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents cmdAdd As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents cmdEdit As System.Windows.Forms.Button
    Friend WithEvents imlTreeView As System.Windows.Forms.ImageList
    Friend WithEvents cmnIngNutDelete As System.Windows.Forms.MenuItem
    Friend WithEvents cmnIngNutEdit As System.Windows.Forms.MenuItem
    Friend WithEvents cmnIngNutAdd As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents btnSortIDDes As System.Windows.Forms.Button
    Friend WithEvents cmnIngredient As System.Windows.Forms.ContextMenu
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents txtQuantStart As System.Windows.Forms.TextBox
    Friend WithEvents txtMoisture As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents txtNutrientID As System.Windows.Forms.TextBox
    Friend WithEvents cmdNutrientList As System.Windows.Forms.Button
    Friend WithEvents lblNutrientName As System.Windows.Forms.Label
    Friend WithEvents txtNutrientValue As System.Windows.Forms.TextBox
    Friend WithEvents imlToolbar As System.Windows.Forms.ImageList
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents lstIngredient As System.Windows.Forms.ListBox
    Friend WithEvents cmdSave As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents btnSortDes As System.Windows.Forms.Button
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lsvIngNutrient As System.Windows.Forms.ListView
    Friend WithEvents cboNutUnit As System.Windows.Forms.ComboBox
    Friend WithEvents tabIngredient As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents lblTotalNut As System.Windows.Forms.Label
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents txtIngName As System.Windows.Forms.TextBox
    Friend WithEvents cboIngGroup As System.Windows.Forms.ComboBox
    Friend WithEvents tvwIngredient As System.Windows.Forms.TreeView
    Friend WithEvents cboUnit As System.Windows.Forms.ComboBox
    Friend WithEvents txtIngLimitMin As System.Windows.Forms.TextBox
    Friend WithEvents txtIngPrice As System.Windows.Forms.TextBox
    Friend WithEvents txtIngLimitMax As System.Windows.Forms.TextBox
    Friend WithEvents lblIngredientID As System.Windows.Forms.Label
    Friend WithEvents btnSortIDAsc As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lblTotalRec As System.Windows.Forms.Label
    Friend WithEvents txtIngSize As System.Windows.Forms.TextBox
    Friend WithEvents btnSortAsc As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label

    ''' <summary>
    ''' Stores the Index passed to the constructor, so it is 0 when the form is created with no
    ''' argument.
    ''' </summary>
    Dim InitOption As Integer
    ''' <summary>
    ''' Each form instance gets its own connection object. No connection string is set and the
    ''' connection is not opened here.
    ''' </summary>
    Dim IngConnect As New OleDbConnection
    ''' <summary>
    ''' Unlike the connection and DataSet, the adapter starts as Nothing and must be assigned before
    ''' it is used.
    ''' </summary>
    Dim IngDA As OleDbDataAdapter
    ''' <summary>
    ''' A per-form DataSet, created empty with no tables.
    ''' </summary>
    Dim IngDS As New DataSet
    ''' <summary>
    ''' These counters start at zero for each new form.
    ''' </summary>
    Dim IngNutrientCount As Integer = 0
    Dim Curr_Defualt_NutID As Integer = 0
    Dim Total_Default_NutID As Integer = 0
    ''' <summary>
    ''' These action markers start empty and stay that way until code assigns them.
    ''' </summary>
    Dim ActionFlag As String = String.Empty
    Dim ActionFlag_IN As String = String.Empty
    ''' <summary>
    ''' All of these Boolean flags start False for each new form.
    ''' </summary>
    Dim IsFindIngredient As Boolean = False
    Dim IsFindIngNutrient As Boolean = False
    Dim IsFindIngView As Boolean = False
    Dim IsFindIngGroup As Boolean = False
    Dim IsFindUnit As Boolean = False
    Dim IsFindDefaultNut As Boolean = False
    Dim ToClose As Boolean = False
    Dim AutoAddNutrient As Boolean = False
    Private _fbLoadingForm As Boolean
    Private _fbDataChanged As Boolean
    ''' <summary>
    ''' Looks up resources under the base name QualaDex.Message_String in the assembly that contains
    ''' frmIngredient. Each lookup resolves against the current UI culture.
    ''' </summary>
    Dim MyResMgr As New Resources.ResourceManager("QualaDex.Message_String", GetType(frmIngredient).Module.Assembly)

    ''' <summary>
    ''' Holds the designer-owned components and is released in Dispose only when it is not Nothing.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Setting this writes straight into txtNutrientID.Text, so it raises that text box's
    ''' TextChanged event. The controls must already exist, which the constructor guarantees.
    ''' </summary>
    Public WriteOnly Property NutrientID() As String
        Set(ByVal value As String)
            txtNutrientID.Text = value
        End Set
    End Property

    ''' <summary>
    ''' Writes only the label's display text; no other form state changes.
    ''' </summary>
    Public WriteOnly Property NutrientName() As String
        Set(ByVal value As String)
            lblNutrientName.Text = value
        End Set
    End Property

    ''' <summary>
    ''' Assigning ComboBox.Text selects a list item whose text matches, if there is one; otherwise
    ''' the effect depends on the combo box's DropDownStyle.
    ''' </summary>
    Public WriteOnly Property NutrientUnit() As String
        Set(ByVal value As String)
            cboNutUnit.Text = value
        End Set
    End Property

    ''' <summary>
    ''' InitializeComponent runs first, so the controls exist before anything else touches them.
    ''' </summary>
    Public Sub New(Optional ByVal Index As Integer = 0)
        InitializeComponent()
        InitOption = Index
    End Sub

    ''' <summary>
    ''' Managed components are released only on an explicit Dispose, where disposing is True, never
    ''' during finalization. The base form is disposed last in both cases.
    ''' </summary>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
End Class
