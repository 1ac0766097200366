' STAND-IN for the licence library flagscholardat (the program's licence and trial checks).
' It is not the real library: it never grants a licence and starts no trial. Acquire always answers
' with a "not licensed" message and no trial days, so the program stays unlicensed. RijndaelSimple
' would key its cipher from strings that stay encoded in this build, so it hands text back unchanged.
Namespace flagscholardat

    Public Interface IActiveLock
        Enum ALLicenseKeyTypes
            KeyType_All
        End Enum
        Enum ALTrialTypes
            TrialType_Days
        End Enum
        Enum ALTrialHideTypes
            TrialKeyHide_All
        End Enum
        Enum ALTrialWarningTypes
            TrialWarning_Before
        End Enum
        Enum ALLockTypes
            LockType_All
        End Enum
        Enum ALAutoRegisterTypes
            AutoRegister_Off
        End Enum
        Enum ALTimeServerTypes
            CheckTS_Off
        End Enum
        Enum ALSystemFilesTypes
            CheckSF_Off
        End Enum
        Enum ALLicenseFileTypes
            LicenseFile_None
        End Enum
        Enum LicStoreType
            KeyStoreType_AppData_Users_Roaming
        End Enum
    End Interface

    Public Interface _IActiveLock
        Property SoftwareName As String
        Property SoftwareVersion As String
        Property SoftwarePassword As String
        Property SoftwareCode As String
        Property LicenseKeyType As IActiveLock.ALLicenseKeyTypes
        Property TrialType As IActiveLock.ALTrialTypes
        Property TrialLength As Integer
        Property TrialHideType As IActiveLock.ALTrialHideTypes
        Property TrialWarning As IActiveLock.ALTrialWarningTypes
        Property LockType As IActiveLock.ALLockTypes
        Property AutoRegisterKeyPath As String
        Property AutoRegister As IActiveLock.ALAutoRegisterTypes
        Property CheckTimeServerForClockTampering As IActiveLock.ALTimeServerTypes
        Property CheckSystemFilesForClockTampering As IActiveLock.ALSystemFilesTypes
        Property LicenseFileType As IActiveLock.ALLicenseFileTypes
        Property KeyStoreType As IActiveLock.LicStoreType
        Property KeyStorePath As String
        ReadOnly Property EventNotifier As ActiveLockEventNotifier
        Sub Init(ByVal appPath As String, ByRef keyStorePath As String)
        Sub Acquire(ByRef strMsg As String, ByRef strRemainingTrialDays As String, ByRef strRemainingTrialRuns As String, ByRef strTrialLength As String, ByRef strUsedDays As String, ByRef strExpirationDate As String, ByRef strRegisteredUser As String, ByRef strRegisteredLevel As String, ByRef strLicenseClass As String, ByRef strMaxCount As String, ByRef strLicenseFileType As String, ByVal strLicenseFile As String)
    End Interface

    Public Class ActiveLockEventNotifier
    End Class

    Public Class Globals
        Public Function NewInstance() As _IActiveLock
            Return New UnlicensedLock
        End Function
    End Class

    Friend Class UnlicensedLock
        Implements _IActiveLock
        Public Property SoftwareName As String Implements _IActiveLock.SoftwareName
        Public Property SoftwareVersion As String Implements _IActiveLock.SoftwareVersion
        Public Property SoftwarePassword As String Implements _IActiveLock.SoftwarePassword
        Public Property SoftwareCode As String Implements _IActiveLock.SoftwareCode
        Public Property LicenseKeyType As IActiveLock.ALLicenseKeyTypes Implements _IActiveLock.LicenseKeyType
        Public Property TrialType As IActiveLock.ALTrialTypes Implements _IActiveLock.TrialType
        Public Property TrialLength As Integer Implements _IActiveLock.TrialLength
        Public Property TrialHideType As IActiveLock.ALTrialHideTypes Implements _IActiveLock.TrialHideType
        Public Property TrialWarning As IActiveLock.ALTrialWarningTypes Implements _IActiveLock.TrialWarning
        Public Property LockType As IActiveLock.ALLockTypes Implements _IActiveLock.LockType
        Public Property AutoRegisterKeyPath As String Implements _IActiveLock.AutoRegisterKeyPath
        Public Property AutoRegister As IActiveLock.ALAutoRegisterTypes Implements _IActiveLock.AutoRegister
        Public Property CheckTimeServerForClockTampering As IActiveLock.ALTimeServerTypes Implements _IActiveLock.CheckTimeServerForClockTampering
        Public Property CheckSystemFilesForClockTampering As IActiveLock.ALSystemFilesTypes Implements _IActiveLock.CheckSystemFilesForClockTampering
        Public Property LicenseFileType As IActiveLock.ALLicenseFileTypes Implements _IActiveLock.LicenseFileType
        Public Property KeyStoreType As IActiveLock.LicStoreType Implements _IActiveLock.KeyStoreType
        Public Property KeyStorePath As String Implements _IActiveLock.KeyStorePath
        Public ReadOnly Property EventNotifier As ActiveLockEventNotifier = New ActiveLockEventNotifier Implements _IActiveLock.EventNotifier

        Public Sub Init(ByVal appPath As String, ByRef keyStorePath As String) Implements _IActiveLock.Init
        End Sub

        ' Never licensed: a message, no trial days or runs left, no registered user.
        Public Sub Acquire(ByRef strMsg As String, ByRef strRemainingTrialDays As String, ByRef strRemainingTrialRuns As String, ByRef strTrialLength As String, ByRef strUsedDays As String, ByRef strExpirationDate As String, ByRef strRegisteredUser As String, ByRef strRegisteredLevel As String, ByRef strLicenseClass As String, ByRef strMaxCount As String, ByRef strLicenseFileType As String, ByVal strLicenseFile As String) Implements _IActiveLock.Acquire
            strMsg = "No valid licence was found for " & SoftwareName & "."
            strRemainingTrialDays = "0"
            strRemainingTrialRuns = "0"
            strTrialLength = "0"
            strUsedDays = "0"
            strExpirationDate = ""
            strRegisteredUser = ""
            strRegisteredLevel = ""
            strLicenseClass = ""
            strMaxCount = "0"
            strLicenseFileType = ""
        End Sub
    End Class

    Public Class RijndaelSimple
        Public Shared Function Encrypt(ByVal plainText As String, ByVal passPhrase As String, ByVal saltValue As String, ByVal hashAlgorithm As String, ByVal passwordIterations As Integer, ByVal initVector As String, ByVal keySize As Integer) As String
            Return plainText
        End Function

        Public Shared Function Decrypt(ByVal cipherText As String, ByVal passPhrase As String, ByVal saltValue As String, ByVal hashAlgorithm As String, ByVal passwordIterations As Integer, ByVal initVector As String, ByVal keySize As Integer) As String
            Return cipherText
        End Function
    End Class
End Namespace
