/*
 * Declares plain integer enumerations, each with a fixed Guid so the type keeps a stable identity
 * when exposed through COM interop. No type holds state or calls another; each enum only names
 * integer codes that callers pass and compare, so the numeric values, not the member names, are
 * what must stay fixed. Most sets start at 1, so a default-initialized field of such a type holds
 * 0 and matches no named member, while the few that start at 0 default to their first member. Some
 * sets use distinct powers of two so codes can be combined with bitwise OR. Members with
 * TypeLibVar(64), the FHidden flag, stay usable from .NET but are marked hidden in a generated
 * type library.
 */
namespace NORLETEC
{
    using System.Runtime.InteropServices;
    
    /// <summary>NORLETEC.EST_PYExportTypes Enumeration</summary>
    [Guid("98466A57-1DD8-48B9-927C-E5D277B7AE9C")]
    public enum EST_PYExportTypes
    {
        /// <summary>
        /// Codes run 1 through 9 with no gaps, so a range check of 1..9 covers every named member.
        /// The value 0, which an unset field holds, names none of them, and a C# cast accepts any
        /// integer without checking it.
        /// </summary>
        staticentry_PYExportTypes_Calculation = 1,
        staticentry_PYExportTypes_Employee = 2,
        staticentry_PYExportTypes_EmpBenefit = 3,
        staticentry_PYExportTypes_EmpDeduction = 4,
        staticentry_PYExportTypes_EmpPaytype = 5,
        staticentry_PYExportTypes_FlexPlanDisb = 6,
        staticentry_PYExportTypes_HistoricEntry = 7,
        staticentry_PYExportTypes_Payment = 8,
        staticentry_PYExportTypes_TimeAttBatch = 9,
    }
    
    /// <summary>NORLETEC.EST_PYPayOptsPrintFormat Enumeration</summary>
    [Guid("DEF596B2-6D17-4278-BB7C-A67EE99017C1")]
    public enum EST_PYPayOptsPrintFormat
    {
        /// <summary>
        /// Combination is 1 and AdditionalDocument is 2 here. EST_PayOptsPrintFormat below uses 2
        /// for AdditionalDocument and 3 for Combination. Casting this type's Combination (1)
        /// through int into that type therefore yields TotalPerCheck, so convert between the two by
        /// name or by an explicit mapping.
        /// </summary>
        staticentry_PYPayOptsPrintFormat_Combination = 1,
        staticentry_PYPayOptsPrintFormat_AdditionalDocument = 2,
    }
    
    /// <summary>NORLETEC.EST_PayOptInvoiceSortBy Enumeration</summary>
    [Guid("E2033094-F171-11D4-A75A-00C04F5C88E4")]
    public enum EST_PayOptInvoiceSortBy
    {
        /// <summary>
        /// Three sort keys numbered 1 to 3. A stored 0 or any value above 3 converts to this type
        /// without error but matches no member, so code reading these values should treat such
        /// numbers as unknown.
        /// </summary>
        staticentry_PayOptInvoiceSortBy_Number = 1,
        staticentry_PayOptInvoiceSortBy_Date = 2,
        staticentry_PayOptInvoiceSortBy_Amount = 3,
    }
    
    /// <summary>NORLETEC.EST_PayOptsAdditionalStubInfo Enumeration</summary>
    [Guid("8EDECE11-F238-11D4-A75C-00C04F5C88E4")]
    public enum EST_PayOptsAdditionalStubInfo
    {
        /// <summary>
        /// Each member is a distinct power of two, so several pieces of stub information fit in one
        /// integer. For example, VendorID | Phone gives 1 + 16 = 17, and (value &amp; 16) != 0
        /// tells whether Phone is included.
        /// </summary>
        staticentry_PayOptsAdditionalStubInfo_VendorID = 1,
        staticentry_PayOptsAdditionalStubInfo_TaxID = 2,
        staticentry_PayOptsAdditionalStubInfo_Contact = 4,
        staticentry_PayOptsAdditionalStubInfo_Fax = 8,
        staticentry_PayOptsAdditionalStubInfo_Phone = 16,
        /// <summary>
        /// Email at 32 is the highest bit, so all six members together sum to 63. The type has no
        /// Flags attribute, so ToString on a combined value such as 17 returns the digits rather
        /// than a list of member names.
        /// </summary>
        staticentry_PayOptsAdditionalStubInfo_Email = 32,
    }
    
    /// <summary>NORLETEC.EST_PayOptsAddress Enumeration</summary>
    [Guid("0FB0B2B1-F231-11D4-A75C-00C04F5C88E4")]
    public enum EST_PayOptsAddress
    {
        /// <summary>
        /// Check is 1 and CheckStub is 2, so CheckAndCheckStub at 3 equals their bitwise OR. A test
        /// such as (value &amp; 2) != 0 holds for both CheckStub and CheckAndCheckStub, while an
        /// equality test against 2 matches only CheckStub.
        /// </summary>
        staticentry_PayOptsAddress_Check = 1,
        staticentry_PayOptsAddress_CheckStub = 2,
        staticentry_PayOptsAddress_CheckAndCheckStub = 3,
    }
    
    /// <summary>NORLETEC.EST_PayOptsCheckLogoType Enumeration</summary>
    [Guid("0FB0B2B5-F231-11D4-A75C-00C04F5C88E4")]
    public enum EST_PayOptsCheckLogoType
    {
        staticentry_PayOptsCheckLogoType_Organization = 1,
        staticentry_PayOptsCheckLogoType_Bank = 2,
    }
    
