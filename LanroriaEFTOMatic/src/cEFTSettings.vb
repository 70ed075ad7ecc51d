''' <summary>
''' Holds the program's configuration as shared fields, so any code can read them without an
''' instance. Each z-prefixed instance property reads and writes one shared field, so serializing an
''' instance saves that shared state and deserializing restores it. The two email template lists
''' stay out of that serialized form and are filled separately from stored text streams. The mail
''' credential properties expose their values through cEFTCommon's TripleDES helpers. EULA
''' acceptance is tracked per user ID in a pipe-separated string, and recording a new acceptance
''' saves the settings at once.
''' </summary>
<Serializable()> Public Class cEFTSettings

    Public Const TEXTSTREAM_SETTINGS_KEY As String = "EFT-0-Matic_SETTINGS"

#Region "Singleton object code"

    Private Shared moInstance As cEFTSettings

#End Region

    ''' <summary>
    ''' These shared fields are the live settings read throughout the program; they reach serialized
    ''' form through the matching z-prefixed instance properties further down.
    ''' </summary>
    Public Shared TEST_MODE As Boolean

    Public Shared ContactPhoneTypeID_Email As Integer
    Public Shared ContactPhoneType_Email As String
    Public Shared VendorActionTypeID As Integer
    Public Shared EmployeeActionTypeID As Integer
    Public Shared Vendor1099ActionTypeID As Integer
    Public Shared VendorPOActionTypeID As Integer
    Public Shared VendorActionType As String
    Public Shared RestrictNonAdminUsers As Boolean
    Public Shared ExcludeAlreadyAnnouncedPayments As Boolean
    Public Shared IncludeBankDrafts As Boolean

    ''' <summary>
    ''' The primary mail settings start empty, with port 0, until settings are loaded or assigned.
    ''' </summary>
    Public Shared EMAIL_SecureServer_UserName As String = ""
    Public Shared EMAIL_SecureServer_Password As String = ""
    Public Shared EMAIL_SMTPServer As String = ""
    Public Shared EMAIL_SMTPPort As Integer = 0
    Public Shared EMAIL_FromAddress As String = ""
    Public Shared EMAIL_FromName As String = ""
    Public Shared EMAIL_BCCSender As Boolean
    Public Shared EMAIL_SendControlReport As Boolean

    Public Shared EMAIL_SMTPSSL As Boolean = False
    Public Shared LicString As String = ""

    ''' <summary>
    ''' The PY-prefixed mail settings mirror the EMAIL_ group field for field, so a second, separate
    ''' mail configuration can be kept.
    ''' </summary>
    Public Shared PYEMAIL_SecureServer_UserName As String = ""
    Public Shared PYEMAIL_SecureServer_Password As String = ""
    Public Shared PYEMAIL_SMTPServer As String = ""
    Public Shared PYEMAIL_SMTPPort As Integer = 0
    Public Shared PYEMAIL_FromAddress As String = ""
    Public Shared PYEMAIL_FromName As String = ""
    Public Shared PYEMAIL_SMTPSSL As Boolean = False

    ''' <summary>
    ''' Created on first read, so callers never get Nothing, even after the setter has been given
    ''' Nothing. The list is not part of the serialized settings;
    ''' cEmailTemplate.RefreshTemplateSettings clears and refills it.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnore()> Public Shared Property EMAIL_AP_Templates() As List(Of cEmailTemplate)
        Get
            If moEMAIL_AP_Templates Is Nothing Then
                moEMAIL_AP_Templates = New List(Of cEmailTemplate)
            End If
            Return moEMAIL_AP_Templates
        End Get
        Set(ByVal Value As List(Of cEmailTemplate))
            moEMAIL_AP_Templates = Value
        End Set
    End Property
    Private Shared moEMAIL_AP_Templates As List(Of cEmailTemplate)

    ''' <summary>
    ''' Same lazy creation as EMAIL_AP_Templates; RefreshTemplateSettings fills this one from the
    ''' PY-prefixed template streams.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnore()> Public Shared Property EMAIL_PY_Templates() As List(Of cEmailTemplate)
        Get
            If moEMAIL_PY_Templates Is Nothing Then
                moEMAIL_PY_Templates = New List(Of cEmailTemplate)
            End If
            Return moEMAIL_PY_Templates
        End Get
        Set(ByVal Value As List(Of cEmailTemplate))
            moEMAIL_PY_Templates = Value
        End Set
    End Property
    Private Shared moEMAIL_PY_Templates As List(Of cEmailTemplate)

    Public Shared EMAIL_PreNoteTemplate As cEmailTemplate

#Region "Serialization fix"
    ' when serializing cEFTSettings, for some reason PreNoteTemplate won't deserialize.
    ' the below property forces it to happen
    Public Property zEMAIL_PreNoteTemplate() As cEmailTemplate
        Get
            Return EMAIL_PreNoteTemplate
        End Get
        Set(ByVal value As cEmailTemplate)
            ' A Nothing value never overwrites the current template, so loading settings that
            ' carry no template keeps the one already in the shared field.
            If Not value Is Nothing Then
                EMAIL_PreNoteTemplate = value
            End If
        End Set
    End Property
#End Region

    Private Shared msAcceptedEULAUsers As String
    ''' <summary>
    ''' Serialized form of the accepted-user list. The getter turns Nothing into an empty string and
    ''' the setter stores its value unchanged, for example "|12|7".
    ''' </summary>
    Public Property zAcceptedEULAUsers1() As String
        Get
            If msAcceptedEULAUsers Is Nothing Then msAcceptedEULAUsers = ""
            Return msAcceptedEULAUsers
        End Get
        Set(ByVal value As String)
            msAcceptedEULAUsers = value
        End Set
    End Property
    ''' <summary>
    ''' Splits the stored string on '|' and compares each trimmed piece with the ID's text, so
    ''' matching is exact. With "|12|7", IDs 7 and 12 match but 1 does not, and the empty leading
    ''' piece never matches.
    ''' </summary>
    Public Shared Function UserHasAcceptedEULA(ByVal iUserID As Integer) As Boolean
        If msAcceptedEULAUsers Is Nothing Then msAcceptedEULAUsers = ""
        For Each sAcceptedUserID As String In msAcceptedEULAUsers.Split("|"c)
            If iUserID.ToString = sAcceptedUserID.Trim Then
                Return True
            End If
        Next
        Return False
    End Function

    Public Shared Sub UserAcceptedEULA(ByVal iUserID As Integer)
        ' The membership check keeps IDs from being added twice; a first acceptance turns "" into
        ' "|5". SaveSettings runs only when the string has actually changed.
        If Not UserHasAcceptedEULA(iUserID) Then
            If msAcceptedEULAUsers Is Nothing Then msAcceptedEULAUsers = ""
            msAcceptedEULAUsers += "|" + iUserID.ToString()
            cEFTCommon.SaveSettings()
        End If
    End Sub

