/*
 * Defines integer enumerations for requisitions, posting reversals, 1098T printing, bill codes,
 * exports and student billing and accounts payable settings. Each enumeration carries a fixed
 * Guid, so COM type-library clients see the same identity wherever the assembly is registered. No
 * type here holds state or calls another. Code elsewhere compares these members, switches on them,
 * or casts raw integers to and from them. Most sets start at 1, so a default-initialized variable
 * holds 0 and matches no member unless the set names 0; a few sets use 0 or negative numbers
 * instead. None carries the Flags attribute, so members are alternatives, not bits to combine.
 */
namespace NORLETEC {
	using System;
	using System.Runtime.InteropServices;
	
	
	/// <summary>
	/// Enumeration type 'EST_RequisitionLIApprovalStatus'.
	/// </summary>
    /// <guid>{4ACFA95A-5A2B-4346-BE09-C088CC596071}</guid>
    [Guid("4ACFA95A-5A2B-4346-BE09-C088CC596071")]
    public enum EST_RequisitionLIApprovalStatus {
		/// <summary>
		/// Pending is 1, not 0, so a field of this type left at its default holds 0. Enum.IsDefined
		/// rejects that value and ToString renders it as "0". Because the values run 1 to 6 without
		/// a Flags attribute, OR-ing members yields another member or nothing: Pending (1) |
		/// Approved (2) gives 3, which reads back as Rejected.
		/// </summary>
		staticentry_RequisitionLIApprovalStatus_Pending = 1,
		staticentry_RequisitionLIApprovalStatus_Approved = 2,
		staticentry_RequisitionLIApprovalStatus_Rejected = 3,
		staticentry_RequisitionLIApprovalStatus_Closed = 4,
		staticentry_RequisitionLIApprovalStatus_Canceled = 5,
		/// <summary>
		/// Ordered (6) is the highest value. The compiler accepts casts from unlisted integers such
		/// as 7, so a switch over this type still needs a default arm for them.
		/// </summary>
		staticentry_RequisitionLIApprovalStatus_Ordered = 6,
	}
	
	
	/// <summary>
	/// Enumeration type 'EST_RequisitionStatus'.
	/// </summary>
    /// <guid>{E91D5C28-5978-4A36-BDBB-B12EFB138107}</guid>
    [Guid("E91D5C28-5978-4A36-BDBB-B12EFB138107")]
    public enum EST_RequisitionStatus {
		/// <summary>
		/// Numeric order here differs from the order the names might suggest. Open is 3, Closed is
		/// 4 and Approved is 5, so a comparison such as status &gt;= Open selects Closed and
		/// Approved along with Open.
		/// </summary>
		staticentry_RequisitionStatus_Shopping = 1,
		staticentry_RequisitionStatus_Entered = 2,
		staticentry_RequisitionStatus_Open = 3,
		staticentry_RequisitionStatus_Closed = 4,
		staticentry_RequisitionStatus_Approved = 5,
	}
	
	
	/// <summary>
	/// Enumeration type 'EST_RequisitionType'.
	/// </summary>
    /// <guid>{BBD5C9B9-6D8A-47FA-90B2-18083B22793A}</guid>
    [Guid("BBD5C9B9-6D8A-47FA-90B2-18083B22793A")]
    public enum EST_RequisitionType {
		/// <summary>
		/// Only two kinds are named. A cast from any other int, 0 included, still compiles and
		/// produces a value matching neither member.
		/// </summary>
		staticentry_RequisitionType_PORequest = 1,
		staticentry_RequisitionType_CheckRequest = 2,
	}
	
	
	/// <summary>
	/// Enumeration type 'EST_RequisitionViewType'.
	/// </summary>
    /// <guid>{7576D153-849F-4786-8B1C-63B2CE94DC97}</guid>
    [Guid("7576D153-849F-4786-8B1C-63B2CE94DC97")]
    public enum EST_RequisitionViewType {
		/// <summary>
		/// Only two choices exist. A test of the form "if SameDepartment, else All" sends any
		/// undefined number, such as 0, down the All branch; the opposite test sends it down the
		/// SameDepartment branch.
		/// </summary>
		staticentry_RequisitionViewType_All = 1,
		staticentry_RequisitionViewType_SameDepartment = 2,
	}
	
	
	/// <summary>
	/// Enumeration type 'EST_RestrictionUnit'.
	/// </summary>
    /// <guid>{A3768BB8-BF39-45F9-9566-740239F161BB}</guid>
    [Guid("A3768BB8-BF39-45F9-9566-740239F161BB")]
    public enum EST_RestrictionUnit {
		/// <summary>
		/// The three units take 1 to 3 in the order Period, Time, CycleDay. Each member is numbered
		/// explicitly, so reordering the lines changes no value.
		/// </summary>
		staticentry_RestrictionUnit_Period = 1,
		staticentry_RestrictionUnit_Time = 2,
		staticentry_RestrictionUnit_CycleDay = 3,
	}
	
	
	/// <summary>
	/// Enumeration type 'EST_ReverseOnDate'.
	/// </summary>
    /// <guid>{3B6311C2-FC43-11D4-9344-00C04F231689}</guid>
    [Guid("3B6311C2-FC43-11D4-9344-00C04F231689")]
    public enum EST_ReverseOnDate {
		/// <summary>
		/// Today (1), InvoicePostDate (2) and SpecificDate (3) are the only named choices. A
		/// default value of 0 matches none of them.
		/// </summary>
		staticentry_ReverseOnDate_Today = 1,
		staticentry_ReverseOnDate_InvoicePostDate = 2,
		staticentry_ReverseOnDate_SpecificDate = 3,
	}
	
	
	/// <summary>
	/// Enumeration type 'EST_ReversePostStatus'.
	/// </summary>
    /// <guid>{04DB2DD3-CF82-11D3-90B4-00C04F37AA48}</guid>
    [Guid("04DB2DD3-CF82-11D3-90B4-00C04F37AA48")]
    public enum EST_ReversePostStatus {
		/// <summary>
		/// These members drop the underscore after the staticentry prefix that neighbouring enums
		/// use, and callers must use the exact names. The values rise 1 to 3 from DoNotReverse
		/// through ToBeReversed to Reversed. A test such as status &gt;= ToBeReversed therefore
		/// selects both 2 and 3.
		/// </summary>
		staticentryReversePostStatusDoNotReverse = 1,
		staticentryReversePostStatusToBeReversed = 2,
		staticentryReversePostStatusReversed = 3,
	}
	
	
	/// <summary>
	/// Enumeration type 'EST_RoomAvailabilityOptions'.
	/// </summary>
    /// <guid>{CC495286-D89D-4CEB-9C26-3B5C61EE3362}</guid>
    [Guid("CC495286-D89D-4CEB-9C26-3B5C61EE3362")]
    public enum EST_RoomAvailabilityOptions {
		/// <summary>
		/// Always is 1 and Not is 2. A default-initialized value of 0 is neither.
		/// </summary>
		staticentry_RoomAvailabilityOption_Always = 1,
		staticentry_RoomAvailabilityOption_Not = 2,
	}
	
	
	/// <summary>
	/// Enumeration type 'EST_SB1098TCreditForDateType'.
	/// </summary>
    /// <guid>{CB532893-FCC3-4104-82D3-DA6E79AB038F}</guid>
    [Guid("CB532893-FCC3-4104-82D3-DA6E79AB038F")]
    public enum EST_SB1098TCreditForDateType {
		/// <summary>
		/// Unlike most of its neighbours, this set starts at 0. AllDates is therefore also the
		/// value of default(EST_SB1098TCreditForDateType) and of any field never assigned. Moving
		/// AllDates off 0 would change what unset values read as.
		/// </summary>
		staticentry_SB1098TCreditForDateType_AllDates = 0,
		staticentry_SB1098TCreditForDateType_SpecificDates = 1,
	}
	