    /// <summary>NORLETEC.EST_PayOptsCompanyPrefix Enumeration</summary>
    [Guid("D95AC263-F6AD-11D4-A760-00C04F5C88E4")]
    public enum EST_PayOptsCompanyPrefix
    {
        /// <summary>
        /// The visible choices are 1 to 4 and 12. The hidden members below fill 4 through 11, which
        /// is why UserDefined takes 12, the number after the last hidden one.
        /// </summary>
        staticentry_PayOptsCompanyPrefix_Blank = 1,
        staticentry_PayOptsCompanyPrefix_EIN = 2,
        staticentry_PayOptsCompanyPrefix_DUNS = 3,
        staticentry_PayOptsCompanyPrefix_UserAssigned = 4,
        staticentry_PayOptsCompanyPrefix_UserDefined = 12,
        /// <summary>
        /// TypeLibVar(64) is the FHidden flag, so this member and the seven after it are marked
        /// hidden in a generated type library but remain ordinary members in .NET. UserAssigned1
        /// shares the value 4 with UserAssigned, so Enum.GetName or ToString on 4 may return either
        /// name; compare values, not names.
        /// </summary>
        [TypeLibVar(((short)(64)))]
        staticentry_PayOptsCompanyPrefix_UserAssigned1 = 4,
        [TypeLibVar(((short)(64)))]
        staticentry_PayOptsCompanyPrefix_UserAssigned2 = 5,
        /// <summary>
        /// From UserAssigned2 on, each hidden member has a value of its own, 5 through 11. These
        /// numbers have no visible name, and ToString on them returns the hidden member's name.
        /// </summary>
        [TypeLibVar(((short)(64)))]
        staticentry_PayOptsCompanyPrefix_UserAssigned3 = 6,
        [TypeLibVar(((short)(64)))]
        staticentry_PayOptsCompanyPrefix_UserAssigned4 = 7,
        [TypeLibVar(((short)(64)))]
        staticentry_PayOptsCompanyPrefix_UserAssigned5 = 8,
        [TypeLibVar(((short)(64)))]
        staticentry_PayOptsCompanyPrefix_UserAssigned6 = 9,
        [TypeLibVar(((short)(64)))]
        staticentry_PayOptsCompanyPrefix_UserAssigned7 = 10,
        [TypeLibVar(((short)(64)))]
        staticentry_PayOptsCompanyPrefix_UserAssigned8 = 11,
    }
    
    /// <summary>NORLETEC.EST_PayOptsDetailSheetType Enumeration</summary>
    [Guid("D95AC261-F6AD-11D4-A760-00C04F5C88E4")]
    public enum EST_PayOptsDetailSheetType
    {
        /// <summary>
        /// Print is 1 and Export is 2. An unset field holds 0, which is neither choice.
        /// </summary>
        staticentry_PayOptsDetailSheetType_Print = 1,
        staticentry_PayOptsDetailSheetType_Export = 2,
    }
    
    /// <summary>NORLETEC.EST_PayOptsDistributionTypes Enumeration</summary>
    [Guid("8661CBA1-FB77-11D4-A765-00C04F5C88E4")]
    public enum EST_PayOptsDistributionTypes
    {
        /// <summary>
        /// Ten choices numbered 1 to 10. The five TranCode members take 6 through 10 in order, so
        /// TranCode n equals n + 5; for example, TranCode_3 is 8.
        /// </summary>
        staticentry_PayOptsDistributionTypes_Account_Number = 1,
        staticentry_PayOptsDistributionTypes_Account_Description = 2,
        staticentry_PayOptsDistributionTypes_ProjectID = 3,
        staticentry_PayOptsDistributionTypes_Project_Description = 4,
        staticentry_PayOptsDistributionTypes_Class = 5,
        staticentry_PayOptsDistributionTypes_TranCode_1 = 6,
        staticentry_PayOptsDistributionTypes_TranCode_2 = 7,
        staticentry_PayOptsDistributionTypes_TranCode_3 = 8,
        staticentry_PayOptsDistributionTypes_TranCode_4 = 9,
        staticentry_PayOptsDistributionTypes_TranCode_5 = 10,
    }
    
    /// <summary>NORLETEC.EST_PayOptsEFTVendorIDType Enumeration</summary>
    [Guid("D95AC262-F6AD-11D4-A760-00C04F5C88E4")]
    public enum EST_PayOptsEFTVendorIDType
    {
        /// <summary>
        /// Eight identifier sources numbered 1 to 8 with no gaps. Every value is set explicitly, so
        /// a new member needs its own number, such as 9. Reusing an existing number would make two
        /// names share one code.
        /// </summary>
        staticentry_PayOptsEFTVendorIDType_VendorTaxID = 1,
        staticentry_PayOptsEFTVendorIDType_VendorID = 2,
        staticentry_PayOptsEFTVendorIDType_EmployeeID = 3,
        staticentry_PayOptsEFTVendorIDType_SSN = 4,
        staticentry_PayOptsEFTVendorIDType_EmpRecordID = 5,
        staticentry_PayOptsEFTVendorIDType_RecordID = 6,
        staticentry_PayOptsEFTVendorIDType_ClientID = 7,
        staticentry_PayOptsEFTVendorIDType_SSNCFDA = 8,
    }
    
    /// <summary>NORLETEC.EST_PayOptsHorizontalAlign Enumeration</summary>
    [Guid("5A0DBF22-F2F7-11D4-A75D-00C04F5C88E4")]
    public enum EST_PayOptsHorizontalAlign
    {
        /// <summary>
        /// Default is 1 rather than 0. A field of this type that was never assigned holds 0, which
        /// is not Default, so code that wants the default alignment must assign it.
        /// </summary>
        staticentry_PayOptsHorizontalAlign_Default = 1,
        staticentry_PayOptsHorizontalAlign_Left = 2,
        staticentry_PayOptsHorizontalAlign_Right = 3,
    }
    
    /// <summary>NORLETEC.EST_PayOptsImmediateOrigin Enumeration</summary>
    [Guid("D95AC264-F6AD-11D4-A760-00C04F5C88E4")]
    public enum EST_PayOptsImmediateOrigin
    {
        /// <summary>
        /// Three origin sources numbered 1 to 3. EIN is 2 here and also in
        /// EST_PayOptsCompanyPrefix, but value 1 is Transit here and Blank there. An integer moved
        /// between the two types keeps its number, not its meaning.
        /// </summary>
        staticentry_PayOptsImmediateOrigin_Transit = 1,
        staticentry_PayOptsImmediateOrigin_EIN = 2,
        staticentry_PayOptsImmediateOrigin_Other = 3,
    }
    
