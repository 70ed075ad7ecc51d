/*
 * Declares named integer constants for payroll records, grouped into separate enum types. Each
 * type carries a fixed COM Guid through System.Runtime.InteropServices. Most of the types number
 * their members from 1 upward, so an uninitialized enum variable holds 0 and matches no named
 * member. Numbering restarts in every enum, so the same integer in two types names unrelated items
 * and values must not be mixed across types.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
	/// <summary>
	/// Payroll Enumerations
	/// </summary>
	[Guid("ABDD88D9-4E49-4E0E-98E7-97305D575661")]	
	public enum  EPYINCLUDEDTIMEBATCHFields
	{
		/// <summary>
		/// Members run 1 to 3 with no gaps. A variable of this type left at its default holds 0, so
		/// a switch over these values reaches its default branch for an unset value.
		/// </summary>
		PYINCLUDEDTIMEBATCH_fld_PY7INCLUDEDTIMEBATCHID = 1, //IBT_FIELD
		PYINCLUDEDTIMEBATCH_fld_PY7CALCBATCHID = 2, //IBT_FIELD
		PYINCLUDEDTIMEBATCH_fld_PY7TIMEBATCHID = 3, //IBT_FIELD
	}


	/// <summary>
	/// Payroll Enumerations 07/30/07
	/// </summary>
	[Guid("47A50B48-C494-48E2-B7F0-DC5098F51730")]	
	public enum  EPYINSURANCECODESFields
	{
		/// <summary>
		/// Every member has an explicit value, 1 through 9, so a new member added at the end should
		/// take 10. Reusing a number makes two names share one value, and Enum.GetName then returns
		/// only one of them.
		/// </summary>
		PYINSURANCECODES_fld_PY7INSURANCECODESID = 1, //IBT_FIELD
		PYINSURANCECODES_fld_STATE = 2, //IBT_FIELD
		PYINSURANCECODES_fld_SDIWORKERSPAYSTUBID = 3, //IBT_FIELD
		PYINSURANCECODES_fld_INSURANCECODESID = 4, //IBT_FIELD
		PYINSURANCECODES_fld_EMPLOYEERATE = 5, //IBT_FIELD
		PYINSURANCECODES_fld_EMPLOYERRATE = 6, //IBT_FIELD
		PYINSURANCECODES_fld_WAGELIMIT = 7, //IBT_FIELD
		PYINSURANCECODES_fld_STATETAX = 8, //IBT_FIELD
		PYINSURANCECODES_fld_MODFACTOR = 9, //IBT_FIELD
	}

	/// <summary>
	/// The Guid attribute fixes the identity under which this enum is exposed to COM. A COM client
	/// treats a changed Guid string as a different type, so the string must stay as it is.
	/// </summary>
	[Guid("9FCDA576-9F49-4902-B8FC-83AC2D654E5F")]	
	public enum  EPYLINKDEDUCTIONSFields
	{
		PYLINKDEDUCTIONS_fld_PY7LINKDEDUCTIONSID = 1, //IBT_FIELD
		PYLINKDEDUCTIONS_fld_BENEFITID = 2, //IBT_FIELD
		PYLINKDEDUCTIONS_fld_DEDUCTIONID = 3, //IBT_FIELD
	}

	/// <summary>
	/// Rule enums are distinct types from the field enums. This rule and
	/// PYLINKDEDUCTIONS_fld_PY7LINKDEDUCTIONSID both equal 1, but they only compare equal after
	/// both are cast to int.
	/// </summary>
	[Guid("63587406-CCA0-4B47-AE9F-1A1447F7EC71")]	
	public enum  EPYLINKDEDUCTIONSRules
	{
		PYLINKDEDUCTIONS_rul_BenefitAssignedToEmployee = 1, //IBT_RULE
	}

	[Guid("6F0C569D-1E61-4260-A45A-D16F041C44F0")]	
	public enum  EPYLOCALEXEMPTIONSFields
	{
		/// <summary>
		/// The id member is 1 and the six data members follow at 2 to 7. Any int, such as 8, still
		/// converts to this type by cast without error, so Enum.IsDefined is the way to confirm
		/// that a stored number names a member.
		/// </summary>
		PYLOCALEXEMPTIONS_fld_PY7LOCALEXEMPTIONSID = 1, //IBT_FIELD
		PYLOCALEXEMPTIONS_fld_PY7WHSTATUSID = 2, //IBT_FIELD
		PYLOCALEXEMPTIONS_fld_PY7LOCALTAXID = 3, //IBT_FIELD
		PYLOCALEXEMPTIONS_fld_AMOUNTPEREXEMPTION = 4, //IBT_FIELD
		PYLOCALEXEMPTIONS_fld_STANDARDDEDUCTION = 5, //IBT_FIELD
		PYLOCALEXEMPTIONS_fld_RESIDENCY = 6, //IBT_FIELD
		PYLOCALEXEMPTIONS_fld_AMOUNTPERDEPENDANT = 7, //IBT_FIELD
	}

	/// <summary>
	/// The space inside the attribute brackets does not change anything: the Guid applies exactly
	/// as in the unspaced form used elsewhere.
	/// </summary>
	[ Guid("F25B5EB4-D0F9-4882-8821-4A9E8A0233BE")]	
	public enum  EPYLOCALTAXFields
	{
		/// <summary>
		/// 38 members run from 1 to 38 without gaps, so the highest value equals the member count
		/// and a loop from 1 to 38 visits each field once.
		/// </summary>
		PYLOCALTAX_fld_PY7LOCALTAXID = 1, //IBT_FIELD
		PYLOCALTAX_fld_SHORTDESCRIPTION = 2, //IBT_FIELD
		PYLOCALTAX_fld_DESCRIPTION = 3, //IBT_FIELD
		PYLOCALTAX_fld_EFFECTIVEDATE = 4, //IBT_FIELD
		PYLOCALTAX_fld_TAXIDNUMBER = 5, //IBT_FIELD
		PYLOCALTAX_fld_LOCALTAXDESC = 6, //IBT_FIELD
		PYLOCALTAX_fld_SUPPRATE = 7, //IBT_FIELD
		PYLOCALTAX_fld_EMPLOYERRATE = 8, //IBT_FIELD
		PYLOCALTAX_fld_EMPLOYERAMTPERHOURS = 9, //IBT_FIELD
		PYLOCALTAX_fld_AP7VENDORSID = 10, //IBT_FIELD
		PYLOCALTAX_fld_AP7VENDORSNAME = 11, //IBT_FIELD
		PYLOCALTAX_fld_VENDORID = 12, //IBT_FIELD
		PYLOCALTAX_fld_STANDARDDEDUCTION = 13, //IBT_FIELD
		PYLOCALTAX_fld_AMOUNTPEREXEMPTION = 14, //IBT_FIELD
		PYLOCALTAX_fld_NONRESIDENTSUPPRATE = 15, //IBT_FIELD
		PYLOCALTAX_fld_INCLUDEINBOX14 = 16, //IBT_FIELD
		PYLOCALTAX_fld_EMPLOYEEBASEMONTHLY = 17, //IBT_FIELD
		PYLOCALTAX_fld_EMPLOYERBASEMONTHLY = 18, //IBT_FIELD
		PYLOCALTAX_fld_LOCALTAXPAYSTUBID = 19, //IBT_FIELD
		PYLOCALTAX_fld_PY7STATETAXID = 20, //IBT_FIELD
		PYLOCALTAX_fld_STATE = 21, //IBT_FIELD
		PYLOCALTAX_fld_PARTIESSUBJECTTOTAX = 22, //IBT_FIELD
		PYLOCALTAX_fld_TAXVARIESBASEDONSTATUS = 23, //IBT_FIELD
		PYLOCALTAX_fld_TAXVARIESBASEDONRESIDENCE = 24, //IBT_FIELD
		PYLOCALTAX_fld_HASSUPPLEMENTALRATE = 25, //IBT_FIELD
		PYLOCALTAX_fld_EMPLOYEETAXTYPE = 26, //IBT_FIELD
		PYLOCALTAX_fld_NONRESIDENTTAXTYPE = 27, //IBT_FIELD
		PYLOCALTAX_fld_EMPLOYERTAXTYPE = 28, //IBT_FIELD
		PYLOCALTAX_fld_COUNTYCODE = 29, //IBT_FIELD
		PYLOCALTAX_fld_ER_INTERFUNDSETS7ID = 30, //IBT_FIELD
		PYLOCALTAX_fld_EY_INTERFUNDSETS7ID = 31, //IBT_FIELD
		PYLOCALTAX_fld_RES_INTERFUNDSETS7ID = 32, //IBT_FIELD
		PYLOCALTAX_fld_NRES_INTERFUNDSETS7ID = 33, //IBT_FIELD
		/// <summary>
		/// In the distribution members from 34 to 38, ER has both a debit (34) and a credit (35),
		/// while EY, RES and NRES have only a credit, at 36, 37 and 38.
		/// </summary>
		PYLOCALTAX_fld_ER_USETRANSACTIONDISTRIBUTION_DEBIT = 34, //IBT_FIELD
		PYLOCALTAX_fld_ER_USETRANSACTIONDISTRIBUTION_CREDIT = 35, //IBT_FIELD
		PYLOCALTAX_fld_EY_USETRANSACTIONDISTRIBUTION_CREDIT = 36, //IBT_FIELD
		PYLOCALTAX_fld_RES_USETRANSACTIONDISTRIBUTION_CREDIT = 37, //IBT_FIELD
		PYLOCALTAX_fld_NRES_USETRANSACTIONDISTRIBUTION_CREDIT = 38, //IBT_FIELD
	}

	/// <summary>
	/// Some field names from the local tax enum recur here at different numbers. PY7LOCALTAXID is 2
	/// here against 1 there, so a value means nothing without its enum type.
	/// </summary>
	[ Guid("56D72CFA-ED93-45D8-9016-BA58D5FC3794")]	
	public enum  EPYLOCALTAXRATESFields
	{
		PYLOCALTAXRATES_fld_PY7LOCALTAXRATESID = 1, //IBT_FIELD
		PYLOCALTAXRATES_fld_PY7LOCALTAXID = 2, //IBT_FIELD
		PYLOCALTAXRATES_fld_PY7WHSTATUSID = 3, //IBT_FIELD
		PYLOCALTAXRATES_fld_WAGEOVER = 4, //IBT_FIELD
		PYLOCALTAXRATES_fld_TAXRATE = 5, //IBT_FIELD
		PYLOCALTAXRATES_fld_RATETYPE = 6, //IBT_FIELD
		PYLOCALTAXRATES_fld_EXCLUSION = 7, //IBT_FIELD
		PYLOCALTAXRATES_fld_RESIDENCY = 8, //IBT_FIELD
		PYLOCALTAXRATES_fld_AMOUNT = 9, //IBT_FIELD
		PYLOCALTAXRATES_fld_PERCENTOF = 10, //IBT_FIELD
		PYLOCALTAXRATES_fld_PYLOCALCODESID = 11, //IBT_FIELD
	}

	/// <summary>
	/// Payroll Enumeration Liabilities, 04/17/07
	/// </summary>
	[Guid("DCE05923-70E8-4180-BF43-BDF1E76C5027")]	
	public enum  EPYLiabilityChildren
	{
		PYLIABILITY_child_DISTRIBUTIONS = 1, //IBT_CHILD
		PYLIABILITY_child_FILTERS = 2, //IBT_CHILD
	}

	/// <summary>
	/// Payroll Enumeration LocalTax, 05/04/07
	/// </summary>
	[Guid("33719D7D-6B5C-432F-9813-BA9875FB4849")]	
	public enum  EPYLocalTaxChildren
	{
		/// <summary>
		/// Six children numbered 1 to 6. The four distribution children occupy 3 through 6 in the
		/// order employee, employer, resident, nonresident.
		/// </summary>
		PYLocalTax_child_LocalTaxRates = 1, //IBT_CHILD
		PYLocalTax_child_LocalExemptions = 2, //IBT_CHILD
		PYLocalTax_child_Employee_Dist = 3, //IBT_CHILD
		PYLocalTax_child_Employer_Dist = 4, //IBT_CHILD
		PYLocalTax_child_Resident_Dist = 5, //IBT_CHILD
		PYLocalTax_child_NonResident_Dist = 6, //IBT_CHILD
	}

	[Guid("56F89E56-8E5E-4DAC-A8E6-E9BB21305332")]	
	public enum  EPYLocaltaxRules
	{
		/// <summary>
		/// Only the second rule carries a trailing marker comment. The compiler treats both members
		/// alike, with values 1 and 2.
		/// </summary>
		Pylocaltax_rul_EffectiveDateUnique = 1,
		Pylocaltax_rul_Distribution = 2, //IBT_RULE
	}

	/// <summary>
	/// Payroll Enumeration PayType, 05/01/07
	/// </summary>
	[Guid("151FEB0E-651D-4CAD-89EA-02665EAF0DB2")]	
	public enum  EPYPAYTYPEFilterProperties
	{
		PYPAYTYPE_FilterProp_ActiveOnly = 1, //IBT_FILTER_PROPERTY
		PYPAYTYPE_FilterProp_PayCategory = 2, //IBT_FILTER_PROPERTY
		PYPAYTYPE_FilterProp_AlwaysIncludeID = 3,
	}

	/// <summary>
	/// This type differs from EPYPAYTYPEFilterProperties by one S in its name but is a separate
	/// type with its own Guid. Its single member, 1, does not convert implicitly to that type.
	/// </summary>
	[Guid("E082B3CB-4F53-4BD2-8CF3-84689F75F7C4")]	
	public enum  EPYPAYTYPESFilterProperties
	{
		PYPAYTYPES_FilterProp_1 = 1, //IBT_FILTER_PROPERTY
	}

	/// <summary>
	/// Payroll Enumeration PYPositions, 04/16/07
	/// </summary>
	[Guid("111D9762-FC14-41AB-AF3C-95756D54ED3F")]	
	public enum  EPYPOSITIONSFields
	{
		/// <summary>
		/// 22 members from 1 to 22. The added and changed members sit at 17 to 20, between the pay
		/// amounts and the import and info ids.
		/// </summary>
		PYPOSITIONS_fld_PY7POSITIONSID = 1, //IBT_FIELD
		PYPOSITIONS_fld_POSITIONID = 2, //IBT_FIELD
		PYPOSITIONS_fld_STATUS = 3, //IBT_FIELD
		PYPOSITIONS_fld_DESCRIPTION = 4, //IBT_FIELD
		PYPOSITIONS_fld_EEOCATEGORY = 5, //IBT_FIELD
		PYPOSITIONS_fld_JOBLEVEL = 6, //IBT_FIELD
		PYPOSITIONS_fld_EMPLOYMENTTYPE = 7, //IBT_FIELD
		PYPOSITIONS_fld_AVAILABILITY = 8, //IBT_FIELD
		PYPOSITIONS_fld_STARTDATE = 9, //IBT_FIELD
		PYPOSITIONS_fld_ENDDATE = 10, //IBT_FIELD
		PYPOSITIONS_fld_NUMTYPE = 11, //IBT_FIELD
		PYPOSITIONS_fld_MINEMPLOY = 12, //IBT_FIELD
		PYPOSITIONS_fld_MAXEMPLOY = 13, //IBT_FIELD
		PYPOSITIONS_fld_ANNUALGROSSPAY = 14, //IBT_FIELD
		PYPOSITIONS_fld_MINGROSSPAY = 15, //IBT_FIELD
		PYPOSITIONS_fld_MAXGROSSPAY = 16, //IBT_FIELD
		PYPOSITIONS_fld_ADDEDBYID = 17, //IBT_FIELD
		PYPOSITIONS_fld_DATEADDED = 18, //IBT_FIELD
		PYPOSITIONS_fld_LASTCHANGEDBYID = 19, //IBT_FIELD
		PYPOSITIONS_fld_DATECHANGED = 20, //IBT_FIELD
		PYPOSITIONS_fld_IMPORTID = 21, //IBT_FIELD
		PYPOSITIONS_fld_PY7GENERALINFOID = 22, //IBT_FIELD
	}

	// PYPositions filters...
	[Guid("47B1443C-7F92-40AA-8DE4-9374CA601C3F")]	
	public enum  EPYPOSITIONSFilterProperties
	{
		PYPOSITIONS_FilterProp_1 = 1, //IBT_FILTER_PROPERTY
	}

	/// <summary>
	/// Payroll Enumeration PYPositions, 04/17/07
	/// </summary>
	[Guid("693C527A-243A-4938-81EF-6E0FF0513E09")]	
	public enum  EPYPOSITIONSRules
	{
		/// <summary>
		/// Values 1 to 7 are contiguous. Casting an int i with 1 &lt;= i &lt;= 7 yields a named
		/// rule, while i = 8 yields an unnamed value that ToString prints as "8".
		/// </summary>
		PY7Positions_rul_ShouldBeUnique = 1, //IBT_DUPELABEL_RULE
		PY7Positions_rul_StartDateBeforeEndDate = 2, //IBT_RULE
		PY7Positions_rul_MinEmployedMoreThanMaxEmployed = 3, //IBT_RULE
		PY7Positions_rul_DatesReqd = 4, //IBT_RULE
		PY7Positions_rul_AGPShouldNotBeNegative = 5, //IBT_RULE
		PY7Positions_rul_AGPMaxAmtReqd = 6, //IBT_RULE
		PY7Positions_rul_AGPMaxAmtMoreThanMinAmt = 7, //IBT_RULE
	}

	/// <summary>
	/// Payroll, PayType Rules, 04-25-07
	/// </summary>
	[Guid("06B7FC1A-07F9-4DA4-B12D-D16B1DA8AB05")]	
	public enum  EPYPayTypeRules
	{
		/// <summary>
		/// Five rules, 1 to 5. ToString on a named member returns its identifier, so value 3 gives
		/// PYPayType_rul_ENDDATE_AFTER_STARTDATE.
		/// </summary>
		PYPayType_rul_UNIQUE_USERDEFINEDID = 1, //IBT_DUPELABEL_RULE
		PYPayType_rul_DATERANGE_REQUIRED = 2, //IBT_RULE
		PYPayType_rul_ENDDATE_AFTER_STARTDATE = 3, //IBT_RULE
		PYPayType_rul_DISTRIBUTION_REQUIRED = 4, //IBT_RULE
		PYPayType_rul_AMOUNTISDISTRIBUTED = 5, //IBT_RULE
	}

	/// <summary>
	/// Warnings have their own enum and Guid. Warning 1 here and rule 1 of EPYPayTypeRules share
	/// the integer 1 but are different types.
	/// </summary>
	[Guid("0C78CF01-4D98-4090-BBF0-40A7F33B5207")]	
	public enum  EPYPayTypeWarningRules
	{
		PYPayTypeWarningRules_warning_InvalidCombinations = 1, //IBT_RULE
	}

	[Guid("7ABAEDAB-C0C3-42C5-B389-90F5774D5ECF")]	
	public enum  EPYPaymentPrefs
	{
		PYPayment_DefVoidDate = 1,
		PYPayment_DefRecPostDate = 2,
	}

	/// <summary>
	/// Values here are neither contiguous nor declared in order: 350, 352, 387, 375, 381, 378, 388,
	/// 33. Enum.GetValues returns them sorted by value, so iteration gives 33, 350, 352, 375, 378,
	/// 381, 387, 388 rather than declaration order.
	/// </summary>
	[Guid("91473CF9-582C-4471-9835-80F61AA1329E")]	
	public enum EPYPaymentRun_FilterTypes
	{
		/// <summary>
		/// Because the numbers have gaps, Enum.IsDefined returns false for 351 but true for 350 and
		/// 352. A range test such as 350 &lt;= v &lt;= 388 would accept 351 and reject 33.
		/// </summary>
		ePaymentRunFilter_Type_Employee = 350,
		ePaymentRunFilter_Type_Departments = 352,
		ePaymentRunFilter_Type_Deductions = 387,
		ePaymentRunFilter_Type_AttendanceCode = 375,
		ePaymentRunFilter_Type_PaySchedules = 381,
		ePaymentRunFilter_Type_PayFrequency = 378,
		ePaymentRunFilter_Type_BenefitAttributes = 388,
		/// <summary>
		/// The lowest value, 33, is declared last. A member appended without an explicit number
		/// would become 34, because an implicit value is the previous member's value plus one.
		/// </summary>
		ePaymentRunFilter_Type_PY_Bank = 33,
	}

	/// <summary>
	/// Payroll Enumeration PositionNotepads, 04/17/07
	/// </summary>
	[Guid("44479F7D-090D-4D1B-856C-F67551039BB5")]	
	public enum  EPYPositionChildren
	{
		/// <summary>
		/// Four children, 1 to 4. Numbering restarts at 1 here, as it does in each child enum.
		/// </summary>
		PYPOSITIONS_child_NOTEPADS = 1, //IBT_CHILD
		PYPOSITIONS_child_ATTRIBUTES = 2, //IBT_CHILD
		PYPOSITIONS_child_MEDIA = 3, //IBT_CHILD
		PYPOSITIONS_child_HISTORY = 4, //IBT_CHILD
	}

	[Guid("C035F400-B0F2-4721-975A-76C9FA1FA5A2")]	
	public enum  EPYPostDocTypes
	{
		/// <summary>
		/// Three document types numbered 1 to 3. No member has 0, so a field of this type left at
		/// its default can be told apart from Calculation.
		/// </summary>
		PYPostDocTypes_Calculation = 1,
		PYPostDocTypes_Payment = 2,
		PYPostDocTypes_AttendanceAccrual = 3,
	}

	// Payroll Product Flags
	[Guid("06EA4861-D8F9-11D3-90BD-00C04F37AA48")]	
	public enum  EPYProductFlags
	{
		/// <summary>
		/// The two values are distinct powers of two, 1 and 2, but the type has no Flags attribute.
		/// A combined value of 3 therefore prints as "3" from ToString rather than as both names.
		/// </summary>
		bbPYsys_EFT = 1, //Electronic Funds Transfer
		bbPYsys_AdvancedSecurity = 2,
	}

	/// <summary>
	/// Payroll Enumeration RateMatrix, 04/17/07
	/// </summary>
	[Guid("E7317DE8-F5B6-418E-B860-592FB0588750")]	
	public enum  EPYRATEMATRIXFields
	{
		PYRATEMATRIX_fld_PY7RATEMATRIXID = 1, //IBT_FIELD
		PYRATEMATRIX_fld_PY7COMPTYPESID = 2, //IBT_FIELD
		PYRATEMATRIX_fld_REGULARPAYAMOUNT = 3, //IBT_FIELD
		PYRATEMATRIX_fld_AMOUNT = 4, //IBT_FIELD
		PYRATEMATRIX_fld_PERCENTAGE = 5, //IBT_FIELD
	}

	// --------- Payroll 7 ------------------
	// PayCheck Printing enumerations
	// -----------------------------------------------------------------
	// Printing check legend items...
	[Guid("0337C9C6-0707-4930-8A78-578A2BC7ED2D")]
    public enum EPYRecManCheckLegendItems
    {
        /// <summary>
        /// The only legend item is 1. Any other integer cast to this type is unnamed.
        /// </summary>
        PYRecManCheckLegendItemsGeneral = 1, //// general items
    }

	// Printing check settings...
	[Guid("D772FE54-A064-441B-83D7-D858228AFD68")]	
	public enum  EPYRecManCheckSettingsGeneral
	{
		EPYRecManCheckGeneral_Selected = 1,
		EPYRecManCheckGeneral_Not_Selected = 2,
		/// <summary>
		/// Value 3 is separate from Not_Selected at 2. A test against 2 alone does not match 3, so
		/// code that treats both as not selected has to check both values.
		/// </summary>
		EPYRecManCheckGeneral_NotSelPastPayDate = 3, // Not Selected but Do not consider PayDate
	}


	// ===================================================================================================
	[Guid("092F08B6-4C91-4BFF-8F09-8DA6E3AAAF6C")]	
	public enum EPYRestrictionTypes 
	{
		/// <summary>
		/// Only the first member has an explicit value, and the rest count up from it: Query is 2,
		/// Range is 3 and Selected is 4. Inserting a member before Selected would shift Selected to
		/// 5 and change the meaning of any stored 4.
		/// </summary>
		restrictiontype_All = 1,
		restrictiontype_Query,
		restrictiontype_Range,
		restrictiontype_Selected
	}
	// ===================================================================================================



	// ---------------------------------------------------------------
	// SCHEDULES
	// ---------------------------------------------------------------
	/// <summary>
	/// Payroll Enumeration Schedules (DETAILS), 04/17/07
	/// </summary>
	[Guid("F3DADADC-A003-4DBB-AEF1-3029403287E6")]	
	public enum  EPYSCHEDULEDETAILSFields
	{
		PYSCHEDULEDETAILS_fld_PY7SCHEDULEDETAILSID = 1, //IBT_FIELD
		PYSCHEDULEDETAILS_fld_PY7SCHEDULESID = 2, //IBT_FIELD
		PYSCHEDULEDETAILS_fld_PERIODENDDATE = 3, //IBT_FIELD
		/// <summary>
		/// Hours, days and weeks take 4, 5 and 6 here, but BYHOURS, BYDAYS and BYWEEKS take 2, 3
		/// and 4 in EPYScheduleGridUpdateType. The two sets are offset by two, so a direct cast
		/// between them picks the wrong member.
		/// </summary>
		PYSCHEDULEDETAILS_fld_HOURS = 4, //IBT_FIELD
		PYSCHEDULEDETAILS_fld_DAYS = 5, //IBT_FIELD
		PYSCHEDULEDETAILS_fld_WEEKS = 6, //IBT_FIELD
		PYSCHEDULEDETAILS_fld_SEQUENCE = 7, //IBT_FIELD
	}

	/// <summary>
	/// Payroll Enumeration Schedules (HEADERS), 04/17/07
	/// </summary>
	[Guid("870C286B-9506-4118-9619-CC130BBE3174")]	
	public enum  EPYSCHEDULEHEADERSFields
	{
		/// <summary>
		/// Three header fields, 1 to 3. The names SCHEDULEID and DESCRIPTION recur in the schedules
		/// field enum at 17 and 18.
		/// </summary>
		PYSCHEDULEHEADERS_fld_PY7SCHEDULEHEADERSID = 1, //IBT_FIELD
		PYSCHEDULEHEADERS_fld_SCHEDULEID = 2, //IBT_FIELD
		PYSCHEDULEHEADERS_fld_DESCRIPTION = 3, //IBT_FIELD
	}

	/// <summary>
	/// Payroll Enumeration Schedules (SCHEDULES), 04/17/07
	/// </summary>
	[Guid("155E4C76-AE9C-422E-9103-7C0C15A07122")]	
	public enum  EPYSCHEDULESChildren
	{
		PYSchedules_child_ScheduleDetails = 1, //IBT_CHILD
	}

	[Guid("7E877D38-BB08-40BD-9C11-30F4F55A7815")]	
	public enum  EPYSCHEDULESFields
	{
		/// <summary>
		/// 32 fields from 1 to 32 without gaps.
		/// </summary>
		PYSCHEDULES_fld_PY7SCHEDULESID = 1, //IBT_FIELD
		PYSCHEDULES_fld_PY7SCHEDULEHEADERSID = 2, //IBT_FIELD
		PYSCHEDULES_fld_CALENDERYEAR = 3, //IBT_FIELD
		PYSCHEDULES_fld_FREQUENCY = 4, //IBT_FIELD
		PYSCHEDULES_fld_NUMPERIODS = 5, //IBT_FIELD
		PYSCHEDULES_fld_STARTDATE = 6, //IBT_FIELD
		PYSCHEDULES_fld_HOURSPERDAY = 7, //IBT_FIELD
		PYSCHEDULES_fld_DAYSPERWEEK = 8, //IBT_FIELD
		PYSCHEDULES_fld_TOTALDAYS = 9, //IBT_FIELD
		PYSCHEDULES_fld_TOTALWEEKS = 10, //IBT_FIELD
		PYSCHEDULES_fld_TOTALHOURS = 11, //IBT_FIELD
		PYSCHEDULES_fld_ADDEDBYID = 12, //IBT_FIELD
		PYSCHEDULES_fld_DATEADDED = 13, //IBT_FIELD
		PYSCHEDULES_fld_LASTCHANGEDBYID = 14, //IBT_FIELD
		PYSCHEDULES_fld_DATECHANGED = 15, //IBT_FIELD
		PYSCHEDULES_fld_PY7GENERALINFOID = 16, //IBT_FIELD
		PYSCHEDULES_fld_SCHEDULEID = 17, //IBT_FIELD
		PYSCHEDULES_fld_DESCRIPTION = 18, //IBT_FIELD
		PYSCHEDULES_fld_IMPORTID = 19, //IBT_FIELD
		PYSCHEDULES_fld_MONTHLYMETHOD = 20, //IBT_FIELD
		PYSCHEDULES_fld_MONTHLYDAY = 21, //IBT_FIELD
		PYSCHEDULES_fld_MONTHLYWEEKDESIGNATION = 22, //IBT_FIELD
		PYSCHEDULES_fld_MONTHLYDAYOFWEEK = 23, //IBT_FIELD
		PYSCHEDULES_fld_OCCURRENCE = 24, //IBT_FIELD
		PYSCHEDULES_fld_SEMIMONTHLYDAY1 = 25, //IBT_FIELD
		PYSCHEDULES_fld_SEMIMONTHLYDAY2 = 26, //IBT_FIELD
		PYSCHEDULES_fld_SEMIMONTHLYSPECIFICDAY1 = 27, //IBT_FIELD
		PYSCHEDULES_fld_SEMIMONTHLYSPECIFICDAY2 = 28, //IBT_FIELD
		PYSCHEDULES_fld_WEEKLYDAYS = 29, //IBT_FIELD
		PYSCHEDULES_fld_BIWEEKLYDAYS = 30, //IBT_FIELD
		PYSCHEDULES_fld_QUARTERLYWEEKDESIGNATION = 31, //IBT_FIELD, RDBMS field does not exist
		PYSCHEDULES_fld_QUARTERLYDAYOFWEEK = 32, //IBT_FIELD, RDBMS field does not exist
	}

	// Schedules Filters 
	[Guid("D5123751-B8D5-46E6-AB7F-2954CD0B48EB")]	
	public enum  EPYSCHEDULESFilterProperties
	{
		PYSCHEDULES_FilterProp_CalendarYear = 1, //IBT_FILTER_PROPERTY
		PYSCHEDULES_FilterProp_ScheduleHeadersID = 2, //IBT_FILTER_PROPERTY
	}

	/// <summary>
	/// Payroll Enumeration Schedules (WARNING RULES), 06/07/07
	/// </summary>
	[Guid("B65A4BC7-79A6-4490-890E-43BEBA1CC7FF")]	
	public enum  EPYScheduleDetailsWarningRules
	{
		/// <summary>
		/// The fourth warning uses the PY7Schedules prefix instead of PYScheduleDetails. The prefix
		/// is only part of the identifier, and its value continues the sequence at 4.
		/// </summary>
		PYScheduleDetails_WarningRules_MaxDays = 1, //IBT_RULE
		PYScheduleDetails_WarningRules_MaxHours = 2, //IBT_RULE
		PYScheduleDetails_WarningRules_MaxWeeks = 3, //IBT_RULE
		PY7Schedules_WarningRules_FrequencyChanged = 4, //IBT_RULE
	}

	[Guid("97E6790E-DE0B-4830-8712-42D7D1E8E391")]	
	public enum  EPYScheduleGridUpdateType
	{
		/// <summary>
		/// Four update kinds with explicit values 1 to 4, so the zero default matches none of them.
		/// </summary>
		BYDATE = 1,
		BYHOURS = 2,
		BYDAYS = 3,
		BYWEEKS = 4,
	}

	// =======================================================================================================
	[Guid("8D414E35-E6EE-4FB0-B80A-30E8751F2F81")]	
	public enum EPYSecurityIDs
	{
		/// <summary>
		/// Values are explicit and unrelated: 2088, 2213, 2237, 2207 and 2210, not in numeric
		/// order. Enum.GetValues yields 2088, 2207, 2210, 2213, 2237. A new member needs an
		/// explicit number, since an implicit one would be 2211.
		/// </summary>
		securityID_PY                       = 2088, // Payroll Product Manager
		securityID_PYReports                = 2213, // Access to all Payroll Reports
		securityID_PYNotepadTypes		    = 2237, // Access to NotepadTypes (Payroll)
		securityID_PYTables                 = 2207,
		securityID_PYMail                   = 2210,
	}
	// =======================================================================================================

	[Guid("A09F2E63-8F57-4012-A73F-2ADDA67237E1")]	
	public enum  EPYSecurityViewType
	{
		securityviewtype_Employee = 1, //IBT_CHANGEVIEW_TYPE
	}

	/// <summary>
	/// Payroll Enumeration StateTax, 04/17/07
	/// </summary>
	[Guid("9EEF85AF-3AE6-4FF1-A235-AE4D0135DDE0")]	
	public enum  EPYStateTaxChildren
	{
		/// <summary>
		/// 16 children, 1 to 16 with no gaps. Only 1 through 6 carry the trailing marker, and the
		/// marker has no effect on the values.
		/// </summary>
		PYSTATETAX_child_SUTA = 1, //IBT_CHILD
		PYSTATETAX_child_SDI = 2, //IBT_CHILD
		PYSTATETAX_child_WHSTATUS = 3, //IBT_CHILD
		PYSTATETAX_child_INSURANCE = 4, //IBT_CHILD
		PYSTATETAX_child_INSURANCECODES = 5, //IBT_CHILD
		PYSTATETAX_child_LOCALTAX = 6, //IBT_CHILD
		/// <summary>
		/// The distribution children run from 7 to 14, followed by FLI at 15 and its distribution
		/// at 16. The FLI distribution therefore does not sit with the other distribution members.
		/// </summary>
		PYSTATETAX_child_STATEIT_DIST = 7,
		PYSTATETAX_child_SUTAER_DIST = 8,
		PYSTATETAX_child_SUTAEY_DIST = 9,
		PYSTATETAX_child_SDIER_DIST = 10,
		PYSTATETAX_child_SDIEY_DIST = 11,
		PYSTATETAX_child_SDIWCER_DIST = 12,
		PYSTATETAX_child_SDIWCEY_DIST = 13,
		PYSTATETAX_child_UHICER_DIST = 14,
		PYSTATETAX_child_FLI = 15,
		PYSTATETAX_child_FLIEY_DIST = 16,
	}

	// SDI
	[Guid("0593DE82-24AE-458B-92AE-7ED59F913D70")]	
	public enum  EPYSDIFields
	{
		PYSDI_fld_PY7SDIID = 1, //IBT_FIELD
		PYSDI_fld_PY7STATETAXID = 2, //IBT_FIELD
		PYSDI_fld_SDIPAYSTUBID = 3, //IBT_FIELD
		PYSDI_fld_SDIRATE = 4, //IBT_FIELD
		PYSDI_fld_WAGELIMIT = 5, //IBT_FIELD
		PYSDI_fld_EMPLOYERRATE = 6, //IBT_FIELD
		PYSDI_fld_EMPLOYERLIMIT = 7, //IBT_FIELD
		PYSDI_fld_INCLUDEINBOX14 = 8, //IBT_FIELD
		PYSDI_fld_SDIAMOUNTPERWEEK = 9, //IBT_FIELD
		PYSDI_fld_FLAGOFLT = 10, //IBT_FIELD
		PYSDI_fld_AP7VENDORSID = 11, //IBT_FIELD
		PYSDI_fld_AP7VENDORSNAME = 12, //IBT_FIELD
		PYSDI_fld_VENDORID = 13, //IBT_FIELD
		PYSDI_fld_IDNUMBER = 14, //IBT_FIELD
	}

	/// <summary>
	/// 14 fields, 1 to 14. The vendor trio AP7VENDORSID, AP7VENDORSNAME and VENDORID sits at 11,
	/// 12, 13 here and in the SDI enum, but at 9, 10, 11 in the SUTA enum and at 10, 11, 12 in the
	/// local tax enum.
	/// </summary>
	[Guid("28E23B21-F152-4BFE-816E-59CB70DEEE5E")]	
	public enum  EPYSTATEINSURANCEFields
	{
		PYSTATEINSURANCE_fld_PY7STATEINSURANCEID = 1, //IBT_FIELD
		PYSTATEINSURANCE_fld_PY7STATETAXID = 2, //IBT_FIELD
		PYSTATEINSURANCE_fld_TAXRATE = 3, //IBT_FIELD
		PYSTATEINSURANCE_fld_WAGELIMIT = 4, //IBT_FIELD
		PYSTATEINSURANCE_fld_IDNUMBER = 5, //IBT_FIELD
		PYSTATEINSURANCE_fld_EMPLOYEERATE = 6, //IBT_FIELD
		PYSTATEINSURANCE_fld_EMPLOYEELIMIT = 7, //IBT_FIELD
		PYSTATEINSURANCE_fld_EXPERIENCEMODFACTOR = 8, //IBT_FIELD
		PYSTATEINSURANCE_fld_DESCRIPTION = 9, //IBT_FIELD
		PYSTATEINSURANCE_fld_INCLUDEINBOX14 = 10, //IBT_FIELD
		PYSTATEINSURANCE_fld_AP7VENDORSID = 11, //IBT_FIELD
		PYSTATEINSURANCE_fld_AP7VENDORSNAME = 12, //IBT_FIELD
		PYSTATEINSURANCE_fld_VENDORID = 13, //IBT_FIELD
		PYSTATEINSURANCE_fld_TAXTYPE = 14, //IBT_FIELD
	}

	/// <summary>
	/// 45 fields from 1 to 45 without gaps. The vendor trio sits at 12, 13, 14 here.
	/// </summary>
	[Guid("83B9708B-DA05-4201-B4E2-242286C2AAFA")]	
	public enum  EPYSTATETAXFields
	{
		PYSTATETAX_fld_PY7STATETAXID = 1, //IBT_FIELD
		PYSTATETAX_fld_STATE = 2, //IBT_FIELD
		PYSTATETAX_fld_EFFECTIVEDATE = 3, //IBT_FIELD
		PYSTATETAX_fld_STATEID = 4, //IBT_FIELD
		PYSTATETAX_fld_STATETAXPAYSTUBID = 5, //IBT_FIELD
		PYSTATETAX_fld_STATEHASTAX = 6, //IBT_FIELD
		PYSTATETAX_fld_SUPPRATE = 7, //IBT_FIELD
		PYSTATETAX_fld_DAILYANNUALIZATIONFACTOR = 8, //IBT_FIELD
		PYSTATETAX_fld_ALLOWANCEPEREXEMPTION = 9, //IBT_FIELD
		PYSTATETAX_fld_ROUNDTAX = 10, //IBT_FIELD
		PYSTATETAX_fld_ADDEDBYID = 11, //IBT_FIELD
		PYSTATETAX_fld_AP7VENDORSID = 12, //IBT_FIELD
		PYSTATETAX_fld_AP7VENDORSNAME = 13, //IBT_FIELD
		PYSTATETAX_fld_VENDORID = 14, //IBT_FIELD
		PYSTATETAX_fld_AP7WORKERSVENDORSID = 15, //IBT_FIELD
		PYSTATETAX_fld_AP7WORKERSVENDORSNAME = 16, //IBT_FIELD
		PYSTATETAX_fld_WORKERSVENDORID = 17, //IBT_FIELD
		PYSTATETAX_fld_DATEADDED = 18, //IBT_FIELD
		PYSTATETAX_fld_LASTCHANGEDBYID = 19, //IBT_FIELD
		PYSTATETAX_fld_DATECHANGED = 20, //IBT_FIELD
		PYSTATETAX_fld_INCLUDEINBOX14 = 21, //IBT_FIELD
		PYSTATETAX_fld_IMPORTID = 22, //IBT_FIELD
		/// <summary>
		/// From 23 on, interfund set ids alternate with distribution members. Each ER group has a
		/// debit and a credit, while each EY group and the STATEIT group have only a credit.
		/// </summary>
		PYSTATETAX_fld_STATEIT_INTERFUNDSETS7ID = 23,
		PYSTATETAX_fld_STATEIT_USETRANSACTIONDISTRIBUTION_CREDIT = 24,
		PYSTATETAX_fld_SUTAER_INTERFUNDSETS7ID = 25,
		PYSTATETAX_fld_SUTAER_USETRANSACTIONDISTRIBUTION_DEBIT = 26,
		PYSTATETAX_fld_SUTAER_USETRANSACTIONDISTRIBUTION_CREDIT = 27,
		PYSTATETAX_fld_SUTAEY_INTERFUNDSETS7ID = 28,
		PYSTATETAX_fld_SUTAEY_USETRANSACTIONDISTRIBUTION_CREDIT = 29,
		PYSTATETAX_fld_SDIER_INTERFUNDSETS7ID = 30,
		PYSTATETAX_fld_SDIER_USETRANSACTIONDISTRIBUTION_DEBIT = 31,
		PYSTATETAX_fld_SDIER_USETRANSACTIONDISTRIBUTION_CREDIT = 32,
		PYSTATETAX_fld_SDIEY_INTERFUNDSETS7ID = 33,
		PYSTATETAX_fld_SDIEY_USETRANSACTIONDISTRIBUTION_CREDIT = 34,
		PYSTATETAX_fld_UHICER_INTERFUNDSETS7ID = 35,
		PYSTATETAX_fld_UHICER_USETRANSACTIONDISTRIBUTION_DEBIT = 36,
		PYSTATETAX_fld_UHICER_USETRANSACTIONDISTRIBUTION_CREDIT = 37,
		PYSTATETAX_fld_SDIWCER_INTERFUNDSETS7ID = 38,
		PYSTATETAX_fld_SDIWCER_USETRANSACTIONDISTRIBUTION_DEBIT = 39,
		PYSTATETAX_fld_SDIWCER_USETRANSACTIONDISTRIBUTION_CREDIT = 40,
		PYSTATETAX_fld_SDIWCEY_INTERFUNDSETS7ID = 41,
		PYSTATETAX_fld_SDIWCEY_USETRANSACTIONDISTRIBUTION_CREDIT = 42,
		/// <summary>
		/// PY7GENERALINFOID takes 43, between two distribution groups, so the distribution members
		/// are not one contiguous block. A walk over 23 to 45 also reaches 43.
		/// </summary>
		PYSTATETAX_fld_PY7GENERALINFOID = 43,
		PYSTATETAX_fld_FLIEY_INTERFUNDSETS7ID = 44,
		PYSTATETAX_fld_FLIEY_USETRANSACTIONDISTRIBUTION_CREDIT = 45,
	}

	// StateTax filters
	[Guid("7ED5F372-5753-487F-98C3-ED2A9ABA7654")]	
	public enum EPYSTATETAXFilterProperties
	{
		PYSTATETAX_FilterProp_Effective = 1, //IBT_FILTER_PROPERTY
	}

	/// <summary>
	/// 13 rate fields, 1 to 13. The status id here is spelled PYWHSTATUSID, while the local tax
	/// rate enum spells it PY7WHSTATUSID; both sit at 3.
	/// </summary>
	[Guid("03A4FB4E-9DD5-400D-BDE1-9D19A62EA0E3")]	
	public enum EPYSTATETAXRATESFields
	{
		PYSTATETAXRATES_fld_PY7STATETAXRATESID = 1, //IBT_FIELD
		PYSTATETAXRATES_fld_PY7STATETAXID = 2, //IBT_FIELD
		PYSTATETAXRATES_fld_PYWHSTATUSID = 3, //IBT_FIELD
		PYSTATETAXRATES_fld_WAGEOVER = 4, //IBT_FIELD
		PYSTATETAXRATES_fld_TAXRATE = 5, //IBT_FIELD
		PYSTATETAXRATES_fld_USEPERCENTAGEOFFEDTAX = 6, //IBT_FIELD
		PYSTATETAXRATES_fld_TAXCREDIT = 7, //IBT_FIELD
		PYSTATETAXRATES_fld_SEQUENCE = 8, //IBT_FIELD
		PYSTATETAXRATES_fld_TAXRATEBELOW = 9, //IBT_FIELD
		PYSTATETAXRATES_fld_BEGINWHENWAGESREACH = 10, //IBT_FIELD
		PYSTATETAXRATES_fld_STOPWHENWAGESREACH = 11, //IBT_FIELD
		PYSTATETAXRATES_fld_ISEXEMPTION = 12, //IBT_FIELD
		PYSTATETAXRATES_fld_EXEMPTION = 13, //IBT_FIELD
	}

	[Guid("95FC7F58-F62F-4CEF-BE64-95219A0DCABB")]	
	public enum EPYSUTAFields
	{
		PYSUTA_fld_PY7SUTAID = 1, //IBT_FIELD
		PYSUTA_fld_PY7STATETAXID = 2, //IBT_FIELD
		PYSUTA_fld_SUTAPAYSTUBID = 3, //IBT_FIELD
		PYSUTA_fld_SUTARATE = 4, //IBT_FIELD
		PYSUTA_fld_WAGELIMIT = 5, //IBT_FIELD
		PYSUTA_fld_IDNUMBER = 6, //IBT_FIELD
		PYSUTA_fld_INCLUDEINBOX14 = 7, //IBT_FIELD
		/// <summary>
		/// This is the only member spelled in lower case. Enum names are case-sensitive, so
		/// Enum.Parse without ignoreCase needs this exact spelling, while the value is 8 either
		/// way.
		/// </summary>
		pysuta_fld_employeerate = 8, //IBT_FIELD
		PYSUTA_fld_AP7VENDORSID = 9, //IBT_FIELD
		PYSUTA_fld_AP7VENDORSNAME = 10, //IBT_FIELD
		PYSUTA_fld_VENDORID = 11, //IBT_FIELD
		PYSUTA_fld_EMPLOYEELIMIT = 12, //IBT_FIELD
	}


	/// <summary>
	/// Payroll Enumeration TimeBatchEntry, 05/21/07
	/// </summary>
	[Guid("963D345F-7F87-4AAB-BDB1-15D2E5A7D8F4")]	
	public enum  EPYTIMEBATCHATTDETAILChildren
	{
		PYTIMEBATCHATTENDDETAILS_child_ATTRIBUTES = 1, //IBT_CHILD
	}

	/// <summary>
	/// Four detail fields, 1 to 4. The entry id at 2 ties each detail to its parent entry row.
	/// </summary>
	[Guid("A1FF42D7-AEA0-434D-B412-F7B2329DBD98")]	
	public enum  EPYTIMEBATCHATTDETAILSFields
	{
		PYTIMEBATCHATTENDDETAILS_fld_PY7TIMEBATCHATTENDDETAILSID = 1, //IBT_FIELD
		PYTIMEBATCHATTENDDETAILS_fld_PY7TIMEBATCHATTENDENTRYID = 2, //IBT_FIELD
		PYTIMEBATCHATTENDDETAILS_fld_DISTDATE = 3, //IBT_FIELD
		PYTIMEBATCHATTENDDETAILS_fld_HOURS = 4, //IBT_FIELD
	}
	

}


namespace NORLETEC {

    /// <summary>
    /// A second namespace block with the same name adds this enum to the same NORLETEC namespace,
    /// and the compiler merges the two blocks.
    /// </summary>
    [Guid("9B3F2698-9494-43B4-9E3A-D7067633BCC4")]	
	public enum  EPYTA_Deftab
	{
		/// <summary>
		/// Two tab constants, 1 and 2. A variable of this type left at its default of 0 names
		/// neither tab.
		/// </summary>
		PYTA_DefTab_TimeEntry = 1, //Constant for default Tab = Time Entry
		PYTA_DefTab_AttEntry = 2, //Constant for default Tab = Attendance Entry
	}
}