	/// <summary>
	/// Enumeration type 'EST_SB1098TPrintStatus'.
	/// </summary>
    /// <guid>{249DF014-329F-46AA-A39C-403820E69EEB}</guid>
    [Guid("249DF014-329F-46AA-A39C-403820E69EEB")]
    public enum EST_SB1098TPrintStatus {
		
		/// <summary>
		/// The three print states take 1 to 3 with explicit numbers. Code holding the raw integer
		/// depends on these exact values, not on the order of the lines.
		/// </summary>
		staticentry_SB1098TPrintStatus_NotYetPrinted = 1,
		
		staticentry_SB1098TPrintStatus_Printed = 2,
		
		staticentry_SB1098TPrintStatus_Exclude = 3,
	}
	
	/// <summary>
	/// Enumeration type 'EST_SB1098TReportingMethod'.
	/// </summary>
    /// <guid>{7908DF88-F9D7-4A75-9970-BAC04B130856}</guid>
    [Guid("7908DF88-F9D7-4A75-9970-BAC04B130856")]
    public enum EST_SB1098TReportingMethod {
		
		/// <summary>
		/// AmountBilled is 1 and PaymentsReceived is 2. No member is 0.
		/// </summary>
		staticentry_SB1098TReportingMethod_AmountBilled = 1,
		
		staticentry_SB1098TReportingMethod_PaymentsReceived = 2,
	}
	
	/// <summary>
	/// Enumeration type 'EST_SB1098TStudentConsiderations'.
	/// </summary>
    /// <guid>{ADED0B46-2E66-40B1-B0C5-E8386214908A}</guid>
    [Guid("ADED0B46-2E66-40B1-B0C5-E8386214908A")]
    public enum EST_SB1098TStudentConsiderations {
		
		/// <summary>
		/// The order is DesignatedStudents (1), AllStudents (2), NoStudents (3), so the numbers do
		/// not rise or fall with the breadth of the selection. Comparisons should name members
		/// rather than use ranges.
		/// </summary>
		staticentry_SB1098TConsideration_DesignatedStudents = 1,
		
		staticentry_SB1098TConsideration_AllStudents = 2,
		
		staticentry_SB1098TConsideration_NoStudents = 3,
	}
	
	/// <summary>
	/// Enumeration type 'EST_SB1098TType'.
	/// </summary>
    /// <guid>{40C225DB-AF2E-44A5-9C65-562C417A36FE}</guid>
    [Guid("40C225DB-AF2E-44A5-9C65-562C417A36FE")]
    public enum EST_SB1098TType {
		
		/// <summary>
		/// Four types are numbered 1 to 4. A cast of 0 or 5 yields an undefined value that
		/// Enum.IsDefined reports as false.
		/// </summary>
		staticentry_SB1098TType_QualifiedTuitionAndExpenses = 1,
		
		staticentry_SB1098TType_Loans = 2,
		
		staticentry_SB1098TType_ScholarshipsGrants = 3,
		
		staticentry_SB1098TType_InsurerReimbursement = 4,
	}
	
	/// <summary>
	/// Enumeration type 'EST_SB7BillCodeActions'.
	/// </summary>
    /// <guid>{19276F7E-59EE-43EC-B404-3FFEE8C5EC1C}</guid>
    [Guid("19276F7E-59EE-43EC-B404-3FFEE8C5EC1C")]
    public enum EST_SB7BillCodeActions {
		
		/// <summary>
		/// Add, Copy and Delete take 1 to 3. Without a Flags attribute, Add (1) | Copy (2) gives 3,
		/// which reads as Delete, so actions cannot be combined by OR.
		/// </summary>
		staticentry_SB7AddBillCodes = 1,
		
		staticentry_SB7CopyBillCodes = 2,
		
		staticentry_SB7DeleteBillCodes = 3,
	}
	
	/// <summary>
	/// Enumeration type 'EST_SB7FAExportCreditTypes'.
	/// </summary>
    /// <guid>{B1D8868A-CF30-4EFB-A242-9B6FF158AE43}</guid>
    [Guid("B1D8868A-CF30-4EFB-A242-9B6FF158AE43")]
    public enum EST_SB7FAExportCreditTypes {
		
		/// <summary>
		/// Blank sits at 0, so a default value of this type reads as Blank. Session, YTD and
		/// Cumulative occupy 1 to 3.
		/// </summary>
		staticlocalentry_SB7FAExportCreditTypes_Blank = 0,
		
		staticlocalentry_SB7FAExportCreditTypes_Session = 1,
		
		staticlocalentry_SB7FAExportCreditTypes_YTD = 2,
		
		staticlocalentry_SB7FAExportCreditTypes_Cumulative = 3,
	}
	
	/// <summary>
	/// Enumeration type 'EST_SB7FAExportFieldChoices'.
	/// </summary>
    /// <guid>{E8F7490F-08F5-441B-A967-24B3FE3DC909}</guid>
    [Guid("E8F7490F-08F5-441B-A967-24B3FE3DC909")]
    public enum EST_SB7FAExportFieldChoices {
		
		/// <summary>
		/// Values 1 to 5 carry the SBFAExportFieldCat prefix, and 6 to 54 carry the
		/// SB7FAExportFieldChoices prefix, so one enum holds both groups. Code can tell the groups
		/// apart only by name or by range; for example, value &lt;= 5 selects the first group.
		/// </summary>
		staticlocalentry_SBFAExportFieldCat_BioInfo = 1,
		
		staticlocalentry_SBFAExportFieldCat_Contact = 2,
		
		staticlocalentry_SBFAExportFieldCat_Enrollment = 3,
		
		staticlocalentry_SBFAExportFieldCat_PriorEdu = 4,
		
		staticlocalentry_SBFAExportFieldCat_Academic = 5,
		
		/// <summary>
		/// Every member from here on carries an explicit number, so a new member must take an
		/// unused value such as 55. Reusing a number would make two names compare equal, and
		/// ToString would return only one of them.
		/// </summary>
		staticlocalentry_SB7FAExportFieldChoices_ApplicantStudentID = 6,
		
		staticlocalentry_SB7FAExportFieldChoices_LastName = 7,
		
		staticlocalentry_SB7FAExportFieldChoices_FirstName = 8,
		
		staticlocalentry_SB7FAExportFieldChoices_MiddleName = 9,
		
		staticlocalentry_SB7FAExportFieldChoices_BirthDate = 10,
		
		staticlocalentry_SB7FAExportFieldChoices_Gender = 11,
		
		staticlocalentry_SB7FAExportFieldChoices_CountryCitizenship = 12,
		
		staticlocalentry_SB7FAExportFieldChoices_USCitizen = 13,
		
		/// <summary>
		/// Many fields are followed directly by a qualifier member with a _Type, _NumberType or
		/// _Status suffix. For example, PrimaryAddress is 14 and PrimaryAddress_Type is 15, so the
		/// qualifier is one above its base field.
		/// </summary>
		staticlocalentry_SB7FAExportFieldChoices_PrimaryAddress = 14,
		
		staticlocalentry_SB7FAExportFieldChoices_PrimaryAddress_Type = 15,
		
