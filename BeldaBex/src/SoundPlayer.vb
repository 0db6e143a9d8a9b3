' Drives a media file through the Windows MCI command-string interface in winmm.dll, opening it as
' an MPEGVideo device under an alias and then controlling play, pause, seek, volume, speed and
' muting. The alias and filename must be set before OpenFile, which closes that alias, opens the
' file's short path, switches the time format to frames and reads the length and position. Every
' later command is built around the shared alias. A 100 ms Windows Forms timer is enabled by
' playing or resuming and disabled by pause, stop and close. Each tick polls the position and at
' the end either restarts or stops. MCI failures are reported through the MCIError event.
Option Strict Off
Option Explicit On

Public Class SoundPlayer

#Region " INTERNAL "
    Private Const WS_CHILD As Integer = &H40000000
    Private Declare Function mciGetErrorString Lib "winmm.dll" Alias "mciGetErrorStringA" (ByVal dwError As Integer, ByVal lpstrBuffer As String, ByVal uLength As Integer) As Integer
    ''' <summary>
    ''' hwndCallback is always passed as 0, so no notification messages are posted. The result is
    ''' the MCI error code, where 0 means success.
    ''' </summary>
    Private Declare Function mciSendString Lib "winmm.dll" Alias "mciSendStringA" (ByVal lpstrCommand As String, ByVal lpstrReturnString As String, ByVal uReturnLength As Integer, ByVal hwndCallback As Integer) As Integer
    Private Declare Function GetShortPathName Lib "kernel32" Alias "GetShortPathNameA" (ByVal lpszLongPath As String, ByVal lpszShortPath As String, ByVal cchBuffer As Integer) As Integer
#End Region

#Region " VARIABLES "
    Private m_Filename As String = ""
    Private m_Alias As String = ""
    ''' <summary>
    ''' Length in frames after OpenFile, -1 when the status query failed, and 0 before any file is
    ''' opened.
    ''' </summary>
    Private m_Length As Integer = 0
    ''' <summary>
    ''' Last position read by GetPosition, in frames, or -1 on a failed query.
    ''' </summary>
    Private m_Position As Integer = 0
    Private m_hWnd As System.IntPtr = System.IntPtr.Zero
    Private m_Mute As Boolean = False
    Private m_AutoRepeat As Boolean = False
    ''' <summary>
    ''' The three volumes are kept in the range 0 to 100 and multiplied by 10 when sent, giving
    ''' MCI's 0 to 1000 scale.
    ''' </summary>
    Private m_Volume As Integer = 100
    Private m_LVolume As Integer = 100
    Private m_RVolume As Integer = 100
    ''' <summary>
    ''' Kept in the range 0 to 200 and sent times 10, so 100 becomes "speed 1000", which is normal
    ''' speed for MCI.
    ''' </summary>
    Private m_Speed As Integer = 100
    Private ITimer As System.Windows.Forms.Timer
    ''' <summary>
    ''' Set by a successful OpenFile and by PlayFile, and cleared by either close method. StopFile
    ''' does nothing while it is False.
    ''' </summary>
    Private m_FileOpen As Boolean = False

#End Region

#Region " PROPERTIES "
    ReadOnly Property isFileOpen() As Boolean
        Get
            isFileOpen = m_FileOpen
        End Get
    End Property
    Public Property Filename() As String
        Get
            Return m_Filename
        End Get
        Set(ByVal Value As String)
            m_Filename = Value
        End Set
    End Property
    Public Property AliasName() As String
        Get
            Return m_Alias
        End Get
        Set(ByVal Value As String)
            m_Alias = Value
        End Set
    End Property
    ReadOnly Property Length() As Integer
        Get
            Return m_Length
        End Get
    End Property
    ''' <summary>
    ''' The setter only stores the value and does not seek. SetPosition moves the device.
    ''' </summary>
    Public Property Position() As Integer
        Get
            Return m_Position
        End Get
        Set(ByVal Value As Integer)
            m_Position = Value
        End Set
    End Property
    Public Property DisplayWindow() As System.IntPtr
        Get
            Return m_hWnd
        End Get
        Set(ByVal Value As System.IntPtr)
            m_hWnd = Value
        End Set
    End Property
    Public Property Mute() As Boolean
        Get
            Return m_Mute
        End Get
        Set(ByVal Value As Boolean)
            m_Mute = Value
            ' AllowSound treats True as "sound off", so Mute = True sends "audio all off".
            AllowSound(m_Mute)
        End Set
    End Property
    Public Property AutoRepeat() As Boolean
        Get
            Return m_AutoRepeat
        End Get
        Set(ByVal Value As Boolean)
            m_AutoRepeat = Value
        End Set
    End Property
    Public Property Volume() As Integer
        Get
            Return m_Volume
        End Get
        Set(ByVal Value As Integer)
            ' For example, 150 is clamped to 100 and sent as "Volume to 1000".
            m_Volume = Value
            If m_Volume < 0 Then
                m_Volume = 0
            End If
            If m_Volume > 100 Then
                m_Volume = 100
            End If
            ' SetVolume also overwrites both channel volumes with this value.
            SetVolume()
        End Set
    End Property
    Public Property LeftVolume() As Integer
        Get
            Return m_LVolume
        End Get
        Set(ByVal Value As Integer)
            m_LVolume = Value
            If m_LVolume < 0 Then
                m_LVolume = 0
            End If
            If m_LVolume > 100 Then
                m_LVolume = 100
            End If
            SetVolumeLeftChannel()
        End Set
    End Property
    Public Property RightVolume() As Integer
        Get
            Return m_RVolume
        End Get
        Set(ByVal Value As Integer)
            m_RVolume = Value
            If m_RVolume < 0 Then
                m_RVolume = 0
            End If
            If m_RVolume > 100 Then
                m_RVolume = 100
            End If
            SetVolumeRightChannel()
        End Set
    End Property
    Public Property Speed() As Integer
        Get
            Return m_Speed
        End Get
        Set(ByVal Value As Integer)
            m_Speed = Value
            If m_Speed < 0 Then
                m_Speed = 0
            End If
            If m_Speed > 200 Then
                m_Speed = 200
            End If
            SetSpeed()
        End Set
    End Property

