' Lets the user pick a UI language from a fixed list and applies it to the current thread. The
' choice is saved only if it differs from the preference captured on load, and callers read
' MyLanguage after closing.
Option Strict On
Option Explicit On

Imports Microsoft.Win32
Imports System.Threading
Imports System.Globalization

Public Class frmLanguage
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' After OK this holds the new culture name, or is reset to empty when the choice is unchanged.
    ''' </summary>
    Private Language As String = ""
    Private PrevLanguage As String = ""

    Public ReadOnly Property MyLanguage() As String
        Get
            Return Language
        End Get
    End Property

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub
    ' add other initialization after InitializeComponent()

    Private Sub frmLanguage_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ' Captured before filling the list, so OK compares against the preference as it was when
        ' the form opened.
        PrevLanguage = PreferredUICulture
        FillLanguageComboBox()
    End Sub

    Private Sub FillLanguageComboBox()
    Dim ci As CultureInfo
    Dim alLangDropdowns As ArrayList
    Dim saLanguagesList() As String

        ' Supported Cultures
        saLanguagesList = New String() {"th", "en"} ' Languages, Culture Names

        alLangDropdowns = New ArrayList()
        For Each lang As Object In saLanguagesList
            ci = New CultureInfo(lang.ToString())
            alLangDropdowns.Add(New LanguageDropdown(ci.NativeName, ci.Name))
        Next

        LanguageComboBox.DataSource = alLangDropdowns
        LanguageComboBox.DisplayMember = "LangDisplay"
        LanguageComboBox.ValueMember = "LangValue"

        ' With no stored preference, the thread falls back to the invariant culture and selects
        ' its name.
        If (PreferredUICulture Is Nothing) = True Then
            Thread.CurrentThread.CurrentUICulture = New CultureInfo("", False)
            LanguageComboBox.SelectedValue = Thread.CurrentThread.CurrentUICulture.Name
        Else
            LanguageComboBox.SelectedValue = PreferredUICulture
        End If

    End Sub

    Private Sub ButtonOK_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonOK.Click
        Language = CStr(LanguageComboBox.SelectedValue)

        If Not (Language = PrevLanguage) Then
            PreferredUICulture = Language
            Try
                ' If the culture name is rejected, the thread falls back to the invariant culture
                ' instead of the click failing.
                Thread.CurrentThread.CurrentUICulture = New CultureInfo(PreferredUICulture)
            Catch
                Thread.CurrentThread.CurrentUICulture = New CultureInfo("", False)
            End Try
            WriteRegistryKey()
        Else
            Language = ""
        End If

        Me.Close()
    End Sub

    ''' <summary>
    ''' Closes without saving or applying anything.
    ''' </summary>
    Private Sub ButtonCancel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonCancel.Click
        Me.Close()
    End Sub

End Class