		staticlocalentry_SB7FAExportFieldChoices_SecondaryAddress = 16,
		
		staticlocalentry_SB7FAExportFieldChoices_SecondaryAddress_Type = 17,
		
		staticlocalentry_SB7FAExportFieldChoices_CellPhone = 18,
		
		staticlocalentry_SB7FAExportFieldChoices_CellPhone_NumberType = 19,
		
		staticlocalentry_SB7FAExportFieldChoices_PrimaryEmail = 20,
		
		staticlocalentry_SB7FAExportFieldChoices_PrimaryEmail_Type = 21,
		
		staticlocalentry_SB7FAExportFieldChoices_SecondaryEmail = 22,
		
		staticlocalentry_SB7FAExportFieldChoices_SecondaryEmail_Type = 23,
		
		staticlocalentry_SB7FAExportFieldChoices_CurrentStatus = 24,
		
		staticlocalentry_SB7FAExportFieldChoices_Classification = 25,
		
		staticlocalentry_SB7FAExportFieldChoices_YearInSchool = 26,
		
		staticlocalentry_SB7FAExportFieldChoices_ExpectedGradDate = 27,
		
		staticlocalentry_SB7FAExportFieldChoices_DateEnrolled = 28,
		
		staticlocalentry_SB7FAExportFieldChoices_DateWithdrawn = 29,
		
		/// <summary>
		/// DateWithdrawn_Status (30) follows DateWithdrawn (29) in the same base-plus-one pattern,
		/// though its suffix differs from the _Type members around it.
		/// </summary>
		staticlocalentry_SB7FAExportFieldChoices_DateWithdrawn_Status = 30,
		
		staticlocalentry_SB7FAExportFieldChoices_HSGPA = 31,
		
		staticlocalentry_SB7FAExportFieldChoices_NewSATScore = 32,
		
		staticlocalentry_SB7FAExportFieldChoices_NewSATScore_Type = 33,
		
		staticlocalentry_SB7FAExportFieldChoices_OldSATScore = 34,
		
		staticlocalentry_SB7FAExportFieldChoices_OldSATScore_Type = 35,
		
		staticlocalentry_SB7FAExportFieldChoices_ACTScore = 36,
		
		staticlocalentry_SB7FAExportFieldChoices_ACTScore_Type = 37,
		
		staticlocalentry_SB7FAExportFieldChoices_GPA = 38,
		
		/// <summary>
		/// GPA (38) is followed by three qualifiers at 39 to 41: MarkingColumn_Type, GPA_Type and
		/// Calculation_Type. OtherGPA (42) repeats the same three at 43 to 45, so each qualifier
		/// sits at the same offset from its base in both groups, for example +3 for the calculation
		/// type.
		/// </summary>
		staticlocalentry_SB7FAExportFieldChoices_GPA_MarkingColumn_Type = 39,
		
		staticlocalentry_SB7FAExportFieldChoices_GPA_Type = 40,
		
		staticlocalentry_SB7FAExportFieldChoices_GPA_Calculation_Type = 41,
		
		staticlocalentry_SB7FAExportFieldChoices_OtherGPA = 42,
		
		staticlocalentry_SB7FAExportFieldChoices_OtherGPA_MarkingColumn_Type = 43,
		
		staticlocalentry_SB7FAExportFieldChoices_OtherGPA_Type = 44,
		
		staticlocalentry_SB7FAExportFieldChoices_OtherGPA_Calculation_Type = 45,
		
		/// <summary>
		/// The three credit fields take 46 to 48, while EST_SB7FAExportCreditTypes numbers Session,
		/// YTD and Cumulative 1 to 3. A cast between the two types does not line up:
		/// CreditThisSession (46) cast to the credit-type enum is undefined.
		/// </summary>
		staticlocalentry_SB7FAExportFieldChoices_CreditThisSession = 46,
		
		staticlocalentry_SB7FAExportFieldChoices_CreditYtoD = 47,
		
		staticlocalentry_SB7FAExportFieldChoices_CreditCumulative = 48,
		
		staticlocalentry_SB7FAExportFieldChoices_CreditCumulative_Type = 49,
		
		staticlocalentry_SB7FAExportFieldChoices_IncompleteMajor = 50,
		
		staticlocalentry_SB7FAExportFieldChoices_IncompleteMajorGPA = 51,
		
		staticlocalentry_SB7FAExportFieldChoices_AcademicYears = 52,
		
		staticlocalentry_SB7FAExportFieldChoices_AcademicYears_Type = 53,
		
		/// <summary>
		/// AwardYearToken (54) is the highest value in this enum.
		/// </summary>
		staticlocalentry_SB7FAExportFieldChoices_AwardYearToken = 54,
	}
	
	/// <summary>
	/// Enumeration type 'EST_SB7FAExportPFAIDAttributes'.
	/// </summary>
    /// <guid>{39FF059D-4528-4A9F-9E8E-793D95B84A71}</guid>
    [Guid("39FF059D-4528-4A9F-9E8E-793D95B84A71")]
    public enum EST_SB7FAExportPFAIDAttributes {
		
		/// <summary>
		/// Blank is 0 here too, so an unassigned value reads as Blank. The eight attributes take 1
		/// to 8.
		/// </summary>
		staticlocalentry_SB7FAExportPFAIDAttributes_Blank = 0,
		
		staticlocalentry_SB7FAExportPFAIDAttributes_StateLegalResidence = 1,
		
		staticlocalentry_SB7FAExportPFAIDAttributes_Residency = 2,
		
		staticlocalentry_SB7FAExportPFAIDAttributes_SecondBachelorDegree = 3,
		
		staticlocalentry_SB7FAExportPFAIDAttributes_VeteranStatus = 4,
		
		staticlocalentry_SB7FAExportPFAIDAttributes_TransferStudent = 5,
		
		staticlocalentry_SB7FAExportPFAIDAttributes_SatAcadProgress = 6,
		
		staticlocalentry_SB7FAExportPFAIDAttributes_EntranceInterviewDate = 7,
		
		staticlocalentry_SB7FAExportPFAIDAttributes_ExitInterviewDate = 8,
	}
	
	/// <summary>
	/// Enumeration type 'EST_SB7JournalRefType'.
	/// </summary>
    /// <guid>{C76B1AC3-353E-45F9-997C-50BB915FC27F}</guid>
    [Guid("C76B1AC3-353E-45F9-997C-50BB915FC27F")]
    public enum EST_SB7JournalRefType {
		
		/// <summary>
		/// Charge through Refund (1 to 6) have the same names and numbers as in
		/// EST_SB7StatementRefType, but the later members differ. Casting AdvancedDeposit (7) to
		/// the statement type yields Invoice, because the statement type places AdvancedDeposit at
		/// 10.
		/// </summary>
		staticentry_SB7JournalRefType_Charge = 1,
		
		staticentry_SB7JournalRefType_Credit = 2,
		
		staticentry_SB7JournalRefType_InvoiceLineItem = 3,
		
		staticentry_SB7JournalRefType_ReturnLineItem = 4,
		
		staticentry_SB7JournalRefType_Payment = 5,
		
		staticentry_SB7JournalRefType_Refund = 6,
		
		/// <summary>
		/// TypeLibVar(64) sets the hidden flag on this member in the exported type library, so
		/// type-library browsers do not list it. The member still exists, and C# callers use it as
		/// usual.
		/// </summary>
		[TypeLibVar(64)]
		staticentry_SB7JournalRefType_AdvancedDeposit = 7,
		