#End Region

#Region " PRIVATE METHODS "
    Private Function getMCIError(ByVal ErrCode As Integer) As String
        ' The buffer holds 128 NULs. When ErrCode is 0 it is never written, so StripPath returns
        ' "", and callers read an empty string as "no error".
        Dim mBuffer As New String(ChrW(0), 128)
        ' A nonzero Integer counts as True under Option Strict Off.
        If ErrCode Then
            mciGetErrorString(ErrCode, mBuffer, 128)
            getMCIError = StripPath(mBuffer)
        Else
            getMCIError = StripPath(mBuffer)
        End If
    End Function
    ''' <summary>
    ''' mVID is appended after a space. When it is empty, sCommand is sent unchanged. No return
    ''' string is requested, and errors are raised only when bCheckError is True. Returns True when
    ''' an error was raised.
    ''' </summary>
    Private Function SendMCICommand(ByVal sCommand As String, ByVal mVID As String, ByVal bCheckError As Boolean) As Boolean
        Dim lError As Integer
        Dim sError As String
        Dim sBuff As String

        If mVID <> "" Then
            Dim mCMD As String = sCommand & " " & mVID
            ' uReturnLength is 0, so no reply is requested and this buffer is not filled.
            sBuff = CStr(0&)
            lError = mciSendString(mCMD, sBuff, 0, 0)
        Else
            sBuff = CStr(0&)
            lError = mciSendString(sCommand, sBuff, 0, 0)
        End If
        If bCheckError Then
            sError = getMCIError(lError)
            ' Only a non-empty MCI error text counts as an error.
            If sError.Length > 0 Then
                RaiseEvent MCIError(sError)
                Return True
            End If
        End If
        Return False
    End Function
    Private Sub getTotalFrames()
        Dim mBuffer As New String(ChrW(0), 128)
        Dim sCmd As String
        Dim sRet As Integer
        ' Frames become the device's time format, so the later length, position, seek and
        ' play-range values are all frame counts.
        sCmd = "set " & m_Alias & " time format frames"
        sRet = mciSendString(sCmd, mBuffer, 128, 0)
        ' The buffer is reset so the length reply is not mixed with text from the previous
        ' command.
        mBuffer = New String(ChrW(0), 128)
        sCmd = "status " & m_Alias & " length"
        sRet = mciSendString(sCmd, mBuffer, 128, 0)
        Dim mError As [String] = getMCIError(CInt(sRet))
        If mError.Length > 0 Then
            RaiseEvent MCIError(mError)
        End If
        ' A failed query leaves -1, so listeners of SoundLenChanged can tell it apart from a real
        ' length.
        If sRet <> 0 Then
            m_Length = -1
        Else
            m_Length = CInt(mBuffer)
        End If
        RaiseEvent SoundLenChanged(m_Length)
    End Sub
    Private Sub InternalTimer_Tick(ByVal sender As Object, ByVal e As System.EventArgs)
        GetPosition()
        ' Once the polled position reaches the length read at open, the end of the media has been
        ' reached.
        If m_Position >= m_Length Then
            If m_AutoRepeat Then
                ' Seeks to frame 1 and calls PlayFile, which stops and then plays again with the
                ' timer re-enabled.
                SetPosition(1)
                PlayFile()
            Else
                StopFile()
                ' The timer is turned off here explicitly because StopFile returns early when
                ' m_FileOpen is False.
                ITimer.Enabled = False
            End If
        End If
        ' Raised on every tick, whether or not the end was reached.
        RaiseEvent SoundTimer(m_Alias, e)
    End Sub
    Public Sub SetVolumeLeftChannel()
        If m_Filename.Length = 0 Then
            RaiseEvent MCIError("No file to set volume on")
            Return
        End If
        ' MCI addresses the left channel separately, and this leaves m_Volume unchanged.
        SendMCICommand("setaudio " & m_Alias & " left Volume to " & CStr(m_LVolume * 10), "", True)
    End Sub
    Public Sub SetVolumeRightChannel()
        If m_Filename.Length = 0 Then
            RaiseEvent MCIError("No file to set volume on")
            Return
        End If
        SendMCICommand("setaudio " & m_Alias & " right Volume to " & CStr(m_RVolume * 10), "", True)
    End Sub
    Private Sub SetSpeed()
        If m_Filename.Length = 0 Then
            RaiseEvent MCIError("No file to set framerate on")
            Return
        End If
        SendMCICommand("set " & m_Alias & " speed " & CStr(m_Speed * 10), "", True)
    End Sub
    Private Function GetDosPath(ByVal LongPath As String) As String
        ' A short path is no longer than the long one, so its length plus one leaves room for the
        ' terminating NUL. If the call fails, the buffer stays all NUL and the result is "".
        Dim lSize As Integer = LongPath.Length + 1
        Dim ShortPath As String = New [String](ChrW(0), lSize)
        Dim RetVal As Integer = GetShortPathName(LongPath, ShortPath, lSize)
        GetDosPath = StripPath(ShortPath)
    End Function
    Private Function StripPath(ByVal mString As String) As String
        ' Cuts the string at its first NUL, which removes the unused tail of a fixed API buffer.
        Dim mNull As Integer = mString.IndexOf(ChrW(0))
        StripPath = mString.Remove(mNull, mString.Length - mNull)
    End Function
#End Region

#Region " PUBLIC METHODS "
    Public Sub CloseFile()
        ITimer.Enabled = False
        ' Errors are not checked, so closing an alias that is not open raises no MCIError.
        SendMCICommand("Close", m_Alias, False)
        m_FileOpen = False
        RaiseEvent SoundClosed(m_Alias)
    End Sub
    Public Sub CloseAllFiles()
        ITimer.Enabled = False
        ' "Close All" closes every MCI device opened by this process, not just this alias.
        SendMCICommand("Close All", "", False)
        m_FileOpen = False
        RaiseEvent SoundClosed(m_Alias)
    End Sub
    Public Sub OpenFile()
        ' Any device already open under this alias is closed first, because MCI refuses an alias
        ' that is still in use.
        CloseFile()
        Dim Cmd As String = ("open " _
                    + (GetDosPath(m_Filename) + (" type MPEGVideo alias " + m_Alias)))
        ' If the open fails, the method returns with m_FileOpen still False from CloseFile, and no
        ' length or position is read.
        If SendMCICommand(Cmd, "", True) Then Return
        getTotalFrames()
        GetPosition()
        m_FileOpen = True
        RaiseEvent SoundOpened(m_Alias)
    End Sub
    Public Sub PlayFile()
        If (m_Filename.Length = 0) Then
            RaiseEvent MCIError("No file to play")
            Return
        End If
        ' Playback always starts from a stopped state, and the timer is enabled before the play
        ' command is sent.
        StopFile()
        ITimer.Enabled = True
        SendMCICommand("Play", m_Alias, True)
        m_FileOpen = True
        RaiseEvent SoundPlayed(m_Alias)
    End Sub
    Public Sub PlayFileRange(ByVal iFrom As Integer, ByVal iTo As Integer)
        If (m_Filename.Length = 0) Then
            RaiseEvent MCIError("No file to play")
            Return
        End If
        ' The command becomes "Play <alias> from <iFrom> to <iTo>", in frames. The timer is not
        ' enabled, so neither end detection nor AutoRepeat applies.
        SendMCICommand("Play " & m_Alias, "from " + CStr(iFrom) + " to " + CStr(iTo), True)
        RaiseEvent SoundPlayed(m_Alias)
    End Sub
    Public Sub ResumeFile()
        If (m_Filename.Length = 0) Then
            RaiseEvent MCIError("No file to resume")
            Return
        End If
        SendMCICommand("Resume", m_Alias, True)
        ' Polling resumes only after the resume command has been sent.
        ITimer.Enabled = True
        RaiseEvent SoundPlayed(m_Alias)
    End Sub
    Public Sub PauseFile()
        If (m_Filename.Length = 0) Then
            RaiseEvent MCIError("No file to pause")
            Return
        End If
        SendMCICommand("Pause", m_Alias, True)
        ITimer.Enabled = False
        RaiseEvent SoundPaused(m_Alias)
    End Sub
    Public Sub StopFile()
        If (m_Filename.Length = 0) Then
            RaiseEvent MCIError("No file to stop")
            Return
        End If
        ' Guards against sending "Stop" to an alias that was never opened.
        If Not m_FileOpen Then
            Return
        End If
        SendMCICommand("Stop", m_Alias, True)
        ITimer.Enabled = False
        RaiseEvent SoundStopped(m_Alias)
    End Sub
    Public Sub AllowSound(ByVal bMuteSound As Boolean)
        If (m_Filename.Length = 0) Then
            RaiseEvent MCIError("No file to control")
            Return
        End If
        If bMuteSound Then
            ' The second argument is appended after a space, which gives "set <alias> audio all
            ' off".
            SendMCICommand("set " & m_Alias & " audio all", "off", True)
        Else
            SendMCICommand("set " & m_Alias & " audio all", "on", True)
        End If
    End Sub
    Public Sub SetPosition(ByVal iPosition As Integer)
        ' The position is in the current time format, which is frames after OpenFile. No filename
        ' check is made here.
        SendMCICommand("seek " & m_Alias & " to " & CStr(iPosition), "", True)
    End Sub
    Public Sub GetPosition()
        Dim mBuffer As New String(ChrW(0), 128)
        Dim sCmd As String = ("status " _
                    + (m_Alias + " position"))
        Dim sRet As Integer = mciSendString(sCmd, mBuffer, 128, 0)
        Dim mError As [String] = getMCIError(CInt(sRet))
        If mError.Length > 0 Then
            RaiseEvent MCIError(mError)
        End If
        ' On failure the position becomes -1, which is still reported through
        ' SoundPositionChanged.
        If sRet <> 0 Then
            m_Position = -1
        Else
            m_Position = CInt(mBuffer)
        End If
        RaiseEvent SoundPositionChanged(m_Position)
    End Sub
    Public Sub SetVolume()
        If m_Filename.Length = 0 Then
            RaiseEvent MCIError("No file to set volume on")
            Return
        End If
        ' The per-channel values follow the master volume so the properties match the device.
        m_LVolume = m_Volume
        m_RVolume = m_Volume
        SendMCICommand("setaudio " & m_Alias & " Volume to " & CStr(m_Volume * 10), "", True)
    End Sub

#End Region

#Region " EVENTS "
    Public Event MCIError(ByVal sError As String)
    Public Event SoundLenChanged(ByVal iLen As Integer)
    Public Event SoundPositionChanged(ByVal iPosition As Integer)
    Public Event SoundOpened(ByVal mAlias As String)
    Public Event SoundStopped(ByVal mAlias As String)
    Public Event SoundPaused(ByVal mAlias As String)
    Public Event SoundClosed(ByVal mAlias As String)
    Public Event SoundTimer(ByVal mAlias As String, ByVal e As System.EventArgs)
    Public Event SoundPlayed(ByVal mAlias As String)
#End Region

#Region " CONSTRUCTOR "
    ''' <summary>
    ''' Sets up the 100 ms polling timer, initially off. The alias is still empty, so CloseFile
    ''' sends a bare unchecked "Close".
    ''' </summary>
    Public Sub New()
        MyBase.New()
        ITimer = New System.Windows.Forms.Timer()
        ITimer.Enabled = False
        ITimer.Interval = 100
        AddHandler ITimer.Tick, AddressOf Me.InternalTimer_Tick
        CloseFile()
    End Sub
#End Region

End Class