    /// <summary>NORLETEC.EST_PayOptsImmediateOriginName Enumeration</summary>
    [Guid("B3E4E493-C0FD-4228-BE7A-DA4F10393138")]
    public enum EST_PayOptsImmediateOriginName
    {
        /// <summary>
        /// Company is 1 and Other is 2. An unset field holds 0, which is neither choice.
        /// </summary>
        staticentry_PayOptsImmediateOriginName_Company = 1,
        staticentry_PayOptsImmediateOriginName_Other = 2,
    }
    
    /// <summary>NORLETEC.EST_PayOptsNoteOption Enumeration</summary>
    [Guid("62AB560B-9E65-4ECE-B606-81285A4EE6FD")]
    public enum EST_PayOptsNoteOption
    {
        /// <summary>
        /// Twenty-two note sources numbered 1 to 22 without gaps. The TranCode members take 5
        /// through 9 here but 6 through 10 in EST_PayOptsDistributionTypes. The same TranCode
        /// therefore has different numbers in the two types, and an integer cast between them picks
        /// the wrong one; for example, TranCode1 (5) here becomes Class in the other type.
        /// </summary>
        staticentry_PayOptsNoteOption_CheckDescription = 1,
        staticentry_PayOptsNoteOption_VendorNote = 2,
        staticentry_PayOptsNoteOption_Account = 3,
        staticentry_PayOptsNoteOption_Project = 4,
        staticentry_PayOptsNoteOption_TranCode1 = 5,
        staticentry_PayOptsNoteOption_TranCode2 = 6,
        staticentry_PayOptsNoteOption_TranCode3 = 7,
        staticentry_PayOptsNoteOption_TranCode4 = 8,
        staticentry_PayOptsNoteOption_TranCode5 = 9,
        staticentry_PayOptsNoteOption_Class = 10,
        staticentry_PayOptsNoteOption_TaxID = 11,
        staticentry_PayOptsNoteOption_CustomerNumber = 12,
        staticentry_PayOptsNoteOption_VendorID = 13,
        staticentry_PayOptsNoteOption_VendorAttributes = 14,
        staticentry_PayOptsNoteOption_NotefromEmp = 15,
        staticentry_PayOptsNoteOption_SSN = 16,
        staticentry_PayOptsNoteOption_EmployeeID = 17,
        staticentry_PayOptsNoteOption_Supervisor = 18,
        staticentry_PayOptsNoteOption_PrimaryDept = 19,
        staticentry_PayOptsNoteOption_AttendStartEndDt = 20,
        staticentry_PayOptsNoteOption_FSPBalance = 21,
        staticentry_PayOptsNoteOption_AllEmpAttributes = 22,
    }
    
    /// <summary>NORLETEC.EST_PayOptsParentType Enumeration</summary>
    [Guid("0FB0B2B4-F231-11D4-A75C-00C04F5C88E4")]
    public enum EST_PayOptsParentType
    {
        /// <summary>
        /// Four parent kinds numbered 1 to 4. BankDeposit at 4 is a separate code from Bank at 2,
        /// so a test for Bank alone does not match it.
        /// </summary>
        staticentry_PayOptsParentType_Check = 1,
        staticentry_PayOptsParentType_Bank = 2,
        staticentry_PayOptsParentType_PaymentRunFormat = 3,
        staticentry_PayOptsParentType_BankDeposit = 4,
    }
    
    /// <summary>NORLETEC.EST_PayOptsPrintFormat Enumeration</summary>
    [Guid("0FB0B2B6-F231-11D4-A75C-00C04F5C88E4")]
    public enum EST_PayOptsPrintFormat
    {
        /// <summary>
        /// Value 1 is TotalPerCheck, which EST_PYPayOptsPrintFormat does not have, and Combination
        /// moves to 3. Only AdditionalDocument has the same number, 2, in both types.
        /// </summary>
        staticentry_PayOptsPrintFormat_TotalPerCheck = 1,
        staticentry_PayOptsPrintFormat_AdditionalDocument = 2,
        staticentry_PayOptsPrintFormat_Combination = 3,
    }
    
    /// <summary>NORLETEC.EST_PayOptsPrintSignatureType Enumeration</summary>
    [Guid("EF12B79F-DE4A-4BD4-97A5-6BC1FBF42E4B")]
    public enum EST_PayOptsPrintSignatureType
    {
        /// <summary>
        /// Four signature modes numbered 1 to 4. An unset field holds 0, which is none of these
        /// modes, so code that reads this value cannot assume Never by default.
        /// </summary>
        staticentry_PayOptsPrintSignatureType_Never = 1,
        staticentry_PayOptsPrintSignatureType_Optional = 2,
        staticentry_PayOptsPrintSignatureType_Always = 3,
        staticentry_PayOptsPrintSignatureType_BasedOnAmount = 4,
    }
    
    /// <summary>NORLETEC.EST_PayOptsUnitOfMeasure Enumeration</summary>
    [Guid("5A0DBF23-F2F7-11D4-A75D-00C04F5C88E4")]
    public enum EST_PayOptsUnitOfMeasure
    {
        /// <summary>
        /// Two units, numbered 1 and 2. A measurement stored with one unit must be read in that
        /// unit; one inch is 25.4 millimeters, so 2 inches is 50.8 mm.
        /// </summary>
        staticentry_PayOptsUnitOfMeasure_Inches = 1,
        staticentry_PayOptsUnitOfMeasure_Millimeters = 2,
    }
    
    /// <summary>NORLETEC.EST_PayOptsVerticalAlign Enumeration</summary>
    [Guid("5A0DBF21-F2F7-11D4-A75D-00C04F5C88E4")]
    public enum EST_PayOptsVerticalAlign
    {
        /// <summary>
        /// Default is 1, as in EST_PayOptsHorizontalAlign. Up (2) and Down (3) sit where Left and
        /// Right sit in that type, so the same number means different directions in the two types.
        /// </summary>
        staticentry_PayOptsVerticalAlign_Default = 1,
        staticentry_PayOptsVerticalAlign_Up = 2,
        staticentry_PayOptsVerticalAlign_Down = 3,
    }
    
