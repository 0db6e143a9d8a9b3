' Stand-in for the ActiveLock-style licensing library (FMLicense). It carries only the members
' the program calls, and it always refuses: Acquire throws a COMException with HResult
' &H80040001 (no licence), Register refuses every key, and KillTrial / ResetTrial unlock nothing.
Imports System.Runtime.InteropServices

Namespace Global.FMLicense

    Public Interface IActiveLock
        Enum ALLicenseKeyTypes
            alLKT_Versatile = 0
        End Enum
        Enum ALTrialTypes
            alTT_None = 0
            alTT_Days = 1
            alTT_Runs = 2
            alTT_FixedDate = 3
        End Enum
        Enum ALTrialHideTypes
            alTH_StoreLicenseSECDATDLL = 1
            alTH_SecurityNTOnly = 2
            alTH_OtherDLL = 4
        End Enum
        Enum ALLockTypes
            alLT_Mac = 1
            alLT_ComputerName = 2
        End Enum
        Enum ALAutoRegisterTypes
            alarThisExecuteOnly = 1
        End Enum
        Enum ALTimeServerTypes
            alCTS_Disable = 0
        End Enum
        Enum ALSystemFilesTypes
            alCSF_Disable = 0
        End Enum
        Enum ALLicenseFileTypes
            alLFT_StoragePath = 0
        End Enum
        Enum LicStoreType
            alKST_String = 0
        End Enum

        Property SoftwareName() As String
        Property SoftwareVersion() As String
        Property SoftwarePassword() As String
        Property SoftwareCode() As String
        Property LicenseKeyType() As ALLicenseKeyTypes
        Property TrialType() As ALTrialTypes
        Property TrialLength() As Integer
        Property TrialHideType() As ALTrialHideTypes
        Property LockType() As ALLockTypes
        Property AutoRegister() As ALAutoRegisterTypes
        Property AutoRegisterKeyPath() As String
        Property CheckTimeServerForClockTampering() As ALTimeServerTypes
        Property CheckSystemFilesForClockTampering() As ALSystemFilesTypes
        Property LicenseFileType() As ALLicenseFileTypes
        Property KeyStoreType() As LicStoreType
        Property KeyStorePath() As String
        ReadOnly Property EventNotifier() As ActiveLockEventNotifier
        ReadOnly Property RemainingTrialDays() As Integer
        ReadOnly Property RegisteredUser() As String
        ReadOnly Property ExpirationDate() As String
        ReadOnly Property RegisteredLevel() As String
        Sub Init(ByVal AppPath As String, ByVal KeyStorePath As String)
        Sub Acquire(ByRef TrialText As String)
        Sub Register(ByVal LibKey As String, ByVal User As String)
        Sub KillTrial()
        Sub ResetTrial()
    End Interface

    ''' <summary>Raises ValidateValue so the program can scramble a value for the library.</summary>
    Public Class ActiveLockEventNotifier
        ''' <summary>
        ''' Nothing in this stub raises ValidateValue, so a handler the program attaches never runs,
        ''' where ActiveLock raises it while it checks a licence.
        ''' </summary>
        Public Event ValidateValue(ByRef Value As String)
    End Class

    Public Class Globals_Renamed
        Public Function NewInstance() As IActiveLock
            Return New ActiveLock()
        End Function
    End Class

    ''' <summary>The refusing licence: keeps the settings, grants nothing.</summary>
    Friend Class ActiveLock
        Implements IActiveLock

        Private Const NoLicence As Integer = &H80040001
        Private Const LicenceInvalid As Integer = &H80040002
        Private ReadOnly m_Notifier As New ActiveLockEventNotifier()

        Public Property SoftwareName As String Implements IActiveLock.SoftwareName
        Public Property SoftwareVersion As String Implements IActiveLock.SoftwareVersion
        Public Property SoftwarePassword As String Implements IActiveLock.SoftwarePassword
        Public Property SoftwareCode As String Implements IActiveLock.SoftwareCode
        Public Property LicenseKeyType As IActiveLock.ALLicenseKeyTypes Implements IActiveLock.LicenseKeyType
        Public Property TrialType As IActiveLock.ALTrialTypes Implements IActiveLock.TrialType
        Public Property TrialLength As Integer Implements IActiveLock.TrialLength
        Public Property TrialHideType As IActiveLock.ALTrialHideTypes Implements IActiveLock.TrialHideType
        Public Property LockType As IActiveLock.ALLockTypes Implements IActiveLock.LockType
        Public Property AutoRegister As IActiveLock.ALAutoRegisterTypes Implements IActiveLock.AutoRegister
        Public Property AutoRegisterKeyPath As String Implements IActiveLock.AutoRegisterKeyPath
        Public Property CheckTimeServerForClockTampering As IActiveLock.ALTimeServerTypes Implements IActiveLock.CheckTimeServerForClockTampering
        Public Property CheckSystemFilesForClockTampering As IActiveLock.ALSystemFilesTypes Implements IActiveLock.CheckSystemFilesForClockTampering
        Public Property LicenseFileType As IActiveLock.ALLicenseFileTypes Implements IActiveLock.LicenseFileType
        Public Property KeyStoreType As IActiveLock.LicStoreType Implements IActiveLock.KeyStoreType
        Public Property KeyStorePath As String Implements IActiveLock.KeyStorePath

        Public ReadOnly Property EventNotifier As ActiveLockEventNotifier Implements IActiveLock.EventNotifier
            Get
                Return m_Notifier
            End Get
        End Property

        ''' <summary>
        ''' Fixed at 0 here, whatever TrialType and TrialLength hold, where ActiveLock counts down
        ''' the days of a running trial.
        ''' </summary>
        Public ReadOnly Property RemainingTrialDays As Integer Implements IActiveLock.RemainingTrialDays
            Get
                Return 0
            End Get
        End Property

        ''' <summary>
        ''' This and the two properties below are fixed empty strings here, where ActiveLock reads
        ''' them from the acquired licence.
        ''' </summary>
        Public ReadOnly Property RegisteredUser As String Implements IActiveLock.RegisteredUser
            Get
                Return ""
            End Get
        End Property

        Public ReadOnly Property ExpirationDate As String Implements IActiveLock.ExpirationDate
            Get
                Return ""
            End Get
        End Property

        Public ReadOnly Property RegisteredLevel As String Implements IActiveLock.RegisteredLevel
            Get
                Return ""
            End Get
        End Property

        ''' <summary>
        ''' Both paths are ignored and nothing is read or set up, where ActiveLock's Init prepares
        ''' its key store from them.
        ''' </summary>
        Public Sub Init(ByVal AppPath As String, ByVal KeyStorePath As String) Implements IActiveLock.Init
        End Sub

        Public Sub Acquire(ByRef TrialText As String) Implements IActiveLock.Acquire
            Throw New COMException("No valid licence was found.", NoLicence)
        End Sub

        Public Sub Register(ByVal LibKey As String, ByVal User As String) Implements IActiveLock.Register
            Throw New COMException("The licence key is not valid.", LicenceInvalid)
        End Sub

        Public Sub KillTrial() Implements IActiveLock.KillTrial
        End Sub

        Public Sub ResetTrial() Implements IActiveLock.ResetTrial
        End Sub
    End Class

End Namespace
