' Declares the controls and form-wide state of an equation editor: keypad buttons for digits,
' operators and functions, lists of ingredients, nutrients and equations, and text and unit
' fields. The constructor builds the controls, and Dispose releases them. Alongside the controls
' sit mouse drag-and-drop bookkeeping, OleDb data objects, search and loading flags, an XML
' document and a resource manager for message strings, all shared by the form's handlers.
Option Strict Off
Option Explicit On

Imports FMLicense.LicenseStatus
Imports FMLicense
Partial Public Class frmEquation
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "

    ''' <summary>
    ''' The control fields are declared without New and hold Nothing until assigned, so any code
    ''' touching them must run after InitializeComponent.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' The components container is disposed only on an explicit Dispose call (disposing True) and
    ''' only if it was created. The base call always runs and disposes the form's child controls and
    ''' window handle.
    ''' </summary>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    ''' <summary>
    ''' With WithEvents, handlers declared with Handles clauses attach to whatever control is
    ''' assigned to the field, and they move to a new control if the field is reassigned.
    ''' </summary>
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents btnDigit7 As System.Windows.Forms.Button
    Friend WithEvents btnDigit8 As System.Windows.Forms.Button
    Friend WithEvents btnDigit9 As System.Windows.Forms.Button
    Friend WithEvents btnDigit6 As System.Windows.Forms.Button
    Friend WithEvents btnDigit5 As System.Windows.Forms.Button
    Friend WithEvents btnDigit4 As System.Windows.Forms.Button
    Friend WithEvents btnPoint As System.Windows.Forms.Button
    Friend WithEvents btnDigit0 As System.Windows.Forms.Button
    Friend WithEvents btnDigit3 As System.Windows.Forms.Button
    Friend WithEvents btnDigit2 As System.Windows.Forms.Button
    Friend WithEvents btnDigit1 As System.Windows.Forms.Button
    Friend WithEvents btnPlus As System.Windows.Forms.Button
    Friend WithEvents btnMinus As System.Windows.Forms.Button
    Friend WithEvents btnMultiply As System.Windows.Forms.Button
    Friend WithEvents btnPower As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnReset As System.Windows.Forms.Button
    Friend WithEvents txtEquation As System.Windows.Forms.TextBox
    Friend WithEvents lblIngredient As System.Windows.Forms.Label
    Friend WithEvents lstIngredient As System.Windows.Forms.ListBox
    Friend WithEvents btnAddIngredient As System.Windows.Forms.Button
    Friend WithEvents btnE As System.Windows.Forms.Button
    Friend WithEvents btnOpenParenthesis As System.Windows.Forms.Button
    Friend WithEvents btnDivide As System.Windows.Forms.Button
    Friend WithEvents btnCloseParenthesis As System.Windows.Forms.Button
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents lblNutrient As System.Windows.Forms.Label
    Friend WithEvents lstNutrient As System.Windows.Forms.ListBox
    Friend WithEvents btnAddNutrient As System.Windows.Forms.Button
    Friend WithEvents btnSquareRoot As System.Windows.Forms.Button
    Friend WithEvents txtEqName As System.Windows.Forms.TextBox
    Friend WithEvents cboUnit As System.Windows.Forms.ComboBox
    Friend WithEvents txtDescription As System.Windows.Forms.TextBox
    Friend WithEvents lblEquation As System.Windows.Forms.Label
    Friend WithEvents lblEqDescription As System.Windows.Forms.Label
    Friend WithEvents lblEqUnit As System.Windows.Forms.Label
    Friend WithEvents lblEqName As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents lblEqList As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    ''' <summary>
    ''' This can stay Nothing when no container was created, which is why Dispose checks it first.
    ''' </summary>
    Dim components As System.ComponentModel.IContainer
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents lstEquation As System.Windows.Forms.ListBox
    Friend WithEvents btnCancel As System.Windows.Forms.Button
#End Region
#Region "Class level declarations "
    ''' <summary>
    ''' The decimal separator is fixed as "." whatever the current culture's separator is.
    ''' </summary>
    Dim mDecValue As String = "." 'Decimal character
    ''' <summary>
    ''' Seven single characters are grouped as operators, including "e" and "(" but not ")".
    ''' </summary>
    Dim mOperand As String = "+-*/^e(" 'Arithmetic operand
#End Region

    ''' <summary>
    ''' Both indexes are Integers, so they start at 0, which is also a valid list position rather
    ''' than a "none" marker.
    ''' </summary>
    Private indexOfItemUnderMouseToDrag As Integer
    Private indexOfItemUnderMouseToDrop As Integer
    ''' <summary>
    ''' Rectangle and Point are value types, so they start as empty zero-sized and zero-valued
    ''' structures, never Nothing.
    ''' </summary>
    Private dragBoxFromMouseDown As Rectangle
    Private screenOffset As Point
    Private MyNoDropCursor As Cursor
    Private MyNormalCursor As Cursor

    ''' <summary>
    ''' The connection is created without a connection string, so one must be assigned before Open.
    ''' The adapter and command fields stay Nothing until assigned.
    ''' </summary>
    Private myConn As New OleDb.OleDbConnection
    Private myDA As OleDb.OleDbDataAdapter
    Private myDS As New DataSet
    Private myComm As OleDb.OleDbCommand

    Dim ActionFlag As String = ""
    ''' <summary>
    ''' All the search flags start False.
    ''' </summary>
    Dim IsFindIng As Boolean = False
    Dim IsFindNut As Boolean = False
    Dim IsFindUnit As Boolean = False
    Dim IsFindEquation As Boolean = False
    Dim DragValue As String

    ''' <summary>
    ''' Both flags start False until set elsewhere in the class.
    ''' </summary>
    Private _fbLoadingForm As Boolean
    Private _fbDataChanged As Boolean

    ''' <summary>
    ''' The document starts with no root element until XML is loaded into it.
    ''' </summary>
    Private Eq_Data As System.Xml.XmlDocument = New System.Xml.XmlDocument

    Dim cb As System.Windows.Forms.Clipboard
    ''' <summary>
    ''' The manifest for "QualaDex.Message_String" is resolved from the assembly containing
    ''' frmEquation only when a string is first requested, so a missing resource surfaces then as
    ''' MissingManifestResourceException, not here.
    ''' </summary>
    Dim MyResMgr As New System.Resources.ResourceManager("QualaDex.Message_String", GetType(frmEquation).Module.Assembly)

End Class
