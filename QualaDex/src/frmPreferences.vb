' Declares part of a preferences dialog form: the designer-created constructor and Dispose
' override, the dialog's controls, and four private fields. The controls sit on owner,
' configuration and data tab pages. They include contact text boxes, path text boxes with buttons,
' backup settings, a calculation-basis selector, condition radio buttons, three color pickers and
' two timers. The fields are set up when each instance is built: a preferences file path, a close
' flag, a settings collection and a string resource manager.
Option Strict Off
Option Explicit On

Imports Microsoft.Win32

Partial Public Class frmPreferences
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Field initializers run after MyBase.New and before InitializeComponent, so AppPath() is
    ''' called once for each new form and the path stays fixed for that instance.
    ''' </summary>
    Private PreferencesFileName As String = AppPath() + "\QualaDex.FMP"
    Private ToClose As Boolean = False
    ''' <summary>
    ''' No initializer creates this collection, so it stays Nothing until something assigns one.
    ''' </summary>
    Private mAppSet As System.Collections.Specialized.NameValueCollection
    ''' <summary>
    ''' Looks up the base name QualaDex.StringResource in the assembly holding this form's module.
    ''' The ResourceManager picks strings by the current UI culture and falls back to the neutral
    ''' resources.
    ''' </summary>
    Private MyResMgr As System.Resources.ResourceManager = New System.Resources.ResourceManager("QualaDex.StringResource", GetType(frmPreferences).Module.Assembly)

#Region "Windows Form Designer generated code "
	''' <summary>
	''' InitializeComponent builds every control below, so no control field can be used before this
	''' constructor finishes.
	''' </summary>
	Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		' Disposing is True only on an explicit Dispose call. On a finalizer call, managed objects
		' such as the component container are left alone.
		If Disposing Then
			' The container can be Nothing when the designer created no components that need one.
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		' Runs in both cases so the base form always frees its window resources.
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents OwnerTabPage As System.Windows.Forms.TabPage
    Friend WithEvents ConfigTabPage As System.Windows.Forms.TabPage
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents DataTabPage As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents StartTimer As System.Windows.Forms.Timer
    Friend WithEvents ExitTimer As System.Windows.Forms.Timer
    Friend WithEvents AutoBackupGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents CalculationBasisComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents SuggestedConditionRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents MinMaxConditionRadioButton As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' These two settings are plain text boxes, so they take any text, while
    ''' BackupCopiesUpDownNumeric limits entry to its numeric range.
    ''' </summary>
    Friend WithEvents BatchSizeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DecimalNumberTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents GreatMaxColorPicker As LaMarvin.Windows.Forms.ColorPicker
    Friend WithEvents LessMinColorPicker As LaMarvin.Windows.Forms.ColorPicker
    Friend WithEvents NormalColorPicker As LaMarvin.Windows.Forms.ColorPicker
    Friend WithEvents NoteTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FaxTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PhoneTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ZipCodeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ProvinceTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AddressTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AutoBackupCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents ScheduleComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents BackupCopiesUpDownNumeric As System.Windows.Forms.NumericUpDown
    Friend WithEvents BackupPathTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ExportPathTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DataPathTextBox As System.Windows.Forms.TextBox
    Friend WithEvents OkButton As System.Windows.Forms.Button
    Friend WithEvents CloseButton As System.Windows.Forms.Button
    Friend WithEvents PreferencesTab As System.Windows.Forms.TabControl
    Friend WithEvents DataPathButton As System.Windows.Forms.Button
    Friend WithEvents ExportPathButton As System.Windows.Forms.Button
    Friend WithEvents BackupPathButton As System.Windows.Forms.Button
#End Region

End Class