    /// <summary>NORLETEC.EST_PayThisEmployeeBy Enumeration</summary>
    [Guid("7A6D51C5-A2E2-4904-BF1C-AA2CD8DFEEF7")]
    public enum EST_PayThisEmployeeBy
    {
        /// <summary>
        /// ComputerCheck is 1 here and in EST_ProcessOptionsPaymentTypes. EFT, however, is 2 here
        /// and 3 there, so an integer cast from this type turns EFT into OneTimeCheck. SplitCheck
        /// (3) becomes EFT.
        /// </summary>
        staticentry_PayThisEmployeeBy_ComputerCheck = 1,
        staticentry_PayThisEmployeeBy_EFT = 2,
        staticentry_PayThisEmployeeBy_SplitCheck = 3,
    }
    
    /// <summary>NORLETEC.EST_PaymentFormat Enumeration</summary>
    [Guid("B0E2CDD0-1ED9-11D5-923E-00C04F37D1AC")]
    public enum EST_PaymentFormat
    {
        /// <summary>
        /// Forty-six formats numbered 1 to 46 without gaps. Each value is set explicitly, so the
        /// number, not the member's position, identifies a format when it is stored or passed.
        /// </summary>
        staticentry_PaymentFormat_CHKAPUS2LPP001 = 1,
        staticentry_PaymentFormat_CHKAPUS2LPP002 = 2,
        staticentry_PaymentFormat_CHKAPUS1LPP001 = 3,
        staticentry_PaymentFormat_CHKAPUS1LPP002 = 4,
        staticentry_PaymentFormat_CHKAPUS2LBP001 = 5,
        staticentry_PaymentFormat_CHKAPUS2LBP002 = 6,
        staticentry_PaymentFormat_CHKAPUS1LBP001 = 7,
        staticentry_PaymentFormat_CHKAPUS1LBP002 = 8,
        staticentry_PaymentFormat_EFTAPUS2LPP001 = 9,
        staticentry_PaymentFormat_EFTAPUS2LPP002 = 10,
        staticentry_PaymentFormat_EFTAPUS1LPP001 = 11,
        staticentry_PaymentFormat_EFTAPUS1LPP002 = 12,
        staticentry_PaymentFormat_EFTAPUS2LBP001 = 13,
        staticentry_PaymentFormat_EFTAPUS2LBP002 = 14,
        staticentry_PaymentFormat_EFTAPUS1LBP001 = 15,
        staticentry_PaymentFormat_EFTAPUS1LBP002 = 16,
        staticentry_PaymentFormat_CHKPLUK1LPP001 = 17,
        staticentry_PaymentFormat_CHKAPAU2LPP001 = 18,
        staticentry_PaymentFormat_CHKAPAU2LPP002 = 19,
        staticentry_PaymentFormat_CHKAPAU1LPP001 = 20,
        staticentry_PaymentFormat_CHKAPAU1LPP002 = 21,
        staticentry_PaymentFormat_CHKPYUS1LPP001 = 22,
        staticentry_PaymentFormat_CHKPYUS1LPP002 = 23,
        staticentry_PaymentFormat_CHKPYUS1LBP001 = 24,
        staticentry_PaymentFormat_CHKPYUS1LBP002 = 25,
        staticentry_PaymentFormat_CHKPYUS1AF002 = 26,
        staticentry_PaymentFormat_EFTPYUS1LPP001 = 27,
        staticentry_PaymentFormat_EFTPYUS1LPP002 = 28,
        staticentry_PaymentFormat_EFTPYUS1LBP001 = 29,
        staticentry_PaymentFormat_EFTPYUS1LBP002 = 30,
        staticentry_PaymentFormat_EFTPYUS1LAF001 = 31,
        staticentry_PaymentFormat_EFTPYUS1LAF002 = 32,
        staticentry_PaymentFormat_CHKPYUS1LBP003 = 33,
        staticentry_PaymentFormat_EFTPYUS1LBP003 = 34,
        staticentry_PaymentFormat_CHKAPCN1LPP003 = 35,
        staticentry_PaymentFormat_CHKAPCN2LPP003 = 36,
        staticentry_PaymentFormat_EFTAPAU1LPP001 = 37,
        staticentry_PaymentFormat_EFTAPAU1LPP002 = 38,
        staticentry_PaymentFormat_EFTAPAU2LPP001 = 39,
        staticentry_PaymentFormat_EFTAPAU2LPP002 = 40,
        staticentry_PaymentFormat_EFTAPNZ1LPP001 = 41,
        staticentry_PaymentFormat_EFTAPNZ1LPP002 = 42,
        staticentry_PaymentFormat_EFTAPNZ2LPP001 = 43,
        staticentry_PaymentFormat_EFTAPNZ2LPP002 = 44,
        /// <summary>
        /// The last two members drop the staticentry_PaymentFormat_ prefix but continue the same
        /// numbering at 45 and 46. Code that picks formats by that name prefix will skip them.
        /// </summary>
        ePay1099_Misc = 45,
        ePayBlankCheckVoucher89316 = 46,
    }
    
    /// <summary>NORLETEC.EST_PaymentMethod Enumeration</summary>
    [Guid("AC5450EE-62BB-49BA-8DBC-61E5AB3837EA")]
    public enum EST_PaymentMethod
    {
        /// <summary>
        /// ChecksOnly is 1 and ChecksandEFT is 2. This type is separate from EST_PaymentMethods
        /// below, where 1 is Check and 2 is Cash, so a number from one does not carry its meaning
        /// into the other.
        /// </summary>
        staticentry_PaymentMethod_ChecksOnly = 1,
        staticentry_PaymentMethod_ChecksandEFT = 2,
    }
    
    /// <summary>NORLETEC.EST_PaymentMethods Enumeration</summary>
    [Guid("74494E5D-3DE4-49DC-ACAB-520410CE4A45")]
    public enum EST_PaymentMethods
    {
        /// <summary>
        /// Values are powers of two from 1 to 256, so a set of methods fits in one integer. For
        /// example, Check | CreditCard | EFTAutomatic is 1 + 8 + 64 = 73. Without a Flags
        /// attribute, ToString on 73 returns "73".
        /// </summary>
        staticentry_PaymentMethods_Check = 1,
        staticentry_PaymentMethods_Cash = 2,
        staticentry_PaymentMethods_COD = 4,
        staticentry_PaymentMethods_CreditCard = 8,
        staticentry_PaymentMethods_ReceivedEFT = 16,
        staticentry_PaymentMethods_Other = 32,
        staticentry_PaymentMethods_EFTAutomatic = 64,
        staticentry_PaymentMethods_NonEFTAutomaticPayments = 128,
        staticentry_PaymentMethods_CashiersCheck = 256,
    }
    