#Region "CRM Integration properties"

    ''' <summary>
    ''' Instance wrapper so the shared value is written and read back when an instance is
    ''' serialized; the other z properties in this class follow the same pattern.
    ''' </summary>
    Public Property zContactPhoneTypeID_Email() As Integer
        Get
            Return ContactPhoneTypeID_Email
        End Get
        Set(ByVal value As Integer)
            ContactPhoneTypeID_Email = value
        End Set
    End Property
    Public Property zContactPhoneType_Email() As String
        Get
            Return ContactPhoneType_Email
        End Get
        Set(ByVal value As String)
            ContactPhoneType_Email = value
        End Set
    End Property

    Public Property zVendor1099ActionTypeID() As Integer
        Get
            Return Vendor1099ActionTypeID
        End Get
        Set(ByVal value As Integer)
            Vendor1099ActionTypeID = value
        End Set
    End Property

    Public Property zVendorPOActionTypeID() As Integer
        Get
            Return VendorPOActionTypeID
        End Get
        Set(ByVal value As Integer)
            VendorPOActionTypeID = value
        End Set
    End Property

    Public Property zVendorActionTypeID() As Integer
        Get
            Return VendorActionTypeID
        End Get
        Set(ByVal value As Integer)
            VendorActionTypeID = value
        End Set
    End Property

    Public Property zEmployeeActionTypeID() As Integer
        Get
            Return EmployeeActionTypeID
        End Get
        Set(ByVal value As Integer)
            EmployeeActionTypeID = value
        End Set
    End Property

    Public Property zVendorActionType() As String
        Get
            Return VendorActionType
        End Get
        Set(ByVal value As String)
            VendorActionType = value
        End Set
    End Property

