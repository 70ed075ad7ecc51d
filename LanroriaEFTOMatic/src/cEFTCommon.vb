
''' <summary>
''' Holds the shared state and helpers the EFT add-in runs on: a session context (moSC) that every
''' data-object Init here receives, a cached bank record, and a payroll flag that license checking
''' can switch off. Settings travel as XML from SerializeObject into a named database text stream
''' and come back through LoadSettings, and CloseFEObject releases the COM-style objects after use.
''' Report helpers export Crystal reports or pay checks to PDF in the common application-data
''' folder, then lay PdfSharp graphics over or under the pages and can set a PDF password. Email
''' helpers fill {%TOKEN%} templates from payment, vendor or pre-note objects and send them over
''' SMTP. License validation compares sLic with MD5 hex digests built from the database serial
''' number and a decrypted master value.
''' </summary>
Module cEFTCommon

#Region "Public Variables"

    Public Const gsAppVersion As String = "1.8.8"

    Public mbEnableAP As Boolean = True
    ''' <summary>
    ''' Both flags start enabled. ValLic clears mbEnablePY when the employee-limited license has
    ''' been over its limit in both of the last two months.
    ''' </summary>
    Public mbEnablePY As Boolean = True

    ''' <summary>
    ''' Every Init call in this module receives this session context, so it must be assigned before
    ''' any settings, stream, report or license routine runs.
    ''' </summary>
    Public moSC As IBBSessionContext
    ''' <summary>
    ''' CreatePayStub caches this and reuses it across calls. It is closed and reloaded only when a
    ''' pay check belongs to a different bank ID.
    ''' </summary>
    Public Bank As cBank
    Public meCurrentFESystem As EEltelixSystems

    Friend moCC As CCommonCode
    Friend moGL As CGl

#End Region

    ''' <summary>
    ''' Normalizes a possibly null string. Nothing or empty gives String.Empty, and any other text
    ''' is trimmed unless bTrim is False, so "  ab " becomes "ab".
    ''' </summary>
    Public Function CNTS(s As String, Optional bTrim As Boolean = True) As String
        If String.IsNullOrEmpty(s) Then
            Return String.Empty
        End If
        If bTrim Then
            Return s.Trim()
        End If
        Return s
    End Function

#Region "SaveSettings"

    ''' <summary>
    ''' Writing goes through SetFEDBTextStreamText, which deletes any stream with the settings key
    ''' before writing, so the stored text is this serialization alone. moSC must be set first.
    ''' </summary>
    Public Sub SaveSettings()

        'A serializable object containing necessary settings
        Dim oSettings As New cEFTSettings()

        'Serialize the settings
        Dim strXml As String = cEFTCommon.SerializeObject(oSettings)

        'Save the serialized settings to the FE Database
        SetFEDBTextStreamText(cEFTSettings.TEXTSTREAM_SETTINGS_KEY, strXml)

    End Sub

    ''' <summary>
    ''' Reads the settings XML from the same text stream SaveSettings writes and deserializes it as
    ''' cEFTSettings when any text was stored. An empty stream skips deserialization but still
    ''' refreshes the email template settings.
    ''' </summary>
    Public Sub LoadSettings(Optional bCommonFEAlreadyInited As Boolean = False)

        Const sModName As String = "LS"

        ' sAreaCode advances before each step so a failure reports where it happened. For example,
        ' malformed XML fails inside Deserialize, and the rethrown message ends with [Err Area:
        ' 'LS_06'].
        Dim sAreaCode As String = sModName & "_01"

        Try

            sAreaCode = sModName & "_02"

            ' Build the Settings Object
            Dim sXml As String =
                GetFEDBTextStreamText(cEFTSettings.TEXTSTREAM_SETTINGS_KEY)

            sAreaCode = sModName & "_03"

            ' GetFEDBTextStreamText returns String.Empty rather than Nothing, so this length test
            ' is what skips a settings stream that was never saved.
            If sXml IsNot Nothing AndAlso sXml.Length > 0 Then

                sAreaCode = sModName & "_04"

                Dim objStringReader As New System.IO.StringReader(sXml)

                sAreaCode = sModName & "_05"

                Dim objXmlSerializer As New System.Xml.Serialization.XmlSerializer(GetType(cEFTSettings))

                sAreaCode = sModName & "_06"

                ' XmlReader.Create wraps the StringReader so the serializer parses the stored text
                ' as XML. The serializer is built for cEFTSettings, so XML whose root element does
                ' not match that type throws here.
                objXmlSerializer.Deserialize(System.Xml.XmlReader.Create(objStringReader))

            End If

            sAreaCode = sModName & "_07"

            ' Runs whether or not stored settings were found, and any failure in it is reported
            ' with area LS_07.
            cEmailTemplate.RefreshTemplateSettings()

        Catch ex As Exception
            ' GetBaseException strips wrapper exceptions, such as the InvalidOperationException
            ' that XmlSerializer raises around parse errors. The message therefore carries the
            ' innermost cause plus the area code.
            Throw New Exception(ex.GetBaseException().Message & " [Err Area: '" & sAreaCode & "']")
        End Try

    End Sub

#End Region

#Region "Properties Is1099Forms and IsPOForms"

    Private mbIs1099Forms As Boolean
    Private mbIsPOForms As Boolean

    Public Property Is1099Forms() As Boolean
        Get
            Return mbIs1099Forms
        End Get
        Set(ByVal value As Boolean)
            mbIs1099Forms = value
        End Set
    End Property

    Public Property IsPOForms() As Boolean
        Get
            Return mbIsPOForms
        End Get
        Set(ByVal value As Boolean)
            mbIsPOForms = value
        End Set
    End Property

#End Region

#Region "Database (Stream) Read/Write Operations"

    ''' <summary>
    ''' Opens a CDBTextStream object and reads all of its text.
    ''' </summary>
    ''' <param name="sDBStreamName">The Name of the Stream activity as it is stored in T_ACTIVITY_STREAMS table.</param>
    ''' <returns>If a stream activity with the given name is found, the text contained in the CDBTextStreams object is returned; otherwise, an empty string is returned.</returns>
    Public Function GetFEDBTextStreamText(ByVal sDBStreamName As String) As String

        Dim objTextStreams As CDBTextStreams
        Dim objTextStream As CDBTextStream
        ' The function name doubles as the result variable. It starts empty so the value stays
        ' defined even if ReadAll returns nothing.
        GetFEDBTextStreamText = ""

        objTextStreams = New CDBTextStreamsClass

        objTextStream = Nothing
        Try
            ' Init needs the module session context moSC. Any failure from Init, OpenStream or
            ' ReadAll is rethrown as a single exception whose message carries the innermost cause.
            objTextStreams.Init(moSC)
            objTextStream = objTextStreams.OpenStream(sDBStreamName)
            GetFEDBTextStreamText = objTextStream.ReadAll()
        Catch ex As Exception
            Throw New Exception("Error retrieving FE DB text string: '" & ex.GetBaseException().Message & "'")
        Finally
            ' Both cleanups run on success and on failure. Each object gets its own CloseDown and
            ' then CloseFEObject, which may call CloseDown again through an interface and swallows
            ' any error from that second call.
            If objTextStream IsNot Nothing Then
                objTextStream.CloseDown()
                cEFTCommon.CloseFEObject(objTextStream)
            End If
            If objTextStreams IsNot Nothing Then
                objTextStreams.CloseDown()
                cEFTCommon.CloseFEObject(objTextStreams)
            End If
        End Try

        ' ReadAll may yield Nothing. Normalizing here keeps the documented contract of returning
        ' an empty string.
        If String.IsNullOrEmpty(GetFEDBTextStreamText) Then
            GetFEDBTextStreamText = String.Empty
        End If

    End Function

    ''' <summary>
    ''' Opens a CDBTextStream object with Read/Write access and writes the string provided to the stream.
    ''' </summary>
    ''' <param name="sDBStreamName">A string containing the name of the database table reference.<br /></param>
    ''' <param name="sValue">A string containing the text to be stored.<br /></param>
    ''' <remarks>CDBTextStreams only handles activities.</remarks>
    Public Sub SetFEDBTextStreamText(ByVal sDBStreamName As String, ByVal sValue As String)

        Dim objTextStreams As CDBTextStreams
        Dim objTextStream As CDBTextStream
        Dim sOK As String = ""

        objTextStreams = New CDBTextStreamsClass

        objTextStream = Nothing
        Try
            ' Unlike the read helper, this one does not wrap errors, so they reach the caller as
            ' thrown. The Finally block still releases both objects.
            objTextStreams.Init(moSC)
            ' An existing stream of that name is deleted before OpenStream, so each call begins
            ' from a fresh stream for that name before sValue is written.
            If objTextStreams.Exists(sDBStreamName) Then
                objTextStreams.DeleteStream(sDBStreamName)
            End If
            objTextStream = objTextStreams.OpenStream(sDBStreamName)
            objTextStream.WriteText(sValue)
        Finally
            If objTextStream IsNot Nothing Then
                objTextStream.CloseDown()
                cEFTCommon.CloseFEObject(objTextStream)
            End If
            If objTextStreams IsNot Nothing Then
                objTextStreams.CloseDown()
                cEFTCommon.CloseFEObject(objTextStreams)
            End If
        End Try

    End Sub

    ''' <summary>
    ''' Removes an existing activity by name.
    ''' </summary>
    ''' <param name="sDBStreamName">A string containing the name of the database table reference.<br /></param>
    ''' <remarks>CDBTextStreams only handles activities.</remarks>
    Public Sub DeleteFEDBTextStreamText(ByVal sDBStreamName As String)

        Dim objTextStreams As CDBTextStreams
        Dim objTextStream As CDBTextStream
        Dim sOK As String = ""

        objTextStreams = New CDBTextStreamsClass

        objTextStream = Nothing
        Try
            ' The Exists test makes deleting an absent name a no-op, so callers need not check
            ' first.
            objTextStreams.Init(moSC)
            If objTextStreams.Exists(sDBStreamName) Then
                objTextStreams.DeleteStream(sDBStreamName)
            End If
        Finally
            If objTextStream IsNot Nothing Then
                objTextStream.CloseDown()
                cEFTCommon.CloseFEObject(objTextStream)
            End If
            If objTextStreams IsNot Nothing Then
                objTextStreams.CloseDown()
                cEFTCommon.CloseFEObject(objTextStreams)
            End If
        End Try

    End Sub