		/// <summary>
		/// Application (8) is the last value. Cast to EST_SB7StatementRefType it becomes Return,
		/// which shows again that the two reference types agree only for 1 to 6.
		/// </summary>
		staticentry_SB7JournalRefType_Application = 8,
	}
	
	/// <summary>
	/// Enumeration type 'EST_SB7StatementRefType'.
	/// </summary>
    /// <guid>{A9C2ED2A-F54D-4FEA-9A8A-7099F7848B38}</guid>
    [Guid("A9C2ED2A-F54D-4FEA-9A8A-7099F7848B38")]
    public enum EST_SB7StatementRefType {
		
		/// <summary>
		/// Charge through Refund keep the numbers 1 to 6 shared with EST_SB7JournalRefType. Invoice
		/// and Return then take 7 and 8.
		/// </summary>
		staticentry_SB7StatementRefType_Charge = 1,
		
		staticentry_SB7StatementRefType_Credit = 2,
		
		staticentry_SB7StatementRefType_InvoiceLineItem = 3,
		
		staticentry_SB7StatementRefType_ReturnLineItem = 4,
		
		staticentry_SB7StatementRefType_Payment = 5,
		
		staticentry_SB7StatementRefType_Refund = 6,
		
		staticentry_SB7StatementRefType_Invoice = 7,
		
		staticentry_SB7StatementRefType_Return = 8,
		
		staticentry_SB7StatementRefType_EFTPayment = 9,
		
		staticentry_SB7StatementRefType_AdvancedDeposit = 10,
		
		/// <summary>
		/// The same TypeLibVar(64) hidden flag applies to FinAid as to the journal enum's
		/// AdvancedDeposit. FinAid (11) remains an ordinary member in C#.
		/// </summary>
		[TypeLibVar(64)]
		staticentry_SB7StatementRefType_FinAid = 11,
		
		staticentry_SB7StatementRefType_EFTMessage = 12,
		
		/// <summary>
		/// The jump from 12 to 101 leaves 13 to 100 unnamed; casts of those numbers compile but
		/// produce undefined values. UngeneratedFinAid (101) and UngeneratedAdvDep (102) sit apart
		/// from FinAid (11) and AdvancedDeposit (10), so value &gt; 100 separates the two
		/// ungenerated members from all the others.
		/// </summary>
		staticentry_SB7StatementRefType_UngeneratedFinAid = 101,
		
		staticentry_SB7StatementRefType_UngeneratedAdvDep = 102,
	}
	
	/// <summary>
	/// Enumeration type 'EST_SBBIDateDistributionParentType'.
	/// </summary>
    /// <guid>{A63C0D36-8765-4BC3-87D8-C2E3578C896D}</guid>
    [Guid("A63C0D36-8765-4BC3-87D8-C2E3578C896D")]
    public enum EST_SBBIDateDistributionParentType {
		
		/// <summary>
		/// BillingItems is 1 and GradeAmounts is 2. No member is 0.
		/// </summary>
		staticentry_SBBIDateDistributionParentType_BillingItems = 1,
		
		staticentry_SBBIDateDistributionParentType_GradeAmounts = 2,
	}
	
	/// <summary>
	/// Enumeration type 'EST_SBBILLINGITEMDISTRIBUTIONMETHOD'.
	/// </summary>
    /// <guid>{D2C1C076-2688-41F2-B04E-C59C5C8B0794}</guid>
    [Guid("D2C1C076-2688-41F2-B04E-C59C5C8B0794")]
    public enum EST_SBBILLINGITEMDISTRIBUTIONMETHOD {
		
		/// <summary>
		/// AlwaysUseDefinedDistribution is 1 and UseMaskedAccount is 2. Any other number is
		/// undefined.
		/// </summary>
		staticentry_SBBillingItemDistributionMethod_AlwaysUseDefinedDistribution = 1,
		
		staticentry_SBBillingItemDistributionMethod_UseMaskedAccount = 2,
	}
	
	/// <summary>
	/// Enumeration type 'EST_SBBaseChargeOn'.
	/// </summary>
    /// <guid>{BCECE24E-3058-435C-BD2F-041DBC2FF392}</guid>
    [Guid("BCECE24E-3058-435C-BD2F-041DBC2FF392")]
    public enum EST_SBBaseChargeOn {
		
		/// <summary>
		/// BillingItemAmount (1) and PaymentPlanPercentage (2) are the two bases. A default value
		/// of 0 is neither.
		/// </summary>
		staticentry_SBBaseChargeOn_BillingItemAmount = 1,
		
		staticentry_SBBaseChargeOn_PaymentPlanPercentage = 2,
	}
	
	/// <summary>
	/// Enumeration type 'EST_SBBillCodeBillingCycleType'.
	/// </summary>
    /// <guid>{A01742AA-9B8B-4ED8-BD6C-1491BF2D34EC}</guid>
    [Guid("A01742AA-9B8B-4ED8-BD6C-1491BF2D34EC")]
    public enum EST_SBBillCodeBillingCycleType {
		
		/// <summary>
		/// Both members are negative, -1 and -2, and no member is 0, so the default value of this
		/// type matches neither. Positive integers cast to this type are also undefined.
		/// </summary>
		staticlocalentry_SBBillCodeBillingCycleType_SpecificBillingCycle = -1,
		
		staticlocalentry_SBBillCodeBillingCycleType_SpecificDates = -2,
	}
	
	/// <summary>
	/// Enumeration type 'EST_SBBillingStatusType'.
	/// </summary>
    /// <guid>{5050EBD7-17FA-45F7-B015-F95B37714342}</guid>
    [Guid("5050EBD7-17FA-45F7-B015-F95B37714342")]
    public enum EST_SBBillingStatusType {
		
		/// <summary>
		/// Active, Inactive and OnHold take 1 to 3. Without Flags, Active (1) | Inactive (2) gives
		/// 3, which reads as OnHold.
		/// </summary>
		staticentry_SBBillingStatusType_Active = 1,
		
		staticentry_SBBillingStatusType_Inactive = 2,
		
		staticentry_SBBillingStatusType_OnHold = 3,
	}
	
	/// <summary>
	/// Enumeration type 'EST_SBConvertOption'.
	/// </summary>
    /// <guid>{E8B1AA1F-5B42-48C1-8021-9F4C9687D53F}</guid>
    [Guid("E8B1AA1F-5B42-48C1-8021-9F4C9687D53F")]
    public enum EST_SBConvertOption {
		
		/// <summary>
		/// Full is 1, RecordsOnly 2 and ConfigOnly 3. Full is a separate value, not the OR of the
		/// other two, which would give 3, ConfigOnly.
		/// </summary>
		staticentry_SBConvertOption_Full = 1,
		
		staticentry_SBConvertOption_RecordsOnly = 2,
		
		staticentry_SBConvertOption_ConfigOnly = 3,
	}
	
	/// <summary>
	/// Enumeration type 'EST_SBCreditBy'.
	/// </summary>
    /// <guid>{BF31B0B3-2E15-4CF9-BAC2-A5CB88D84A0D}</guid>
    [Guid("BF31B0B3-2E15-4CF9-BAC2-A5CB88D84A0D")]
    public enum EST_SBCreditBy {
		
		/// <summary>
		/// Percentage is 1, ProratingDaily 2 and ProratingWeekly 3. The two prorating choices are
		/// adjacent, so value &gt;= 2 selects both.
		/// </summary>
		staticentry_SBCreditBy_Percentage = 1,
		
		staticentry_SBCreditBy_ProratingDaily = 2,
		