    /// <summary>NORLETEC.EST_PaymentStatus Enumeration</summary>
    [Guid("20E8E88E-E76F-4A02-9D04-562705664B2E")]
    public enum EST_PaymentStatus
    {
        /// <summary>
        /// Three statuses numbered 1 to 3. The numbers rise from Unapplied to FullyApplied, so a
        /// test such as status &lt; 3 selects both Unapplied and PartiallyApplied.
        /// </summary>
        staticentry_PaymentStatus_Unapplied = 1,
        staticentry_PaymentStatus_PartiallyApplied = 2,
        staticentry_PaymentStatus_FullyApplied = 3,
    }
    
    /// <summary>NORLETEC.EST_PaymentTypes Enumeration</summary>
    [Guid("D21A5207-BB2D-46F9-BE09-32E4829578A0")]
    public enum EST_PaymentTypes
    {
        /// <summary>
        /// The values 8, 16 and 2048 are single bits, so they can be combined; for example,
        /// ARPayment | CRPayment is 2056. The value 0 and the numbers 1 to 7 are not members.
        /// </summary>
        staticentry_PaymentType_ARPayment = 8,
        staticentry_PaymentType_SBPayment = 16,
        staticentry_PaymentType_CRPayment = 2048,
    }
    
    /// <summary>NORLETEC.EST_PersonRecordType Enumeration</summary>
    [Guid("419ACF0C-5882-467F-BE6D-08B635DAF7FF")]
    public enum EST_PersonRecordType
    {
        /// <summary>
        /// The bits 1, 2, 4, 8, 16 and 32 each name one record kind. ApplicantStudentEA at 6 is the
        /// OR of StudentEA (2) and ApplicantEA (4), so (value &amp; 4) != 0 holds for both
        /// ApplicantEA and ApplicantStudentEA, and (value &amp; 2) != 0 holds for both StudentEA
        /// and ApplicantStudentEA.
        /// </summary>
        staticentry_PersonRecordType_IndividualEA = 1,
        staticentry_PersonRecordType_StudentEA = 2,
        staticentry_PersonRecordType_ApplicantEA = 4,
        staticentry_PersonRecordType_ApplicantStudentEA = 6,
        staticentry_PersonRecordType_FacultyEA = 8,
        /// <summary>
        /// FHidden (64) hides StudentSB in a generated type library. The member still exists in
        /// .NET code, and its bit, 16, is distinct from every other member's.
        /// </summary>
        [TypeLibVar(((short)(64)))]
        staticentry_PersonRecordType_StudentSB = 16,
        staticentry_PersonRecordType_OrganizationEA = 32,
    }
    
    /// <summary>NORLETEC.EST_PhoneFormat Enumeration</summary>
    [Guid("04DB2DD7-CF82-11D3-90B4-00C04F37AA48")]
    public enum EST_PhoneFormat
    {
        /// <summary>
        /// Unlike most enums here, this one starts at 0, so a default-initialized field is
        /// staticentryPhoneFormatNone. Masks 1 to 10 are contiguous, so the range 0..10 covers
        /// every member.
        /// </summary>
        staticentryPhoneFormatNone = 0,
        staticentryPhoneFormatMask1 = 1,
        staticentryPhoneFormatMask2 = 2,
        staticentryPhoneFormatMask3 = 3,
        staticentryPhoneFormatMask4 = 4,
        staticentryPhoneFormatMask5 = 5,
        staticentryPhoneFormatMask6 = 6,
        staticentryPhoneFormatMask7 = 7,
        staticentryPhoneFormatMask8 = 8,
        staticentryPhoneFormatMask9 = 9,
        staticentryPhoneFormatMask10 = 10,
    }
    
    /// <summary>NORLETEC.EST_PhoneShareStatus Enumeration</summary>
    [Guid("6DFC75F9-96CC-404D-9C23-34C0668B127E")]
    public enum EST_PhoneShareStatus
    {
        /// <summary>
        /// Three sharing states numbered 1 to 3. The value 0 is not a state.
        /// </summary>
        staticentryPhoneShareStatus_NotShared = 1,
        staticentryPhoneShareStatus_Shared = 2,
        staticentryPhoneShareStatus_CannotBeShared = 3,
    }
    
    /// <summary>NORLETEC.EST_PhoneType Enumeration</summary>
    [Guid("04DB2DD5-CF82-11D3-90B4-00C04F37AA48")]
    public enum EST_PhoneType
    {
        /// <summary>
        /// Five kinds numbered 1 to 5. Value 3 carries the name staticentryPhontFormatEmailAddress,
        /// and code must refer to it by exactly that name.
        /// </summary>
        staticentryPhoneTypeTelephoneNumber = 1,
        staticentryPhoneTypeFaxNumber = 2,
        staticentryPhontFormatEmailAddress = 3,
        staticentryPhoneTypeWebAddressUrl = 4,
        staticentryPhoneTypeOther = 5,
    }
    
    /// <summary>NORLETEC.EST_PostBatchReportType Enumeration</summary>
    [Guid("7847B5E7-447C-4E7B-9692-0A99FA114D17")]
    public enum EST_PostBatchReportType
    {
        /// <summary>
        /// This set starts at 0, so the default value of the type is Default. Ask is 1 and Specific
        /// is 2.
        /// </summary>
        staticLocalentry_PostBatchReportType_Default = 0,
        staticLocalentry_PostBatchReportType_Ask = 1,
        staticLocalentry_PostBatchReportType_Specific = 2,
    }
    