#End Region

#Region "CloseFEObject"

    ' -----------------------------------------------------------------------
    ' --- procedure: CloseFEObject
    ' ---   purpose: release data object or collection reference
    ' -----------------------------------------------------------------------
    Public Sub CloseFEObject(ByVal o As Object)

        ' Nothing is ignored, so callers may pass references that were never assigned or were
        ' already cleared.
        If o Is Nothing Then Exit Sub

        Dim iDataObject As IBBTopObject = Nothing
        ' Each release step sits in its own Try with an empty Catch. An object that is already
        ' closed, or that implements neither interface, still reaches the later steps without
        ' raising.
        Try : iDataObject = TryCast(o, IBBTopObject) : If iDataObject IsNot Nothing Then iDataObject.CloseDown()
        Catch : Finally : iDataObject = Nothing : End Try

        Dim iTopCollection As IBBTopCollection = Nothing
        Try : iTopCollection = TryCast(o, IBBTopCollection) : If iTopCollection IsNot Nothing Then iTopCollection.CloseDown()
        Catch : Finally : iTopCollection = Nothing : End Try

        ' ReleaseComObject throws ArgumentException for an object that is not a COM object. The
        ' empty Catch swallows that, so managed objects can be passed too.
        Try
            System.Runtime.InteropServices.Marshal.ReleaseComObject(o)
        Catch
        Finally
            o = Nothing
        End Try

    End Sub

#End Region

#Region "Create & Deserialize an XML MicroRecord"

    ''' <summary>
    ''' Creates an XML MicroRecord (i.e., serialized object).
    ''' </summary>
    ''' <param name="oSerializableObject">A generic object (of type '[xyz]SerializableList') to be serialized Into an XML string.<br /></param>
    ''' <returns>The XML MicroRecord string.</returns>
    Public Function SerializeObject(ByRef oSerializableObject As Object) As String

        ' A Nothing argument yields the literal text </> instead of an exception, so callers get a
        ' string in every case.
        If oSerializableObject Is Nothing Then Return "</>"

        ' The serializer is built from the runtime type, so a derived object serializes with its
        ' own public members. XmlSerializer requires that type to have a public parameterless
        ' constructor.
        Dim objXmlSerializer As New System.Xml.Serialization.XmlSerializer(oSerializableObject.GetType())
        Dim objStringWriter As New System.IO.StringWriter()

        ' StringWriter reports UTF-16 as its encoding, so the XML declaration in the result names
        ' utf-16, whatever encoding the text is later stored in.
        objXmlSerializer.Serialize(objStringWriter, oSerializableObject)

        SerializeObject = objStringWriter.ToString()
        objStringWriter = Nothing
        objXmlSerializer = Nothing

    End Function

    ''' <summary>
    ''' Sends an email.
    ''' </summary>
    ''' <param name="sFromEmail">The sender's email address.</param>
    ''' <param name="sFromName">The sender's name.</param>
    ''' <param name="sTo">The recipient's email address(es).</param>
    ''' <param name="sCC">The second level of recipient's email address(es).</param>
    ''' <param name="sBCC">The third level of recipient's email address(es).</param>
    ''' <param name="sSubject">The subject of the email message.</param>
    ''' <param name="sBody">The email message itself.</param>
    ''' <param name="sUserName">When left blank, no user credential is required.</param>
    ''' <param name="sPassword">When left blank, no password is required.</param>
    ''' <param name="SMTPServer">Often locally set as "localhost"</param>
    ''' <param name="SMTPPort">When left blank or set to zero, the port will be selected automatically by the system.</param>
    ''' <param name="bHTML">If set to TRUE then the body will be treated as HTML; otherwise, it will be treated as plain text.</param>
    Public Sub SendEmail(sFromEmail As String,
                         sFromName As String,
                         sTo As String,
                         sCC As String,
                         sBCC As String,
                         sSubject As String,
                         sBody As String,
                         sUserName As String,
                         sPassword As String,
                         SMTPServer As String,
                         SMTPPort As Integer,
                         bHTML As Boolean,
                         bSSL As Boolean,
                         Optional sAttachment As String = "")

        ' sFromEmail, sFromName, sTo, sCC, sBCC, sUserName, sPassword and SMTPServer must not be
        ' Nothing, because each is trimmed. sAttachment is compared with "", and in Visual Basic
        ' that comparison treats Nothing as an empty string.
        Dim oMsg As New System.Net.Mail.MailMessage

        'build the from
        oMsg.From = New System.Net.Mail.MailAddress(sFromEmail.Trim(), CStr(IIf((sFromName.Trim().Length > 0), sFromName.Trim(), sFromEmail.Trim())))
        ' The display name falls back to the sender address when sFromName is blank.
        ' MailAddressCollection.Add parses a comma-separated list, so sTo, sCC and sBCC may each
        ' hold several addresses.
        oMsg.To.Add(sTo.Trim())

        'optional
        If sCC.Trim() <> String.Empty Then
            oMsg.CC.Add(sCC.Trim())
        End If
        If sBCC.Trim() <> String.Empty Then
            oMsg.Bcc.Add(sBCC.Trim())
        End If

        'required
        oMsg.Subject = sSubject
        oMsg.Body = sBody
        oMsg.IsBodyHtml = bHTML
        ' The Attachment constructor opens the file at that path, so a missing file throws before
        ' anything is sent.
        If sAttachment <> "" Then
            oMsg.Attachments.Add(New System.Net.Mail.Attachment(sAttachment))
        End If

        Dim oSmtp As New System.Net.Mail.SmtpClient(SMTPServer.Trim())
        ' Credentials are attached when either the user name or the password is non-blank. With
        ' both blank, the client sends without authentication.
        If sUserName.Trim().Length > 0 Or sPassword.Trim().Length > 0 Then
            oSmtp.Credentials = New System.Net.NetworkCredential(sUserName.Trim(), sPassword.Trim())
        End If
        ' A zero or negative port keeps SmtpClient's default port, which is 25 unless
        ' configuration sets another.
        If SMTPPort > 0 Then
            oSmtp.Port = SMTPPort
        End If
        oSmtp.EnableSsl = bSSL

        ' Send is synchronous, and any SmtpException propagates to the caller. Nothing here
        ' retries.
        oSmtp.Send(oMsg)

    End Sub


    ''' <summary>
    ''' Finds the saved report instance of iReportType whose name equals sReportName, filters it to
    ''' the single record iRecordsID, exports it to a PDF in the common application-data folder and
    ''' returns that path. 1099 forms then get the fiscal-year overlay and the 1099-MISC background.
    ''' Purchase orders get the purchase-order background when their format code matches.
    ''' </summary>
    Public Function ExportReportToPDF(ByVal iRecordsID As Long, iReportType As Ebbrep_ReportTypes, sReportName As String, bIsPreview As Boolean, Optional background_file As String = "") As String
        ExportReportToPDF = ""
        Dim sPreview As String = ""
        Dim sFileName As String = ""
        Dim oFilter As IBBDataObject = Nothing
        Dim eFilterType As bbFilterTypes = Nothing
        Dim bIsCorrected As Boolean = False

        Dim oRI As IBBReportInstance
        Dim oRM As IBBReportMetaData
        Dim sFiscalYear As String = ""
        Dim sPOFormat As String = ""

        Dim FES As New FE_Services
        FES.Init(moSC)
        ' The prefix only marks previews. Every non-preview export uses 1099_, including purchase
        ' orders.
        If bIsPreview Then
            sPreview = "prev_"
        Else
            sPreview = "1099_"
        End If


        Dim objReportInstances As IBBReportInstances
        objReportInstances = CType(FES.CreateServiceObject(bbUtilityServiceObjects.bbUtilObjReportInstances), _
                                   IBBReportInstances)
        ' Init loads the instances of that report type. Each non-matching instance is closed and
        ' released inside the loop.
        objReportInstances.Init(moSC, iReportType, False)
        For Each oRI In objReportInstances
            ' The loop stops at the first instance whose name equals sReportName.
            If oRI.get_Property(EREPORTPARAMETERNAMES7Fields.REPORTPARAMETERNAMES_fld_NAME) = sReportName Then
                'found it
                oRM = oRI

                'FILTER TYPE: 
                oRM.RemovePropertyValues(Ebbrep_ParameterTypeOffSets.gartadex_Offset_Filters, 2, (38))


                ' 1099 forms filter AP transactions, and every other report type filters vendors.
                ' Either way, the filter includes only the selected key iRecordsID.
                If iReportType = Ebbrep_ReportTypes.gartadex_AP_1099Forms Then
                    eFilterType = bbFilterTypes.bbftAPTransactionFilter
                Else
                    eFilterType = bbFilterTypes.bbftAP7VendorFilter
                End If
                oFilter = oRM.PropertyDataObject(Ebbrep_ParameterTypeOffSets.gartadex_Offset_Filters, 2, 1, CStr(eFilterType), Nothing)
                With oFilter
                    .Fields(EDATAOBJECTFilterFields.eFilterIncludeOptions) = bbFilterIncludeOptions.bbFilterIncludeOption_Selected
                    .Fields(EDATAOBJECTFilterFields.eFilterAttributeActionFieldNumber) = CType(1, bbFilterAttributeActionTypes)
                    .Fields(EDATAOBJECTFilterFields.eCurrentKey) = iRecordsID
                End With
                oFilter = Nothing
                oRM = Nothing
                Dim ObjExportOptions As IBBCrystalExportOptions = oRI.ExportOptions
                ' The file name is the prefix plus the last four characters of Now.ToBinary
                ' converted to text. For example, a preview whose binary value ends in 5678 is
                ' written as prev_5678.PDF.
                sFileName = System.Windows.Forms.Application.CommonAppDataPath & "\" & sPreview & Microsoft.VisualBasic.Right(Now.ToBinary, 4) & ".PDF"
                ObjExportOptions.ExportFileName = sFileName
                ObjExportOptions.ExportFormat = CrystalExportFormat.PDFFormat

                ' For 1099 forms, the copy and 1096 settings are forced before export, and the
                ' fiscal year and corrected-return flag are read back for the overlay added after
                ' export. Purchase orders only read their format code, which later chooses the
                ' background.
                If iReportType = Ebbrep_ReportTypes.gartadex_AP_1099Forms Then
                    oRI.set_ParametersReportSpecific(Ebbrep_1099Form_SpecificParams.gartadex_1099Form_NumCopies, 3)
                    oRI.set_ParametersReportSpecific(Ebbrep_1099Form_SpecificParams.gartadex_1099Form_1096summary, 3)
                    oRI.set_ParametersReportSpecific(Ebbrep_1099Form_SpecificParams.gartadex_1099Form_Print1096, "Do not print")
                    sFiscalYear = oRI.get_ParametersReportSpecific(Ebbrep_1099Form_SpecificParams.gartadex_1099Form_FiscalYear)
                    bIsCorrected = oRI.get_ParametersReportSpecific(Ebbrep_1099Form_SpecificParams.gartadex_1099Form_Return)
                ElseIf iReportType = Ebbrep_ReportTypes.gartadex_AP_PurchaseOrders Then
                    sPOFormat = oRI.get_ParametersReportSpecific(Ebbrep_PurchaseOrders_SpecificParams.gartadex_PurchaseOrders_Format)
                End If


                oRI.ShowProgressIndicator = False
                ' Process writes the PDF to sFileName while the instance is still open. The
                ' instance is closed only after the export call returns.
                oRI.Process(Ebbrep_ProcessOptions.gartadex_ProcessOption_Export, True)


                oRI.CloseDown()
                Exit For
            Else
                oRI.CloseDown()
                cEFTCommon.CloseFEObject(oRI)
            End If
        Next
        ' The collection is released only after the loop has either exported the match or visited
        ' every instance.
        cEFTCommon.CloseFEObject(objReportInstances)
        objReportInstances = Nothing

        FES.CloseDown()
        FES = Nothing

        ' Post-processing works on the file alone, so it runs after FES is closed. 1099 forms get
        ' the year overlay first and then the background underneath, both without a password.
        If iReportType = Ebbrep_ReportTypes.gartadex_AP_1099Forms Then
            AddFiscalYearText(sFileName, sFiscalYear, bIsCorrected)
            AddPDFBackground(EST_PaymentFormat.ePay1099_Misc, sFileName, "", False)
        ElseIf iReportType = Ebbrep_ReportTypes.gartadex_AP_PurchaseOrders Then
            ' AddPDFBackground applies the purchase-order background only when sPOFormat is
            ' PURPOUSO0LPP001. For other codes, the file is just opened and saved again.
            AddPDFBackground(EST_PaymentFormat.ePayBlankCheckVoucher89316, sFileName, "", False, sPOFormat)
        End If

        Return sFileName

    End Function

    ''' <summary>
    ''' Stamps sYear onto every page of an existing PDF and overwrites the file. A white 30 by 40
    ''' point box is drawn at x 430, y 60, then the year in 22-point bold, centered horizontally on
    ''' x 423 with its bottom edge at y 95.
    ''' </summary>
    Public Sub AddFiscalYearText(input_file As String, sYear As String, bCorrected As Boolean)
        'Adds Fiscal Year to PDF document

        Dim document = PdfSharp.Pdf.IO.PdfReader.Open(input_file)
        For Each page_ As PdfSharp.Pdf.PdfPage In document.Pages
            ' Append places these drawings above the page's existing content, which is what lets
            ' the white box cover that area. Each page's graphics object is disposed before the
            ' next page is opened.
            Dim g = PdfSharp.Drawing.XGraphics.FromPdfPage(page_, PdfSharp.Drawing.XGraphicsPdfPageOptions.Append)
            g.DrawRectangle(PdfSharp.Drawing.XBrushes.White, 430, 60, 30, 40)
            g.DrawString(sYear, New PdfSharp.Drawing.XFont("Aerial", 22, PdfSharp.Drawing.XFontStyleEx.Bold), PdfSharp.Drawing.XBrushes.Black, New PdfSharp.Drawing.XPoint(423, 95), PdfSharp.Drawing.XStringFormats.BottomCenter)
            g.Dispose()
        Next
        ' Saving to input_file replaces the export in place. ExportReportToPDF relies on this
        ' before it adds the background to the same path.
        document.Save(input_file)

    End Sub

#End Region

#Region "Create1099EmailBody"
    ''' <summary>
    ''' Replaces each 1099 recipient token with the matching recipient property. String.Replace is
    ''' case-sensitive, so a token must match exactly, and a property that is Nothing removes its
    ''' token from the text. Tokens not listed here stay in the template untouched.
    ''' </summary>
    Friend Function Create1099EmailBody(oRecip As c1099Recipient, sTemplate As String, bHTML As Boolean) As String

        '{%VENDOR_NAME%} - The name of the vendor where the email is being sent.
        sTemplate = sTemplate.Replace("{%VENDOR_NAME%}", oRecip.VendorName)

        '{%VENDOR_ID%} - The vendor ID in FundEZ.
        sTemplate = sTemplate.Replace("{%VENDOR_ID%}", oRecip.VendorID)

        '{%VENDOR_ADDRESS%} - The formatted vendor address
        sTemplate = sTemplate.Replace("{%VENDOR_ADDRESS%}", oRecip.AddressBlock)

        '{%CONTACT_NAME%} - The PRIMARY vendor contact name 
        sTemplate = sTemplate.Replace("{%CONTACT_NAME%}", oRecip.primaryContact)
        '{%CONTACT_EMAIL%} - The PRIMARY vendor contact email address of those who are Emailable
        sTemplate = sTemplate.Replace("{%CONTACT_EMAIL%}", oRecip.EmailAddresses)

        '{%PURCHASE_ORDER_NUMBER%} - The first Purchase Order Number for this vendor
        sTemplate = sTemplate.Replace("{%PURCHASE_ORDER_NUMBER%}", oRecip.PurchaseOrderNumber)

        Create1099EmailBody = sTemplate

    End Function

