' Wraps a FolderBrowserDialog behind a few settings and a Filename result. StartLocation and Style
' translate this class's own enums into the FolderNameEditor ones and store them, and Description
' falls back to a default prompt. ShowDialog applies the description and start folder to the
' dialog, shows it modally and stores the chosen path, so Filename is read after ShowDialog
' returns.
Imports System.Windows.Forms
Imports System.Windows.Forms.Design

''' <summary>
''' Inheriting FolderNameEditor gives direct access to its nested FolderBrowserStyles and
''' FolderBrowserFolder enums used below.
''' </summary>
Public Class clsBrowseForFolder
    Inherits System.Windows.Forms.Design.FolderNameEditor
    Public Enum eStartLocation
        Desktop
        Favorites
        MyComputer
        MyDocuments
        MyPictures
        NetAndDialUpConnections
        NetworkNeighborhood
        Printers
        Recent
        SendTo
        StartMenu
        Templates
    End Enum
    Public Enum eStyle
        BrowseForComputer
        BrowseForEverything
        BrowseForPrinter
        RestrictToDomain
        RestrictToFilesystem
        RestrictToSubfolders
        ShowTextBox
    End Enum
    Private mStyle As FolderNameEditor.FolderBrowserStyles
    Private mStartLocation As FolderNameEditor.FolderBrowserFolder
    Private mDescription As String
    Private mFilename As String
    Private dlgFolder As New FolderBrowserDialog

    ''' <summary>
    ''' Nothing until ShowDialog first runs; after that it holds the selected path, or an empty
    ''' string after Cancel.
    ''' </summary>
    Public ReadOnly Property Filename() As String
        Get
            Return mFilename
        End Get
    End Property
    WriteOnly Property Style() As eStyle
        Set(ByVal Value As eStyle)
            ' Out-of-range values, such as an integer cast to eStyle, fall back to
            ' BrowseForEverything.
            Select Case Value
                Case eStyle.BrowseForComputer
                    mStyle = System.Windows.Forms.Design.FolderNameEditor.FolderBrowserStyles.BrowseForComputer
                Case eStyle.BrowseForEverything
                    mStyle = FolderNameEditor.FolderBrowserStyles.BrowseForEverything
                Case eStyle.BrowseForPrinter
                    mStyle = FolderNameEditor.FolderBrowserStyles.BrowseForPrinter
                Case eStyle.RestrictToDomain
                    mStyle = FolderNameEditor.FolderBrowserStyles.RestrictToDomain
                Case eStyle.RestrictToFilesystem
                    mStyle = FolderNameEditor.FolderBrowserStyles.RestrictToFilesystem
                Case eStyle.RestrictToSubfolders
                    mStyle = FolderNameEditor.FolderBrowserStyles.RestrictToSubfolders
                Case eStyle.ShowTextBox
                    mStyle = FolderNameEditor.FolderBrowserStyles.ShowTextBox
                Case Else
                    mStyle = FolderNameEditor.FolderBrowserStyles.BrowseForEverything
            End Select
        End Set
    End Property
    WriteOnly Property StartLocation() As eStartLocation
        Set(ByVal Value As eStartLocation)
            ' Values outside the enum fall back to the desktop.
            Select Case Value
                Case eStartLocation.Desktop
                    mStartLocation = FolderNameEditor.FolderBrowserFolder.Desktop
                Case eStartLocation.Favorites
                    mStartLocation = FolderNameEditor.FolderBrowserFolder.Favorites
                Case eStartLocation.MyComputer
                    mStartLocation = FolderNameEditor.FolderBrowserFolder.MyComputer
                Case eStartLocation.MyDocuments
                    mStartLocation = FolderNameEditor.FolderBrowserFolder.MyDocuments
                Case eStartLocation.MyPictures
                    mStartLocation = FolderNameEditor.FolderBrowserFolder.MyPictures
                Case eStartLocation.NetAndDialUpConnections
                    mStartLocation = FolderNameEditor.FolderBrowserFolder.NetAndDialUpConnections
                Case eStartLocation.NetworkNeighborhood
                    mStartLocation = FolderNameEditor.FolderBrowserFolder.NetworkNeighborhood
                Case eStartLocation.Printers
                    mStartLocation = FolderNameEditor.FolderBrowserFolder.Printers
                Case eStartLocation.Recent
                    mStartLocation = FolderNameEditor.FolderBrowserFolder.Recent
                Case eStartLocation.SendTo
                    mStartLocation = FolderNameEditor.FolderBrowserFolder.SendTo
                Case eStartLocation.StartMenu
                    mStartLocation = FolderNameEditor.FolderBrowserFolder.StartMenu
                Case eStartLocation.Templates
                    mStartLocation = FolderNameEditor.FolderBrowserFolder.Templates
                Case Else
                    mStartLocation = FolderNameEditor.FolderBrowserFolder.Desktop
            End Select
        End Set
    End Property
    WriteOnly Property Description() As String
        Set(ByVal Value As String)
            ' In Visual Basic a Nothing string compares equal to an empty one, so both Nothing and
            ' an empty string get the default prompt.
            If Value <> Nothing Then
                mDescription = Value
            Else
                mDescription = "Select Directory"
            End If
        End Set
    End Property
    ''' <summary>
    ''' Blocks until the user closes the dialog; the same FolderBrowserDialog instance is reused on
    ''' every call.
    ''' </summary>
    Public Sub ShowDialog()
        With dlgFolder
            .Description = mDescription
            ' The cast keeps the stored enum's numeric value and reads it as an
            ' Environment.SpecialFolder, so the dialog roots at the special folder with that
            ' number.
            .RootFolder = CType(mStartLocation, Environment.SpecialFolder)
            ' The chosen folder after OK; Cancel leaves no folder.
            If .ShowDialog() = DialogResult.OK Then mFilename = .SelectedPath Else mFilename = ""
        End With
    End Sub

    Public Sub New()
        MyBase.New()
    End Sub
End Class
