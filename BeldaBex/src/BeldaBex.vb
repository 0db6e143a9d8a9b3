' Declares event-argument types for a popup form that has closed or is about to open, Win32 shell
' and message declarations, and a collection of SoundPlayer channels. PopupClosedEventArgs carries
' only the popup form. PopupCancelEventArgs also carries a cursor position and a Cancel flag that
' a handler can set for the raiser to read back. MultiChannelSound stores players by list position
' and passes each command on to one channel or to every channel in turn.
#Region "PopupClosedEventArgs"
Public Class PopupClosedEventArgs
    Inherits System.EventArgs

    Private m_popup As Form = Nothing
    Public ReadOnly Property Popup() As Form
        Get
            Return m_popup
        End Get
    End Property

    Public Sub New(ByVal popup As Form)
        MyBase.New()
        m_popup = popup
    End Sub
End Class
#End Region
#Region "PopupCancelEventArgs"
''' <summary>
''' Cancel is the only member a handler can change; Popup and CursorLocation keep the values given
''' to the constructor.
''' </summary>
Public Class PopupCancelEventArgs
    Inherits System.EventArgs
    Private m_cancel As Boolean = False
    Private location As Point
    Private m_popup As Form = Nothing
    Public Sub New(ByVal popup As Form, ByVal location As Point)
        MyBase.New()
        Me.m_popup = popup
        Me.location = location
        ' Cancel starts False, so a handler that never sets it leaves the flag uncancelled.
        m_cancel = False
    End Sub

    Public ReadOnly Property Popup() As Form
        Get
            Return m_popup
        End Get
    End Property

    Public ReadOnly Property CursorLocation() As Point
        Get
            Return location
        End Get
    End Property

    Public Property Cancel() As Boolean
        Get
            Return m_cancel
        End Get
        Set(ByVal Value As Boolean)
            m_cancel = Value
        End Set
    End Property
End Class
#End Region

Module WinFileInfo
    Private Const MAX_PATH As Integer = 260
    Public Const LVM_FIRST As Long = &H1000
    ''' <summary>
    ''' Worked values: LVM_SETIMAGELIST is &amp;H1000 + 3 = &amp;H1003, TVM_GETIMAGELIST is
    ''' &amp;H1100 + 8 = &amp;H1108 and TVM_SETIMAGELIST is &amp;H1109.
    ''' </summary>
    Public Const LVM_SETIMAGELIST As Long = LVM_FIRST + 3
    Public Const TVS_CHECKBOXES As Long = 256
    Public Const TV_FIRST As Long = &H1100
    Public Const TVIF_STATE As Long = &H8
    ''' <summary>
    ''' This mask selects bits 12 to 15 of a tree item's state, where the state-image index is held.
    ''' </summary>
    Public Const TVIS_STATEIMAGEMASK As Long = &HF000
    Public Const TVM_GETIMAGELIST As Long = TV_FIRST + 8
    Public Const TVM_SETIMAGELIST As Long = TV_FIRST + 9
    Public Const TVSIL_NORMAL As Long = 0
    Public Const TVSIL_STATE As Long = 2

    ''' <summary>
    ''' Flags are combined with Or into uFlags; for example, ICON Or SMALLICON = &amp;H101 asks for
    ''' the small icon, and LARGEICON is zero, so the large icon applies whenever SMALLICON is
    ''' absent.
    ''' </summary>
    Public Enum SHGFI As Integer
        ATTRIBUTES = &H800 '// get file attributes
        DISPLAYNAME = &H200 '// get display name
        EXETYPE = &H2000 '// return exe type
        ICON = &H100 '// get icon
        ICONLOCATION = &H1000 '// get icon location
        LARGEICON = &H0 '// get large icon
        LINKOVERLAY = &H8000 '// put a link overlay on icon
        OPENICON = &H2 '// get open icon
        PIDL = &H8 '// pszPath is a pidl
        SELECTED = &H10000 '// get selected icon
        SHELLICONSIZE = &H4 '// get shell size icon
        SMALLICON = &H1 '// get small icon
        SYSICONINDEX = &H4000 '// get system icon index
        TYPENAME = &H400 '// get type name
        USEFILEATTRIBUTES = &H10 '// use passed dwFileAttribute
    End Enum

    ''' <summary>
    ''' Field order and the fixed string sizes of 260 and 80 characters must match the native
    ''' layout, because the API writes into this block in place.
    ''' </summary>
    Public Structure SHFILEINFO
        Public hIcon As Integer
        Public iIcon As Integer
        Public dwAttributes As Integer
        <VBFixedString(MAX_PATH), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValTStr, sizeconst:=MAX_PATH)> Public szDisplayName As String
        <VBFixedString(80), System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.ByValTStr, sizeconst:=80)> Public szTypeName As String
    End Structure

    ''' <summary>
    ''' The ANSI entry point is used, so path and name strings are marshalled as ANSI; cbFileInfo is
    ''' the byte size of psfi.
    ''' </summary>
    Public Declare Function SHGetFileInfo Lib "shell32.dll" Alias "SHGetFileInfoA" (ByVal pszPath As String, ByVal dwFileAttributes As Integer, ByRef psfi As SHFILEINFO, ByVal cbFileInfo As Integer, ByVal uFlags As Integer) As Integer
    ''' <summary>
    ''' When SHGFI.ICON is requested, the handle returned in hIcon belongs to the caller and is
    ''' released here.
    ''' </summary>
    Public Declare Function DestroyIcon Lib "user32.dll" (ByVal hIcon As Integer) As Integer
    Public Declare Function SendMessage Lib "user32" Alias "SendMessageA" (ByVal hWnd As IntPtr, ByVal wMsg As Integer, ByVal wParam As Integer, ByVal lParam As Integer) As Integer