		staticentry_SBCreditBy_ProratingWeekly = 3,
	}
	
	/// <summary>
	/// Enumeration type 'EST_SBCreditTypes'.
	/// </summary>
    /// <guid>{007B55E8-ED1F-4CDE-A3ED-90364594E3FA}</guid>
    [Guid("007B55E8-ED1F-4CDE-A3ED-90364594E3FA")]
    public enum EST_SBCreditTypes {
		
		/// <summary>
		/// Payment is 1 and Credit is 2. No member is 0.
		/// </summary>
		staticentry_SBCreditTypes_Payment = 1,
		
		staticentry_SBCreditTypes_Credit = 2,
	}
	
	/// <summary>
	/// Enumeration type 'EST_SBDateDescription'.
	/// </summary>
    /// <guid>{B4764E20-F784-48F4-9572-DA1A61CED5EA}</guid>
    [Guid("B4764E20-F784-48F4-9572-DA1A61CED5EA")]
    public enum EST_SBDateDescription {
		
		/// <summary>
		/// Like EST_SBBillCodeBillingCycleType, this set is negative, and -1 and -2 appear in both
		/// with different names. Casting through int changes meaning: SpecificBillingCycle (-1) in
		/// the bill code type becomes AnyDate here, because this type places SpecificBillingCycle
		/// at -3.
		/// </summary>
		staticentry_SBDateDescription_AnyDate = -1,
		
		staticentry_SBDateDescription_Range = -2,
		
		staticentry_SBDateDescription_SpecificBillingCycle = -3,
	}
	
	/// <summary>
	/// Enumeration type 'EST_SBDeferredPlanType'.
	/// </summary>
    /// <guid>{4B953DD6-FB50-42A2-BFB9-7D13EC752946}</guid>
    [Guid("4B953DD6-FB50-42A2-BFB9-7D13EC752946")]
    public enum EST_SBDeferredPlanType {
		
		/// <summary>
		/// CurrentStudent is 1 and NonreturningStudent is 2. No member is 0.
		/// </summary>
		staticentry_SBDeferredPlanType_CurrentStudent = 1,
		
		staticentry_SBDeferredPlanType_NonreturningStudent = 2,
	}
	
	/// <summary>
	/// Enumeration type 'EST_SBDeleteTypes'.
	/// </summary>
    /// <guid>{3DB5146F-01EA-4C09-8E3A-FC57020F9ADF}</guid>
    [Guid("3DB5146F-01EA-4C09-8E3A-FC57020F9ADF")]
    public enum EST_SBDeleteTypes {
		
		/// <summary>
		/// Seven delete types take 1 to 7. Without Flags, OR-ing them yields another single member
		/// or an undefined value, never a set.
		/// </summary>
		staticentry_SBDeleteTypes_FinancialAidAndGeneratedCredits = 1,
		
		staticentry_SBDeleteTypes_Credits = 2,
		
		staticentry_SBDeleteTypes_Charges = 3,
		
		staticentry_SBDeleteTypes_Invoices = 4,
		
		staticentry_SBDeleteTypes_AdvanceDepositsAndGeneratedCredits = 5,
		
		staticentry_SBDeleteTypes_Payments = 6,
		
		staticentry_SBDeleteTypes_BillingSchedules = 7,
	}
	
	/// <summary>
	/// Enumeration type 'EST_SBDueDateType'.
	/// </summary>
    /// <guid>{D4CA2679-9520-4387-BECD-835A7D83F7DE}</guid>
    [Guid("D4CA2679-9520-4387-BECD-835A7D83F7DE")]
    public enum EST_SBDueDateType {
		
		/// <summary>
		/// DefaultDate is 1, not 0, so an unassigned value is neither default nor specific.
		/// </summary>
		staticentry_SBDueDateType_DefaultDate = 1,
		
		staticentry_SBDueDateType_SpecificDate = 2,
	}
	
	/// <summary>
	/// Enumeration type 'EST_SBExportTypes'.
	/// </summary>
    /// <guid>{98466A57-1DD8-48B9-927C-E5D277B7AE9B}</guid>
    [Guid("98466A57-1DD8-48B9-927C-E5D277B7AE9B")]
    public enum EST_SBExportTypes {
		
		/// <summary>
		/// Thirteen export types take 1 to 13 with no gaps. A cast of 14 or 0 is undefined.
		/// </summary>
		staticentry_SBExportTypes_AdvanceDeposit = 1,
		
		staticentry_SBExportTypes_BillingSchedule = 2,
		
		staticentry_SBExportTypes_Charge = 3,
		
		staticentry_SBExportTypes_Credit = 4,
		
		staticentry_SBExportTypes_Deposit = 5,
		
		staticentry_SBExportTypes_FinancialAid = 6,
		
		staticentry_SBExportTypes_Payment = 7,
		
		staticentry_SBExportTypes_BillingItem = 8,
		
		staticentry_SBExportTypes_Refund = 9,
		
		staticentry_SBExportTypes_Student = 10,
		
		staticentry_SBExportTypes_Individual = 11,
		
		staticentry_SBExportTypes_Organization = 12,
		
		staticentry_SBExportTypes_Transaction = 13,
	}
	
	/// <summary>
	/// Enumeration type 'EST_SBFinAidExportProduct'.
	/// </summary>
    /// <guid>{E0882801-3846-48F2-A78E-68DD41BB007F}</guid>
    [Guid("E0882801-3846-48F2-A78E-68DD41BB007F")]
    public enum EST_SBFinAidExportProduct {
		
		/// <summary>
		/// Only one product is named, at 1. Any other number cast to this type, including the
		/// default 0, is undefined.
		/// </summary>
		staticlocalentry_SBFinAidExportProduct_PowerFaid = 1,
	}
	
	/// <summary>
	/// Enumeration type 'EST_SBFinAidExportSessionSelection'.
	/// </summary>
    /// <guid>{A577FE50-540F-45DD-8727-762F5579D567}</guid>
    [Guid("A577FE50-540F-45DD-8727-762F5579D567")]
    public enum EST_SBFinAidExportSessionSelection {
		
		/// <summary>
		/// All is -1 and UseDBValue is 0, so a default-initialized value reads as UseDBValue rather
		/// than All.
		/// </summary>
		staticlocalentry_SBFinAidExportSessionSelection_All = -1,
		
		staticlocalentry_SBFinAidExportSessionSelection_UseDBValue = 0,
	}
	
	/// <summary>
	/// Enumeration type 'EST_SBFinancialAidType'.
	/// </summary>
    /// <guid>{9E4496F7-F0C0-490E-8061-AEE724C6C232}</guid>
    [Guid("9E4496F7-F0C0-490E-8061-AEE724C6C232")]
    public enum EST_SBFinancialAidType {
		
		/// <summary>
		/// EntireBalance is 1 and FirstPayment is 2. No member is 0.
		/// </summary>
		staticentry_SBFinancialAidType_EntireBalance = 1,
		
		staticentry_SBFinancialAidType_FirstPayment = 2,
	}
	
	/// <summary>
	/// Enumeration type 'EST_SBGenerateTransactionDateDefaults'.
	/// </summary>
    /// <guid>{0E430CA8-F6D1-4378-B816-F38758B6BAA6}</guid>
    [Guid("0E430CA8-F6D1-4378-B816-F38758B6BAA6")]
    public enum EST_SBGenerateTransactionDateDefaults {
		
		/// <summary>
		/// The three date defaults take 1 to 3. A default value of 0 matches none of them.
		/// </summary>
		staticentry_SBGenerateTransactionDateDefaults_BasedOnTransactionDate = 1,
		