    /// <summary>NORLETEC.EST_PostGLPostMethod Enumeration</summary>
    [Guid("268E23F2-D9A2-11D3-90BE-00C04F37AA48")]
    public enum EST_PostGLPostMethod
    {
        /// <summary>
        /// Detail is 1 and Summary is 2, the same numbering EST_ReportFormat uses. The two are
        /// still separate types, and moving a value between them needs an explicit cast.
        /// </summary>
        staticentryPostGLPostMethodDetail = 1,
        staticentryPostGLPostMethodSummary = 2,
    }
    
    /// <summary>NORLETEC.EST_PostReferenceType Enumeration</summary>
    [Guid("4A5D48B0-3D9A-11D5-A679-00C04F5C8C0F")]
    public enum EST_PostReferenceType
    {
        staticentry_PostReferenceType_Default = 1,
        staticentry_PostReferenceType_Custom = 2,
    }
    
    /// <summary>NORLETEC.EST_PostStatus Enumeration</summary>
    [Guid("04DB2DD2-CF82-11D3-90B4-00C04F37AA48")]
    public enum EST_PostStatus
    {
        /// <summary>
        /// DoNotPost at 3 comes after Posted at 2, so an ordering test such as status &gt;= 2 also
        /// matches DoNotPost. Use equality to test for Posted alone.
        /// </summary>
        staticentryPostStatusNotPosted = 1,
        staticentryPostStatusPosted = 2,
        staticentryPostStatusDoNotPost = 3,
    }
    
    /// <summary>NORLETEC.EST_PricingScheduleParent Enumeration</summary>
    [Guid("7BCE89CF-2302-4A93-81F5-C06EC72879EC")]
    public enum EST_PricingScheduleParent
    {
        staticentry_PricingScheduleParent_ARBillingItem = 1,
        staticentry_PricingScheduleParent_APProduct = 2,
        staticentry_PricingScheduleParent_SBBillingItem = 3,
    }
    
    /// <summary>NORLETEC.EST_Priority Enumeration</summary>
    [Guid("04DB2DE6-CF82-11D3-90B4-00C04F37AA48")]
    public enum EST_Priority
    {
        /// <summary>
        /// The numbers rise with priority, so priorities can be compared numerically: High (3) &gt;
        /// Normal (2) &gt; Low (1).
        /// </summary>
        staticentryPriorityLow = 1,
        staticentryPriorityNormal = 2,
        staticentryPriorityHigh = 3,
    }
    
    /// <summary>NORLETEC.EST_ProcessOptionsPaymentTypes Enumeration</summary>
    [Guid("D9C284D1-F153-11D4-A75A-00C04F5C88E4")]
    public enum EST_ProcessOptionsPaymentTypes
    {
        /// <summary>
        /// OneTimeCheck at 2 has no counterpart in EST_PayThisEmployeeBy. That type has no one-time
        /// check, and its value 2 is EFT.
        /// </summary>
        staticentry_ProcessOptPayType_ComputerCheck = 1,
        staticentry_ProcessOptPayType_OneTimeCheck = 2,
        staticentry_ProcessOptPayType_EFT = 3,
    }
    
    /// <summary>NORLETEC.EST_ProductSystem Enumeration</summary>
    [Guid("3126E471-B3F5-11D4-A6B8-00C04F37A983")]
    public enum EST_ProductSystem
    {
        /// <summary>
        /// APandAR at 3 equals AP (1) OR AR (2). So (value &amp; 1) != 0 holds for both AP and
        /// APandAR, and (value &amp; 2) != 0 holds for both AR and APandAR.
        /// </summary>
        staticentry_ProductSystem_AP = 1,
        staticentry_ProductSystem_AR = 2,
        staticentry_ProductSystem_APandAR = 3,
    }
    
    /// <summary>NORLETEC.EST_ProjBudgSumDateTypes Enumeration</summary>
    [Guid("E96FD439-44B7-46FB-BDD7-E4977FCA8488")]
    public enum EST_ProjBudgSumDateTypes
    {
        /// <summary>
        /// SPECIFICFISCALYEAR at 1 is followed by three choices numbered 2 to 4 that name a year
        /// relative to the current one.
        /// </summary>
        staticentry_ProjBudgSumDATE_SPECIFICFISCALYEAR = 1,
        staticentry_ProjBudgSumDATE_THIS_FISCAL_YEAR = 2,
        staticentry_ProjBudgSumDATE_LAST_FISCAL_YEAR = 3,
        staticentry_ProjBudgSumDATE_NEXT_FISCAL_YEAR = 4,
    }
    
    /// <summary>NORLETEC.EST_QScheduleFrequency Enumeration</summary>
    [Guid("A62AC4AD-9A8D-4F71-9F8E-FF409EAD92E6")]
    public enum EST_QScheduleFrequency
    {
        /// <summary>
        /// Five frequencies numbered 1 to 5. The numbers do not follow interval length: Weekly is 3
        /// and SemiMonthly at 5 comes after Monthly at 4. Do not compare these values as durations.
        /// </summary>
        staticentry_QScheduleFrequency_Ondemand = 1,
        staticentry_QScheduleFrequency_Hourly = 2,
        staticentry_QScheduleFrequency_Weekly = 3,
        staticentry_QScheduleFrequency_Monthly = 4,
        staticentry_QScheduleFrequency_SemiMonthly = 5,
    }
    
    /// <summary>NORLETEC.EST_QueryDefTab Enumeration</summary>
    [Guid("4F9F9E72-993A-11D4-A700-00C04F5C88E4")]
    public enum EST_QueryDefTab
    {
        /// <summary>
        /// Four tabs numbered 1 to 4. The value 0 is none of them.
        /// </summary>
        staticentry_QueryDefTab_Criteria = 1,
        staticentry_QueryDefTab_Output = 2,
        staticentry_QueryDefTab_Sort = 3,
        staticentry_QueryDefTab_Results = 4,
    }
    
    /// <summary>NORLETEC.EST_QueryFormat Enumeration</summary>
    [Guid("4F9F9E71-993A-11D4-A700-00C04F5C88E4")]
    public enum EST_QueryFormat
    {
        /// <summary>
        /// This set starts at 0, so the default value of the type is Open.
        /// </summary>
        staticentry_QueryFormat_Open = 0,
        staticentry_QueryFormat_Dynamic = 1,
        staticentry_QueryFormat_Static = 2,
    }
    