#End Region

#Region "ConvertVendorsToEFT"

    ''' <summary>
    ''' Sets a vendor object to Electronic Funds Transfer (EFT).
    ''' </summary>
    ''' <param name="oV">A vendor object.<br /></param>
    ''' <param name="bConvertInvoicesToo">If set to TRUE then all associated invoices will be updated to EFT too.<br /></param>
    Public Sub ConvertVendorToEFT(oV As cAPVendor, bConvertInvoicesToo As Boolean, Optional ByRef iVendorsConverted As Integer = 0, Optional ByRef iInvoicesConverted As Integer = 0)
        Dim iVendorID As Integer = 0
        Dim oInvoice As CAPInvoice = Nothing
        Dim oInvoices As CAPInvoices = Nothing

        Try
            ' The ID is read before the vendor is saved and released, because the invoice scope
            ' below still needs it after oV is closed.
            iVendorID = CInt(oV.Fields(EAPVENDORSFields.APVENDORS_fld_AP7VENDORSID))

            'Change the vendor
            oV.StaticEntryField(APVendorsStatic_Fields.DefaultPaymentMethod) = EST_APPaymentMethod.staticentry_APPaymentMethod_EFT
            oV.Save()
            ' The counters are ByRef and only incremented here, never reset, so
            ' ConvertVendorsToEFT can total them over many vendors. A standalone caller should
            ' start them at zero.
            iVendorsConverted += 1
            ' The vendor is released right after saving. The Finally block passes it to
            ' CloseFEObject again, whose empty Catch blocks absorb any error from that second
            ' release.
            cEFTCommon.CloseFEObject(oV)

            If bConvertInvoicesToo Then
                Dim sScope As String
                ' The scope keeps this vendor's invoices whose PaymentMethod code is 1 and whose
                ' STATUS code is neither 4 nor 5. Each one is switched to EFT, saved and counted.
                sScope = "AP7VendorsID=" & iVendorID.ToString & " AND PaymentMethod=1 AND (STATUS<>5 AND STATUS<>4)"
                oInvoices = New CAPInvoices
                oInvoices.Init(moSC, , sScope, False)
                For Each oInvoice In oInvoices
                    oInvoice.StaticEntryField(APInvoicesStatic_Fields.PaymentMethod) = EST_APPaymentMethod.staticentry_APPaymentMethod_EFT
                    oInvoice.Save()
                    iInvoicesConverted += 1
                    ' Each invoice is released as soon as it is saved. If Save throws, the Finally
                    ' block releases the current invoice and the collection.
                    cEFTCommon.CloseFEObject(oInvoice)
                Next
                cEFTCommon.CloseFEObject(oInvoices)
            End If

        Finally
            If oV IsNot Nothing Then cEFTCommon.CloseFEObject(oV)
            If oInvoice IsNot Nothing Then cEFTCommon.CloseFEObject(oInvoice)
            If oInvoices IsNot Nothing Then cEFTCommon.CloseFEObject(oInvoices)
        End Try

    End Sub

    ''' <summary>
    ''' Resets both counters, then converts every vendor the filter returns. The filter selects
    ''' default payment method code 1 and status code 1, with at least one AP7VENDOREFTBANKS row
    ''' whose EFTStatus is 1. Each vendor goes through ConvertVendorToEFT, which adds to the same
    ''' counters.
    ''' </summary>
    Public Sub ConvertVendorsToEFT(bConvertInvoicesToo As Boolean, Optional ByRef iVendorsConverted As Integer = 0, Optional ByRef iInvoicesConverted As Integer = 0)

        Dim oVendor As cAPVendor = Nothing
        Dim oVendors As CAPVendors = Nothing
        Try
            iVendorsConverted = 0
            iInvoicesConverted = 0
            oVendors = New CAPVendors
            oVendors.Init(moSC, , "  DEFAULTPAYMENTMETHOD = 1 AND Status = 1 AND AP7VENDORSID IN(SELECT AP7VENDORSID FROM AP7VENDOREFTBANKS WHERE EFTSTatus = 1) ")
            For Each oVendor In oVendors
                ConvertVendorToEFT(oVendor, bConvertInvoicesToo, iVendorsConverted, iInvoicesConverted)
            Next
        Finally
            ' After the loop, oVendor still refers to the last vendor, which ConvertVendorToEFT
            ' has already released. CloseFEObject absorbs any error from releasing it again.
            If oVendor IsNot Nothing Then cEFTCommon.CloseFEObject(oVendor)
            If oVendors IsNot Nothing Then cEFTCommon.CloseFEObject(oVendors)
        End Try

    End Sub

#End Region

    ''' <summary>
    ''' Fills AP payment email tokens from oP, leaving unknown tokens untouched. VENDOR_ADDRESS and
    ''' the invoice lists are searched for first, so FullAddress and InvoiceList are evaluated only
    ''' when the template uses them. CHECK_AMOUNT goes through FormatCurrency with two decimals, a
    ''' leading zero, parentheses for negatives and digit grouping. Under a US culture, -1234.5
    ''' becomes ($1,234.50).
    ''' </summary>
    Friend Function CreateEmailBody_AP(oP As cEFTPayment, sTemplate As String, bHTML As Boolean) As String

        CreateEmailBody_AP = ""

        Dim bIsDistribution As Boolean = False
        Dim bIsTransaction As Boolean = False
        Dim bIsMisc As Boolean = False
        Dim sInvoiceList As String = ""

        '{%VENDOR_NAME%} - The name of the vendor where the email is being sent.
        sTemplate = sTemplate.Replace("{%VENDOR_NAME%}", oP.PayeeName)

        '{%VENDOR_ADDRESS%} - The formatted address block for the vendor where the email is being sent.
        If InStr(sTemplate, "{%VENDOR_ADDRESS%}") > 0 Then
            sTemplate = sTemplate.Replace("{%VENDOR_ADDRESS%}", oP.FullAddress)
        End If

        '{%VENDOR_ID%} - The vendor ID in FundEZ.
        sTemplate = sTemplate.Replace("{%VENDOR_ID%}", oP.PayeeCode)

        '{%CONTACT_NAME%} - The first contact with an active contact type in the contact types settings or if none is found the USE PRIMARY option
        sTemplate = sTemplate.Replace("{%CONTACT_NAME%}", oP.ContactName)

        '{%CONTACT_EMAIL%} - The first email address for the associated DO for the first contact with an active contact type in the contact types settings or if none is found the USE PRIMARY option
        sTemplate = sTemplate.Replace("{%CONTACT_EMAIL%}", oP.ContactEmail)

        '{%CHECK_NUMBER%} - The check number
        sTemplate = sTemplate.Replace("{%CHECK_NUMBER%}", oP.CheckNumber)

        '{%CHECK_AMOUNT%} - The Amount paid to this vendor on this check
        sTemplate = sTemplate.Replace("{%CHECK_AMOUNT%}", FormatCurrency(oP.CheckAmount, 2, TriState.True, TriState.True, TriState.True))

        '{%CHECK_DATE%} - The check date
        sTemplate = sTemplate.Replace("{%CHECK_DATE%}", CStr(oP.CheckDate))

        ' Both the full account number and a masked form are offered. Each token ends in %}, so
        ' {%PAYEE_ACCT_NUM%} never matches inside {%PAYEE_ACCT_NUM_SAFE%}, and the replacement
        ' order does not matter.
        sTemplate = sTemplate.Replace("{%PAYEE_BANK%}", oP.EFTBankName)
        sTemplate = sTemplate.Replace("{%PAYEE_ACCT_TYPE%}", oP.EFTBankAccountType)
        sTemplate = sTemplate.Replace("{%PAYEE_ACCT_NUM%}", oP.EFTBankAccountNumber)
        sTemplate = sTemplate.Replace("{%PAYEE_ACCT_NUM_SAFE%}", ObscureAccountNumber(oP.EFTBankAccountNumber))


        '{%INVOICE_LIST%} - If the vendor is being paid by check then all check detail transactions for this check payment in the bank otherwise it's all the invoices being paid to this EFT vendor
        '{%INVOICE_LIST_DIST%} - If the vendor is being paid by check then all check detail transactions including distributions for this check payment in the bank otherwise it's all the invoices being paid to this EFT vendor

        '{%INVOICE_LIST_MISC%} - If the vendor is being paid by check then all check detail transactions for this check payment in the bank otherwise it's all the invoices being paid to this EFT vendor including imputed invoices for Expense Reports and Expense Reimbursements
        '{%INVOICE_LIST_DIST_MISC%} - If the vendor is being paid by check then all check detail transactions including distributions for this check payment in the bank otherwise it's all the invoices being paid to this EFT vendor including imputed invoices for Expense Reports and Expense Reimbursements
        If InStr(sTemplate, "{%INVOICE_LIST%}") > 0 Then
            ' Only the first list token found, checked in the order plain, DIST, MISC, DIST_MISC,
            ' is expanded. The four tokens are distinct strings, so a template holding two kinds
            ' keeps the second one unreplaced.
            bIsTransaction = True
            sInvoiceList = "{%INVOICE_LIST%}"
        ElseIf InStr(sTemplate, "{%INVOICE_LIST_DIST%}") > 0 Then
            bIsTransaction = True
            bIsDistribution = True
            sInvoiceList = "{%INVOICE_LIST_DIST%}"
        ElseIf InStr(sTemplate, "{%INVOICE_LIST_MISC%}") > 0 Then
            bIsTransaction = True
            bIsMisc = True
            sInvoiceList = "{%INVOICE_LIST_MISC%}"
        ElseIf InStr(sTemplate, "{%INVOICE_LIST_DIST_MISC%}") > 0 Then
            bIsTransaction = True
            bIsDistribution = True
            bIsMisc = True
            sInvoiceList = "{%INVOICE_LIST_DIST_MISC%}"
        End If
        ' The flags map onto InvoiceList's arguments: DIST requests distributions and MISC
        ' requests the imputed expense invoices. For example, {%INVOICE_LIST_DIST_MISC%} calls
        ' InvoiceList(bHTML, True, True).
        If bIsTransaction Then
            sTemplate = sTemplate.Replace(sInvoiceList, oP.InvoiceList(bHTML, bIsDistribution, bIsMisc))
        End If

        Return sTemplate

    End Function

    ''' <summary>
    ''' When the trimmed number is longer than four characters, masks all but the last four with the
    ''' first character of sChar, so 123456789 becomes XXXXX6789. Numbers of four characters or
    ''' fewer come back unchanged. sNum must not be Nothing.
    ''' </summary>
    Private Function ObscureAccountNumber(sNum As String, Optional sChar As String = "X") As String

        If sNum.Trim().Length > 4 Then
            ' Only one mask character is used, even when a longer sChar is passed.
            If sChar.Length > 1 Then
                sChar = sChar.Substring(0, 1)
            End If
            sNum = New String(CChar(sChar), sNum.Length - 4) & Strings.Right(sNum, 4)
        End If

        Return sNum

    End Function


    ''' <summary>
    ''' Payroll emails use only the contact name, contact email, check number and check date. The
    ''' date goes through CStr, so its text follows the current culture's date format.
    ''' </summary>
    Friend Function CreateEmailBody_PY(oP As cEFTPayment, sTemplate As String, bHTML As Boolean) As String
        '{%EMP_NAME%}
        sTemplate = sTemplate.Replace("{%EMP_NAME%}", oP.ContactName)
        '{%EMP_EMAIL%}
        sTemplate = sTemplate.Replace("{%EMP_EMAIL%}", oP.ContactEmail)
        '{%CHECK_NUMBER%}
        sTemplate = sTemplate.Replace("{%CHECK_NUMBER%}", oP.CheckNumber)
        '{%CHECK_DATE%}
        sTemplate = sTemplate.Replace("{%CHECK_DATE%}", CStr(oP.CheckDate))

        Return sTemplate

    End Function


    ''' <summary>
    ''' Fills pre-note email tokens. The address is read only when its token is present, and
    ''' PRENOTE_ACCT_NUM_SAFE receives the masked number from ObscureAccountNumber.
    ''' </summary>
    Friend Function CreateEmailBody_PreNote(oP As cPreNoteVendor, sTemplate As String, bHTML As Boolean) As String

        '{%VENDOR_NAME%} - The name of the vendor where the email is being sent.
        sTemplate = sTemplate.Replace("{%VENDOR_NAME%}", oP.VendorName)

        '{%PRIMARY_CONTACT_ADDRESS%} - The formatted address block for the PRIMARY vendor contact
        If InStr(sTemplate, "{%PRIMARY_CONTACT_ADDRESS%}") > 0 Then
            sTemplate = sTemplate.Replace("{%PRIMARY_CONTACT_ADDRESS%}", oP.FullAddress())
        End If

        '{%VENDOR_ID%} - The vendor ID in FundEZ.
        sTemplate = sTemplate.Replace("{%VENDOR_ID%}", CStr(oP.VendorID))

        ' A blank primary contact name falls back to the vendor name. ContactName must not be
        ' Nothing, because it is trimmed.
        Dim sContactName As String = oP.ContactName.Trim()
        If sContactName = String.Empty Then
            sContactName = oP.VendorName
        End If
        sTemplate = sTemplate.Replace("{%PRIMARY_CONTACT_NAME%}", sContactName)

        sTemplate = sTemplate.Replace("{%PRENOTE_ROUTING_NUM%}", oP.RoutingNumber)
        sTemplate = sTemplate.Replace("{%PRENOTE_BANK_NAME%}", oP.BankName)
        sTemplate = sTemplate.Replace("{%PRENOTE_ACCT_TYPE%}", oP.AccountType)
        sTemplate = sTemplate.Replace("{%PRENOTE_ACCT_NUM%}", oP.AccountNumber)
        sTemplate = sTemplate.Replace("{%PRENOTE_ACCT_NUM_SAFE%}", ObscureAccountNumber(oP.AccountNumber))

        Return sTemplate

    End Function


    ''' <summary>
    ''' Checks sLic against the database serial number in three forms, tried in order: unlimited,
    ''' employee-limited, and expiring by month. Each form compares sLic with a lowercase MD5 hex
    ''' digest, so the comparison is case-sensitive. sDBSerialNum returns the trimmed upper-case
    ''' serial, and only the expiring form sets iDaysRemain. Any exception shows an error box and
    ''' returns False.
    ''' </summary>
    Friend Function ValLic(ByVal sLic As String, Optional ByRef iDaysRemain As Integer = -1, Optional ByRef sDBSerialNum As String = "") As Boolean
        Dim sMasterLic As String

        ' A missing or blank license fails at once, before any database object is created.
        If sLic Is Nothing OrElse sLic.Trim.Length = 0 Then
            Return False
        End If

        sLic = sLic.Trim
        Dim oCheck As CAPChecks = Nothing
        Dim oGen As CGeneralinfo = Nothing
        Try
            ' The decrypted master value is appended to the serial in every digest, so a license
            ' text validates only against the serial it was built from.
            sMasterLic = cEFTCommon.TripleDESDecrypt("")

            '******************************************
            '1) Check the Gen Info serial number
            oGen = New CGeneralinfoClass
            oGen.Init(moSC)
            oGen.Load()
            ' Trimming and upper-casing the serial make the digest independent of case or padding
            ' in the stored record number.
            sDBSerialNum = Strings.Trim(UCase(oGen.Fields(EGENERALINFO7Fields.eGENERALINFORecordNumber)))
            oGen.CloseDown()
            cEFTCommon.CloseFEObject(oGen)
            oGen = Nothing

            ' Form A is MD5 of serial plus master. It is accepted with no expiry and no employee
            ' check.
            If cEFTCommon.MD5(sDBSerialNum & sMasterLic) = sLic Then
                'Check A) Naked Serial Number, no Expiration
                Return True
            End If

            ' Form B appends the text 25 to serial plus master and marks the employee-limited
            ' license. It always returns True. Over 25 EFT payroll employees in both prior months
            ' only clears mbEnablePY and shows a notice, and last month alone over 25 only shows a
            ' warning.
            If cEFTCommon.MD5(sDBSerialNum & sMasterLic & (25).ToString) = sLic Then

                'Get Employee Counts
                'EMPMonth1 = number of EFT employees last month
                'EMPMonth2 = number of EFT employees two months ago

                Dim EMPMonth1 As Integer
                Dim EMPMonth2 As Integer
                GetEmployeeCount(EMPMonth1, EMPMonth2)

                'If there are more than 25 EFT employees in both months, the 60-day grace period has passed
                'and another license is needed.

                If EMPMonth1 > 25 AndAlso EMPMonth2 > 25 Then
                    mbEnablePY = False
                    MsgBox("This license of EFT-LanroRia is only valid for organizations with less than 25 EFT employees. Your organization had " & EMPMonth1 & " EFT employees last month and " & EMPMonth2.ToString & " the month before and has therefore passed the 60-day grace period. Please contact Northwind Traders to purchase an additional license.", MsgBoxStyle.Information, "License Usage Exceeded")
                ElseIf EMPMonth1 > 25 Then
                    MsgBox("This license of EFT-LanroRia is only valid for organizations with less than 25 EFT employees but this organization had " & EMPMonth1 & " EFT employees last month. We provide a 60-day grace period of over-limit usage before you must contact Northwind Traders to purchase an additional license.", MsgBoxStyle.Information, "License Warning")
                End If

                Return True
            End If

            '******************************************
            '2) Check for expiration date on Serial Number
            Dim dExpiration As Date
            ' Form C starts at the first day of the current month and tries it plus the next
            ' eleven months. The digest text is serial, year, month, the digit 1 and master, with
            ' no zero-padding, so month 4 contributes 41 after the year and month 11 contributes
            ' 111.
            dExpiration = DateSerial(Date.Now.Year, Date.Now.Month, 1)
            For index As Integer = 0 To 11
                If cEFTCommon.MD5(sDBSerialNum & dExpiration.Year.ToString & dExpiration.Month.ToString & "1" & cEFTCommon.TripleDESDecrypt("")) = sLic Then


                    ' DateDiff counts day boundaries from now to the first of the matched month. A
                    ' later month gives a positive count. The current month gives 0 only on its
                    ' first day and a negative count afterwards, so from the second day on it is
                    ' rejected.
                    iDaysRemain = DateDiff(DateInterval.Day, Date.Now(), dExpiration)

                    Dim bFutureCheck As Boolean = False
                    If iDaysRemain > -1 Then
                        'Check for REALLY old system date
                        oCheck = New CAPChecksClass
                        ' Guards against a clock set back. Any AP check dated more than 30 days
                        ' after today forces the days remaining to -30, so the license is
                        ' rejected. The date is written as yyyyMMdd in the scope text.
                        oCheck.Init(moSC, , , "CheckDate > '" & DateAdd(DateInterval.Day, 30, Date.Now()).ToString("yyyyMMdd") & "'", True)
                        bFutureCheck = oCheck.Count() > 0
                        oCheck.CloseDown()
                        cEFTCommon.CloseFEObject(oCheck)
                        oCheck = Nothing

                        If bFutureCheck Then
                            MsgBox("Hmmm, your computer's clock seems to be running a little slow...", MsgBoxStyle.Information, "Time to upgrade?")
                            iDaysRemain = -30
                        End If
                    End If

                    ' The first matching month decides the result. A match with a negative day
                    ' count is rejected without trying later months.
                    Return (iDaysRemain > -1)
                End If
                dExpiration = DateAdd(DateInterval.Month, 1, dExpiration)
            Next

            ' A license matching none of the three forms is rejected, including one for a month
            ' more than eleven months ahead.
            Return False

        Catch ex As Exception
            ' Objects still held when the error struck are released. The exception is not passed
            ' on, so callers see only False.
            If oGen IsNot Nothing Then cEFTCommon.CloseFEObject(oGen) : oGen = Nothing
            If oCheck IsNot Nothing Then cEFTCommon.CloseFEObject(oCheck) : oCheck = Nothing
            MsgBox("Error validating program.", MsgBoxStyle.Exclamation, "Error")
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Returns the email-type phone numbers of the vendor contact whose ID equals iContactID,
    ''' joined by comma and space. It also fills the ByRef outputs with that contact's full name,
    ''' key name, address and one EFT bank record. When no contact matches, the result is empty and
    ''' the contact and address outputs keep whatever the caller passed in.
    ''' </summary>
    Public Function GetContactEmails(oV As cAPVendor, iContactID As Integer,
                                     Optional ByRef sContactName As String = "",
                                     Optional ByRef sEFTBankName As String = "",
                                     Optional ByRef sEFTBankAccountType As String = "",
                                     Optional ByRef sEFTBankAccountNumber As String = "",
                                     Optional ByRef sAddressBlock As String = "",
                                     Optional ByRef sAddressCity As String = "",
                                     Optional ByRef sAddressState As String = "",
                                     Optional ByRef sAddressZIP As String = "",
                                     Optional ByVal bForPreNote As Boolean = False,
                                     Optional ByRef sContactLastName As String = "") As String

        ' Pre-note mode reads only banks with status Pre-note. Otherwise an EFT bank is preferred
        ' and Pre-note is the fallback, so a vendor with both reports the EFT account.
        If bForPreNote Then
            GetEFTAccountInfoByStatus(oV.EFTBanks, "Pre-note", sEFTBankName, sEFTBankAccountType, sEFTBankAccountNumber)
        Else
            If Not GetEFTAccountInfoByStatus(oV.EFTBanks, "EFT", sEFTBankName, sEFTBankAccountType, sEFTBankAccountNumber) Then
                GetEFTAccountInfoByStatus(oV.EFTBanks, "Pre-note", sEFTBankName, sEFTBankAccountType, sEFTBankAccountNumber)
            End If
        End If

        Dim oPhone As IBBPhone
        Dim sResult As Text.StringBuilder = New Text.StringBuilder
        Dim oContact As cAPVendorContact = Nothing
        sResult.Append(String.Empty)
        Try
            ' The loop exits at the first matching contact, so oContact still refers to it. The
            ' Finally block releases that contact, or the last one visited when none matched.
            For Each oContact In oV.Contacts
                'Get Contact Last Name for sorting!
                If iContactID = CInt(oContact.Fields(EAPVENDORCONTACTSFields.APVENDORCONTACTS_fld_AP7VENDORCONTACTSID)) Then
                    sContactName = CStr(oContact.NameObject.Fields(ENAMEFields.NAME_fld_FULLNAME))
                    sContactLastName = CStr(oContact.NameObject.Fields(ENAMEFields.NAME_fld_KEYNAME))
                    With oContact
                        For Each oPhone In oContact.Phones
                            ' Phone types are compared case-insensitively with the configured
                            ' email type, and entries whose number field is Nothing are skipped.
                            If oPhone.Fields(EPhonesFields.Phone_fld_PhoneType).ToString.ToUpper = cEFTSettings.ContactPhoneType_Email.ToUpper Then
                                If Not oPhone.Fields(EPhonesFields.Phone_fld_Num) Is Nothing Then
                                    If sResult.Length = 0 Then
                                        sResult.Append(CNTS(oPhone.Fields(EPhonesFields.Phone_fld_Num), True))
                                    Else
                                        sResult.Append(", " & CNTS(oPhone.Fields(EPhonesFields.Phone_fld_Num), True))
                                    End If
                                End If
                            End If
                        Next
                        ' Concatenating String.Empty turns a Nothing field into an empty string,
                        ' so the address outputs are strings after a match.
                        sAddressBlock = .Address.Fields(EADDRESSFields.ADDRESS_fld_ADDRESSBLOCK) & String.Empty
                        sAddressCity = .Address.Fields(EADDRESSFields.ADDRESS_fld_CITY) & String.Empty
                        sAddressState = .Address.Fields(EADDRESSFields.ADDRESS_fld_STATE) & String.Empty
                        sAddressZIP = .Address.Fields(EADDRESSFields.ADDRESS_fld_POSTCODE) & String.Empty
                    End With
                    Exit For
                End If
            Next
            Return sResult.ToString
        Finally
            cEFTCommon.CloseFEObject(oContact)
        End Try


    End Function
    ''' <summary>
    ''' Loads vendor iVendorID and delegates to the object overload. Either ID below 1 returns an
    ''' empty string without touching the database and leaves every ByRef output unchanged. The
    ''' vendor is released in Finally even when the lookup throws.
    ''' </summary>
    Public Function GetContactEmails(iVendorID As Integer, iContactID As Integer,
                                     Optional ByRef sContactName As String = "",
                                     Optional ByRef sEFTBankName As String = "",
                                     Optional ByRef sEFTBankAccountType As String = "",
                                     Optional ByRef sEFTBankAccountNumber As String = "",
                                     Optional ByRef sAddressBlock As String = "",
                                     Optional ByRef sAddressCity As String = "",
                                     Optional ByRef sAddressState As String = "",
                                     Optional ByRef sAddressZIP As String = "",
                                     Optional ByVal bForPreNote As Boolean = False,
                                     Optional ByRef sContactLastName As String = "") As String
        If iVendorID < 1 Or iContactID < 1 Then Return ""
        Dim oVendor As cAPVendor = Nothing
        Try
            oVendor = New cAPVendorClass
            oVendor.Init(moSC)
            oVendor.Load(iVendorID)
            Return cEFTCommon.GetContactEmails(oVendor, iContactID, sContactName, sEFTBankName, sEFTBankAccountType,
                                               sEFTBankAccountNumber, sAddressBlock, sAddressCity, sAddressState, sAddressZIP, bForPreNote, sContactLastName)
        Finally
            cEFTCommon.CloseFEObject(oVendor)
        End Try

    End Function

    ''' <summary>
    ''' Builds the email list from the phones on the employee's primary payroll address and returns
    ''' the employee name and search key through sName and sEmpLastName. oPayment.VendorID is used
    ''' as the employee key for the load.
    ''' </summary>
    Public Function GetEmployeeEmails(ByRef oPayment As cEFTPayment,
                                      Optional ByRef sName As String = "",
                                      Optional ByRef sEmpLastName As String = "") As String
        'Returns a comma separated list of email addresses
        Dim oEmp_ As New NORLETEC.CPYEmployee
        Dim sResults As New Text.StringBuilder
        Dim oPhone As IBBPhone
        oEmp_.Init(moSC)
        oEmp_.Load(oPayment.VendorID)
        For Each oPhone In oEmp_.AddressHeaders.GetAddress(NORLETEC.EAddressOptions_AddressTypes.AddressType_PY_Primary).Phones
            If oPhone.Fields(EPhonesFields.Phone_fld_PhoneType).ToString.ToUpper = cEFTSettings.ContactPhoneType_Email.ToUpper Then
                ' The separator is added before every entry except the first, so two addresses
                ' give a,b with no space and no trailing comma, unlike the comma and space the
                ' vendor version uses.
                If sResults.Length > 0 Then sResults.Append(",")
                sResults.Append(CNTS(oPhone.Fields(EPhonesFields.Phone_fld_Num), True))
            End If
        Next
        sName = CStr(oEmp_.Fields(NORLETEC.EPYEMPLOYEESFields.PYEMPLOYEES_fld_EMPLOYEESNAME))
        sEmpLastName = CStr(oEmp_.Fields(NORLETEC.EPYEMPLOYEESFields.PYEMPLOYEES_fld_SEARCHKEY))
        If oEmp_ IsNot Nothing Then
            oEmp_.CloseDown()
            cEFTCommon.CloseFEObject(oEmp_)
        End If
        GetEmployeeEmails = sResults.ToString
    End Function

    ''' <summary>
    ''' Scans every bank without stopping, so when several share the status, the last one wins. The
    ''' status comparison ignores case, and the account type comes back lower-cased. Returns True
    ''' when any bank matched; otherwise the ByRef outputs keep their earlier values.
    ''' </summary>
    Private Function GetEFTAccountInfoByStatus(oBanks As cAPVendorEFTBanks, sStatus As String, ByRef sEFTBankName As String, ByRef sEFTBankAccountType As String, ByRef sEFTBankAccountNumber As String) As Boolean
        Dim oVendorBank As CAPVendorEFTBank
        Dim bReturn = False
        With oBanks
            For Each oVendorBank In oBanks
                With oVendorBank
                    If CNTS(oVendorBank.Fields(EEFTBANKSFields.EFTBANKS_fld_EFTSTATUS), True).ToUpper = sStatus.ToUpper Then
                        sEFTBankName = CNTS(oVendorBank.Fields(EEFTBANKSFields.EFTBANKS_fld_BANKNAME), True)
                        sEFTBankAccountNumber = CNTS(oVendorBank.Fields(EEFTBANKSFields.EFTBANKS_fld_ACCOUNTNUMBER), True)
                        sEFTBankAccountType = CNTS(oVendorBank.Fields(EEFTBANKSFields.EFTBANKS_fld_ACCOUNTTYPE), True).ToLower
                        bReturn = True
                    End If
                End With
            Next
        End With
        Return bReturn
    End Function

    ''' <summary>
    ''' Hashes the UTF-8 bytes of str with MD5 and returns 32 lowercase hex digits. Each byte is
    ''' left-padded to two digits, so byte 10 gives 0a rather than a.
    ''' </summary>
    Friend Function MD5(str As String) As String
        Dim sResult As String = ""
        Dim objSHA1 = New System.Security.Cryptography.MD5CryptoServiceProvider()
        Dim bytesToHash As Byte() = System.Text.Encoding.UTF8.GetBytes(str)
        Dim bytHash As Byte() = objSHA1.ComputeHash(bytesToHash)
        objSHA1.Clear()

        Dim i As Integer
        For i = 0 To bytHash.Length - 1
            sResult += bytHash(i).ToString("x").PadLeft(2, "0")
        Next

        Return sResult

    End Function


    ''' <summary>
    ''' Draws a template form beneath every page of an exported PDF and saves it back to input_file.
    ''' The payment format chooses the template, a PDF beside the executing assembly takes
    ''' precedence, and several formats fall back to an embedded resource. With no template the
    ''' pages stay as they are, but the file is still saved, with the password when bPassword is
    ''' True.
    ''' </summary>
    Public Sub AddPDFBackground(ePaymentFormat As EST_PaymentFormat, input_file As String, sPassword As String, Optional ByVal bPassword As Boolean = True, Optional ByVal sFormat As String = "")

        Dim bIsFilled = False

        Dim myFilename As String = input_file
        Dim my_background As PdfSharp.Drawing.XPdfForm = Nothing
        Dim document As PdfSharp.Pdf.PdfDocument = PdfSharp.Pdf.IO.PdfReader.Open(myFilename)
        Dim fi As New System.IO.FileInfo(System.Reflection.Assembly.GetExecutingAssembly.CodeBase.Replace("file:///", ""))
        Dim sPath As String = fi.DirectoryName
        ' Setting UserPassword makes PdfSharp encrypt the saved file so it opens only with that
        ' password. ExportReportToPDF passes False here, and CreatePayStub passes its built
        ' password together with its own bPassword.
        If bPassword Then
            document.SecuritySettings.UserPassword = sPassword
        End If
        Select Case ePaymentFormat
            Case EST_PaymentFormat.staticentry_PaymentFormat_EFTPYUS1LPP001
                If System.IO.File.Exists(sPath & "\EFTPYUS1LPP001.pdf") Then
                    my_background = PdfSharp.Drawing.XPdfForm.FromFile(sPath & "\EFTPYUS1LPP001.pdf")
                Else
                    Dim oMemoryStream As New System.IO.MemoryStream(My.Resources.EFTPYUS1LPP001)
                    my_background = PdfSharp.Drawing.XPdfForm.FromStream(oMemoryStream)
                End If
                bIsFilled = True
            ' This format has no embedded copy, so without EFTPYUS1LBP003.pdf on disk the pages
            ' stay as exported. CreatePayStub maps LBP001 and LBP002 onto this format.
            Case EST_PaymentFormat.staticentry_PaymentFormat_EFTPYUS1LBP003
                If System.IO.File.Exists(sPath & "\EFTPYUS1LBP003.pdf") Then
                    my_background = PdfSharp.Drawing.XPdfForm.FromFile(sPath & "\EFTPYUS1LBP003.pdf")
                    bIsFilled = True
                Else
                    bIsFilled = False
                End If
            Case EST_PaymentFormat.staticentry_PaymentFormat_EFTPYUS1LPP002
                If System.IO.File.Exists(sPath & "\EFTPYUS1LPP002.pdf") Then
                    my_background = PdfSharp.Drawing.XPdfForm.FromFile(sPath & "\EFTPYUS1LPP002.pdf")
                Else
                    Dim oMemoryStream As New System.IO.MemoryStream(My.Resources.EFTPYUS1LPP002)
                    my_background = PdfSharp.Drawing.XPdfForm.FromStream(oMemoryStream)
                End If
                bIsFilled = True
            ' AF001, AF002 and the check format CHKPYUS1LBP003 reuse the same EFTPYUS1LBP003 file
            ' and likewise have no embedded fallback.
            Case EST_PaymentFormat.staticentry_PaymentFormat_EFTPYUS1LAF001, EST_PaymentFormat.staticentry_PaymentFormat_EFTPYUS1LAF002, EST_PaymentFormat.staticentry_PaymentFormat_CHKPYUS1LBP003
                If System.IO.File.Exists(sPath & "\EFTPYUS1LBP003.pdf") Then
                    my_background = PdfSharp.Drawing.XPdfForm.FromFile(sPath & "\EFTPYUS1LBP003.pdf")
                    bIsFilled = True
                Else
                    bIsFilled = False
                End If
            Case EST_PaymentFormat.ePay1099_Misc
                If System.IO.File.Exists(sPath & "\1099MISC.pdf") Then
                    my_background = PdfSharp.Drawing.XPdfForm.FromFile(sPath & "\1099MISC.pdf")
                Else
                    Dim oMemoryStream As New System.IO.MemoryStream(My.Resources._1099MISC)
                    my_background = PdfSharp.Drawing.XPdfForm.FromStream(oMemoryStream)
                End If
                bIsFilled = True
            Case EST_PaymentFormat.ePayBlankCheckVoucher89316
                ' The purchase-order background applies only to the exact format code
                ' PURPOUSO0LPP001.
                If sFormat = "PURPOUSO0LPP001" Then
                    If System.IO.File.Exists(sPath & "\PURCHASEORDER.pdf") Then
                        my_background = PdfSharp.Drawing.XPdfForm.FromFile(sPath & "\PURCHASEORDER.pdf")
                    Else
                        Dim oMemoryStream As New System.IO.MemoryStream(My.Resources.PURCHASEORDER)
                        my_background = PdfSharp.Drawing.XPdfForm.FromStream(oMemoryStream)
                    End If
                    bIsFilled = True
                Else
                    bIsFilled = False
                End If
        End Select
        If bIsFilled Then
            ' PdfSharp stores versions as integers, so 14 means PDF 1.4. Older documents are
            ' raised to that version before the form is drawn.
            If document.Version < 14 Then document.Version = 14
            For Each page_ As PdfSharp.Pdf.PdfPage In document.Pages
                ' Prepend draws the form beneath the existing page content. The destination
                ' rectangle spans the whole page, so the template is stretched to each page's
                ' width and height.
                Dim g As PdfSharp.Drawing.XGraphics = PdfSharp.Drawing.XGraphics.FromPdfPage(page_, PdfSharp.Drawing.XGraphicsPdfPageOptions.Prepend)
                Dim DestRect As New PdfSharp.Drawing.XRect(0, 0, page_.Width, page_.Height)
                g.DrawImage(my_background, DestRect)
                g.Dispose()
            Next
        End If
        ' The file is saved even when bIsFilled is False, so the password setting is still
        ' applied.
        document.Save(myFilename)

    End Sub

    ''' <summary>
    ''' Rebuilds pay check oPayment.ID as a PDF stub. It loads the check, syncs the cached Bank, and
    ''' prepares the payroll check report with its overflow report. It exports to CommonAppDataPath
    ''' under the payment ID, then adds the background and a password from the employee's birth year
    ''' and SSN. Errors are rethrown with the last area code, such as [CPS 16] for export.
    ''' </summary>
    Public Function CreatePayStub(oPayment As cEFTPayment, Optional bPassword As Boolean = True) As String

        CreatePayStub = ""

        Dim oChecks As New CPYChecks()
        Dim oOverFlowRpt As Object = Nothing
        Dim oPayCheck As New CPYCheck()
        Dim ePrintFormat As Integer = 0
        Dim oReportMeta As Object = Nothing
        Dim sFile As String
        Dim oPaths As New CPaths
        Dim sAreaCode As String = "CPS 01"
        Try
            ' Every call therefore takes at least two seconds before any data object is
            ' initialized.
            Threading.Thread.Sleep(2000)

            oChecks.Init(moSC, EST_CheckTypes.eCheckPayroll, TopViewFilter_Check.tvf_Check_All, )
            oPayCheck.Init(moSC)
            oPayCheck.Load(oPayment.ID)
            sAreaCode = "CPS 01.1"
            ' Val makes the bank IDs compare numerically. The cache is rebuilt when it is empty or
            ' points at another bank.
            If Bank Is Nothing OrElse Val(Bank.Fields(EBANKSFields.BANKS_fld_BANKSID)) <> Val(oPayCheck.Fields(ECHECKSFields.CHECKS_fld_BANKSID)) Then
                If Bank IsNot Nothing Then
                    Bank.CloseDown()
                    cEFTCommon.CloseFEObject(Bank)
                End If
                sAreaCode = "CPS 01.2"
                Bank = New cBankClass
                Bank.Init(moSC)
                Bank.Load(CInt(Val(oPayCheck.Fields(ECHECKSFields.CHECKS_fld_BANKSID))), True)
            End If
            sAreaCode = "CPS 01.3"
            Try
                ' The EFT payment option from the bank's payroll setup is copied onto the check.
                ' If the lookup yields no object, the unset-object error is caught and the check
                ' is reloaded fresh so processing continues. Every other error is rethrown.
                With Bank.PaymentInfobyTransactionType(EEltelixSystems.bbEltelix_PY_System, EST_BankPYTransactionTypes.staticentry_BankPYTranType_EFT).PaymentOption
                    .CopyFieldsToPaymentOption(oPayCheck.PaymentOptions)
                End With
            Catch ex As Exception
                If InStr(ex.GetBaseException.Message, "Object variable or With block variable not set", CompareMethod.Text) >= 1 Then
                    oPayCheck.CloseDown()
                    oPayCheck = New CPYCheck()
                    oPayCheck.Init(moSC)
                    oPayCheck.Load(oPayment.ID)
                Else
                    Throw ex
                End If
            End Try
            sAreaCode = "CPS 01.4"
            ' The report objects are created late-bound from their ProgIDs, so the PYReportBO7 COM
            ' classes must be registered, and calls on them resolve at run time.
            oReportMeta = CreateObject("PYReportBO7.cPyChecks7Rpt")
            sAreaCode = "CPS 02"

            sAreaCode = "CPS 03"
            oOverFlowRpt = CreateObject("PYReportBO7.cPYCheckOverFlowRpt")
            sAreaCode = "CPS 04"

            ePrintFormat = oPayCheck.StaticEntryField(PYChecksStatic_Fields.PrintFormat)
            ' The remapped value is also what AddPDFBackground receives at the end, so those
            ' formats take the LBP003 background.
            If ePrintFormat = EST_PaymentFormat.staticentry_PaymentFormat_EFTPYUS1LBP001 Or ePrintFormat = EST_PaymentFormat.staticentry_PaymentFormat_EFTPYUS1LBP002 Then
                'these formats can't be done, so print as a plain paper check
                ePrintFormat = EST_PaymentFormat.staticentry_PaymentFormat_EFTPYUS1LBP003
            End If

            oReportMeta.Init(moSC, oChecks, ePrintFormat, False)
            sAreaCode = "CPS 05"
            With oOverFlowRpt
                sAreaCode = "CPS 06"
                ' The overflow report is initialized against oReportMeta and given the check's
                ' payment options before the main report prepares for processing.
                .Init(moSC, oReportMeta)
                .PrepareForCheckProcessing()
                Dim oOver As IBBOverflowReportOptions
                oOver = oOverFlowRpt
                oOver.PaymentOptions = oPayCheck.PaymentOptions
                oOver = Nothing
            End With  'oOverFlowRpt
            sAreaCode = "CPS 07"

            With oReportMeta
                .BankName = Bank.Fields(EBANKSFields.BANKS_fld_BANKNAME)
                .BankAddress = Bank.Address.Fields(EADDRESSFields.ADDRESS_fld_ADDRESSBLOCK)
                .PrintPaymentNumber = True
            End With

            sAreaCode = "CPS 08"

            sAreaCode = "CPS 09"
            ' The report is set to a check payment method, while the payment options' active
            ' system mask is switched to AP.
            With CType(oReportMeta, IBBPYPayments)
                .PaymentMethod = EST_APPaymentMethod.staticentry_APPaymentMethod_Check
                sAreaCode = "CPS 09.5"
                CType(oPayCheck.PaymentOptions, IBBPYAttendanceTypes).ActiveSystemMask = EEltelixSystems.bbEltelix_AP_System
            End With
            sAreaCode = "CPS 10"
            With oReportMeta
                sAreaCode = "CPS 10.1"
                ' The period end date is set before PrepareForCheckProcessing. AddCheck then
                ' queues this single check with its payment options.
                .PeriodEndDate = oPayCheck.Fields(ECHECKSFields.CHECKS_fld_PERIODENDDATE)
                sAreaCode = "CPS 10.2"
                .PrepareForCheckProcessing(ePrintFormat, Ebbrep_ProcessOptions.gartadex_ProcessOption_Mail)
                sAreaCode = "CPS 10.3"
                .AddCheck(oPayCheck, oPayCheck.PaymentOptions, "", "", "")
            End With
            sAreaCode = "CPS 11"

            sAreaCode = "CPS 12"
            Dim oMeta As IBBReportMetaData = oReportMeta


            sAreaCode = "CPS 14"

            sAreaCode = "CPS 15"
            Dim Ex_Opt As IBBCrystalExportOptions = oReportMeta.ExportOptions
            ' The file is named by payment ID, so regenerating the stub for the same payment
            ' writes over the earlier file.
            sFile = System.Windows.Forms.Application.CommonAppDataPath & "\" & oPayment.ID.ToString & ".PDF"
            Ex_Opt.ExportFileName = sFile
            Ex_Opt.ExportFormat = CrystalExportFormat.PDFFormat

            sAreaCode = "CPS 16"
            Try
                ' An export error whose message contains (541) from the export DLL is ignored, and
                ' processing continues with the file already written. Any other export error is
                ' rethrown and then reported with area CPS 16.
                oReportMeta.Process(Ebbrep_ProcessOptions.gartadex_ProcessOption_Export)
            Catch ex As Exception
                If InStr(ex.GetBaseException.Message, "Error detected by export DLL:  (541)", CompareMethod.Text) >= 1 Then
                    'failed on a blank page but seems to have printed so we are ok??
                Else
                    Throw ex
                End If
            End Try
            sAreaCode = "CPS 17"

            sAreaCode = "CPS 18"
            Dim oCPYEmployee As New NORLETEC.CPYEmployee
            sAreaCode = "CPS 19"
            oCPYEmployee.Init(moSC)
            oCPYEmployee.Load(oPayment.VendorID)
            sAreaCode = "CPS 20"
            Dim oCPYName As New CNameClass
            oCPYName.init(moSC, oCPYEmployee, 0)
            sAreaCode = "CPS 21"
            oCPYName.Load(oCPYEmployee.Fields(NORLETEC.EPYEMPLOYEESFields.PYEMPLOYEES_fld_EMPLOYEESNAMEID))
            Dim sPdfPassword As String
            ' The password is the four-digit birth year followed by the last four SSN characters,
            ' with #### standing in for either missing part. A birth year yyyy with an SSN ending
            ' nnnn gives yyyynnnn, and no birth date gives ####nnnn.
            If Not String.IsNullOrEmpty(oCPYName.Fields(ENAMEFields.NAME_fld_BIRTHDATE)) Then
                sPdfPassword = CDate(oCPYName.Fields(ENAMEFields.NAME_fld_BIRTHDATE)).Year
            Else
                sPdfPassword = "####"
            End If
            If Not String.IsNullOrEmpty(oCPYName.Fields(ENAMEFields.NAME_fld_SSN)) Then
                sPdfPassword = sPdfPassword & Microsoft.VisualBasic.Right(oCPYName.Fields(ENAMEFields.NAME_fld_SSN).ToString, 4)
            Else
                sPdfPassword = sPdfPassword & "####"
            End If

            oCPYName.CloseDown()
            oCPYEmployee.CloseDown()
            ' The remapped ePrintFormat picks the background. When bPassword is False, the file is
            ' saved without a password.
            AddPDFBackground(ePrintFormat, sFile, sPdfPassword, bPassword)

            Return sFile
        Catch ex As Exception
            Throw New Exception(ex.GetBaseException.Message & " [" & sAreaCode & "]")
        Finally
            ' The report objects are closed in Finally on success and on failure alike.
            If oOverFlowRpt IsNot Nothing Then
                oOverFlowRpt.Closedown()
                oOverFlowRpt = Nothing
            End If
            If oReportMeta IsNot Nothing Then
                oReportMeta.Closedown()
                oReportMeta = Nothing
            End If
        End Try
    End Function

    ''' <summary>
    ''' Counts distinct payroll employees, by check PARENTID, paid in each of the two previous
    ''' calendar months: last month goes to iMonthOne and the month before to iMonthTwo. DateDiff by
    ''' month counts calendar boundaries. On any day in month 5, a month-4 check counts as 1 and a
    ''' month-3 check as 2, while month-5 checks are ignored.
    ''' </summary>
    Public Sub GetEmployeeCount(ByRef iMonthOne As Integer, ByRef iMonthTwo As Integer)
        Dim oChecks As New CPYChecks()
        Dim sSearch As String
        Dim oCheck As CPYCheck
        Dim arList As New ArrayList
        Dim arList2 As New ArrayList
        ' Month and year both come from the same DateAdd result, so in January the search starts
        ' in November of the prior year.
        sSearch = "CHECKDATE > '" & DateAdd(DateInterval.Month, -2, Date.Now).Month & "/1/" & DateAdd(DateInterval.Month, -2, Date.Now).Year & "'"
        oChecks.Init(moSC, EST_CheckTypes.eCheckPayroll, CType(2, TopViewFilter_Check), sSearch, True)
        For Each oCheck In oChecks
            With oCheck
                Select Case DateDiff(DateInterval.Month, CDate(oCheck.Fields(ECHECKSFields.CHECKS_fld_CHECKDATE)), Date.Now)
                    Case 1
                        'last month
                        If Not arList.Contains(CInt(oCheck.Fields(ECHECKSFields.CHECKS_fld_PARENTID))) Then
                            arList.Add(CInt(oCheck.Fields(ECHECKSFields.CHECKS_fld_PARENTID)))
                        End If
                    Case 2
                        'two months ago
                        If Not arList2.Contains(CInt(oCheck.Fields(ECHECKSFields.CHECKS_fld_PARENTID))) Then
                            arList2.Add(CInt(oCheck.Fields(ECHECKSFields.CHECKS_fld_PARENTID)))
                        End If
                End Select
            End With
            ' Each check is closed as it is visited, and the collection is closed after the loop.
            oCheck.CloseDown()
            oCheck = Nothing
        Next
        oChecks.CloseDown()
        oChecks = Nothing
        iMonthOne = arList.Count
        iMonthTwo = arList2.Count
    End Sub

    'Encryption functions for licensing
    '**********************************************

    Friend Function TripleDESEncrypt(ByVal plainText As String) As String

        ' The fixed key and IV are shared with TripleDESDecrypt, so text encrypted here decrypts
        ' only with the identical pair.
        Dim key As Byte() = System.Text.Encoding.ASCII.GetBytes("YOUR-24-BYTE-3DES-KEY-00")
        Dim IV As Byte() = System.Text.Encoding.ASCII.GetBytes("YOUR-IV8")
        Dim blockCipher As Security.Cryptography.ICryptoTransform
        Dim ts As Security.Cryptography.CryptoStream
        Dim plainData As Byte()
        Dim cipherResult As Byte()
        Dim msReader As IO.MemoryStream
        Dim cipherString As String
        Dim decipherData As Byte()
        Dim UTF8 As System.Text.UTF8Encoding

        ' Convert the string to an array of bytes.
        UTF8 = New System.Text.UTF8Encoding()
        ' Both directions use UTF-8, so non-ASCII text survives the round trip.
        plainData = UTF8.GetBytes(plainText)

        ' Instantiate a new TripleDES object.
        Dim TripleDES As New Security.Cryptography.TripleDESCryptoServiceProvider

        ' Create a TripleDES encryptor from the key byte array. Note that the 
        ' IV byte array is passed as well because data encrypted in cipher-
        ' block chained (CBC) mode requires an initialization vector (IV) to 
        ' randomize the first block of data.
        blockCipher = TripleDES.CreateEncryptor(key, IV)

        ' Instantiate a new MemoryStream object to contain the encrypted bytes.
        msReader = New IO.MemoryStream()

        ' Instantiate a new encryption stream.
        ts = New Security.Cryptography.CryptoStream(msReader,
                    blockCipher, _
                    Security.Cryptography.CryptoStreamMode.Write)

        ' Write the encrypted byte data to an intermediate memory stream.
        ts.Write(plainData, 0, plainData.Length)
        ' FlushFinalBlock writes the padded last block. TripleDESCryptoServiceProvider pads with
        ' PKCS7 by default, so the ciphertext is a whole number of 8-byte blocks: 5 plaintext
        ' bytes become 8, and 8 become 16.
        ts.FlushFinalBlock()


        ' Create an array of bytes and store the contents of msReader.
        msReader.Position = 0
        ReDim cipherResult(CInt(msReader.Length - 1))
        msReader.Read(cipherResult, 0, CInt(msReader.Length))
        ts.Close()

        ' The Base64 text is built from the whole memory stream, and it is the input
        ' TripleDESDecrypt expects.
        cipherString = Convert.ToBase64String(msReader.ToArray)

        decipherData = Convert.FromBase64String(cipherString)

        Return cipherString
    End Function

    ''' <summary>
    ''' Reverses TripleDESEncrypt by Base64-decoding inputString, decrypting it with the same key
    ''' and IV, and returning the UTF-8 text. Nothing returns an empty string. Invalid Base64 throws
    ''' FormatException, and a wrong key or corrupted data usually throws CryptographicException at
    ''' the padding check, which ValLic catches as a failed validation.
    ''' </summary>
    Friend Function TripleDESDecrypt(inputString As String) As String

        Dim key As Byte() = System.Text.Encoding.ASCII.GetBytes("YOUR-24-BYTE-3DES-KEY-00")
        Dim IV As Byte() = System.Text.Encoding.ASCII.GetBytes("YOUR-IV8")
        Dim blockCipher As Security.Cryptography.ICryptoTransform
        Dim ts As Security.Cryptography.CryptoStream
        Dim cipherResult As Byte()
        Dim msReader As IO.MemoryStream
        Dim cipherData As Byte()
        Dim UTF8 As System.Text.UTF8Encoding
        Dim UTF82 As System.Text.UTF8Encoding
        Dim DES3 As Security.Cryptography.TripleDESCryptoServiceProvider

        If inputString Is Nothing Then
            Return ""
        End If

        cipherData = Convert.FromBase64String(inputString)

        UTF8 = New System.Text.UTF8Encoding()
        UTF82 = New System.Text.UTF8Encoding()

        ' Instantiate a new TripleDES object.
        DES3 = New Security.Cryptography.TripleDESCryptoServiceProvider()

        blockCipher = DES3.CreateDecryptor(key, IV)

        msReader = New IO.MemoryStream()
        ' A write-mode CryptoStream takes ciphertext in and collects plaintext in msReader.
        ' FlushFinalBlock removes the padding before the length is read.
        ts = New Security.Cryptography.CryptoStream(msReader,
                    blockCipher, _
                    Security.Cryptography.CryptoStreamMode.Write)
        ts.Write(cipherData, 0, cipherData.Length)
        ts.FlushFinalBlock()
        msReader.Position = 0

        ' The buffer is sized to exactly the decrypted length before the stream is read back from
        ' position 0.
        ReDim cipherResult(CInt(msReader.Length - 1))
        msReader.Read(cipherResult, 0, CInt(msReader.Length))
        ts.Close()

        Return UTF8.GetString(cipherResult)

    End Function

End Module