End Module

#Region "Multi-Channel Sound Class"

''' <summary>
''' Channels are addressed by their zero-based position in List, so Insert and Remove shift the
''' index of every later channel.
''' </summary>
Public Class MultiChannelSound
    Inherits CollectionBase

    ''' <summary>
    ''' An index outside 0 to Count - 1 throws from the underlying list before any cast is
    ''' attempted.
    ''' </summary>
    Default Public Property Item(ByVal index As Integer) As SoundPlayer
        Get
            Return CType(List.Item(index), SoundPlayer)
        End Get
        Set(ByVal Value As SoundPlayer)
            List.Item(index) = Value
        End Set
    End Property

    Public Sub PlayChannel(ByVal index As Integer)
        Dim vsp As SoundPlayer = CType(List(index), SoundPlayer)
        vsp.PlayFile()
    End Sub

    Public Sub StopChannel(ByVal index As Integer)
        Dim vsp As SoundPlayer = CType(List(index), SoundPlayer)
        vsp.StopFile()
    End Sub

    Public Sub PauseChannel(ByVal index As Integer)
        Dim vsp As SoundPlayer = CType(List(index), SoundPlayer)
        vsp.PauseFile()
    End Sub

    Public Sub CloseChannel(ByVal index As Integer)
        Dim vsp As SoundPlayer = CType(List(index), SoundPlayer)
        vsp.CloseFile()
    End Sub

    ''' <summary>
    ''' The All methods walk the list in order, so an exception from one player stops the loop and
    ''' leaves later channels untouched.
    ''' </summary>
    Public Sub OpenAllChannels()
        For Each vsp As SoundPlayer In List
            vsp.OpenFile()
        Next

    End Sub

    Public Sub CloseAllChannels()
        For Each vsp As SoundPlayer In List
            vsp.CloseFile()
        Next
    End Sub

    Public Sub PlayAllChannels()
        For Each vsp As SoundPlayer In List
            vsp.PlayFile()
        Next
    End Sub

    Public Sub StopAllChannels()
        For Each vsp As SoundPlayer In List
            vsp.StopFile()
        Next
    End Sub

    Public Sub PauseAllChannels()
        For Each vsp As SoundPlayer In List
            vsp.PauseFile()
        Next
    End Sub

    ''' <summary>
    ''' List.Clear runs only after every player has been stopped and closed, so if one of them
    ''' throws, the collection still holds all its players.
    ''' </summary>
    Public Sub ClearAllChannels()
        For Each vsp As SoundPlayer In List
            vsp.StopFile()
            vsp.CloseFile()
            vsp = Nothing
        Next
        List.Clear()
    End Sub

    Public Sub Add(ByVal vSoundPlayer As SoundPlayer)
        List.Add(vSoundPlayer)
    End Sub

    Public Sub Insert(ByVal index As Integer, ByVal vSoundPlayer As SoundPlayer)
        List.Insert(index, vSoundPlayer)
    End Sub

    ''' <summary>
    ''' Only the list entry is removed; the player is neither stopped nor closed here, and a player
    ''' not in the list causes an ArgumentException.
    ''' </summary>
    Public Sub Remove(ByVal vSoundPlayer As SoundPlayer)
        List.Remove(vSoundPlayer)
    End Sub

End Class
#End Region