#End Region

    Public Property zTEST_MODE() As Boolean
        Get
            Return TEST_MODE
        End Get
        Set(ByVal value As Boolean)
            TEST_MODE = value
        End Set
    End Property

    Public Property zRestrictNonAdminUsers() As Boolean
        Get
            Return RestrictNonAdminUsers
        End Get
        Set(ByVal value As Boolean)
            RestrictNonAdminUsers = value
        End Set
    End Property

    Public Property zExcludeAlreadyAnnouncedPayments() As Boolean
        Get
            Return ExcludeAlreadyAnnouncedPayments
        End Get
        Set(ByVal value As Boolean)
            ExcludeAlreadyAnnouncedPayments = value
        End Set
    End Property

    Public Property zIncludeBankDrafts() As Boolean
        Get
            Return IncludeBankDrafts
        End Get
        Set(ByVal value As Boolean)
            IncludeBankDrafts = value
        End Set
    End Property

    Public Property zEMAIL_SecureServer_UserName() As String
        Get
            ' The getter returns TripleDESEncrypt of the stored value and the setter stores
            ' TripleDESDecrypt of its input. The serialized text therefore differs from the shared
            ' field, which holds the untransformed value. The two helpers must stay inverse, or a
            ' save-then-load round trip changes the user name.
            Return cEFTCommon.TripleDESEncrypt(EMAIL_SecureServer_UserName)
        End Get
        Set(ByVal value As String)
            EMAIL_SecureServer_UserName = cEFTCommon.TripleDESDecrypt(value)
        End Set
    End Property

    Public Property zEMAIL_SecureServer_Password() As String
        Get
            ' Same pairing as the user name: the transformed text is what gets serialized, while
            ' EMAIL_SecureServer_Password keeps the value used at run time.
            Return cEFTCommon.TripleDESEncrypt(EMAIL_SecureServer_Password)
        End Get
        Set(ByVal value As String)
            EMAIL_SecureServer_Password = cEFTCommon.TripleDESDecrypt(value)
        End Set
    End Property

    Public Property zEMAIL_SMTPServer() As String
        Get
            Return EMAIL_SMTPServer
        End Get
        Set(ByVal value As String)
            EMAIL_SMTPServer = value
        End Set
    End Property

    Public Property zEMAIL_SMTPPort() As Integer
        Get
            Return EMAIL_SMTPPort
        End Get
        Set(ByVal value As Integer)
            EMAIL_SMTPPort = value
        End Set
    End Property

    Public Property zLicString() As String
        Get
            Return LicString
        End Get
        Set(ByVal value As String)
            LicString = value
        End Set
    End Property

    Public Property zEMAIL_FromAddress() As String
        Get
            Return EMAIL_FromAddress
        End Get
        Set(ByVal value As String)
            EMAIL_FromAddress = value
        End Set
    End Property

    Public Property zEMAIL_FromName() As String
        Get
            Return EMAIL_FromName
        End Get
        Set(ByVal value As String)
            EMAIL_FromName = value
        End Set
    End Property

    Public Property zEMAIL_BCCSender() As Boolean
        Get
            Return EMAIL_BCCSender
        End Get
        Set(ByVal value As Boolean)
            EMAIL_BCCSender = value
        End Set
    End Property

    Public Property zEMAIL_SendControlReport() As Boolean
        Get
            Return EMAIL_SendControlReport
        End Get
        Set(ByVal value As Boolean)
            EMAIL_SendControlReport = value
        End Set
    End Property

    Public Property zEMAIL_SMTPSSL() As Boolean
        Get
            Return EMAIL_SMTPSSL
        End Get
        Set(ByVal value As Boolean)
            EMAIL_SMTPSSL = value
        End Set
    End Property

    Public Property zPYEMAIL_SecureServer_UserName() As String
        Get
            ' The PY credentials use the same encrypt-on-read, decrypt-on-write pairing as the
            ' EMAIL_ credential properties.
            Return cEFTCommon.TripleDESEncrypt(PYEMAIL_SecureServer_UserName)
        End Get
        Set(ByVal value As String)
            PYEMAIL_SecureServer_UserName = cEFTCommon.TripleDESDecrypt(value)
        End Set
    End Property

    Public Property zPYEMAIL_SecureServer_Password() As String
        Get
            Return cEFTCommon.TripleDESEncrypt(PYEMAIL_SecureServer_Password)
        End Get
        Set(ByVal value As String)
            PYEMAIL_SecureServer_Password = cEFTCommon.TripleDESDecrypt(value)
        End Set
    End Property

    Public Property zPYEMAIL_SMTPServer() As String
        Get
            Return PYEMAIL_SMTPServer
        End Get
        Set(ByVal value As String)
            PYEMAIL_SMTPServer = value
        End Set
    End Property

    Public Property zPYEMAIL_SMTPPort() As Integer
        Get
            Return PYEMAIL_SMTPPort
        End Get
        Set(ByVal value As Integer)
            PYEMAIL_SMTPPort = value
        End Set
    End Property

    Public Property zPYEMAIL_FromAddress() As String
        Get
            Return PYEMAIL_FromAddress
        End Get
        Set(ByVal value As String)
            PYEMAIL_FromAddress = value
        End Set
    End Property

    Public Property zPYEMAIL_FromName() As String
        Get
            Return PYEMAIL_FromName
        End Get
        Set(ByVal value As String)
            PYEMAIL_FromName = value
        End Set
    End Property

    Public Property zPYEMAIL_SMTPSSL() As Boolean
        Get
            Return PYEMAIL_SMTPSSL
        End Get
        Set(ByVal value As Boolean)
            PYEMAIL_SMTPSSL = value
        End Set
    End Property

End Class
