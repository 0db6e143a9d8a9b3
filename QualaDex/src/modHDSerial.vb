Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6
Friend Module modHDSerial
    ''' <summary>
    ''' ANSI entry point. The string buffers passed ByVal are filled in by the API.
    ''' </summary>
    Public Declare Function apiGetVolumeInformation Lib "kernel32" Alias "GetVolumeInformationA" ( _
                                            ByVal lpRootPathName As String, _
                                            ByVal lpVolumeNameBuffer As String, _
                                            ByVal nVolumeNameSize As Integer, _
                                            ByRef lpVolumeSerialNumber As Integer, _
                                            ByRef lpMaximumComponentLength As Integer, _
                                            ByRef lpFileSystemFlags As Integer, _
                                            ByVal lpFileSystemNameBuffer As String, _
                                            ByVal nFileSystemNameSize As Integer) As Integer

    ' Get the HD serial number for a given path
    Private Function HDSerial(ByRef Path As String) As String
        Dim lret As Integer
        Dim RootPath As String, VolName As String, FsName As String
        Dim VolSer As Integer, MaxCLen As Integer, FileSys As Integer
        Dim myDotPos As Integer, Result As String

        RootPath = Path
        ' First correct the path slashes - else next line of code bombs on some VB 5
        ' (I know VB4 works, but not sure about VB5of 6).
        RootPath = Replace_Renamed(RootPath, "/", "\", 1, -1, CompareMethod.Binary)
        ' Now find the backslash after the drive or share combination
        If Left(RootPath, 1) <> "\" Then
            ' Keeps the drive root, so "C:\Data\x" becomes "C:\".
            RootPath = Left(RootPath, 3)
            ' Drive
        Else
            myDotPos = InStr(3, RootPath, "\")
            ' UNC \\server\share
            RootPath = Left(RootPath, myDotPos)
        End If

        ' Fixed 260 character buffers for the volume and file system names. Their lengths are
        ' passed to the API as the buffer sizes.
        VolName = Space(260)
        FsName = Space(260)
        lret = apiGetVolumeInformation(RootPath, VolName, Len(VolName), VolSer, MaxCLen, FileSys, FsName, Len(FsName))
        ' If the call fails, VolSer stays 0 and the result is "0000-0000", which GetHDSerial
        ' treats as failure. Negative serials give eight hex digits from Hex, so padding only
        ' affects small values: 6699 becomes "00001A2B", then "0000-1A2B".
        Result = Trim(Hex(VolSer))
        Result = New String("0"c, 8 - Len(Result)) & Result
        Result = Left(Result, 4) & "-" & Right(Result, 4)
        HDSerial = Result
    End Function

    ''' <summary>
    ''' Tries the application path, then the Windows directory, then C:\. It can still return
    ''' "0000-0000".
    ''' </summary>
    Public Function GetHDSerial() As String
        Dim TestSerial As String
        Dim AppSerial As String

        ' First, try the current application path
        TestSerial = HDSerial(VB6.GetPath)
        ' If this failed, try the Windows directory
        If TestSerial = "0000-0000" Then
            AppSerial = WinDir()
            TestSerial = HDSerial(AppSerial)
        End If
        ' If this failed, try the default drive
        If TestSerial = "0000-0000" Then
            AppSerial = "C:\"
            TestSerial = HDSerial(AppSerial)
        End If

        GetHDSerial = TestSerial
    End Function

    ' Get the Windows directory, to extract the root path
    Private Function WinDir() As String
        Dim lpBuffer As New VB6.FixedLengthString(4096)
        Dim nSize As Short

        ' The return value is the number of characters written, and it is used to cut the fixed
        ' buffer.
        nSize = GeneralWinDirApi(lpBuffer.Value, 4095)

        WinDir = Left(lpBuffer.Value, nSize)
    End Function

    Public Declare Function GeneralWinDirApi Lib "kernel32" Alias "GetWindowsDirectoryA" (ByVal lpBuffer As String, ByVal nSize As Integer) As Integer

End Module