    /// <summary>NORLETEC.EST_QueryIncludeIn Enumeration</summary>
    [Guid("4F9F9E73-993A-11D4-A700-00C04F5C88E4")]
    public enum EST_QueryIncludeIn
    {
        /// <summary>
        /// This is a plain list, not a set of bits. Both is 2, while QueryList | ExportList is 0 |
        /// 1 = 1, which is ExportList.
        /// </summary>
        staticentry_QueryIncludeIn_QueryList = 0,
        staticentry_QueryIncludeIn_ExportList = 1,
        staticentry_QueryIncludeIn_Both = 2,
    }
    
    /// <summary>NORLETEC.EST_QueryYesNoFmts Enumeration</summary>
    [Guid("3641C471-989C-11D4-A6FF-00C04F5C88E4")]
    public enum EST_QueryYesNoFmts
    {
        /// <summary>
        /// Six formats numbered 0 to 5, so the default value of the type is TrueFalse.
        /// </summary>
        staticentry_QueryYesNoFmts_TrueFalse = 0,
        staticentry_QueryYesNoFmts_TrueBlank = 1,
        staticentry_QueryYesNoFmts_TF = 2,
        staticentry_QueryYesNoFmts_YesNo = 3,
        staticentry_QueryYesNoFmts_YesBlank = 4,
        staticentry_QueryYesNoFmts_YN = 5,
    }
    
    /// <summary>NORLETEC.EST_QueueAPAdminList Enumeration</summary>
    [Guid("56DC608D-EF75-44BA-877D-023CBD74B4CA")]
    public enum EST_QueueAPAdminList
    {
        /// <summary>
        /// Each per-module admin list (AP, FA, GL, PY) restarts at 1 with Post, so an integer alone
        /// does not say which module it belongs to; the enum type carries that.
        /// </summary>
        staticentry_QueueAPAdmin_Post = 1,
        staticentry_QueueAPAdmin_Merge = 2,
        staticentry_QueueAPAdmin_PurgeVendors = 3,
        staticentry_QueueAPAdmin_PurgeVendorAct = 4,
    }
    
    /// <summary>NORLETEC.EST_QueueExportActions Enumeration</summary>
    [Guid("1F5239F5-B7DC-4089-BD4A-B1B4E18221F6")]
    public enum EST_QueueExportActions
    {
        /// <summary>
        /// Export (1) and Mail (2) match the first two members of EST_QueueQueryActions. That type
        /// adds Print (3) and Refresh (4).
        /// </summary>
        staticentry_QueueExportAction_Export = 1,
        staticentry_QueueExportAction_Mail = 2,
    }
    
    /// <summary>NORLETEC.EST_QueueFAAdminList Enumeration</summary>
    [Guid("A7E74C13-05F8-4C4F-A489-86DFC9FF9ACE")]
    public enum EST_QueueFAAdminList
    {
        staticentry_QueueFAAdmin_Post = 1,
        staticentry_QueueFAAdmin_PurgeAssets = 2,
    }
    
    /// <summary>NORLETEC.EST_QueueGLAdminList Enumeration</summary>
    [Guid("34E6BDC9-B26C-421E-B525-DF7A7256187A")]
    public enum EST_QueueGLAdminList
    {
        staticentry_QueueGLAdmin_Post = 1,
        staticentry_QueueGLAdmin_Summarize = 2,
        staticentry_QueueGLAdmin_Purge = 3,
        staticentry_QueueGLAdmin_CloseYear = 4,
    }
    
    /// <summary>NORLETEC.EST_QueueModules Enumeration</summary>
    [Guid("9BC04C14-C6D9-4F81-B185-3F7ABD27CF39")]
    public enum EST_QueueModules
    {
        /// <summary>
        /// Twelve modules numbered 1 to 12 without gaps.
        /// </summary>
        staticentry_QueueModule_Export = 1,
        staticentry_QueueModule_Import = 2,
        staticentry_QueueModule_Mail = 3,
        staticentry_QueueModule_Query = 4,
        staticentry_QueueModule_Report = 5,
        staticentry_QueueModule_Utility = 6,
        staticentry_QueueModule_GlobalChange = 7,
        staticentry_QueueModule_PlugIn = 8,
        staticentry_QueueModule_AllocationSet = 9,
        staticentry_QueueModule_DashBoard = 10,
        staticentry_QueueModule_Consolidation = 11,
        staticentry_QueueModule_Scheduling = 12,
    }
    
    /// <summary>NORLETEC.EST_QueuePYAdminList Enumeration</summary>
    [Guid("F3BBAC39-7CA3-4239-8BC8-1105B6383D70")]
    public enum EST_QueuePYAdminList
    {
        /// <summary>
        /// This list has a single member, at 1. Any other integer cast to this type names nothing.
        /// </summary>
        staticentry_QueuePYAdmin_Post = 1,
    }
    
    /// <summary>NORLETEC.EST_QueueQueryActions Enumeration</summary>
    [Guid("1516D679-DABB-40F7-905B-6FBCA3B19C82")]
    public enum EST_QueueQueryActions
    {
        staticentry_QueueQueryAction_Export = 1,
        staticentry_QueueQueryAction_Mail = 2,
        staticentry_QueueQueryAction_Print = 3,
        staticentry_QueueQueryAction_Refresh = 4,
    }
    
    /// <summary>NORLETEC.EST_QueueStatus Enumeration</summary>
    [Guid("DB69969A-1DF8-4201-A040-D11DE9A0CF68")]
    public enum EST_QueueStatus
    {
        /// <summary>
        /// Completed (3), NoRecordsFound (4), Cancelled (5), Failed (6) and VBAMacroPresent (7) are
        /// separate codes, so a check for Completed alone does not match the others.
        /// </summary>
        staticentry_QueueStatus_Scheduled = 1,
        staticentry_QueueStatus_Processing = 2,
        staticentry_QueueStatus_Completed = 3,
        staticentry_QueueStatus_NoRecordsFound = 4,
        staticentry_QueueStatus_Cancelled = 5,
        staticentry_QueueStatus_Failed = 6,
        staticentry_QueueStatus_VBAMacroPresent = 7,
    }
    
