' Stores email templates as XML in numbered text streams, with one series of slots 00 to 99 per
' system prefix. RefreshTemplateSettings rebuilds the shared PY and AP template lists in
' cEFTSettings by deserializing every non-blank slot. GetFreeTextStreamID finds the lowest unused
' slot key for a new template. Both open a CDBTextStreams collection on cEFTCommon.moSC and close
' it in a Finally block. The template itself is a property bag that XmlSerializer reads and
' writes.
Imports System.IO
Imports System.Xml.Serialization

Public Class cEmailTemplate

    Public Const EMAIL_TEMPLATE_PREFIX_AP As String = "EFT_EmailTemplate_AP_"
    Public Const EMAIL_TEMPLATE_PREFIX_PY As String = "EFT_EmailTemplate_PY_"
    Public Const EMAIL_TEMPLATE_PREFIX_SB As String = "EFT_EmailTemplate_SB_"

    Public Const EMAIL_TEMPLATE_VendorPreNote As String = "EFT_EmailTemplate_VendorPreNote"

    Public Shared Sub RefreshTemplateSettings()
        Dim oTexts As CDBTextStreams = Nothing
        Dim sPrefix As String = ""
        Dim sName As String = String.Empty
        Try
            ' Both lists are cleared before reading, so if a later step throws they are left empty
            ' or partly filled rather than restored.
            cEFTSettings.EMAIL_PY_Templates.Clear()
            cEFTSettings.EMAIL_AP_Templates.Clear()

            oTexts = New CDBTextStreams
            oTexts.Init(cEFTCommon.moSC)

            ' Pass 1 uses the PY prefix and fills EMAIL_PY_Templates; pass 2 uses the AP prefix
            ' and fills EMAIL_AP_Templates.
            For i As Integer = 1 To 2
                Select Case i
                    Case 1
                        sPrefix = EMAIL_TEMPLATE_PREFIX_PY
                        sName = "payroll"
                    Case 2
                        sPrefix = EMAIL_TEMPLATE_PREFIX_AP
                        sName = "accounts payable"
                    Case 3
                        sPrefix = EMAIL_TEMPLATE_PREFIX_SB
                        sName = "student billing"
                End Select

                For j As Integer = 0 To 99
                    ' Keys are zero-padded to two digits: j = 7 gives prefix + "07" and j = 42
                    ' gives prefix + "42", matching the keys GetFreeTextStreamID hands out.
                    Dim sKey As String = sPrefix + IIf(j.ToString.Length = 1, "0", String.Empty).ToString + j.ToString
                    If oTexts.Exists(sKey) Then
                        Dim oTextStream As CDBTextStream = Nothing
                        Dim sContents As String = String.Empty

                        ' The stream is read in full and released before parsing, so a parse error
                        ' does not leave it open.
                        oTextStream = oTexts.OpenStream(sKey)
                        sContents = oTextStream.ReadAll
                        oTextStream.CloseDown()
                        cEFTCommon.CloseFEObject(oTextStream)

                        ' Blank or whitespace-only streams are skipped. Anything else must be
                        ' valid cEmailTemplate XML, or Deserialize throws and the refresh stops
                        ' with the lists as filled so far.
                        If sContents.Trim.Length > 0 Then
                            Dim oTextReader As StringReader
                            Dim oSerializer As XmlSerializer
                            Dim oSavedTemplate As cEmailTemplate = Nothing
                            oTextReader = New StringReader(sContents)
                            oSerializer = New XmlSerializer(GetType(cEmailTemplate))
                            oSavedTemplate = DirectCast(oSerializer.Deserialize(oTextReader), cEmailTemplate)
                            Select Case i
                                Case 1 : cEFTSettings.EMAIL_PY_Templates.Add(oSavedTemplate)
                                Case 2 : cEFTSettings.EMAIL_AP_Templates.Add(oSavedTemplate)
                                Case 3 : Throw New Exception("Student billing templates not yet implemented.")
                            End Select

                        End If

                    End If

                Next

            Next

        Finally
            ' Runs whether the loops finish or throw, so the stream collection is released in both
            ' cases.
            If Not oTexts Is Nothing Then oTexts.CloseDown()
            cEFTCommon.CloseFEObject(oTexts)
        End Try
    End Sub


    ''' <summary>
    ''' Returns the lowest unused key for the given system. With slots 00 and 01 taken and 02 free
    ''' it returns prefix + "02", so a slot freed by deletion is reused before any higher one.
    ''' </summary>
    Public Shared Function GetFreeTextStreamID(ByVal iSystem As EEltelixSystems) As String
        Dim oTexts As CDBTextStreams = Nothing
        Dim sPrefix As String = ""
        Dim sName As String = String.Empty
        Try
            Select Case iSystem
                Case EEltelixSystems.bbEltelix_PY_System
                    sPrefix = EMAIL_TEMPLATE_PREFIX_PY
                    sName = "payroll"
                Case EEltelixSystems.bbEltelix_AP_System
                    sPrefix = EMAIL_TEMPLATE_PREFIX_AP
                    sName = "accounts payable"
                Case EEltelixSystems.bbEltelix_SB_System
                    sPrefix = EMAIL_TEMPLATE_PREFIX_SB
                    sName = "student billing"
                Case EEltelixSystems.bbEltelix_Shared_System
                Case Else
                    ' Unsupported systems are rejected before the stream collection is opened.
                    Throw New Exception("Email templates are not supported for the specified system: '" + iSystem.ToString + "'.")
            End Select

            oTexts = New CDBTextStreams
            oTexts.Init(cEFTCommon.moSC)

            For i As Integer = 0 To 99
                Dim sKey As String = sPrefix + IIf(i.ToString.Length = 1, "0", String.Empty).ToString + i.ToString
                If Not oTexts.Exists(sKey) Then
                    Return sKey
                End If
            Next
            ' Reached only when all 100 keys for the prefix exist; sName puts the system's name
            ' into the message.
            Throw New Exception("You have used the maximum amount of " + sName + " email templates allowed.")

        Finally
            ' This Finally also runs after the Return inside the loop, so the collection is closed
            ' before the caller receives the key.
            If Not oTexts Is Nothing Then oTexts.CloseDown()
            cEFTCommon.CloseFEObject(oTexts)
        End Try
    End Function

    Public Property Body() As String
        Get  ' Get the field value.
            Return _Body
        End Get
        Set(ByVal Value As String)
            _Body = Value
        End Set
    End Property

    Public Property HTMLFormat() As Boolean
        Get  ' Get the field value.
            Return _HTMLFormat
        End Get
        Set(ByVal Value As Boolean)
            _HTMLFormat = Value
        End Set
    End Property

    Public Property LastModified() As Date
        Get  ' Get the field value.
            Return _LastModified
        End Get
        Set(ByVal Value As Date)
            _LastModified = Value
        End Set
    End Property

    Public Property LastModifiedBy() As Integer
        Get  ' Get the field value.
            Return _LastModifiedBy
        End Get
        Set(ByVal Value As Integer)
            _LastModifiedBy = Value
        End Set
    End Property

    Public Property Name() As String
        Get  ' Get the field value.
            Return _Name
        End Get
        Set(ByVal Value As String)
            _Name = Value
        End Set
    End Property

    Public Property Subject() As String
        Get  ' Get the field value.
            Return _Subject
        End Get
        Set(ByVal Value As String)
            _Subject = Value
        End Set
    End Property

    Public Property System() As EEltelixSystems
        Get  ' Get the field value.
            Return _System
        End Get
        Set(ByVal Value As EEltelixSystems)
            _System = Value
        End Set
    End Property

    Public Property TextStreamID() As String
        Get  ' Get the field value.
            Return _TextStreamID
        End Get
        Set(ByVal Value As String)
            _TextStreamID = Value
        End Set
    End Property

    Private _Name As String = String.Empty
    Private _TextStreamID As String = String.Empty
    Private _System As EEltelixSystems
    ''' <summary>
    ''' New templates default to HTML format and to their construction time as LastModified.
    ''' XmlSerializer creates instances through the implicit parameterless constructor and then sets
    ''' whichever values the XML contains.
    ''' </summary>
    Private _HTMLFormat As Boolean = True
    Private _Subject As String = String.Empty
    Private _Body As String = String.Empty
    Private _LastModified As Date = Now
    Private _LastModifiedBy As Integer = 0

End Class
