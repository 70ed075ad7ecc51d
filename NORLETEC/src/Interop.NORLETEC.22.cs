namespace NORLETEC
{
    #region EBBDateTypes
    /// <summary>
    /// This enumeration exists to facilitate the use of code tables or custom fields that store date values. However, your custom code may also make use of this enumeration.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("FFCF364B-CF87-11D3-90B4-00C04F37AA48")] 
    public enum EBBDateTypes
    {
        /// <summary>
        /// The numbering runs 1 through 72 without gaps and has no zero. A default or uninitialized
        /// EBBDateTypes (0) matches no member, so check for it before using it to choose a range.
        /// </summary>
        bbDATE_ALLDATES = 1,
        bbDATE_SPECIFICRANGE = 2,
        bbDATE_SPECIFICDATE = 3,
        bbDATE_TODAY = 4,
        bbDATE_YESTERDAY = 5,
        bbDATE_TOMORROW = 6,
        bbDATE_THISWEEK = 7,
        bbDATE_LASTWEEK = 8,
        bbDATE_NEXTWEEK = 9,
        bbDATE_THISMONTH = 10,
        bbDATE_LASTMONTH = 11,
        bbDATE_NEXTMONTH = 12,
        bbDATE_MONTHTODATE = 13,
        bbDATE_THISQUARTER = 14,
        bbDATE_LASTQUARTER = 15,
        bbDATE_NEXTQUARTER = 16,
        bbDATE_QUARTERTODATE = 17,
        bbDATE_THISYEAR = 18,
        bbDATE_LASTYEAR = 19,
        bbDATE_NEXTYEAR = 20,
        bbDATE_YEARTODATE = 21,
        bbDATE_THIS_FISCAL_YEAR = 22,
        bbDATE_LAST_FISCAL_YEAR = 23,
        bbDATE_NEXT_FISCAL_YEAR = 24,
        bbDATE_FISCAL_YEARTODATE = 25,
        bbDATE_THIS_FISCAL_PERIOD = 26,
        bbDATE_LAST_FISCAL_PERIOD = 27,
        bbDATE_NEXT_FISCAL_PERIOD = 28,
        bbDATE_SPECIFICFISCALPERIODS = 29,
        bbDATE_SPECIFICFISCALYEAR = 30,
        bbDATE_EARLIESTFISCALYEAR = 31,
        bbDATE_SPECIFICFISCALPERIOD = 32,
        bbDATE_LASTDAYOFTHISWEEK = 33,
        bbDATE_LASTDAYOFLASTWEEK = 34,
        bbDATE_LASTDAYOFNEXTWEEK = 35,
        bbDATE_LASTDAYOFTHISMONTH = 36,
        bbDATE_LASTDAYOFLASTMONTH = 37,
        bbDATE_LASTDAYOFNEXTMONTH = 38,
        bbDATE_LASTDAYOFTHISQTR = 39,
        bbDATE_LASTDAYOFLASTQTR = 40,
        bbDATE_LASTDAYOFNEXTQTR = 41,
        bbDATE_LASTDAYOFTHISCALENDARYEAR = 42,
        bbDATE_LASTDAYOFLASTCALENDARYEAR = 43,
        bbDATE_LASTDAYOFNEXTCALENDARYEAR = 44,
        bbDATE_LASTDAYOFTHISFISCALYEAR = 45,
        bbDATE_LASTDAYOFLASTFISCALYEAR = 46,
        bbDATE_LASTDAYOFNEXTFISCALYEAR = 47,
        bbDATE_ACADEMICYEARSESSIONTERM = 48,
        bbDATE_ACADEMICYEARTODATE = 49,
        bbDATE_THISACADEMICYEAR = 50,
        bbDATE_NEXTACADEMICYEAR = 51,
        bbDATE_LASTACADEMICYEAR = 52,
        bbDATE_THISACADEMICSESSION = 53,
        bbDATE_NEXTACADEMICSESSION = 54,
        bbDATE_LASTACADEMICSESSION = 55,
        bbDATE_THISACADEMICTERM = 56,
        bbDATE_NEXTACADEMICTERM = 57,
        bbDATE_LASTACADEMICTERM = 58,
        /// <summary>
        /// Members from here on were appended after the fiscal period choices. Stored values depend
        /// on these numbers, so new choices belong at the end rather than being inserted in order.
        /// </summary>
        bbDATE_SPECIFICACADEMICTERMS = 59,
        bbDATE_ANYTERM = 60,
        bbDATE_LASTDAYOFTHISACADEMICYEAR = 61,
        bbDATE_LASTDAYOFTHISSESSION = 62,
        bbDATE_LASTDAYOFTHISTERM = 63,
        bbDATE_LASTFISCALPERIODENDDATE = 64,
        bbDATE_THISFISCALPERIODENDDATE = 65,
        bbDATE_NEXTFISCALPERIODENDDATE = 66,
        bbDATE_ASONABOVEDATE = 67,
        bbDATE_FISCALYEARTOLASTFISCALPERIOD = 68,
        bbDATE_THISBILLINGCYCLE = 69,
        bbDATE_LASTBILLINGCYCLE = 70,
        bbDATE_NEXTBILLINGCYCLE = 71,
        bbDATE_ENTEREDTHROUGH = 72,
    }
    #endregion
    
    /// <summary>
    /// This enumeration exists to facilitate the use of code tables or custom fields that store distribution parent values. However, your custom code may also make use of this enumeration.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("5910DAC7-F08F-484E-8669-4324EAA55EF8")] 
    public enum EBBDistributionParentFields
    {
        /// <summary>
        /// The parent fields are numbered 1 through 11. The debit and credit choices for the
        /// transaction distribution are separate members, 10 and 11, and are not a combined flag.
        /// </summary>
        bbDist_ParentFld_PostStatus = 1,
        bbDist_ParentFld_PostDate = 2,
        bbDist_ParentFld_Amount = 3,
        bbDist_ParentFld_InterfundSet = 4,
        bbDist_ParentFld_GSTAmount = 5,
        bbDist_ParentFld_ReversePostStatus = 6,
        bbDist_ParentFld_ReversePostDate = 7,
        bbDist_ParentFld_AP7VendorsID = 8,
        bbDist_ParentFld_AdjustmentPostDate = 9,
        bbDist_ParentFld_UseTranDist_Debit = 10,
        bbDist_ParentFld_UseTranDist_Credit = 11,
    }
    
    #region EBBDistributionsFields
    /// <summary>
    /// DISTRIBUTIONS table fields as they appear on <B>Distribution</B> objects. To use these with MinTerms, use syntax like BBDISTRIBUTIONS_fld_AMOUNT.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("62D23D81-0CC5-11D5-91BC-00C04F64899D")] 
    public enum EBBDistributionsFields
    {
        /// <summary>
        /// <B>Unique Key </B>Database key for the BBDISTRIBUTIONS record.
        /// </summary>
        BBDISTRIBUTIONS_fld_BBDISTRIBUTIONSID = 1,
        /// <summary>
        /// <B>Foreign Key </B>Database key to the related header table.
        /// </summary>
        BBDISTRIBUTIONS_fld_PARENTID = 2,
        /// <summary>
        /// The type of the record containing this distribution.
        /// </summary>
        BBDISTRIBUTIONS_fld_PARENTOBJECTTYPE = 3,
        /// <summary>
        /// The sequence in which to display the distribution line.
        /// </summary>
        BBDISTRIBUTIONS_fld_SEQUENCE = 4,
        /// <summary>
        /// The dollar amount of the distribution line.
        /// </summary>
        BBDISTRIBUTIONS_fld_AMOUNT = 5,
        /// <summary>
        /// G/L account to debit.
        /// </summary>
        BBDISTRIBUTIONS_fld_DEBITACCTNUM = 6,
        /// <summary>
        /// G/L account to credit.
        /// </summary>
        BBDISTRIBUTIONS_fld_CREDITACCTNUM = 7,
        /// <summary>
        /// Interfund set containing the debit account.
        /// </summary>
        BBDISTRIBUTIONS_fld_DEBITINTERFUNDNUM = 8,
        /// <summary>
        /// Interfund set containing the credit account.
        /// </summary>
        BBDISTRIBUTIONS_fld_CREDITINTERFUNDNUM = 9,
        /// <summary>
        /// <B>Foreign Key </B>This is a link to the entry in the Transaction Distribution table written to General Ledger for the debit balance.
        /// </summary>
        BBDISTRIBUTIONS_fld_GL7TRANIDDEBIT = 10,
        /// <summary>
        /// <B>Foreign Key </B>This is a link to the entry in the Transaction Distribution table written to General Ledger for the credit balance.
        /// </summary>
        BBDISTRIBUTIONS_fld_GL7TRANIDCREDIT = 11,
        /// <summary>
        /// This is a link to the entry in the Transaction Distribution table written to General Ledger for the interfund debit balance.
        /// </summary>
        BBDISTRIBUTIONS_fld_GL7TRANIDDEBITINTERFUND = 12,
        /// <summary>
        /// This is a link to the entry in the Transaction Distribution table written to General Ledger for the interfund credit balance.
        /// </summary>
        BBDISTRIBUTIONS_fld_GL7TRANIDCREDITINTERFUND = 13,
        /// <summary>
        /// The percentage for the distribution.
        /// </summary>
        BBDISTRIBUTIONS_fld_PERCENT = 14,
        /// <summary>
        /// This is the debit account number with punctuation for display purposes. This field may or may not contain the value in the debit account number field, depending the setup of the master file. By default, the punctuation is displayed, and the value is the same as the number field. However, if the master file indicates that multiple masks are allowed, or if the masked field is in in a sub-tab, this field will be blank.
        /// </summary>
        [System.Runtime.InteropServices.TypeLibVarAttribute((short)64)]
        BBDISTRIBUTIONS_fld_LINKKEYDEBITACCT = 15,
        /// <summary>
        /// This is the debit interfund number with punctuation for display purposes. This field may or may not contain the value in the debit interfund field, depending the setup of the master file. By default, the punctuation is displayed, and the value is the same as the number field. However, if the master file indicates that multiple masks are allowed, or if the masked field is in in a sub-tab, this field will be blank.
        /// </summary>
        [System.Runtime.InteropServices.TypeLibVarAttribute((short)64)]
        BBDISTRIBUTIONS_fld_LINKKEYDEBITINTERFUND = 16,
        /// <summary>
        /// This is the credit account number with punctuation for display purposes. This field may or may not contain the value in the credit account number field, depending the setup of the master file. By default, the punctuation is displayed, and the value is the same as the number field. However, if the master file indicates that multiple masks are allowed, or if the masked field is in in a sub-tab, this field will be blank.
        /// </summary>
        [System.Runtime.InteropServices.TypeLibVarAttribute((short)64)]
        BBDISTRIBUTIONS_fld_LINKKEYCREDITACCT = 17,
        /// <summary>
        /// This is the credit interfund number with punctuation for display purposes. This field may or may not contain the value in the credit interfund field, depending the setup of the master file. By default, the punctuation is displayed, and the value is the same as the number field. However, if the master file indicates that multiple masks are allowed, or if the masked field is in in a sub-tab, this field will be blank.
        /// </summary>
        [System.Runtime.InteropServices.TypeLibVarAttribute((short)64)]
        BBDISTRIBUTIONS_fld_LINKKEYCREDITINTERFUND = 18,
        /// <summary>
        /// TypeLibVarAttribute with 64 sets the type library "hidden" variable flag. The member
        /// stays usable from code but is hidden from object browsers in COM clients. These four
        /// have no summary, and nothing else here describes them.
        /// </summary>
        [System.Runtime.InteropServices.TypeLibVarAttribute((short)64)]
        BBDISTRIBUTIONS_fld_DISTRIBUTIONTYPEDEBITACCT = 19,
        [System.Runtime.InteropServices.TypeLibVarAttribute((short)64)]
        BBDISTRIBUTIONS_fld_DISTRIBUTIONTYPEDEBITINTERFUND = 20,
        [System.Runtime.InteropServices.TypeLibVarAttribute((short)64)]
        BBDISTRIBUTIONS_fld_DISTRIBUTIONTYPECREDITACCT = 21,
        [System.Runtime.InteropServices.TypeLibVarAttribute((short)64)]
        BBDISTRIBUTIONS_fld_DISTRIBUTIONTYPECREDITINTERFUND = 22,
        /// <summary>
        /// Db key to the credit account
        /// </summary>
        [System.Runtime.InteropServices.TypeLibVarAttribute((short)64)]
        BBDISTRIBUTIONS_fld_CREDITDBKEY = 23,
        /// <summary>
        /// DB key to the debit account
        /// </summary>
        [System.Runtime.InteropServices.TypeLibVarAttribute((short)64)]
        BBDISTRIBUTIONS_fld_DEBITDBKEY = 24,
        /// <summary>
        /// Db key to the credit interfund
        /// </summary>
        [System.Runtime.InteropServices.TypeLibVarAttribute((short)64)]
        BBDISTRIBUTIONS_fld_INTERFUNDCREDITDBKEY = 25,
        /// <summary>
        /// Db key to the debit interfund
        /// </summary>
        [System.Runtime.InteropServices.TypeLibVarAttribute((short)64)]
        BBDISTRIBUTIONS_fld_INTERFUNDDEBITDBKEY = 26,
        /// <summary>
        /// This is the db key to the tax entity.
        /// </summary>
        BBDISTRIBUTIONS_fld_TAXENTITYID = 27,
        /// <summary>
        /// Db key to the account code entry for the first account code on the project
        /// </summary>
        [System.Runtime.InteropServices.TypeLibVarAttribute((short)64)]
        BBDISTRIBUTIONS_fld_ACCOUNTCODE1 = 28,
        /// <summary>
        /// Db key to the account code entry for the second account code on the project
        /// </summary>
        [System.Runtime.InteropServices.TypeLibVarAttribute((short)64)]
        BBDISTRIBUTIONS_fld_ACCOUNTCODE2 = 29,
        /// <summary>
        /// Db key to the vendor type table if using the Vendor master file
        /// </summary>
        [System.Runtime.InteropServices.TypeLibVarAttribute((short)64)]
        BBDISTRIBUTIONS_fld_COMPTYPEID = 30,
        /// <summary>
        /// This member is hidden through the type library flag (64) like the ones above. It still
        /// holds the value 31 and must keep it, so that the members before it stay in place.
        /// </summary>
        [System.Runtime.InteropServices.TypeLibVarAttribute((short)64)]
        BBDISTRIBUTIONS_fld_DUMMYFIELD = 31,
    }
    #endregion
    
    #region EBBErrorCodes
    /// <summary>
    /// This enumeration lists the various error codes that can be returned from a Eltelix object.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("FFCF3636-CF87-11D3-90B4-00C04F37AA48")] 
    public enum EBBErrorCodes
    {
        /// <summary>
        /// Zero is the only success value. Every other member is negative.
        /// </summary>
        bbErr_NOERROR = 0,
        /// <summary>
        /// These are negative Int32 values in the COM HRESULT error range, so they come back as
        /// failing results from calls into the objects. They run one apart from -2147219870 through
        /// -2147219839. Do not renumber them, because callers compare them against returned codes.
        /// </summary>
        bbErr_GENERIC_OBJECTERROR = -2147219870,
        bbErr_MISCELLANEOUS_ERROR = -2147219869,
        bbErr_OBJECT_NOT_INITIALIZED = -2147219868,
        bbErr_METAOBJECTERROR = -2147219867,
        bbErr_DATAOBJECTERROR = -2147219866,
        bbErr_REQUIREDFIELDMISSING = -2147219865,
        bbErr_INVALIDFIELDFORMAT = -2147219864,
        bbErr_DATA_TOO_LONG_FOR_FIELD = -2147219863,
        bbErr_FIELD_CANNOT_BE_ZERO = -2147219862,
        bbErr_OBJECT_SPECIFIC_ERROR = -2147219861,
        bbErr_FIELD_IS_READ_ONLY_ON_EXISTING = -2147219860,
        bbErr_OBJECT_NOT_FOUND = -2147219859,
        bbErr_INVALID_CODETABLEENTRY = -2147219858,
        bbErr_INVALID_ROWARRAY = -2147219857,
        bbErr_METHODNOTSUPPORTED = -2147219856,
        bbErr_ATTRIBUTE_NOT_UNIQUE = -2147219855,
        bbErr_REQUIRED_ATTRIBUTE_MISSING = -2147219854,
        bbErr_DATABASE_ERROR = -2147219853,
        bbErr_FIELD_IS_READ_ONLY = -2147219852,
        bbErr_FIELD_GREATER_THAN_MAX_VALUE = -2147219851,
        bbErr_FIELD_LESS_THAN_MIN_VALUE = -2147219850,
        bbErr_INVALID_USER_NAME = -2147219849,
        bbErr_PRODUCT_NOT_INSTALLED = -2147219848,
        bbErr_AUTO_ADD_FAILED = -2147219847,
        bbErr_INSUFFICIENT_RIGHTS = -2147219846,
        bbErr_OBJECT_IS_READ_ONLY = -2147219845,
        bbErr_OBJECT_IS_LOCKED = -2147219844,
        bbErr_SYSTEM_NOT_SETUP = -2147219843,
        bbErr_OBJECT_NOT_VALID_IN_CONTEXT = -2147219842,
        bbErr_PREREQUISITES_NOT_MET = -2147219841,
        bbErr_OBJECT_WARNING = -2147219840,
        bbErr_OBJECT_DELETION = -2147219839,
        /// <summary>
        /// These last two break away from the consecutive block above. A range check over the first
        /// block, for example value &gt;= -2147219870 &amp;&amp; value &lt;= -2147219839, will not
        /// match them.
        /// </summary>
        bbErr_DBERROR_DELETE_PK_REFERENCED = -2147211486,
        bbErr_FIELD_IS_PARTIALLY_MASKED = -2147211485,
    }
    #endregion
    
    #region EBBFKTranslationTypes
    /// <summary>
    /// When translating a foreign key value, the EBBFKTranslation parameter determines which field from the lookup table should be loaded. 
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("537178A9-0218-453A-AE52-025E07474800")] 
    public enum EBBFKTranslationTypes
    {
        /// <summary>
        /// The values choose which column a foreign key value is translated through. The primary
        /// key is 1, and there is no zero member.
        /// </summary>
        bbFKTranslationType_PrimaryKey = 1,
        bbFKTranslationType_ImportID = 2,
        bbFKTranslationType_UserDefinedID = 3,
        bbFKTranslationType_ShortDesc = 4,
        bbFKTranslationType_AdditionalField1 = 5,
        bbFKTranslationType_AdditionalField2 = 6,
    }
    #endregion
    
    #region EBBFieldDefaultSetTypes
    /// <summary>
    /// This enumeration has no summary. Members 1 through 6 are the payroll tables and are flagged
    /// hidden (64) in the type library. The members from 7 on are visible.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("A5EE8B5E-D289-11D3-90B6-00C04F37AA48")] 
    public enum EBBFieldDefaultSetTypes
    {
        /// <summary>
        /// Employee table fields
        /// </summary>
        [System.Runtime.InteropServices.TypeLibVarAttribute((short)64)]
        bbfd_PYEMPLOYEE = 1,
        /// <summary>
        /// Attendance table fields
        /// </summary>
        [System.Runtime.InteropServices.TypeLibVarAttribute((short)64)]
        bbfd_PYATTEND = 2,
        /// <summary>
        /// Events table fields
        /// </summary>
        [System.Runtime.InteropServices.TypeLibVarAttribute((short)64)]
        bbfd_PYEVENT = 3,
        /// <summary>
        /// OtherPay table fields
        /// </summary>
        [System.Runtime.InteropServices.TypeLibVarAttribute((short)64)]
        bbfd_PYOTHERPAY = 4,
        /// <summary>
        /// Deduction table fields
        /// </summary>
        [System.Runtime.InteropServices.TypeLibVarAttribute((short)64)]
        bbfd_PYREDDED = 5,
        /// <summary>
        /// Flex table fields
        /// </summary>
        [System.Runtime.InteropServices.TypeLibVarAttribute((short)64)]
        bbfd_PYFLEX = 6,
        /// <summary>
        /// This member has no summary. It sits between the hidden payroll members and the visible
        /// project members, and it is not flagged hidden.
        /// </summary>
        bbfd_ACTIONS = 7,
        /// <summary>
        /// PROJECT table fields
        /// </summary>
        bbfd_PROJECT = 8,
        /// <summary>
        /// Field defaults for the Contact fields on the Project file.
        /// </summary>
        bbfd_PROJECT_CONTACT = 9,
        /// <summary>
        /// Field defaults for the Contact Address fields on the Project file.
        /// </summary>
        bbfd_PROJECT_CONTACT_ADDRESS = 10,
        /// <summary>
        /// Field defaults for the Name fields on the Project file.
        /// </summary>
        bbfd_PROJECT_CONTACT_NAME = 11,
        /// <summary>
        /// Field defaults for the Phone fields on the Project file.
        /// </summary>
        bbfd_PROJECT_CONTACT_PHONE = 12,
        /// <summary>
        /// Field defaults for the BATCH header file
        /// </summary>
        bbfd_BATCH = 13,
        /// <summary>
        /// Field defaults for the BATCH projects distribution file BBTRANSACTIONDEBITDISTRIBUTIONS
        /// </summary>
        bbfd_BATCH_DISTRIBUTION = 14,
        /// <summary>
        /// Field defaults for the BATCH attributes file BBTRANSACTIONATTRIBUTES
        /// </summary>
        bbfd_BATCH_ATTRIBUTES = 15,
        /// <summary>
        /// Field defaults for the Product file
        /// </summary>
        bbfd_PRODUCT = 16,
        /// <summary>
        /// Field defaults for the Vendor file
        /// </summary>
        bbfd_VENDOR = 17,
    }
    #endregion
    
    #region EBBFieldProperties
    /// <summary>
    /// When using the <B>SetFieldProperty</B> method of a <B>BBServerObject</B>, these are the property names that will get set
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("FFCF3640-CF87-11D3-90B4-00C04F37AA48")] 
    public enum EBBFieldProperties
    {
        /// <summary>
        /// The property numbers 1 through 4 are passed to SetFieldProperty to choose which property
        /// is set.
        /// </summary>
        bbFieldProp_Hidden = 1,
        bbFieldProp_Lookup = 2,
        bbFieldProp_Required = 3,
        bbFieldProp_DisplayText = 4,
    }
    #endregion
    
    #region EBBProductTypes
    /// <summary>
    /// Product definition ID's enumerated for use in when import files are loaded to specific import definitions.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("359F8DB1-0B28-11D4-90FA-00C04F44CDD8")] 
    public enum EBBProductTypes
    {
        /// <summary>
        /// This is the only member, and it has the value 1.
        /// </summary>
        bbPRODUCT_AFN7_IMPORT = 1,
    }
    #endregion
    
    #region EBBSortTypes
    /// <summary>
    /// EBBSortTypes is used to define an array of most common and widely accepted data types that are used for searching and sorting.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("418D6191-BD41-11D2-9014-00C04F648884")] 
    public enum EBBSortTypes
    {
        /// <summary>
        /// Unlike most of the enumerations here, this one starts at 0. Zero, the default value of
        /// the type, means number sorting.
        /// </summary>
        BBSortType_Number = 0,
        BBSortType_Date = 1,
        BBSortType_Currency = 2,
        BBSortType_String = 3,
    }
    #endregion
    
    #region EBBSpecialFields
    /// <summary>
    /// Use the special field names constants when there is no way to know in which table the special field lives.  For instance, if your workflow or screen event can be triggered from multiple tables, it is a good idea to use these constants to refer to special fields, rather than hard-coding the field name or using a table-specific field constant.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("FFCF3639-CF87-11D3-90B4-00C04F37AA48")] 
    public enum EBBSpecialFields
    {
        /// <summary>
        /// These are generic field identifiers, resolved against whichever table raised the event.
        /// The values are 1 through 22 and must stay stable for stored event code.
        /// </summary>
        bbfld_PRIMARYKEY = 1,
        bbfld_ADDEDBYID = 2,
        bbfld_LASTCHANGEDBY = 3,
        bbfld_DESCRIPTION = 4,
        bbfld_DATEADDED = 5,
        bbfld_DATECHANGED = 6,
        bbfld_IMPORTID = 7,
        bbfld_KEYINDICATOR = 8,
        bbfld_ANNOTATION_TEXT = 9,
        bbfld_ANNOTATION_AUTODISPLAY = 10,
        bbfld_SHORT_DESCRIPTION = 11,
        bbfld_FOREIGNKEY = 12,
        bbfld_QUICKFIND = 13,
        bbfld_COMPANYID = 14,
        bbfld_SEQUENCE = 15,
        bbfld_SYSGENERALINFOID = 16,
        bbfld_PRIMARYLINKFIELD = 17,
        bbfld_USERDEFINEDFIELD = 18,
        bbfld_PARENTID = 19,
        bbfld_SYSTEM = 20,
        bbfld_QUICKFINDRECORDTYPE = 21,
        bbfld_POSTDATE = 22,
    }
    #endregion
    
    #region EBBStringKeysCont
    /// <summary>
    /// EBBStringKeysCont provides the continuation of string key enumeration
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("09C3306A-C63C-4D33-A3D7-BCE96852DF6F")] 
    public enum EBBStringKeysCont
    {
        /// <summary>
        /// Numbering starts at 20 because this type continues another string key enumeration. The
        /// values must not overlap that enumeration's range, so a new key goes after 25.
        /// </summary>
        bbstrCashReceipts = 20,
        bbstrEducationAdministration = 21,
        bbstrPRESSF3_FORFIRSTNAME = 22,
        /// <summary>
        /// This key is used to reference the bitmap prefix, such as BB_ and AFN_, that goes before each system's name.  This is helpful for programmatically determining the bitmap names.
        /// </summary>
        [System.Runtime.InteropServices.TypeLibVarAttribute((short)64)]
        bbstrSystemBitmapPrefix = 23,
        bbstrEADegree = 24,
        bbstrStudentInformationSystem = 25,
    }
    #endregion
    
    #region EBBTRANSACTIONDISTRIBUTIONSFields
    /// <summary>
    /// BBTRANSACTIONDISTRIBUTIONS table fields as they appear on Distribution objects. To use these with MinTerms, use syntax like BBTRANSACTIONDISTRIBUTIONS_fld_AMOUNT.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("BEAF60E1-077C-11D5-91B9-00C04F64899D")] 
    public enum EBBTRANSACTIONDISTRIBUTIONSFields
    {
        /// <summary>
        /// <B>Unique Key </B>The database key for this BBTRANSACTIONDISTRIBUTIONS
        /// </summary>
        BBTRANSACTIONDISTRIBUTIONS_fld_BBTRANSACTIONDISTRIBUTIONSID = 1,
        /// <summary>
        /// <B>Foreign Key </B>This is a link to the header record where this distribution originated.
        /// </summary>
        BBTRANSACTIONDISTRIBUTIONS_fld_BBDISTRIBUTIONSID = 2,
        /// <summary>
        /// <B>Foreign Key </B>
        /// </summary>
        BBTRANSACTIONDISTRIBUTIONS_fld_GL7PROJECTSID = 3,
        /// <summary>
        /// <B>Foreign Key </B>This is the database key of the one-up table's constraint to the code field
        /// </summary>
        BBTRANSACTIONDISTRIBUTIONS_fld_TRANSACTIONCODE1 = 4,
        /// <summary>
        /// <B>Foreign Key </B>This is the database key of the two-up table's constraint to the code field
        /// </summary>
        BBTRANSACTIONDISTRIBUTIONS_fld_TRANSACTIONCODE2 = 5,
        /// <summary>
        /// <B>Foreign Key </B>This is the database key of the three-up table's constraint to the code field
        /// </summary>
        BBTRANSACTIONDISTRIBUTIONS_fld_TRANSACTIONCODE3 = 6,
        /// <summary>
        /// <B>Foreign Key </B>This is the database key of the four-up table's constraint to the code field
        /// </summary>
        BBTRANSACTIONDISTRIBUTIONS_fld_TRANSACTIONCODE4 = 7,
        /// <summary>
        /// <B>Foreign Key </B>This is the database key of the five-up table's constraint to the code field
        /// </summary>
        BBTRANSACTIONDISTRIBUTIONS_fld_TRANSACTIONCODE5 = 8,
        /// <summary>
        /// <B>Foreign Key </B>
        /// </summary>
        BBTRANSACTIONDISTRIBUTIONS_fld_CLASS = 9,
        /// <summary>
        /// Sequence, comment and the other unsummarized members keep explicit values. Field numbers
        /// are positional identifiers for data access, so they must not be renumbered.
        /// </summary>
        BBTRANSACTIONDISTRIBUTIONS_fld_SEQUENCE = 10,
        /// <summary>
        /// The percentage to put against the accounts and projects.
        /// </summary>
        BBTRANSACTIONDISTRIBUTIONS_fld_PERCENT = 11,
        /// <summary>
        /// The dollar amount to put against the accounts and projects.
        /// </summary>
        BBTRANSACTIONDISTRIBUTIONS_fld_AMOUNT = 12,
        /// <summary>
        /// The free text comment is field 13. The dummy field that follows is still numbered so
        /// that 15 stays fixed for the distribution link.
        /// </summary>
        BBTRANSACTIONDISTRIBUTIONS_fld_USERCOMMENT = 13,
        /// <summary>
        /// This field is no longer used, and is defined here for backwards compatibility only.
        /// </summary>
        BBTRANSACTIONDISTRIBUTIONS_fld_DUMMY = 14,
        /// <summary>
        /// <B>Foreign Key </B>
        /// </summary>
        BBTRANSACTIONDISTRIBUTIONS_fld_GL7TRANDISTRIBUTIONSID = 15,
    }
    #endregion
    
    #region EBBTableEntryTranslationType
    /// <summary>
    /// Defines the format in which the combo field stores table entries.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("850D913E-934A-4CD3-9DF8-D43D02A84E64")] 
    public enum EBBTableEntryTranslationType
    {
        /// <summary>
        /// The values are 1 for the short form, 2 for the long form and 3 for both. 3 also equals 1
        /// | 2, but no shown code treats it as a combined flag.
        /// </summary>
        TableEntryTranslationType_Short = 1,
        TableEntryTranslationType_Long = 2,
        TableEntryTranslationType_ShortandLong = 3,
    }
    #endregion
    
    #region EBBTranDistributionType
    /// <summary>
    /// Used to assign the type of distribution the tran distribution will need to hold.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("EBC7AA96-BCB8-4C0B-B3D9-6D8E1A2F90B6")] 
    public enum EBBTranDistributionType
    {
        /// <summary>
        /// The four types map one to one onto the four link fields on a distribution: debit,
        /// credit, interfund debit and interfund credit.
        /// </summary>
        bbTranDistType_Debit = 1,
        bbTranDistType_Credit = 2,
        bbTranDistType_InterfundDebit = 3,
        bbTranDistType_InterfundCredit = 4,
    }
    #endregion
    
    #region EBBTransactionDistributionRules
    /// <summary>
    /// This is an enumeration of the various rules in EBTransactionDistribution
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("33434DA9-BBD9-48D0-899C-72B87F36C81F")] 
    public enum EBBTransactionDistributionRules
    {
        /// <summary>
        /// Rule numbers are 1 through 4. Rule 3 rejects zero as well as negative amounts, so a
        /// zero-amount line fails it.
        /// </summary>
        BBTransactionDistribution_rul_ProjectIsValid = 1,
        BBTransactionDistribution_rul_RightsToProject = 2,
        BBTransactionDistribution_rul_AmountGreaterThanZero = 3,
        BBTransactionDistribution_rul_ProjectIsActive = 4,
    }
    #endregion
    
    #region EBB_SBR_TranDistSetup
    /// <summary>
    /// This enumeration defines the various distribution setups that can dictate how the distribution occurs
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("E2E285EF-7DB2-4A7A-A9BB-C5ADBF0FE9D6")] 
    public enum EBB_SBR_TranDistSetup
    {
        /// <summary>
        /// These three settings control how a distribution totalling under 100 percent is handled.
        /// 1 accepts it, 2 accepts it with a warning and 3 rejects it. Totals over 100 percent are
        /// not covered by this setting.
        /// </summary>
        TranDistSetup_LessThan100Percent_Allowed = 1,
        TranDistSetup_LessThan100Percent_Warn = 2,
        TranDistSetup_LessThan100Percent_NotAllowed = 3,
    }
    #endregion
    
    #region EBILLINGITEMGRADEAMOUNTSFields
    /// <summary>
    /// BILLINGITEMGRADEAMOUNTS table fields as they appear on Data objects. To use these with MinTerms, use syntax like BILLINGITEMGRADEAMOUNTS_fld_AMOUNT.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("F024767E-F38C-4966-9D13-F11851C488EB")] 
    public enum EBILLINGITEMGRADEAMOUNTSFields
    {
        /// <summary>
        /// <B>Unique Key </B>Database key for the BILLINGITEMGRADEAMOUNTS record.
        /// </summary>
        BILLINGITEMGRADEAMOUNTS_fld_SB7BILLINGITEMGRADEAMOUNTSID = 1,
        /// <summary>
        /// <B>Foreign Key </B>Database key to BILLINGITEMS
        /// </summary>
        BILLINGITEMGRADEAMOUNTS_fld_SB7BILLINGITEMSID = 2,
        /// <summary>
        /// The grade level to which the grade-level specific price applies.
        /// </summary>
        BILLINGITEMGRADEAMOUNTS_fld_GRADELEVEL = 3,
        /// <summary>
        /// Used when BILLINGITEMS_fld_CALCBYAMOUNT is enabled.  This enables the price amount for the billing item to be defined at the [Grade] level.  The billing item amount will be calculated as  (CountofStudents/ConversionFactor)  x Amount (SB7BillingItemGradeAmounts.Amount) (grade factor).
        /// </summary>
        BILLINGITEMGRADEAMOUNTS_fld_AMOUNT = 4,
        /// <summary>
        /// These two members have no summary. CALCBYAMOUNT here pairs with
        /// BILLINGITEMS_fld_CALCBYAMOUNT, which the AMOUNT comment above describes as the switch
        /// for grade-level pricing. As a worked case: 30 students with a conversion factor of 10
        /// and an amount of 50 give (30 / 10) x 50 = 150.
        /// </summary>
        BILLINGITEMGRADEAMOUNTS_fld_INTERFUNDSETS7ID = 5,
        BILLINGITEMGRADEAMOUNTS_fld_CALCBYAMOUNT = 6,
    }
    #endregion
    
    #region EBILLINGITEMHEADERSFields
    /// <summary>
    /// BILLINGITEMHEADERS table fields as they appear on Data objects. To use these with MinTerms, use syntax like BILLINGITEMHEADERS_fld_ITEMID.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("2CEC9ED6-633E-4A23-A6C6-4A94C36FD0DE")] 
    public enum EBILLINGITEMHEADERSFields
    {
        /// <summary>
        /// <B>Unique Key </B>Database key for the BILLINGITEMHEADERS record.
        /// </summary>
        BILLINGITEMHEADERS_fld_BILLINGITEMHEADERSID = 1,
        /// <summary>
        /// The type of the billing item assigned with the child table header.
        /// </summary>
        BILLINGITEMHEADERS_fld_ITEMTYPE = 2,
        /// <summary>
        /// ITEMID and DESCRIPTION have no summary here. BILLINGITEMS repeats these fields as 32 and
        /// 33 with different numbers, so a value from one enumeration cannot be passed where the
        /// other is expected.
        /// </summary>
        BILLINGITEMHEADERS_fld_ITEMID = 3,
        BILLINGITEMHEADERS_fld_DESCRIPTION = 4,
        /// <summary>
        /// The description to be used for the billing item's line on the student's billing schedule generator. The description can include %1 to print the student's name.
        /// </summary>
        BILLINGITEMHEADERS_fld_DATEDESCRIPTION = 5,
    }
    #endregion
    
    #region EBILLINGITEMSFields
    /// <summary>
    /// BILLINGITEMS table fields as they appear on Data objects. To use these with MinTerms, use syntax like BILLINGITEMS_fld_ITEMID.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("A326B814-4A02-40C4-AE10-8F79CF5A37BE")] 
    public enum EBILLINGITEMSFields
    {
        /// <summary>
        /// <B>Unique Key </B>Database key for the BILLINGITEMS record.
        /// </summary>
        BILLINGITEMS_fld_BILLINGITEMSID = 1,
        /// <summary>
        /// <B>Foreign Key </B>Database key to the item headers table.
        /// </summary>
        BILLINGITEMS_fld_BILLINGITEMHEADERSID = 2,
        /// <summary>
        /// The date from which the billing item is valid. This field works in conjunction with on-demand billing.
        /// </summary>
        BILLINGITEMS_fld_VALIDSTARTINGON = 3,
        /// <summary>
        /// The date through which the billing item is valid. This field works in conjunction with on-demand billing.
        /// </summary>
        BILLINGITEMS_fld_VALIDTHROUGH = 4,
        /// <summary>
        /// Provider of the billing item
        /// </summary>
        BILLINGITEMS_fld_SERVICEPROVIDER = 5,
        /// <summary>
        /// Whether the item is subject to sales taxes.
        /// </summary>
        BILLINGITEMS_fld_TAXABLE = 6,
        /// <summary>
        /// Members without a summary still keep fixed numbers. This one, 7, lies between TAXABLE
        /// and ASSESSFINANCECHARGES.
        /// </summary>
        BILLINGITEMS_fld_DEFAULTSALESTAXITEMHEADERID = 7,
        /// <summary>
        /// Whether finance charges are assessed on account balances that include this billing item.
        /// </summary>
        BILLINGITEMS_fld_ASSESSFINANCECHARGES = 8,
        /// <summary>
        /// active
        /// </summary>
        BILLINGITEMS_fld_ACTIVESTATUS = 9,
        /// <summary>
        /// The number of units in the item.
        /// </summary>
        BILLINGITEMS_fld_QUANTITY = 10,
        /// <summary>
        /// The cost of one unit of the item.
        /// </summary>
        BILLINGITEMS_fld_UNITPRICE = 11,
        /// <summary>
        /// The total price of all the units in the item.
        /// </summary>
        BILLINGITEMS_fld_EXTENDEDAMOUNT = 12,
        /// <summary>
        /// The type of unit to which the quantity refers, such as hours, meals, or dollars.
        /// </summary>
        BILLINGITEMS_fld_UNITOFMEASURE = 13,
        /// <summary>
        /// The number of decimals to display in quantity. If unselected, the system uses +System Parameters, Services tab -  (Billing Settings) Display Settings: Quantity.
        /// </summary>
        BILLINGITEMS_fld_QUANTITYDECIMALS = 14,
        /// <summary>
        /// The number of decimals to display in unit price. If unselected, the system uses +System Parameters - Services tab, (Billing Settings) Display Settings: Unit Price.
        /// </summary>
        BILLINGITEMS_fld_UNITPRICEDECIMALS = 15,
        /// <summary>
        /// Whether the item can be edited when generating a bill.
        /// </summary>
        BILLINGITEMS_fld_ALLOWUSEREDIT = 16,
        /// <summary>
        /// Whether a trade discount schedule can be applied to the billing item.
        /// </summary>
        BILLINGITEMS_fld_ALLOWTRADEDISCOUNT = 17,
        /// <summary>
        /// Whether a terms discount schedule can be applied to the item when billing schedules are generated
        /// </summary>
        BILLINGITEMS_fld_ALLOWTERMSDISCOUNT = 18,
        /// <summary>
        /// CREATECHECKS and BANKACCOUNTID are adjacent, at 19 and 20, and have no summary.
        /// </summary>
        BILLINGITEMS_fld_CREATECHECKS = 19,
        BILLINGITEMS_fld_BANKACCOUNTID = 20,
        /// <summary>
        /// The default comment for generating a bill in the service provider's records when this item is billed.
        /// </summary>
        BILLINGITEMS_fld_DEFAULTCOMMENT = 21,
        /// <summary>
        /// Billing item details or notes
        /// </summary>
        BILLINGITEMS_fld_NOTES = 22,
        /// <summary>
        /// The audit fields from 23 to 27 (import id, added by, date added, changed by, date
        /// changed) have table-specific numbers. For the same meaning from any table, use
        /// EBBSpecialFields.
        /// </summary>
        BILLINGITEMS_fld_IMPORTID = 23,
        BILLINGITEMS_fld_ADDEDBYID = 24,
        /// <summary>
        /// created date
        /// </summary>
        BILLINGITEMS_fld_DATEADDED = 25,
        BILLINGITEMS_fld_LASTCHANGEDBYID = 26,
        BILLINGITEMS_fld_DATECHANGED = 27,
        /// <summary>
        /// Db key to SB7INTERFUNDSETS
        /// </summary>
        BILLINGITEMS_fld_INTERFUNDSETS7ID = 28,
        /// <summary>
        /// The _FORDISPLAY fields, 29 and 30, are separate from ITEMID and DESCRIPTION, 32 and 33.
        /// Pick the one that matches the intended use, because they are different field numbers.
        /// </summary>
        BILLINGITEMS_fld_DESCRIPTION_FORDISPLAY = 29,
        BILLINGITEMS_fld_ITEMID_FORDISPLAY = 30,
        BILLINGITEMS_fld_ITEMTYPE = 31,
        BILLINGITEMS_fld_ITEMID = 32,
        BILLINGITEMS_fld_DESCRIPTION = 33,
        /// <summary>
        /// The description to be used for the billing item's line on the student's billing schedule generator. The description can include %1 to print the student's name.
        /// </summary>
        BILLINGITEMS_fld_DATEDESCRIPTION = 34,
        /// <summary>
        /// Indicates whether a course fee can be billed as a charge for the billing item. Only billing items that enable this option display as billing items on which charges may be based on course, section, and study unitlevel courses.
        /// </summary>
        BILLINGITEMS_fld_ALLOWCOURSEBILLING = 35,
        /// <summary>
        /// A true/false designation representing if charges exceeding a limit will be applied. Only billing items that enable this option display as billing items on which charges may be based on credit hours.
        /// </summary>
        BILLINGITEMS_fld_LIMITCHARGES = 36,
        /// <summary>
        /// Any credit hour charge over this amount is set to 0 (zero).
        /// </summary>
        BILLINGITEMS_fld_LIMITAMOUNT = 37,
        /// <summary>
        /// The factor based on which the minimum charge is calculated. The minimum charge equals the charge per credit hour multiplied by this factor.
        /// </summary>
        BILLINGITEMS_fld_LIMITFACTOR1 = 38,
        /// <summary>
        /// The factor based on which the maximum charge is calculated. The maximum charge equals the charge per credit hour multiplied by this factor.
        /// </summary>
        BILLINGITEMS_fld_LIMITFACTOR2 = 39,
        /// <summary>
        /// Options include Warn if Exceeds and Don't Post Charge
        /// </summary>
        BILLINGITEMS_fld_OVERLIMITACTION = 40,
        /// <summary>
        /// Indicates whether charges should be generated specifically for the students with this item. True would only generate charges for the students who have a start or end date that matches the button used to run billing. This field will typically be true for late fees and returned check charges.
        /// </summary>
        BILLINGITEMS_fld_GENERATEONDEMAND = 41,
        /// <summary>
        /// Possible enumeration values are:Restrict by restriction and class yearRestriction onlyNo restriction
        /// </summary>
        BILLINGITEMS_fld_RESTRICT = 42,
        /// <summary>
        /// Whether the bill generator should calculate the percentages indicated for this item when generating residency-based tuition.
        /// </summary>
        BILLINGITEMS_fld_INCLUDEINTRP = 43,
        /// <summary>
        /// Fields 44 through 59 have no summary. Their order and values are fixed, so new fields
        /// are appended after 59.
        /// </summary>
        BILLINGITEMS_fld_PERCENT = 44,
        BILLINGITEMS_fld_NOSCHEDULEOVERRIDES = 45,
        BILLINGITEMS_fld_BILLCODE = 46,
        /// <summary>
        /// System that created the billing item
        /// </summary>
        BILLINGITEMS_fld_ACTIVESYSTEM = 47,
        /// <summary>
        /// Compound tax boolean
        /// </summary>
        [System.Runtime.InteropServices.TypeLibVarAttribute((short)64)]
        BILLINGITEMS_fld_COMPOUNDTAX = 48,
        /// <summary>
        /// Where the sales tax calculation begins (Normal, After other tax items, Before other taxitems, Only other sales tax items)
        /// </summary>
        [System.Runtime.InteropServices.TypeLibVarAttribute((short)64)]
        BILLINGITEMS_fld_STARTENTITY = 49,
        /// <summary>
        /// Where the sales tax calculation ends (Normal, After other tax items, Before other taxitems, Only other sales tax items)
        /// </summary>
        [System.Runtime.InteropServices.TypeLibVarAttribute((short)64)]
        BILLINGITEMS_fld_ENDENTITY = 50,
        /// <summary>
        /// ISBPT relates to the ExcludeBPTItems filter, value 12, in EBILLINGITEMSFilterProperties.
        /// </summary>
        BILLINGITEMS_fld_ISBPT = 51,
        BILLINGITEMS_fld_CALCBYAMOUNT = 52,
        BILLINGITEMS_fld_SB7APPLICATIONRESTRICTIONSID = 53,
        BILLINGITEMS_fld_USERESTRICTIONFROM = 54,
        BILLINGITEMS_fld_SB7BILLINGCYCLESID = 55,
        BILLINGITEMS_fld_INCLUDEIN1098T = 56,
        BILLINGITEMS_fld_TYPEOF1098T = 57,
        BILLINGITEMS_fld_FINAIDINTEGRATIONID = 58,
        BILLINGITEMS_fld_DISTRIBUTIONMETHOD = 59,
    }
    #endregion
    
    #region EBILLINGITEMSFilterProperties
    /// <summary>
    /// Billing Items filters.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("B4066846-04E8-46CD-A160-9BD2E6AE5B76")] 
    public enum EBILLINGITEMSFilterProperties
    {
        /// <summary>
        /// Filter property numbers run 1 through 12. They are a different list from
        /// EBillingItemsFilterFields, so a value from one must not be passed as the other.
        /// </summary>
        BILLINGITEMS_FilterProp_ItemType = 1,
        BILLINGITEMS_FilterProp_ActiveOnly = 2,
        BILLINGITEMS_FilterProp_AlwaysIncludeItemID = 3,
        BILLINGITEMS_FilterProp_ValidForDate = 4,
        BILLINGITEMS_FilterProp_ValidForStartDate = 5,
        BILLINGITEMS_FilterProp_ValidForEndDate = 6,
        BILLINGITEMS_FilterProp_OnlyItemsWithMaxStartDate = 7,
        BILLINGITEMS_FilterProp_FromStartDate = 8,
        BILLINGITEMS_FilterProp_ToStartDate = 9,
        BILLINGITEMS_FilterProp_FromEndDate = 10,
        BILLINGITEMS_FilterProp_ToEndDate = 11,
        BILLINGITEMS_FilterProp_ExcludeBPTItems = 12,
    }
    #endregion
    
    #region EBankAdjDistributionWarningRules
    /// <summary>
    /// Bank Adjustment investment buy warning rules
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("CB798285-FA54-4BAC-8BD3-535F4A013186")] 
    public enum EBankAdjDistributionWarningRules
    {
        /// <summary>
        /// These rule numbers start at 10, not 1, presumably leaving room below them. Callers must
        /// compare against these exact values, not against a zero-based index.
        /// </summary>
        EBankAdjDistributionRules_warn_DepositCreditCatRev = 10,
        EBankAdjDistributionRules_warn_PaymentDebitCatExpense = 11,
        EBankAdjDistributionRules_warn_TransOutDebitCatExpense = 12,
        EBankAdjDistributionRules_warn_ValidCashAccount = 13,
    }
    #endregion
    
    #region EBillingItemGradeAmountChildren
    /// <summary>
    /// List of BillingItemGradeAmount's children for quick reference
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("4C26E7D2-AE17-43D9-8407-98C33F66D78F")] 
    public enum EBillingItemGradeAmountChildren
    {
        /// <summary>
        /// Both this list and EBillingitemChildren number their own children from 1, so
        /// DATEDISTRIBUTIONS is 1 here but 5 there. Use the list that belongs to the object.
        /// </summary>
        BILLINGITEMGRADEAMOUNTS_child_DATEDISTRIBUTIONS = 1,
        BILLINGITEMGRADEAMOUNTS_child_GLDISTRIBUTION = 2,
    }
    #endregion
    
    #region EBillingItemHeaderRules
    /// <summary>
    /// The Billing Item header Rules enumeration defines the different ruleson their own while not using standard rule nomenclature to avoid conflicts with inherited rule indices.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("4C2133CC-BABA-4F9E-8816-A51BE2D2B96C")] 
    public enum EBillingItemHeaderRules
    {
        /// <summary>
        /// Header rules number from 1, independent of the item rules. The same number means
        /// different rules in different enumerations.
        /// </summary>
        BillingItemHeader_rul_ItemIDUnique = 1,
    }
    #endregion
    
    #region EBillingItemWarningRules
    /// <summary>
    /// Billing Item warning rules
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("47AC5145-48D2-4435-AC05-A334883795E9")] 
    public enum EBillingItemWarningRules
    {
        /// <summary>
        /// Warning numbers 1 through 3 overlap the rule numbers in EBillingitemRules. Tell warnings
        /// from rules by which enumeration the code came from, not by the value.
        /// </summary>
        BillingItem_warning_ScheduleDatesWithinRange = 1,
        BillingItem_warning_CopyGLDistribution = 2,
        BillingItem_warning_Change1098TOnExistingTrans = 3,
    }
    #endregion
    
    #region EBillingItemsFilterFields
    /// <summary>
    /// Enumeration of fields that appear in the record filter for Billing Items
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("E5699BB7-DBF1-4195-A0EB-2303D6A32BDE")] 
    public enum EBillingItemsFilterFields
    {
        /// <summary>
        /// These are record filter fields, numbered separately from the filter properties.
        /// </summary>
        BillingItemsFilterField_ShowInactive = 1,
        BillingItemsFilterField_StartDate = 2,
        BillingItemsFilterField_EndDate = 3,
        BillingItemsFilterField_TypestoInclude = 4,
        BillingItemsFilterField_DateSelection = 5,
    }
    #endregion
    
    #region EBillingitemChildren
    /// <summary>
    /// List of BillingItem's children for quick reference
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("4346495D-35A9-4127-928A-9753F6BE271D")] 
    public enum EBillingitemChildren
    {
        /// <summary>
        /// The child numbers 1 through 7 identify child collections. GRADEAMOUNTS, 7, has children
        /// of its own, listed in EBillingItemGradeAmountChildren.
        /// </summary>
        BILLINGITEMS_child_DISTRIBUTION = 1,
        BILLINGITEMS_child_SALESTAXENTITIES = 2,
        BILLINGITEMS_child_PRICESCHEDULES = 3,
        BILLINGITEMS_child_ATTRIBUTES = 4,
        BILLINGITEMS_child_DATEDISTRIBUTIONS = 5,
        BILLINGITEMS_child_RESTRICTIONS = 6,
        BILLINGITEMS_child_GRADEAMOUNTS = 7,
    }
    #endregion
    
    #region EBillingitemGradeAmountRules
    /// <summary>
    /// The billing item rules enumeration defines the different rules on their own while not using standard rule nomenclature to avoid conflicts with inherited rule indices.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("301A3965-A4A3-4C30-9575-E24E9E100402")] 
    public enum EBillingitemGradeAmountRules
    {
        /// <summary>
        /// The same checks appear under different numbers in EBillingitemRules; for example,
        /// ScheduleDatesWithinRange is 1 here and 10 there.
        /// </summary>
        BillingItemGradeAmount_rul_ScheduleDatesWithinRange = 1,
        BillingItemGradeAmount_rul_CheckPositiveNegative = 2,
        BillingItemGradeAmount_rul_DateDistributionFullyDistributed = 3,
        BillingItemGradeAmount_rul_ValidNumberOfSchedules = 4,
    }
    #endregion
    
    #region EBillingitemRules
    /// <summary>
    /// The billing item rules enumeration defines the different rules on their own while not using standard rule nomenclature to avoid conflicts with inherited rule indices.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("CF35A273-C96D-4E39-8A0B-9C978EA3B9E1")] 
    public enum EBillingitemRules
    {
        /// <summary>
        /// Rules 1 through 14. GradeIsUnique, 11, rejects a second grade amount for the same grade
        /// level on one item.
        /// </summary>
        BillingItem_rul_ValidThroughDate = 1,
        BillingItem_rul_ValidRangeofDates = 2,
        BillingItem_rul_ValidInterfundSet = 3,
        BillingItem_rul_TransactionsinDateRange = 4,
        BillingItem_rul_ValidCalculatedExtendedAmount = 5,
        BillingItem_rul_SalesTaxEntitiesExist = 6,
        BillingItem_rul_CheckPositiveNegative = 7,
        BillingItem_rul_GradeAmountCheckPositiveNegative = 8,
        BillingItem_rul_DateDistributionFullyDistributed = 9,
        BillingItem_rul_ScheduleDatesWithinRange = 10,
        BillingItem_rul_GradeIsUnique = 11,
        BillingItem_rul_ItemIDUniqueAcrossTypes = 12,
        BillingItem_rul_ValidNumberOfSchedules = 13,
        BillingItem_rul_FinAidIntIDUnique = 14,
    }
    #endregion
    
    #region EEltelixSystems
    /// <summary>
    /// This enumeration is used to specify which specific systems are installed with the core system. The systems can be combined in a mask.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("0E90F8F1-D8EB-11D3-90BD-00C04F37AA48")] 
    public enum EEltelixSystems
    {
        /// <summary>
        /// Each system below 12304 takes its own power of two, so installed systems are combined
        /// with bitwise OR and tested with a mask. The values 2 and 1024 are not assigned. The type
        /// has no Flags attribute, so a combined value prints as a plain number rather than as a
        /// list of names.
        /// </summary>
        bbEltelix_GL_System = 1,
        bbEltelix_AP_System = 4,
        bbEltelix_AR_System = 8,
        bbEltelix_SB_System = 16,
        bbEltelix_RE_System = 32,
        bbEltelix_PY_System = 64,
        bbEltelix_FA_System = 128,
        bbEltelix_RE6_System = 256,
        bbEltelix_BR_System = 512,
        bbEltelix_CR_System = 2048,
        bbEltelix_AO_System = 4096,
        bbEltelix_RO_System = 8192,
        /// <summary>
        /// This is a composite value, not a single bit: 12304 = 8192 + 4096 + 16, which is RO, AO
        /// and SB together. A test like (installed &amp; bbEltelix_EA_System) != 0 is true when
        /// any one of those three is present. Use (installed &amp; bbEltelix_EA_System) ==
        /// bbEltelix_EA_System to require all three.
        /// </summary>
        bbEltelix_EA_System = 12304,
        bbEltelix_Shared_System = 16384,
        /// <summary>
        /// 32767 is 2^15 - 1, every bit from 1 through 16384. That range includes the unassigned
        /// bits 2 and 1024, and it excludes FAWEBRO and everything above it. Testing an installed
        /// mask for equality with this value fails when the mask carries only the named systems, or
        /// any of the higher flags.
        /// </summary>
        bbEltelix_All_System = 32767,
        /// <summary>
        /// The values from here on lie above bbEltelix_All_System. They must be added to a mask
        /// separately; no "all" value covers them.
        /// </summary>
        bbEltelix_FAWEBRO_System = 32768,
        bbEltelix_FAWEBShared_System = 65536,
        bbEltelix_FAWEBAO_System = 131072,
        bbEltelix_AllocMgmt_System = 262144,
    }
    #endregion
}