    /// <summary>NORLETEC.EST_REDatabaseType Enumeration</summary>
    [Guid("185EF197-C42B-46CB-A3DB-45C3697CEF22")]
    public enum EST_REDatabaseType
    {
        staticentryLocal = 1,
        staticentryNetwork = 2,
    }
    
    /// <summary>NORLETEC.EST_RENetProtocol Enumeration</summary>
    [Guid("01C8DA1A-EB12-43E3-93C1-B40683C8EDFE")]
    public enum EST_RENetProtocol
    {
        /// <summary>
        /// Three protocols numbered 1 to 3. The value 0 is none of them.
        /// </summary>
        staticentryTCPIP = 1,
        staticentryIPX = 2,
        staticentryNetBios = 3,
    }
    
    /// <summary>NORLETEC.EST_ROGlobalAddRequestsMethod Enumeration</summary>
    [Guid("728F998E-C25E-4FA2-AF0C-ACE14CFF72AE")]
    public enum EST_ROGlobalAddRequestsMethod
    {
        staticentry_ROGlobalAddRequestsMethod_CoreCurricula = 1,
        staticentry_ROGlobalAddRequestsMethod_SpecificCourses = 2,
    }
    
    /// <summary>NORLETEC.EST_ROGlobalDeleteRequestsMethod Enumeration</summary>
    [Guid("728F998E-C25E-4FA2-AF0C-DD4B6CFF56DE")]
    public enum EST_ROGlobalDeleteRequestsMethod
    {
        staticentry_ROGlobalDeleteRequestsMethod_AllRequests = 1,
        staticentry_ROGlobalDeleteRequestsMethod_SpecificRequests = 2,
    }
    
    /// <summary>NORLETEC.EST_RORoomSchedAvailability Enumeration</summary>
    [Guid("206D5885-4CF0-4E18-88D4-40DA60DDE952")]
    public enum EST_RORoomSchedAvailability
    {
        /// <summary>
        /// Always is 1, Only is 2 and Never is 3.
        /// </summary>
        staticentry_RORoomSchedAvailability_Always = 1,
        staticentry_RORoomSchedAvailability_Only = 2,
        staticentry_RORoomSchedAvailability_Never = 3,
    }
    
    /// <summary>NORLETEC.EST_ReceiptStatus Enumeration</summary>
    [Guid("C2C4A224-2000-4931-B41B-B42418F4F851")]
    public enum EST_ReceiptStatus
    {
        /// <summary>
        /// Four receipt states. Reprint at 4 is a separate code from NotYetPrinted at 2, so both
        /// must be tested when looking for receipts still to print.
        /// </summary>
        staticentry_ReceiptStatus_Printed = 1,
        staticentry_ReceiptStatus_NotYetPrinted = 2,
        staticentry_ReceiptStatus_DoNotPrint = 3,
        staticentry_ReceiptStatus_Reprint = 4,
    }
    
    /// <summary>NORLETEC.EST_RemindTypes Enumeration</summary>
    [Guid("04DB2E02-CF82-11D3-90B4-00C04F37AA48")]
    public enum EST_RemindTypes
    {
        /// <summary>
        /// Days, weeks and months are numbered 1 to 3, so the unit of a reminder interval is
        /// carried apart from its count.
        /// </summary>
        staticentryRemindTypeDays = 1,
        staticentryRemindTypeWeeks = 2,
        staticentryRemindTypeMonths = 3,
    }
    
    /// <summary>NORLETEC.EST_ReportFormat Enumeration</summary>
    [Guid("C88822B9-4725-4D89-9C58-0558FF75CAAF")]
    public enum EST_ReportFormat
    {
        staticentry_ReportFormat_Detail = 1,
        staticentry_ReportFormat_Summary = 2,
    }
    
    /// <summary>NORLETEC.EST_ReqLineItemHistoryType Enumeration</summary>
    [Guid("1419E037-DAA7-4870-B5D8-90CC247DB203")]
    public enum EST_ReqLineItemHistoryType
    {
        /// <summary>
        /// Nineteen history fields numbered 1 to 19 without gaps.
        /// </summary>
        staticentry_ReqLineItemHistoryType_Vendor = 1,
        staticentry_ReqLineItemHistoryType_Quantity = 2,
        staticentry_ReqLineItemHistoryType_UnitPrice = 3,
        staticentry_ReqLineItemHistoryType_ApprovalStatus = 4,
        staticentry_ReqLineItemHistoryType_LastAction = 5,
        staticentry_ReqLineItemHistoryType_LastActionBy = 6,
        staticentry_ReqLineItemHistoryType_Product = 7,
        staticentry_ReqLineItemHistoryType_Attention = 8,
        staticentry_ReqLineItemHistoryType_Buyer = 9,
        staticentry_ReqLineItemHistoryType_Department = 10,
        staticentry_ReqLineItemHistoryType_FOB = 11,
        staticentry_ReqLineItemHistoryType_ShipTo = 12,
        staticentry_ReqLineItemHistoryType_ShipVia = 13,
        staticentry_ReqLineItemHistoryType_Address = 14,
        staticentry_ReqLineItemHistoryType_ContactName = 15,
        staticentry_ReqLineItemHistoryType_Email = 16,
        staticentry_ReqLineItemHistoryType_Name = 17,
        staticentry_ReqLineItemHistoryType_PhoneNumber = 18,
        staticentry_ReqLineItemHistoryType_URL = 19,
    }
    
    /// <summary>NORLETEC.EST_RequisitionHistoryType Enumeration</summary>
    [Guid("87E5D1E4-16B0-4BF0-8205-935D492D97C2")]
    public enum EST_RequisitionHistoryType
    {
        /// <summary>
        /// Three history fields numbered 1 to 3. The value 0 is none of them.
        /// </summary>
        staticentry_RequisitionHistoryType_Owner = 1,
        staticentry_RequisitionHistoryType_RouteTo = 2,
        staticentry_RequisitionHistoryType_Status = 3,
    }
}