		staticentry_SBGenerateTransactionDateDefaults_SpecificDate = 2,
		
		staticentry_SBGenerateTransactionDateDefaults_LastDateOfGLFiscalPeriod = 3,
	}
	
	/// <summary>
	/// Enumeration type 'EST_SBGenerateTransactionFor'.
	/// </summary>
    /// <guid>{563A10A2-ACA7-4CE0-A0EF-6B1ADD803F09}</guid>
    [Guid("563A10A2-ACA7-4CE0-A0EF-6B1ADD803F09")]
    public enum EST_SBGenerateTransactionFor {
		
		/// <summary>
		/// AllRecords is 1 and NoRecords is 2. Neither name sits at 0, so an unassigned value is
		/// undefined rather than either choice.
		/// </summary>
		staticentry_SBGenerateTransactionFor_AllRecords = 1,
		
		staticentry_SBGenerateTransactionFor_NoRecords = 2,
	}
	
	/// <summary>
	/// Enumeration type 'EST_SBGenerateTypes'.
	/// </summary>
    /// <guid>{A27116C0-B406-4F76-9E3A-3EF9CDE00A1A}</guid>
    [Guid("A27116C0-B406-4F76-9E3A-3EF9CDE00A1A")]
    public enum EST_SBGenerateTypes {
		
		/// <summary>
		/// The name of member 1 covers what members 2 and 3 name separately, yet it is its own
		/// number. Without a Flags attribute, 2 | 3 gives 3, not 1, so the combined choice has to
		/// be selected by its own member.
		/// </summary>
		staticentry_SBGenerateTypes_AutoBillingSchedulesAndScheduledChargesCredits = 1,
		
		staticentry_SBGenerateTypes_AutomaticBillingSchedules = 2,
		
		staticentry_SBGenerateTypes_ScheduledChargesCredits = 3,
		
		staticentry_SBGenerateTypes_TRPSchedulesAndCharges = 4,
		
		staticentry_SBGenerateTypes_DeterminationReversalScheduleTransactons = 5,
	}
	
	/// <summary>
	/// Enumeration type 'EST_SBGenerationStatus'.
	/// </summary>
    /// <guid>{10673E02-AAE7-45A0-98CF-F3AD15F3B6E9}</guid>
    [Guid("10673E02-AAE7-45A0-98CF-F3AD15F3B6E9")]
    public enum EST_SBGenerationStatus {
		
		/// <summary>
		/// UnGenerated, PartiallyGenerated and FullyGenerated rise 1 to 3. A test such as status
		/// &lt; FullyGenerated therefore selects both of the other states.
		/// </summary>
		staticentry_SBGenerationStatus_UnGenerated = 1,
		
		staticentry_SBGenerationStatus_PartiallyGenerated = 2,
		
		staticentry_SBGenerationStatus_FullyGenerated = 3,
	}
	
	/// <summary>
	/// Enumeration type 'EST_SBInvoiceTransactionTypes'.
	/// </summary>
    /// <guid>{D9E91530-20DB-4232-A5F0-6C6B4BA82347}</guid>
    [Guid("D9E91530-20DB-4232-A5F0-6C6B4BA82347")]
    public enum EST_SBInvoiceTransactionTypes {
		
		/// <summary>
		/// Invoice is 1 and Return is 2. No member is 0.
		/// </summary>
		staticentry_SBInvoiceTransactionType_Invoice = 1,
		
		staticentry_SBInvoiceTransactionType_Return = 2,
	}
	
	/// <summary>
	/// Enumeration type 'EST_SBPaymentAllowInactive'.
	/// </summary>
    /// <guid>{63CA0D1C-25A7-42E0-8FE3-228E870FC8A5}</guid>
    [Guid("63CA0D1C-25A7-42E0-8FE3-228E870FC8A5")]
    public enum EST_SBPaymentAllowInactive {
		
		/// <summary>
		/// Always, Never and Ask take 1 to 3, the same names and numbers as
		/// EST_SBPaymentCheckDateOption. A cast between the two types through int therefore keeps
		/// the meaning, for example Ask 3 to Ask 3.
		/// </summary>
		staticentry_SBPaymentAllowInactive_Always = 1,
		
		staticentry_SBPaymentAllowInactive_Never = 2,
		
		staticentry_SBPaymentAllowInactive_Ask = 3,
	}
	
	/// <summary>
	/// Enumeration type 'EST_SBPaymentBillType'.
	/// </summary>
    /// <guid>{B6E1C087-62C4-45E1-B0DA-A3FDE178FB13}</guid>
    [Guid("B6E1C087-62C4-45E1-B0DA-A3FDE178FB13")]
    public enum EST_SBPaymentBillType {
		
		staticentry_SBPaymentBillType_StudentPayment = 1,
		
		staticentry_SBPaymentBillType_ThirdParty = 2,
	}
	
	/// <summary>
	/// Enumeration type 'EST_SBPaymentCheckDateOption'.
	/// </summary>
    /// <guid>{D350EEFC-B2E5-40AE-B417-10E9D71E65C0}</guid>
    [Guid("D350EEFC-B2E5-40AE-B417-10E9D71E65C0")]
    public enum EST_SBPaymentCheckDateOption {
		
		/// <summary>
		/// These numbers match EST_SBPaymentAllowInactive member for member, as described there.
		/// </summary>
		staticentry_SBPaymentCheckDateOption_Always = 1,
		
		staticentry_SBPaymentCheckDateOption_Never = 2,
		
		staticentry_SBPaymentCheckDateOption_Ask = 3,
	}
	
	/// <summary>
	/// Enumeration type 'EST_SBPaymentShowBalancesAsOf'.
	/// </summary>
    /// <guid>{DE2E527D-F034-4EF7-A6AB-DE8700B1E1B3}</guid>
    [Guid("DE2E527D-F034-4EF7-A6AB-DE8700B1E1B3")]
    public enum EST_SBPaymentShowBalancesAsOf {
		
		/// <summary>
		/// Today is 1 and LastStatementDate is 2. No member is 0.
		/// </summary>
		staticentry_SBPaymentShowBalancesAsOf_Today = 1,
		
		staticentry_SBPaymentShowBalancesAsOf_LastStatementDate = 2,
	}
	
	/// <summary>
	/// Enumeration type 'EST_SBPaymentShowBalancesMethod'.
	/// </summary>
    /// <guid>{FA29071E-D48F-489C-B8A2-DB7A17DA6BBE}</guid>
    [Guid("FA29071E-D48F-489C-B8A2-DB7A17DA6BBE")]
    public enum EST_SBPaymentShowBalancesMethod {
		
		/// <summary>
		/// Entire is 1 and PerPayer is 2. A default value of 0 is neither.
		/// </summary>
		staticentry_SBPaymentShowBalancesMethod_Entire = 1,
		
		staticentry_SBPaymentShowBalancesMethod_PerPayer = 2,
	}
	
	/// <summary>
	/// Enumeration type 'EST_SBPostDateType'.
	/// </summary>
    /// <guid>{732B95DF-06AE-4EFA-A027-EAE4E364FEE6}</guid>
    [Guid("732B95DF-06AE-4EFA-A027-EAE4E364FEE6")]
    public enum EST_SBPostDateType {
		
		/// <summary>
		/// Blank is 5 here, not 0, so unlike the export enums with a Blank member, a default value
		/// of this type is not Blank and matches no member.
		/// </summary>
		staticentry_SBPostDateType_ChargeDate = 1,
		
