' Runs program startup: it sets the UI culture, checks the license through the FMLicense library,
' saves the result to a binary settings file, and then either starts the main form or exits. Main
' sets the order. SetupMultiLingualUI runs first so every resource string is in the chosen
' language. CheckRegistration then fills shared license state such as UserName, ExpireDate,
' TrialPeriod and RemainTrialDays, and WriteINIFile saves that state. The CheckRegistration result
' decides whether a nag dialog appears, and the dialog's answer decides whether the message loop
' starts. SpyScan, GetUserName and ReadINIFile are public helpers that Main does not call.
Imports FMLicense
Imports System.Globalization
Imports System.Threading

Imports VB = Microsoft.VisualBasic
Module modSpyScan

    ' This modul contains functions that will be called when program mean to be run.
    ' The advantage is that the main form will be not loaded in the case that
    ' registration failed to pass. This function is more secure.

    ' Warning : It requires that the startup object be this module ONLY.
    ' There must be no other else form / module in the project. It will solve
    ' the dependency between this module and other forms that have been loaded unexpectedly in
    ' component initialization process.

    ' Please note that it is assumed that all procedures within this module
    ' have no side effect on the existing procedures.
    ' It is independent by its own and in the same time it has no dependency
    ' on other procedures.

#Region "Active Lock Part"
    ''' <summary>
    ''' Holds the license object's event notifier; CheckRegistration assigns it before calling Init.
    ''' </summary>
    Private WithEvents FMLicenseEventSink As FMLicense.ActiveLockEventNotifier
    Private noTrialThisTime As Boolean
    Private expireTrialLicense As Boolean
    ''' <summary>
    ''' Path of the .lic key store in the application folder, set by CheckRegistration and passed
    ''' both to KeyStorePath and to Init.
    ''' </summary>
    Private strKeyStorePath As String
    ''' <summary>
    ''' Path of the .all auto-register key file in the application folder; CheckRegistration only
    ''' checks whether it exists and hands the path to the library.
    ''' </summary>
    Private strAutoRegisterKeyPath As String
    ''' <summary>
    ''' Reads the Message_String resources from this assembly; each lookup uses the thread's current
    ''' UI culture, so the strings follow whatever SetupMultiLingualUI chose.
    ''' </summary>
    Private MyResMgr As System.Resources.ResourceManager = New System.Resources.ResourceManager("QualaDex.Message_String", GetType(modSpyScan).Module.Assembly)
    ''' <summary>
    ''' Set only while ShowNagScreen has its dialog open, and cleared afterwards.
    ''' </summary>
    Private fNagScreen As frmNagScreen
    ''' <summary>
    ''' Created in Main before the license check, but Application.Run shows it only when the license
    ''' outcome allows.
    ''' </summary>
    Public fMainForm As frmMain
    Public Splash_Screen As frmSplash

    ''' <summary>
    ''' Win32 access, share, attribute, creation and flag values, in the form the CreateFile
    ''' declaration below expects.
    ''' </summary>
    Private Const GENERIC_READ As Integer = &H80000000
    Private Const GENERIC_WRITE As Integer = &H40000000
    Private Const GENERIC_EXECUTE As Integer = &H20000000
    Private Const GENERIC_ALL As Integer = &H10000000
    Private Const FILE_SHARE_READ As Short = &H1
    Private Const FILE_SHARE_WRITE As Short = &H2
    Private Const FILE_ATTRIBUTE_READONLY As Short = &H1
    Private Const FILE_ATTRIBUTE_HIDDEN As Short = &H2
    Private Const FILE_ATTRIBUTE_SYSTEM As Short = &H4
    Private Const FILE_ATTRIBUTE_DIRECTORY As Short = &H10
    Private Const FILE_ATTRIBUTE_ARCHIVE As Short = &H20
    Private Const FILE_ATTRIBUTE_NORMAL As Short = &H80
    Private Const FILE_ATTRIBUTE_TEMPORARY As Short = &H100
    Private Const FILE_ATTRIBUTE_COMPRESSED As Short = &H800
    Private Const CREATE_NEW As Short = &H1
    Private Const CREATE_ALWAYS As Short = &H2
    Private Const OPEN_EXISTING As Short = &H3
    Private Const OPEN_ALWAYS As Short = &H4
    Private Const TRUNCATE_EXISTING As Short = &H5
    Private Const FILE_BEGIN As Short = &H0
    Private Const FILE_CURRENT As Short = &H1
    Private Const FILE_END As Short = &H2
    Private Const FILE_FLAG_WRITE_THROUGH As Integer = &H80000000
    Private Const FILE_FLAG_OVERLAPPED As Integer = &H40000000
    Private Const FILE_FLAG_NO_BUFFERING As Integer = &H20000000
    Private Const FILE_FLAG_RANDOM_ACCESS As Integer = &H10000000
    Private Const FILE_FLAG_SEQUENTIAL_SCAN As Integer = &H8000000
    Private Const FILE_FLAG_DELETE_ON_CLOSE As Integer = &H4000000
    Private Const FILE_FLAG_BACKUP_SEMANTICS As Integer = &H2000000
    Private Const FILE_FLAG_POSIX_SEMANTICS As Integer = &H1000000

    ''' <summary>
    ''' ANSI Win32 declarations. FindWindow returns 0 when no window matches. CreateFile returns -1
    ''' when the open fails.
    ''' </summary>
    Private Declare Function FindWindow Lib "user32" Alias "FindWindowA" (ByVal lpClassName As String, ByVal lpWindowName As String) As Integer
    Private Declare Function CloseHandle Lib "kernel32" (ByVal hObject As Integer) As Integer
    Private Declare Function CreateFile Lib "kernel32" Alias "CreateFileA" (ByVal lpFileName As String, ByVal dwDesiredAccess As Integer, ByVal dwShareMode As Integer, ByRef lpSecurityAttributes As Object, ByVal dwCreationDisposition As Integer, ByVal dwFlagsAndAttributes As Integer, ByVal hTemplateFile As Integer) As Integer
    Private Declare Function GetWindowDC Lib "user32" (ByVal hwnd As Integer) As Integer
    Private Declare Function GetClassName Lib "user32" Alias "GetClassNameA" (ByVal hwnd As Integer, ByVal lpClassName As String, ByVal nMaxCount As Integer) As Integer


    ''' <summary>
    ''' Returns True as soon as any one check hits, so later checks are skipped. It looks for two
    ''' window class names, then tries to open two device names, then looks for two window titles.
    ''' </summary>
    Public Function SpyScan() As Boolean
        'This Function is used to check the spy softwares.
        'return `boolean' if found the spy software

        Dim windowClass As String
        Dim spyName As String
        Dim disassembly, spynotfound As Boolean
        Dim VxDHand As Integer
        Dim X As Integer

        windowClass = "RegmonClass"
        spyName = "FileMonClass"
        ' Because disassembly is True, each comparison below reduces to whether FindWindow found a
        ' window with that class.
        disassembly = True
        spynotfound = False

        ' check if disassembly is going on
        If disassembly = (FindWindow(windowClass, vbNullString) <> 0) Then
            Return True
        End If

        ' check if disassembly is going on
        If disassembly = (FindWindow(spyName, vbNullString) <> 0) Then
            Return True
        End If

        ' Is SoftICE running on Windows Me/98/95 ?
        VxDHand = CreateFile("\\.\SICE", GENERIC_READ Or GENERIC_WRITE, OPEN_EXISTING, 0, OPEN_EXISTING, FILE_ATTRIBUTE_NORMAL, 0)
        ' A handle other than -1 means a device with that name could be opened. The handle is
        ' closed before returning so it is not leaked.
        If (VxDHand <> -1) Then
            X = CloseHandle(VxDHand)
            Return True
        End If

        ' Is SoftICE running on NT/2000/XP ?
        VxDHand = CreateFile("\\.\NTICE", GENERIC_READ Or GENERIC_WRITE, OPEN_EXISTING, 0, OPEN_EXISTING, FILE_ATTRIBUTE_NORMAL, 0)
        If (VxDHand <> -1) Then
            X = CloseHandle(VxDHand)
            Return True
        End If

        ' check if FileWatch is running
        spyName = "fileWATCH"
        ' These two checks pass the name as the window title rather than the class, so they match
        ' on caption text.
        If FindWindow(vbNullString, spyName) <> 0 Then Return True

        ' check if FileSpy is running
        spyName = "FileSpy"
        If FindWindow(vbNullString, spyName) <> 0 Then Return True

        ' if not found anything
        Return spynotfound

    End Function

    ''' <summary>
    ''' While TrialPeriod is set, this overwrites the shared UserName with the localized trial label
    ''' before returning it. The label therefore replaces any registered name from then on.
    ''' </summary>
    Public Function GetUserName() As String

        If TrialPeriod Then
            UserName = MyResMgr.GetString("UserTrial")
        End If
        GetUserName = UserName

    End Function
    ''' <summary>
    ''' Outcomes shared by CheckRegistration, ShowNagScreen and Main. cr_Error is the first member,
    ''' so it is the default value of an unassigned CheckReturn variable.
    ''' </summary>
    Public Enum CheckReturn
        cr_Error
        cr_Expried
        cr_Licensed
        cr_SetDateBack
        cr_Trial
        cr_None
    End Enum

    ''' <summary>
    ''' All library properties are set before Init and Acquire, as the library requires. Acquire's
    ''' output string then picks the path: a non-empty string means a trial, and an empty one means
    ''' a full license. Each path sets the shared UserName, ExpireDate, Level, TrialPeriod and
    ''' IsLicensed values that WriteINIFile later saves.
    ''' </summary>
    Public Function CheckRegistration() As CheckReturn

        Dim MyFMGlob As FMLicense.Globals_Renamed
        Dim dates, datee As Date
        Dim tmpDate, encPassword As String
        Dim isFoundFile As Boolean

        MyFMGlob = New FMLicense.Globals_Renamed
        Try
            MyFMLicense = MyFMGlob.NewInstance()
            With MyFMLicense
                ' MUST be set before accessing the DLL
                .SoftwareName = "QualaDex"
                .SoftwareVersion = "1.5.0"
                ' MUST be set and defined in FMLicGen
                .SoftwarePassword = Decryption("<ENCRYPTED_SOFTWARE_PASSWORD>", 2)

                '===========================================================
                ' A set of configurations for Active Lock DLL
                ' Must be set before accessing the DLL
                ' See the VB Help file for the detailed information
                '===========================================================
                .LicenseKeyType = IActiveLock.ALLicenseKeyTypes.alLKT_Versatile
                .TrialType = IActiveLock.ALTrialTypes.alTT_Days
                ' With TrialType set to days, this gives a 730-day trial. The value is copied into
                ' TrialUsedDays below and becomes ShowNagScreen's denominator.
                .TrialLength = 730
                If Not .TrialType = IActiveLock.ALTrialTypes.alTT_FixedDate And .TrialLength = 0 Then
                End If
                .TrialHideType = IActiveLock.ALTrialHideTypes.alTH_StoreLicenseSECDATDLL Or IActiveLock.ALTrialHideTypes.alTH_SecurityNTOnly Or IActiveLock.ALTrialHideTypes.alTH_OtherDLL
                .SoftwareCode = Decryption("42A.437.34D.28A.270.2A4.2D8.30C.42A.437.34D.3CF.521.625.45E.4ED.57C.5F1.521.326.30C.3E9.5A3.514.5F1.57C.5F1.5D7.326.5FE.485.562.374.3C2.3DC.3DC.3E9.2B1.618.4FA.2A4.521.5CA.555.478.53B.297.42A.5B0.521.263.270.2CB.3B5.2B1.5A3.5A3.27D.3DC.3B5.437.5F1.632.562.3A8.492.2BE.5B0.3F6.2BE.3CF.5CA.451.2E5.5CA.618.5CA.34D.4FA.451.451.521.3E9.403.34D.2D8.367.297.562.374.5D7.5D7.618.618.589.437.45E.478.2BE.410.27D.507.4ED.297.2BE.381.28A.5A3.3F6.632.478.34D.492.437.22F.45E.3E9.3A8.5D7.618.263.618.35A.381.3B5.4ED.5F1.5B0.437.381.2E5.28A.410.548.3A8.589.589.632.53B.297.3CF.3C2.555.618.367.22F.555.2CB.3CF.5E4.5D7.56F.41D.2E5.5CA.39B.444.2A4.632.5A3.60B.5CA.2B1.2A4.2B1.42A.555.478.27D.562.3B5.555.28A.53B.57C.28A.444.5CA.2E5.34D.367.2E5.57C.437.596.27D.451.381.2D8.56F.46B.3E9.437.27D.5CA.451.367.27D.374.2B1.42A.5B0.555.3E9.5E4.2D8.596.485.437.27D.514.5CA.46B.35A.5B0.3DC.34D.38E.52E.5D7.2BE.3CF.263.41D.3A8.46B.485.42A.507.3E9.381.589.555.381.3CF.4FA.451.5E4.514.5FE.2A4.437.2E5.625.492.3A8.5CA.4ED.3E9.3F6.2E5.270.437.596.2CB.2D8.403.444.596.451.4ED.5BD.410.27D.618.2CB.381.297.632.5BD.2A4.492.2B1.39B.3E9.444.3DC.3CF.3CF.5B0.35A.270.2A4.485.35A.53B.41D.3E9.5BD.42A.410.589.437.4FA.5FE.2CB.52E.28A.5BD.5F1.5CA.367.451.5B0.39B.3CF.3F6.3A8.2CB.35A.5CA.485.374.3DC.562.514.410.451.2BE.2E5.485.437.27D.297.596.5BD.3CF.28A.5D7.618.3F6.2BE.46B.57C.451.374.5F1.485.5E4.3CF.5D7.60B.5D7.625.4FA.618.3B5.3A8.52E.5CA.5D7.27D.555.514.625.625.27D.5E4.263.60B.5A3.451.514.52E.5E4.45E.56F.57C.521.2D8.41D.319.319.30C.263.3E9.5A3.514.5F1.57C.5F1.5D7.326.30C.381.618.5B0.5A3.596.521.596.5E4.326.34D.41D.34D.35A.30C.263.381.618.5B0.5A3.596.521.596.5E4.326.30C.263.42A.437.34D.3CF.521.625.45E.4ED.57C.5F1.521.326", 12) 'This is crypted FMLicGen
                .LockType = IActiveLock.ALLockTypes.alLT_Mac Or IActiveLock.ALLockTypes.alLT_ComputerName

                isFoundFile = False

                strAutoRegisterKeyPath = AppPath() & "\QualaDex.all"
                .AutoRegister = IActiveLock.ALAutoRegisterTypes.alarThisExecuteOnly
                .AutoRegisterKeyPath = strAutoRegisterKeyPath

                ' Records whether the auto-register key file is already present before Init runs.
                If System.IO.File.Exists(strAutoRegisterKeyPath) Then
                    isFoundFile = True
                End If

                .CheckTimeServerForClockTampering = IActiveLock.ALTimeServerTypes.alCTS_Disable
                .CheckSystemFilesForClockTampering = IActiveLock.ALSystemFilesTypes.alCSF_Disable
                .LicenseFileType = IActiveLock.ALLicenseFileTypes.alLFT_StoragePath
                .KeyStoreType = IActiveLock.LicStoreType.alKST_String
                strKeyStorePath = AppPath() & "\QualaDex.lic"
                .KeyStorePath = strKeyStorePath

                ' The notifier is taken before Init so the sink is in place when the library
                ' starts working.
                FMLicenseEventSink = .EventNotifier
                .Init(AppPath(), strKeyStorePath)
                If System.IO.File.Exists(strKeyStorePath) And isFoundFile And tmpDate <> "" Then
                End If

                tmpDate = String.Empty

                ' Acquire throws on any license problem. The Catch block maps the error number to
                ' a return value.
                .Acquire(tmpDate)

                If Not tmpDate = String.Empty Then
                    Dim tmpDates() As String

                    ' The trial text is split into lines here, but only the library's
                    ' RemainingTrialDays property drives the trial result.
                    tmpDates = Split(tmpDate, vbNewLine, , CompareMethod.Binary)
                    RemainTrialDays = .RemainingTrialDays
                    UserName = MyResMgr.GetString("UserTrial")
                    TrialPeriod = True : IsLicensed = False
                    ' Zero remaining days sets TrialExpired and clears TrialUsedDays, so
                    ' ShowNagScreen draws a full bar.
                    If RemainTrialDays = 0 Then 'The trial is expired.
                        TrialPeriod = False : TrialUsedDays = 0 : ExpireDate = MyResMgr.GetString("Expired") : Level = ""
                        TrialExpired = True
                        Return CheckReturn.cr_Expried ' "The trial period has been expired."
                    Else
                        TrialUsedDays = .TrialLength
                        Level = String.Format(MyResMgr.GetString("TrialPeriod"), .TrialLength)
                        ' The expiry date is today plus the remaining days, so 12 remaining days
                        ' gives today + 12 in dd/MM/yyyy form.
                        dates = DateAdd(DateInterval.Day, .RemainingTrialDays, System.DateTime.Now().Date)
                        ExpireDate = CType(dates, System.DateTime).ToString("dd/MM/yyyy")
                        Return CheckReturn.cr_Trial
                    End If
                Else 'The program is fully licensed.
                    IsLicensed = True : TrialPeriod = False
                    UserName = .RegisteredUser
                    ' An empty expiration means a permanent license. Otherwise the text goes
                    ' through CDate and back to a string in the current culture's date format.
                    If .ExpirationDate = "" Then
                        ExpireDate = MyResMgr.GetString("PermanentLic")
                    Else
                        ExpireDate = CType(CDate(.ExpirationDate), String)
                    End If
                    Level = .RegisteredLevel
                    Return CheckReturn.cr_Licensed

                End If

            End With
        Catch ex As Exception
            ' Shared state is cleared first so a partly run Try leaves no stale license values
            ' behind.
            TrialUsedDays = 0
            TrialPeriod = False : IsLicensed = False : UserName = "" : ExpireDate = "" : Level = ""
            Dim ErrNum, TempLong As Integer

            ' Err.Number is filled by VB from the caught exception, and each known library code
            ' selects a localized LicMessage.
            ErrNum = Err.Number
            Select Case ErrNum
                Case &H80040005
                    LicMessage = MyResMgr.GetString("MsgClockChanged")
                    ' Only these cases return something other than cr_Error. The clock code
                    ' returns cr_SetDateBack, and the license-expired and trial-expired codes
                    ' return cr_Expried.
                    Return CheckReturn.cr_SetDateBack
                Case &H80040011
                    LicMessage = MyResMgr.GetString("MsgFileTampered")
                Case &H80040020
                    LicMessage = MyResMgr.GetString("MsgInvalidTrialDays")
                Case &H80040021
                    LicMessage = MyResMgr.GetString("MsgInvalidTrialRuns")
                Case &H80040010
                    LicMessage = MyResMgr.GetString("MsgKeyStoreInvalid")
                Case &H80040003
                    LicMessage = MyResMgr.GetString("MsgLicenseExpired")
                    LicExpired = True
                    Return CheckReturn.cr_Expried
                Case &H80040002
                    LicMessage = MyResMgr.GetString("MsgLicenseInvalid")
                Case &H80040004
                    LicMessage = MyResMgr.GetString("MsgLicenseTampered")
                Case &H80040001
                    LicMessage = MyResMgr.GetString("MsgNoLicense")
                Case &H80040025
                    LicMessage = MyResMgr.GetString("MsgNoSoftwareName")
                Case &H80040026
                    LicMessage = MyResMgr.GetString("MsgNoSoftwareVersion")
                Case &H80040013
                    LicMessage = MyResMgr.GetString("MsgNotImplemented")
                Case &H80040012
                    LicMessage = MyResMgr.GetString("MsgNotInitialized")
                ' An error number of 0 sets no message and falls through to cr_Error.
                Case 0
                Case &H80040027
                    LicMessage = MyResMgr.GetString("MsgTrialExpired") : TrialExpired = True
                    Return CheckReturn.cr_Expried
                Case &H80040022
                    LicMessage = MyResMgr.GetString("MsgTrialInvalid")
                Case &H80040014
                    LicMessage = MyResMgr.GetString("MsgUserNameTooLong")
                ' Unknown codes are the only ones shown to the user here, with the exception text
                ' appended. Every other code just stores LicMessage.
                Case Else
                    LicMessage = MyResMgr.GetString("MsgError") & ex.Message
                    MessageBox.Show(LicMessage, MyResMgr.GetString("MsgCaption"), MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Select
            Return CheckReturn.cr_Error
        End Try
    End Function

    ''' <summary>
    ''' Shows the nag dialog modally and maps its result. OK becomes cr_Trial, Yes becomes
    ''' cr_Licensed, and Cancel becomes cr_Error. Any other result leaves rv at its default,
    ''' cr_Error.
    ''' </summary>
    Private Function ShowNagScreen(ByVal TextValue As String) As CheckReturn

        'This shows the Nag Screen before running the software
        'This modifies from The Code & Theory's Book P.138

        Dim rv As CheckReturn

        fNagScreen = New frmNagScreen
        With fNagScreen
            .ProgressText = TextValue
            ' Days is the percentage of the trial used. With TrialUsedDays 730 and 365 days left,
            ' (730 - 365) * 100 / 730 gives 50. When TrialUsedDays is 0, as on expired and error
            ' paths, it is set to 100 to avoid dividing by zero.
            If TrialUsedDays = 0 Then
                .Days = 100
            Else
                .Days = (TrialUsedDays - RemainTrialDays) * 100 / TrialUsedDays
            End If

            .ShowDialog()
            If .DialogResult = DialogResult.OK Then
                rv = CheckReturn.cr_Trial
            ElseIf .DialogResult = DialogResult.Cancel Then
                rv = CheckReturn.cr_Error
            ElseIf .DialogResult = DialogResult.Yes Then
                rv = CheckReturn.cr_Licensed
            End If
        End With
        fNagScreen = Nothing
        Return rv
    End Function

    ''' <summary>
    ''' Rewrites the settings file from the current shared license state. BinaryWriter
    ''' length-prefixes each string, so ReadINIFile must read the fields in exactly this order. Any
    ''' exception is swallowed, so startup goes on without the file.
    ''' </summary>
    Private Sub WriteINIFile()

        Dim mreaders As System.IO.BinaryWriter
        Dim mfstream As System.IO.FileStream
        Dim i, JJ As Integer
        ' The old file is deleted first, so a failed write leaves no file rather than a stale one.
        If System.IO.File.Exists(AppPath() & "\QualaDex.INI") Then
            System.IO.File.Delete(AppPath() & "\QualaDex.INI")
        End If
        Try
            mfstream = New System.IO.FileStream(AppPath() & "\QualaDex.INI", IO.FileMode.Create)
            mreaders = New System.IO.BinaryWriter(CType(mfstream, IO.Stream))

            mreaders.Write("QualaDex 1.2")
            mreaders.Write("==========")

            ' Each encrypted field is followed by an Encrypt separator. ReadINIFile reads past
            ' these separators without using them.
            mreaders.Write(Encryption("1.2", 10))
            mreaders.Write(Encrypt("=@#$%&*"))

            ' The status word follows the same priority as the flags: trial, then registered, then
            ' expired.
            If TrialPeriod Then
                mreaders.Write(Encryption("Trial", 6))
            ElseIf IsLicensed Then
                mreaders.Write(Encryption("Registered", 6))
            Else
                mreaders.Write(Encryption("Expired", 6))
            End If
            mreaders.Write(Encrypt("#@#$%$"))
            ' A blank user name and a missing or empty expiry date are stored as a single space,
            ' so these fields are never written empty.
            If UserName = "" Then UserName = " "
            mreaders.Write(Encryption(UserName, 12))
            mreaders.Write(Encrypt("!!@@#@##$%^"))
            If ExpireDate = Nothing Then ExpireDate = " "
            mreaders.Write(Encryption(ExpireDate, 12))
            ' Everything from here on is padding that ReadINIFile never reads: 100 single
            ' characters and 1000 four-byte integers, each followed by a separator string.
            mreaders.Write("%243$%4435&6456*7*57*868&8978^0#0@0!453636480202")
            For i = 1 To 100
                mreaders.Write(Chr(i * 2))
                mreaders.Write(Encrypt("===*******"))
            Next
            For JJ = 1 To 1000
                mreaders.Write(JJ * 2)
                mreaders.Write(Encrypt("======&&&&&&========="))
            Next
            mreaders.Close()
            mfstream.Close()
        Catch ex As Exception
        End Try

    End Sub


    ''' <summary>
    ''' Reads back the length-prefixed strings in WriteINIFile's order and restores UserName and
    ''' ExpireDate with the same keys (12) used to write them. The version and status fields are
    ''' decrypted but not kept. If the file is missing, nothing changes.
    ''' </summary>
    Public Sub ReadINIFile()
        'This reads the QualaDex.ini
        'Then set the appropriate variables
        Dim mreaders As System.IO.BinaryReader
        Dim mfstream As System.IO.FileStream
        Dim InVals, OutVals As String
        ' The wait cursor is set here but not reset in this method.
        Cursor.Current = Cursors.WaitCursor
        If System.IO.File.Exists(AppPath() & "\QualaDex.INI") Then
            mfstream = New System.IO.FileStream(AppPath() & "\QualaDex.INI", IO.FileMode.Open, IO.FileAccess.Read)
            mreaders = New System.IO.BinaryReader(CType(mfstream, IO.Stream))

            ' These two reads skip the plain header line and its underline.
            InVals = mreaders.ReadString
            InVals = mreaders.ReadString
            InVals = mreaders.ReadString
            OutVals = Decryption(InVals, 10)
            InVals = mreaders.ReadString
            InVals = mreaders.ReadString
            OutVals = Decryption(InVals, 6)
            InVals = mreaders.ReadString

            ' This read skips the separator after the status and reaches the encrypted user name.
            InVals = mreaders.ReadString

            UserName = Decryption(InVals, 12)
            InVals = mreaders.ReadString

            InVals = mreaders.ReadString
            ExpireDate = Decryption(InVals, 12)
            mreaders.Close()
            mfstream.Close()
        End If
    End Sub

    ''' <summary>
    ''' Loads settings from the registry and applies PreferredUICulture to the current thread.
    ''' MyResMgr lookups depend on that culture, so this must run before any localized text is read.
    ''' </summary>
    Public Sub SetupMultiLingualUI()

        'In QualaDex 1.5.x, this procedure is renamed from SetupMultiLingual() and is moved from modCenter.
        'The purpose of this is to avoid loading of QualaDex.exe for the multi-lingual user interface choice.
        'If a user want to install a language file for QualaDex, but it is not in the system (not get a chance , with due to win9x).
        'This setup will rquest such a language file.

        ReadRegistryKey()
        Try
            ' A culture name that CultureInfo rejects throws. The Catch then falls back to a
            ' culture built with no name and no user overrides, so startup continues.
            Thread.CurrentThread.CurrentUICulture = New CultureInfo(PreferredUICulture)
        Catch
            Thread.CurrentThread.CurrentUICulture = New CultureInfo("", False)
        End Try

    End Sub
    ' The main entry point for the application.
    <STAThread()> Public Sub Main()
        ' Startup order matters: culture and language choice first, then the main form, the
        ' license check, and saving the settings file, then the nag decision, and finally the
        ' message loop.
        Dim varReg As CheckReturn

        Cursor.Current = Cursors.WaitCursor
        SetupMultiLingualUI()

        'Handle the language version change
        If PreferredUICulture = "" Then
            Dim fLanguage As New frmLanguage
            fLanguage.ShowDialog()
            If fLanguage.MyLanguage = "" Then
                PreferredUICulture = "th"
                Try
                    Thread.CurrentThread.CurrentUICulture = New CultureInfo(PreferredUICulture)
                Catch
                    Thread.CurrentThread.CurrentUICulture = New CultureInfo("", False)
                End Try
                WriteRegistryKey()
            End If
        End If

        fMainForm = New frmMain
        Splash_Screen.StatusLabel.Text = MyResMgr.GetString("StatusPreparing")
        ' CheckRegistration fills the shared license state, and WriteINIFile saves it right away,
        ' whatever the outcome.
        varReg = CheckRegistration()
        WriteINIFile()
        Cursor.Current = Cursors.Default

        Dim RegisteredString As String
        Dim aVal As CheckReturn
        Dim mess As String

        ' A licensed result skips the dialog and maps to cr_None. Trial, expired, clock-changed
        ' and error results close the splash screen and show the nag dialog, each with its own
        ' message.
        Select Case varReg
            Case CheckReturn.cr_Trial
                Splash_Screen.Close()
                mess = String.Format(MyResMgr.GetString("MsgRemaining"), RemainTrialDays)
                aVal = ShowNagScreen(mess)
            Case CheckReturn.cr_Licensed
                aVal = CheckReturn.cr_None
            Case CheckReturn.cr_Expried, CheckReturn.cr_SetDateBack, CheckReturn.cr_Error
                Splash_Screen.Close()
                mess = MyResMgr.GetString("MsgTrialExpired")
                aVal = ShowNagScreen(mess)
        End Select


        ' The nag dialog returns only cr_Trial, cr_Licensed or cr_Error. The first two, and
        ' cr_None, start the main form's message loop. cr_Error calls Application.Exit and Main
        ' ends without showing the form.
        Select Case aVal
            Case CheckReturn.cr_Trial
                Application.Run(fMainForm)
            Case CheckReturn.cr_Licensed
                Application.Run(fMainForm)
            Case CheckReturn.cr_Error
                Application.Exit()
            Case CheckReturn.cr_None
                Application.Run(fMainForm)
        End Select

    End Sub
#End Region

End Module