		staticentry_SBPostDateType_Today = 2,
		
		staticentry_SBPostDateType_LastDayGLFiscalPeriod = 3,
		
		staticentry_SBPostDateType_SpecificDate = 4,
		
		staticentry_SBPostDateType_Blank = 5,
	}
	
	/// <summary>
	/// Enumeration type 'EST_SBPrivateRoomType'.
	/// </summary>
    /// <guid>{03EF29FF-7D83-4F27-9ABA-B8D1513060B1}</guid>
    [Guid("03EF29FF-7D83-4F27-9ABA-B8D1513060B1")]
    public enum EST_SBPrivateRoomType {
		
		/// <summary>
		/// Yes is 2 and No is 3, not 1 and 0. The value 1 is IgnorePrivateRoom, so reading the
		/// number as a boolean would treat ignore as true.
		/// </summary>
		staticentry_SBPrivateRoomType_IgnorePrivateRoom = 1,
		
		staticentry_SBPrivateRoomType_Yes = 2,
		
		staticentry_SBPrivateRoomType_No = 3,
	}
	
	/// <summary>
	/// Enumeration type 'EST_SBREVERSEOVERLOADFEEMETHOD'.
	/// </summary>
    /// <guid>{C2B30134-694C-4161-A4C3-E59D10613344}</guid>
    [Guid("C2B30134-694C-4161-A4C3-E59D10613344")]
    public enum EST_SBREVERSEOVERLOADFEEMETHOD {
		
		/// <summary>
		/// TheScheduleAbove is 1 and TheDateAndTimeSpecified is 2. No member is 0.
		/// </summary>
		staticentry_SBReverseOverloadFeeMethod_TheScheduleAbove = 1,
		
		staticentry_SBReverseOverloadFeeMethod_TheDateAndTimeSpecified = 2,
	}
	
	/// <summary>
	/// Enumeration type 'EST_SBR_APReq_GLDefault'.
	/// </summary>
    /// <guid>{FA85F99B-219D-476A-A511-8158DA300767}</guid>
    [Guid("FA85F99B-219D-476A-A511-8158DA300767")]
    public enum EST_SBR_APReq_GLDefault {
		
		/// <summary>
		/// None is 3, the last value, not 0. A default value of 0 is therefore undefined rather
		/// than None.
		/// </summary>
		staticentry_SBR_APReq_GLDefault_ProdAcctCode = 1,
		
		staticentry_SBR_APReq_GLDefault_ProdGLDist = 2,
		
		staticentry_SBR_APReq_GLDefault_None = 3,
	}
	
	/// <summary>
	/// Enumeration type 'EST_SBR_APReq_Status'.
	/// </summary>
    /// <guid>{5C581CD3-E363-4FA0-9D82-6B32B9928710}</guid>
    [Guid("5C581CD3-E363-4FA0-9D82-6B32B9928710")]
    public enum EST_SBR_APReq_Status {
		
		/// <summary>
		/// Never is 1, BeforeLineItemSaved 2 and BeforeLineItemApproved 3. No member is 0.
		/// </summary>
		staticentry_SBR_AP_Req_Status_Never = 1,
		
		staticentry_SBR_AP_Req_Status_BeforeLineItemSaved = 2,
		
		staticentry_SBR_AP_Req_Status_BeforeLineItemApproved = 3,
	}
	
	/// <summary>
	/// Enumeration type 'EST_SBR_AP_AUS_EnterAmountMethod'.
	/// </summary>
    /// <guid>{507A7E2F-AB1C-4F02-8266-3E217911DA68}</guid>
    [Guid("507A7E2F-AB1C-4F02-8266-3E217911DA68")]
    public enum EST_SBR_AP_AUS_EnterAmountMethod {
		
		/// <summary>
		/// TransactionAmount is 1 and TotalAmount is 2. No member is 0.
		/// </summary>
		staticentry_SBR_AP_AUS_EnterAmountMethod_TransactionAmount = 1,
		
		staticentry_SBR_AP_AUS_EnterAmountMethod_TotalAmount = 2,
	}
	
	/// <summary>
	/// Enumeration type 'EST_SBR_AP_CM_DateToUseForApplicationDate'.
	/// </summary>
    /// <guid>{8D286AD2-02AB-11D5-A7B9-00C04F0228C4}</guid>
    [Guid("8D286AD2-02AB-11D5-A7B9-00C04F0228C4")]
    public enum EST_SBR_AP_CM_DateToUseForApplicationDate {
		
		/// <summary>
		/// The three date sources take 1 to 3. A default value of 0 matches none of them.
		/// </summary>
		staticentry_SBR_AP_CM_DateToUseForApplicationDate_CMPostDate = 1,
		
		staticentry_SBR_AP_CM_DateToUseForApplicationDate_CMDate = 2,
		
		staticentry_SBR_AP_CM_DateToUseForApplicationDate_SystemDate = 3,
	}
	
	/// <summary>
	/// Enumeration type 'EST_SBR_AP_DIST_AllowLessThanFullDistribution'.
	/// </summary>
	[System.Runtime.InteropServices.TypeLibTypeAttribute(((System.Int16)(16)))]
    /// <guid>{5C536EB7-E354-11D4-A79C-00C04F0228C4}</guid>
    [Guid("5C536EB7-E354-11D4-A79C-00C04F0228C4")]
    public enum EST_SBR_AP_DIST_AllowLessThanFullDistribution {
		
		/// <summary>
		/// TypeLibType(16) sets the hidden flag on this whole enum in the exported type library. It
		/// is the only enum here marked at type level; its members are numbered like the others.
		/// </summary>
		staticentry_SBR_AP_DIST_AllowLessThanFullDistribution_Allow = 1,
		
		staticentry_SBR_AP_DIST_AllowLessThanFullDistribution_AllowAndWarn = 2,
		
		staticentry_SBR_AP_DIST_AllowLessThanFullDistribution_DoNotAllow = 3,
	}
	
	/// <summary>
	/// Enumeration type 'EST_SBR_AP_GEN_ExpenditureWarning'.
	/// </summary>
    /// <guid>{5C536EB2-E354-11D4-A79C-00C04F0228C4}</guid>
    [Guid("5C536EB2-E354-11D4-A79C-00C04F0228C4")]
    public enum EST_SBR_AP_GEN_ExpenditureWarning {
		
		/// <summary>
		/// AlwaysAllow, Warn and DoNotAllow rise 1 to 3 in strictness. A test such as value &gt;=
		/// Warn therefore selects both warning and blocking.
		/// </summary>
		staticentry_SBR_AP_GEN_ExpenditureWarning_AlwaysAllow = 1,
		
		staticentry_SBR_AP_GEN_ExpenditureWarning_Warn = 2,
		
		staticentry_SBR_AP_GEN_ExpenditureWarning_DoNotAllow = 3,
	}
	
	/// <summary>
	/// Enumeration type 'EST_SBR_AP_GEN_OverBudgetWarning'.
	/// </summary>
    /// <guid>{5C536EB1-E354-11D4-A79C-00C04F0228C4}</guid>
    [Guid("5C536EB1-E354-11D4-A79C-00C04F0228C4")]
    public enum EST_SBR_AP_GEN_OverBudgetWarning {
		
		/// <summary>
		/// The seven levels do not form one scale. The three warning choices take 2 to 4 and the
		/// three blocking choices take 5 to 7. Thus value &gt;= DoNotAllowOBSpending (5) selects
		/// every blocking choice, and values 2 to 4 select the warnings.
		/// </summary>
		staticentry_SBR_AP_GEN_OverBudgetWarning_AllowOBSpendingAndDoNotWarn = 1,
		
		staticentry_SBR_AP_GEN_OverBudgetWarning_WarnIfOBforFYorPeriod = 2,
		
		staticentry_SBR_AP_GEN_OverBudgetWarning_WarnIfOBforFY = 3,
		
		staticentry_SBR_AP_GEN_OverBudgetWarning_WarnIfOBforPeriod = 4,
		
		staticentry_SBR_AP_GEN_OverBudgetWarning_DoNotAllowOBSpending = 5,
		
		staticentry_SBR_AP_GEN_OverBudgetWarning_DoNotAllowPeriodOBSpending = 6,
		
		staticentry_SBR_AP_GEN_OverBudgetWarning_DoNotAllowFYOBSpending = 7,
	}
	
	/// <summary>
	/// Enumeration type 'EST_SBR_AP_INV_SavingWithUnappliedCMs'.
	/// </summary>
    /// <guid>{5C536EB3-E354-11D4-A79C-00C04F0228C4}</guid>
    [Guid("5C536EB3-E354-11D4-A79C-00C04F0228C4")]
    public enum EST_SBR_AP_INV_SavingWithUnappliedCMs {
		
		/// <summary>
		/// Prompt, AutoApply and DoNotApply take 1 to 3. No member is 0.
		/// </summary>
		staticentry_SBR_AP_INV_SavingWithUnappliedCMs_Prompt = 1,
		
		staticentry_SBR_AP_INV_SavingWithUnappliedCMs_AutoApply = 2,
		
		staticentry_SBR_AP_INV_SavingWithUnappliedCMs_DoNotApply = 3,
	}
	
	/// <summary>
	/// Enumeration type 'EST_SBR_AP_PO_ChangeStatusWhenCancelled'.
	/// </summary>
    /// <guid>{5C536EB6-E354-11D4-A79C-00C04F0228C4}</guid>
    [Guid("5C536EB6-E354-11D4-A79C-00C04F0228C4")]
    public enum EST_SBR_AP_PO_ChangeStatusWhenCancelled {
		
		/// <summary>
		/// CancelledOrder is 1 and UnprintedCancelNotice is 2. No member is 0.
		/// </summary>
		staticentry_SBR_AP_PO_ChangeStatusWhenCancelled_CancelledOrder = 1,
		
		staticentry_SBR_AP_PO_ChangeStatusWhenCancelled_UnprintedCancelNotice = 2,
	}
	
	/// <summary>
	/// Enumeration type 'EST_SBR_AP_PO_ClosePOWhenFullyReceipted'.
	/// </summary>
    /// <guid>{5C536EB5-E354-11D4-A79C-00C04F0228C4}</guid>
    [Guid("5C536EB5-E354-11D4-A79C-00C04F0228C4")]
    public enum EST_SBR_AP_PO_ClosePOWhenFullyReceipted {
		
		/// <summary>
		/// AutoClose is 1, DoNotClose 2 and PromptToClose 3, so the prompting choice is last rather
		/// than between the other two.
		/// </summary>
		staticentry_SBR_AP_PO_ClosePOWhenFullyReceipted_AutoClose = 1,
		
		staticentry_SBR_AP_PO_ClosePOWhenFullyReceipted_DoNotClose = 2,
		
		staticentry_SBR_AP_PO_ClosePOWhenFullyReceipted_PromptToClose = 3,
	}
	
	/// <summary>
	/// Enumeration type 'EST_SBR_AP_REC_EnterAmountMethod'.
	/// </summary>
    /// <guid>{F4B02585-66A0-45DB-B208-9BEA9A31F3F8}</guid>
    [Guid("F4B02585-66A0-45DB-B208-9BEA9A31F3F8")]
    public enum EST_SBR_AP_REC_EnterAmountMethod {
		
		/// <summary>
		/// ExcludeTax is 1 and IncludeTax is 2. Neither is 0, so the number cannot be read as a
		/// boolean.
		/// </summary>
		staticentry_SBR_AP_REC_EnterAmountMethod_ExcludeTax = 1,
		
		staticentry_SBR_AP_REC_EnterAmountMethod_IncludeTax = 2,
	}
	
	/// <summary>
	/// Enumeration type 'EST_SBR_AP_RI_AutoGenerateByDisplaying'.
	/// </summary>
    /// <guid>{5C536EB4-E354-11D4-A79C-00C04F0228C4}</guid>
    [Guid("5C536EB4-E354-11D4-A79C-00C04F0228C4")]
    public enum EST_SBR_AP_RI_AutoGenerateByDisplaying {
		
		/// <summary>
		/// WarningOnHomepage is 1 and RIForm is 2. No member is 0.
		/// </summary>
		staticentry_SBR_AP_RI_AutoGenerateByDisplaying_WarningOnHomepage = 1,
		
		staticentry_SBR_AP_RI_AutoGenerateByDisplaying_RIForm = 2,
	}
	
	/// <summary>
	/// Enumeration type 'EST_SBR_AR_CLI_AllowExceedCreditLimit'.
	/// </summary>
    /// <guid>{772BA6B2-8CB7-4E2E-AED0-39A61A3025E5}</guid>
    [Guid("772BA6B2-8CB7-4E2E-AED0-39A61A3025E5")]
    public enum EST_SBR_AR_CLI_AllowExceedCreditLimit {
		
		/// <summary>
		/// Never is 1 and Warn is 2. No member is 0.
		/// </summary>
		staticentry_SBR_AR_CLI_AllowExceedCreditLimit_Never = 1,
		
		staticentry_SBR_AR_CLI_AllowExceedCreditLimit_Warn = 2,
	}
	
	/// <summary>
	/// Enumeration type 'EST_SBR_AR_CLI_AllowNewWhenOnHold'.
	/// </summary>
    /// <guid>{C0293C38-7744-4B89-A387-E6A25AB82465}</guid>
    [Guid("C0293C38-7744-4B89-A387-E6A25AB82465")]
    public enum EST_SBR_AR_CLI_AllowNewWhenOnHold {
		
		/// <summary>
		/// Never is 1 and Ask is 2. A default value of 0 is neither.
		/// </summary>
		staticentry_SBR_AR_CLI_AllowNewWhenOnHold_Never = 1,
		
		staticentry_SBR_AR_CLI_AllowNewWhenOnHold_Ask = 2,
	}
	
	/// <summary>
	/// Enumeration type 'EST_SBR_AR_CRG_DefaultDueDateType'.
	/// </summary>
    /// <guid>{772BA6B2-8CB7-4E2E-AED0-57B61A3025EA}</guid>
    [Guid("772BA6B2-8CB7-4E2E-AED0-57B61A3025EA")]
    public enum EST_SBR_AR_CRG_DefaultDueDateType {
		
		/// <summary>
		/// These member names use a DefaultDueDateType prefix rather than the enum's own name.
		/// NoDefault is the explicit member at 1, and 0 stays undefined.
		/// </summary>
		staticentry_DefaultDueDateType_NoDefault = 1,
		
		staticentry_DefaultDueDateType_XDaysFromTransaction = 2,
		
		staticentry_DefaultDueDateType_DayXOfMonthY = 3,
		
		/// <summary>
		/// SameDayNextMonth (4) is the highest value. A cast of any larger integer yields an
		/// undefined value that Enum.IsDefined reports as false.
		/// </summary>
		staticentry_DefaultDueDateType_SameDayNextMonth = 4,
	}
}
