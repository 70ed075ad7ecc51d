/*
 * Defines groups of constant integer codes for named fields, filter properties, legend items,
 * status settings, rule checks, children and sub-objects. Each group is an enum tagged with a
 * fixed GUID from System.Runtime.InteropServices, so the type keeps one identity when it is
 * exposed through COM. There are no methods, fields or shared state, and every member is a
 * compile-time constant. Every enum here starts at 1 and counts up by one without gaps, so none
 * names the value 0, which is what a default-initialized variable of these types holds. Members
 * that share a suffix across enums, such as TRANTYPE, do not always share a number, so a code has
 * meaning only together with its enum type.
 */
namespace NORLETEC
{
    using System.Runtime.InteropServices;
    
    
    /// <summary>
    /// Numbers 24 billing-schedule fields from 1 to 24, with no gaps, so a loop over 1..24 reaches
    /// each member exactly once. Each value is written out explicitly, so a new member needs a
    /// number no other member uses. Changing an existing number, or the GUID above, changes what
    /// already-compiled COM clients see for the same name. Because there is no member for 0, an
    /// unassigned variable of this type matches none of these fields.
    /// </summary>
    [GuidAttribute("809CC364-B775-4487-84B6-A76B30D43BB4")]
    public enum ESBBILLINGSCHEDULESFields
    {
        
        /// 1
        SBBILLINGSCHEDULES_fld_SB7BILLINGSCHEDULESID = 1,
        
        /// 2
        SBBILLINGSCHEDULES_fld_EA7RECORDSID = 2,
        
        /// 3
        SBBILLINGSCHEDULES_fld_RECORDNAME = 3,
        
        /// 4
        SBBILLINGSCHEDULES_fld_RECORDID = 4,
        
        /// 5
        SBBILLINGSCHEDULES_fld_RECORDSSN = 5,
        
        /// 6
        SBBILLINGSCHEDULES_fld_DOCUMENTNUMBER = 6,
        
        /// 7
        SBBILLINGSCHEDULES_fld_TRANDATE = 7,
        
        /// 8
        SBBILLINGSCHEDULES_fld_INTERFUNDSETS7ID = 8,
        
        /// 9
        SBBILLINGSCHEDULES_fld_CATEGORY = 9,
        
        /// 10
        SBBILLINGSCHEDULES_fld_SB7BILLINGITEMSID = 10,
        
        /// 11
        SBBILLINGSCHEDULES_fld_ITEMDESCRIPTION = 11,
        
        /// 12
        SBBILLINGSCHEDULES_fld_AMOUNT = 12,
        
        /// 13
        SBBILLINGSCHEDULES_fld_COMMENT = 13,
        
        /// 14
        SBBILLINGSCHEDULES_fld_NOTES = 14,
        
        /// 15
        SBBILLINGSCHEDULES_fld_ADDEDBYID = 15,
        
        /// 16
        SBBILLINGSCHEDULES_fld_DATEADDED = 16,
        
        /// 17
        SBBILLINGSCHEDULES_fld_LASTCHANGEDBYID = 17,
        
        /// 18
        SBBILLINGSCHEDULES_fld_DATECHANGED = 18,
        
        /// 19
        SBBILLINGSCHEDULES_fld_IMPORTID = 19,
        
        /// 20
        SBBILLINGSCHEDULES_fld_GRADEDATE = 20,
        
        /// 21
        SBBILLINGSCHEDULES_fld_NEXTGRADE = 21,
        
        /// 22
        SBBILLINGSCHEDULES_fld_BILLINGITEM = 22,
        
        /// 23
        SBBILLINGSCHEDULES_fld_AMOUNTSCHEDULED = 23,
        
        /// 24
        SBBILLINGSCHEDULES_fld_GENERATEDBALANCE = 24,
    }
    
    /// <summary>
    /// Holds ten filter-property codes, numbered 1 to 10, that are separate from the field codes
    /// above. RecordID is 1 here, but SBBILLINGSCHEDULES_fld_RECORDID is 4 in
    /// ESBBILLINGSCHEDULESFields, so casting a value between the two enums lands on a different
    /// member. ScheduleDateLow and ScheduleDateHigh sit next to each other at 7 and 8. The low/high
    /// order of a range depends on those two numbers staying distinct.
    /// </summary>
    [GuidAttribute("94377303-7E48-4A8F-8867-7E9CCD1A87FA")]
    public enum ESBBILLINGSCHEDULESFilterProperties
    {
        
        /// 1
        SBBILLINGSCHEDULES_filterprop_RecordID = 1,
        
        /// 2
        SBBILLINGSCHEDULES_filterprop_IncludeSelectedEARecordIDs = 2,
        
        /// 3
        SBBILLINGSCHEDULES_filterprop_IncludeRecordTypes = 3,
        
        /// 4
        SBBILLINGSCHEDULES_filterprop_IncludeBillingItemIDs = 4,
        
        /// 5
        SBBILLINGSCHEDULES_filterprop_BillingItemAttributes = 5,
        
        /// 6
        SBBILLINGSCHEDULES_filterprop_ExcludeFullyGenerated = 6,
        
        /// 7
        SBBILLINGSCHEDULES_filterprop_ScheduleDateLow = 7,
        
        /// 8
        SBBILLINGSCHEDULES_filterprop_ScheduleDateHigh = 8,
        
        /// 9
        SBBILLINGSCHEDULES_filterprop_ExcludeAutomaticBIs = 9,
        
        /// 10
        SBBILLINGSCHEDULES_filterprop_ExcludeTRPBIs = 10,
    }
    
    /// <summary>
    /// Has a single legend item, Status, with value 1. Its name lines up with ESBBISSettingsStatus
    /// just below, which holds the three status values. There is no member for 0.
    /// </summary>
    [GuidAttribute("D5B0A0E3-2DB5-41EA-9EDD-8934F3F4D6D8")]
    public enum ESBBISLegendItems
    {
        
        /// 1
        SBBISLegendItemsStatus = 1,
    }
    
    /// <summary>
    /// Gives three mutually exclusive statuses, 1 to 3, with no Flags attribute, so the values are
    /// plain ordinals rather than bits. Combining them with a bitwise OR gives nonsense:
    /// Fully_generated (1) | Partially_generated (2) yields 3, which reads back as Ungenerated.
    /// </summary>
    [GuidAttribute("FBB6F19C-32D0-4753-B4AF-737B54D8A2F6")]
    public enum ESBBISSettingsStatus
    {
        
        /// 1
        SBBISSettingStatus_Fully_generated = 1,
        
        /// 2
        SBBISSettingStatus_Partially_generated = 2,
        
        /// 3
        SBBISSettingStatus_Ungenerated = 3,
    }
    
    /// <summary>
    /// Names three legend items, 1 to 3. Their suffixes, Status, Miscellaneous_entries and
    /// Print_status, match the three ESBCASettings enums that follow, each of which lists the
    /// values for one of these items.
    /// </summary>
    [GuidAttribute("3EB81B60-ED3B-4098-B795-4C62C7020700")]
    public enum ESBCALegendItems
    {
        
        /// 1
        SBCALegendItemsStatus = 1,
        
        /// 2
        SBCALegendItemsMiscellaneous_entries = 2,
        
        /// 3
        SBCALegendItemsPrint_status = 3,
    }
    
    /// <summary>
    /// Defines Present as the only named value, 1. A variable left at its default of 0 matches no
    /// member, so code testing this type can only compare against Present.
    /// </summary>
    [GuidAttribute("F9A179D3-4FC3-4143-98F1-E7157F11F2FD")]
    public enum ESBCASettingsMiscellaneous_entries
    {
        
        /// 1
        SBCASettingMiscellaneous_entries_Present = 1,
    }
    
    /// <summary>
    /// Lists four print statuses, 1 to 4. They are ordinals, not bit flags, so each variable holds
    /// exactly one of them. For example, Not_yet_printed (2) | Reprint (4) gives 6, which names no
    /// member.
    /// </summary>
    [GuidAttribute("2B4EDED9-9543-4524-9B89-E11BB15A7A4E")]
    public enum ESBCASettingsPrint_status
    {
        
        /// 1
        SBCASettingPrint_status_Printed = 1,
        
        /// 2
        SBCASettingPrint_status_Not_yet_printed = 2,
        
        /// 3
        SBCASettingPrint_status_Do_not_print = 3,
        
        /// 4
        SBCASettingPrint_status_Reprint = 4,
    }
    
    /// <summary>
    /// Lists five statuses from 1 to 5, with Deleted last at 5. There is no Flags attribute, so a
    /// value such as Partially_paid and Overdue together cannot be stored in one variable as a
    /// combination; each variable holds one named state.
    /// </summary>
    [GuidAttribute("374D236E-A6C0-436E-A1F4-8D5A37475AC1")]
    public enum ESBCASettingsStatus
    {
        
        /// 1
        SBCASettingStatus_Fully_paid = 1,
        
        /// 2
        SBCASettingStatus_Partially_paid = 2,
        
        /// 3
        SBCASettingStatus_Unpaid = 3,
        
        /// 4
        SBCASettingStatus_Overdue = 4,
        
        /// 5
        SBCASettingStatus_Deleted = 5,
    }
    
    /// <summary>
    /// Numbers 70 charge fields from 1 to 70 without gaps. Several suffixes recur in
    /// ESBCREDITSFields with other numbers: TRANTYPE is 9 here but 8 there, and
    /// SB7BILLINGSCHEDULESID is 51 here but 47 there, while TRANDATE is 7 in both. A numeric field
    /// code therefore cannot be reused across the two enums. DISCOUNTEDAMOUNTDUE carries
    /// TypeLibVar(64), which is the FHidden value of TypeLibVarFlags. This hides the member in the
    /// generated type library without changing its value of 60.
    /// </summary>
    [GuidAttribute("F376120B-3A87-4CC6-85D0-9468FCEEAA9F")]
    public enum ESBCHARGESFields
    {
        
        /// 1
        SBCHARGES_fld_SB7CHARGESID = 1,
        
        /// 2
        SBCHARGES_fld_EA7RECORDSID = 2,
        
        /// 3
        SBCHARGES_fld_RECORDNAME = 3,
        
        /// 4
        SBCHARGES_fld_RECORDID = 4,
        
        /// 5
        SBCHARGES_fld_RECORDSSN = 5,
        
        /// 6
        SBCHARGES_fld_TRANSACTIONID = 6,
        
        /// 7
        SBCHARGES_fld_TRANDATE = 7,
        
        /// 8
        SBCHARGES_fld_DUEDATE = 8,
        
        /// 9
        SBCHARGES_fld_TRANTYPE = 9,
        
        /// 10
        SBCHARGES_fld_TOTALAMOUNTDUE = 10,
        
        /// 11
        SBCHARGES_fld_POSTSTATUS = 11,
        
        /// 12
        SBCHARGES_fld_POSTDATE = 12,
        
        /// 13
        SBCHARGES_fld_CATEGORY = 13,
        
        /// 14
        SBCHARGES_fld_SB7BILLINGITEMSID = 14,
        
        /// 15
        SBCHARGES_fld_ITEMDESCRIPTION = 15,
        
        /// 16
        SBCHARGES_fld_SHORTDESCRIPTION = 16,
        
        /// 17
        SBCHARGES_fld_UNITOFMEASURE = 17,
        
        /// 18
        SBCHARGES_fld_QUANTITY = 18,
        
        /// 19
        SBCHARGES_fld_QUANTITYDECIMALS = 19,
        
        /// 20
        SBCHARGES_fld_UNITPRICE = 20,
        
        /// 21
        SBCHARGES_fld_UNITPRICEDECIMALS = 21,
        
        /// 22
        SBCHARGES_fld_TRADEDISCOUNTPERCENT = 22,
        
        /// 23
        SBCHARGES_fld_EXTENDEDAMOUNT = 23,
        
        /// 24
        SBCHARGES_fld_STATUS = 24,
        
        /// 25
        SBCHARGES_fld_COMMENT = 25,
        
        /// 26
        SBCHARGES_fld_NOTES = 26,
        
        /// 27
        SBCHARGES_fld_UNPAIDBALANCE = 27,
        
        /// 28
        SBCHARGES_fld_DELETED = 28,
        
        /// 29
        SBCHARGES_fld_REVERSALPOSTSTATUS = 29,
        
        /// 30
        SBCHARGES_fld_REVERSALPOSTDATE = 30,
        
        /// 31
        SBCHARGES_fld_SALESTAXITEMID = 31,
        
        /// 32
        SBCHARGES_fld_SALESTAXAMOUNT = 32,
        
        /// 33
        SBCHARGES_fld_SALESTAXCHARGEID = 33,
        
        /// 34
        SBCHARGES_fld_INCLUDEINFINCHRGCALC = 34,
        
        /// 35
        SBCHARGES_fld_FINCHRGCALCDATE = 35,
        
        /// 36
        SBCHARGES_fld_FINCHRGCALCBALANCE = 36,
        
        /// 37
        SBCHARGES_fld_FINCHRGCALCRATE = 37,
        
        /// 38
        SBCHARGES_fld_HIDEONSTATEMENTS = 38,
        
        /// 39
        SBCHARGES_fld_PRINTSTATUS = 39,
        
        /// 40
        SBCHARGES_fld_ADDEDBYID = 40,
        
        /// 41
        SBCHARGES_fld_DATEADDED = 41,
        
        /// 42
        SBCHARGES_fld_LASTCHANGEDBYID = 42,
        
        /// 43
        SBCHARGES_fld_DATECHANGED = 43,
        
        /// 44
        SBCHARGES_fld_IMPORTID = 44,
        
        /// 45
        SBCHARGES_fld_INTERFUNDSETS7ID = 45,
        
        /// 46
        SBCHARGES_fld_LINKEDTAX = 46,
        
        /// 47
        SBCHARGES_fld_CHECKS7ID = 47,
        
        /// 48
        SBCHARGES_fld_PARENTCHARGEID = 48,
        
        /// 49
        SBCHARGES_fld_PARENTCHARGENUMBER = 49,
        
        /// 50
        SBCHARGES_fld_ADJUSTMENTPOSTDATE = 50,
        
        /// 51
        SBCHARGES_fld_SB7BILLINGSCHEDULESID = 51,
        
        /// 52
        SBCHARGES_fld_GRADEDATE = 52,
        
        /// 53
        SBCHARGES_fld_NEXTGRADE = 53,
        
        /// 54
        SBCHARGES_fld_TRADEDISCOUNTAMOUNT = 54,
        
        /// 55
        SBCHARGES_fld_FASTGENERATED = 55,
        
        /// 56
        SBCHARGES_fld_FASTREFNO = 56,
        
        /// 57
        SBCHARGES_fld_SB7INVOICESID = 57,
        
        /// 58
        SBCHARGES_fld_LINEITEMSEQUENCE = 58,
        
        /// 59
        SBCHARGES_fld_TERMSDISCOUNTAVAILABLE = 59,
        
        /// 60
        [TypeLibVar(64)]
        SBCHARGES_fld_DISCOUNTEDAMOUNTDUE = 60,
        
        /// 61
        SBCHARGES_fld_DISCOUNTTAKEN = 61,
        
        /// 62
        SBCHARGES_fld_QUANTITYRETURNED = 62,
        
        /// 63
        SBCHARGES_fld_EA7RESIDENCESID = 63,
        
        /// 64
        SBCHARGES_fld_MEALPLAN = 64,
        
        /// 65
        SBCHARGES_fld_HISTORIC = 65,
        
        /// 66
        SBCHARGES_fld_INTERNALCOMMENT = 66,
        
        /// 67
        SBCHARGES_fld_INCLUDEIN1098T = 67,
        
        /// 68
        SBCHARGES_fld_TYPEOF1098T = 68,
        
        /// 69
        SBCHARGES_fld_SB7RECORDTAXYEARSID = 69,
        
        /// 70
        SBCHARGES_fld_REPORTEDTAXAMOUNT = 70,
    }
    
    /// <summary>
    /// Holds two filter-property codes, separate from the 70 field codes. BILLINGSCHEDULESID is 2
    /// here, while the similarly named BillingScheduleID in ESBCREDITSFilterProperties is 4, so a
    /// number alone does not identify the filter across the two enums.
    /// </summary>
    [GuidAttribute("DDBCF455-B11F-4FE0-B849-589003301749")]
    public enum ESBCHARGESFilterProperties
    {
        
        /// 1
        SBCHARGES_FilterProp_RecordID = 1,
        
        /// 2
        SBCHARGES_FilterProp_BILLINGSCHEDULESID = 2,
    }
    
    /// <summary>
    /// Has the same shape as ESBCASettingsMiscellaneous_entries, a single Present member at 1, but
    /// it is a distinct type with its own GUID. Mixing the two therefore needs an explicit cast in
    /// C# and shows up as two types to COM clients.
    /// </summary>
    [GuidAttribute("CF2093A6-DA29-4BC9-9968-EC118846606C")]
    public enum ESBCRASettingsMiscellaneous_entries
    {
        
        /// 1
        SBCRASettingMiscellaneous_entries_Present = 1,
    }
    
    /// <summary>
    /// Lists four statuses, 1 to 4, ending with Deleted. The names and count differ from
    /// ESBCASettingsStatus, where Deleted is 5 and there are five members, so a status number
    /// cannot be carried from one enum to the other unchanged.
    /// </summary>
    [GuidAttribute("65B743D8-944A-4F90-8B10-C4565855BFAF")]
    public enum ESBCRASettingsStatus
    {
        
        /// 1
        SBCRASettingStatus_Fully_applied = 1,
        
        /// 2
        SBCRASettingStatus_Partially_applied = 2,
        
        /// 3
        SBCRASettingStatus_Unapplied = 3,
        
        /// 4
        SBCRASettingStatus_Deleted = 4,
    }
    
    /// <summary>
    /// Numbers 65 credit fields from 1 to 65 without gaps. Compared with the charge fields,
    /// TRANSACTIONID (6) and TRANDATE (7) match, but from TRANTYPE onward many shared suffixes have
    /// different numbers; for example, SB7BILLINGSCHEDULESID is 47 here and 51 in ESBCHARGESFields.
    /// The two _FORIMPORT members sit at 60 and 61, between INTERNALCOMMENT and INCLUDEIN1098T.
    /// </summary>
    [GuidAttribute("BD774047-5139-4508-84BA-58DC0F8B1D6C")]
    public enum ESBCREDITSFields
    {
        
        /// 1
        SBCREDITS_fld_SB7CREDITSID = 1,
        
        /// 2
        SBCREDITS_fld_EA7RECORDSID = 2,
        
        /// 3
        SBCREDITS_fld_RECORDNAME = 3,
        
        /// 4
        SBCREDITS_fld_RECORDID = 4,
        
        /// 5
        SBCREDITS_fld_RECORDSSN = 5,
        
        /// 6
        SBCREDITS_fld_TRANSACTIONID = 6,
        
        /// 7
        SBCREDITS_fld_TRANDATE = 7,
        
        /// 8
        SBCREDITS_fld_TRANTYPE = 8,
        
        /// 9
        SBCREDITS_fld_POSTSTATUS = 9,
        
        /// 10
        SBCREDITS_fld_POSTDATE = 10,
        
        /// 11
        SBCREDITS_fld_CATEGORY = 11,
        
        /// 12
        SBCREDITS_fld_SB7BILLINGITEMSID = 12,
        
        /// 13
        SBCREDITS_fld_ITEMDESCRIPTION = 13,
        
        /// 14
        SBCREDITS_fld_UNITOFMEASURE = 14,
        
        /// 15
        SBCREDITS_fld_QUANTITY = 15,
        
        /// 16
        SBCREDITS_fld_QUANTITYDECIMALS = 16,
        
        /// 17
        SBCREDITS_fld_UNITPRICE = 17,
        
        /// 18
        SBCREDITS_fld_UNITPRICEDECIMALS = 18,
        
        /// 19
        SBCREDITS_fld_EXTENDEDAMOUNT = 19,
        
        /// 20
        SBCREDITS_fld_STATUS = 20,
        
        /// 21
        SBCREDITS_fld_HIDEONSTATEMENTS = 21,
        
        /// 22
        SBCREDITS_fld_COMMENT = 22,
        
        /// 23
        SBCREDITS_fld_NOTES = 23,
        
        /// 24
        SBCREDITS_fld_BALANCE = 24,
        
        /// 25
        SBCREDITS_fld_PRINTSTATUS = 25,
        
        /// 26
        SBCREDITS_fld_DELETED = 26,
        
        /// 27
        SBCREDITS_fld_REVERSALPOSTSTATUS = 27,
        
        /// 28
        SBCREDITS_fld_REVERSALPOSTDATE = 28,
        
        /// 29
        SBCREDITS_fld_SALESTAXITEMID = 29,
        
        /// 30
        SBCREDITS_fld_SALESTAXAMOUNT = 30,
        
        /// 31
        SBCREDITS_fld_SALESTAXCREDITID = 31,
        
        /// 32
        SBCREDITS_fld_INTERFUNDSETS7ID = 32,
        
        /// 33
        SBCREDITS_fld_ADDEDBYID = 33,
        
        /// 34
        SBCREDITS_fld_DATEADDED = 34,
        
        /// 35
        SBCREDITS_fld_LASTCHANGEDBYID = 35,
        
        /// 36
        SBCREDITS_fld_DATECHANGED = 36,
        
        /// 37
        SBCREDITS_fld_IMPORTID = 37,
        
        /// 38
        SBCREDITS_fld_LINKEDTAX = 38,
        
        /// 39
        SBCREDITS_fld_TRADEDISCOUNTPERCENT = 39,
        
        /// 40
        SBCREDITS_fld_TOTALAMOUNTDUE = 40,
        
        /// 41
        SBCREDITS_fld_PARENTCREDITID = 41,
        
        /// 42
        SBCREDITS_fld_PARENTCREDITNUMBER = 42,
        
        /// 43
        SBCREDITS_fld_SB7ADVANCEDEPOSITSID = 43,
        
        /// 44
        SBCREDITS_fld_SB7FINANCIALAIDSID = 44,
        
        /// 45
        SBCREDITS_fld_GRADEDATE = 45,
        
        /// 46
        SBCREDITS_fld_NEXTGRADE = 46,
        
        /// 47
        SBCREDITS_fld_SB7BILLINGSCHEDULESID = 47,
        
        /// 48
        SBCREDITS_fld_ADJUSTMENTPOSTDATE = 48,
        
        /// 49
        SBCREDITS_fld_SB7INVOICESID = 49,
        
        /// 50
        SBCREDITS_fld_LINEITEMSEQUENCE = 50,
        
        /// 51
        SBCREDITS_fld_DISCOUNTTAKEN = 51,
        
        /// 52
        SBCREDITS_fld_REVERSALOFLINEITEMID = 52,
        
        /// 53
        SBCREDITS_fld_TRADEDISCOUNTAMOUNT = 53,
        
        /// 54
        SBCREDITS_fld_SB7APPLICATIONRESTRICTIONSID = 54,
        
        /// 55
        SBCREDITS_fld_RESTRICTIONTOUSE = 55,
        
        /// 56
        SBCREDITS_fld_EA7RESIDENCESID = 56,
        
        /// 57
        SBCREDITS_fld_MEALPLAN = 57,
        
        /// 58
        SBCREDITS_fld_HISTORIC = 58,
        
        /// 59
        SBCREDITS_fld_INTERNALCOMMENT = 59,
        
        /// 60
        SBCREDITS_fld_APPLICATIONRESTRICTIONTE_FORIMPORT = 60,
        
        /// 61
        SBCREDITS_fld_DETERMINERESTRICTIONDATE_FORIMPORT = 61,
        
        /// 62
        SBCREDITS_fld_INCLUDEIN1098T = 62,
        
        /// 63
        SBCREDITS_fld_TYPEOF1098T = 63,
        
        /// 64
        SBCREDITS_fld_SB7RECORDTAXYEARSID = 64,
        
        /// 65
        SBCREDITS_fld_REPORTEDTAXAMOUNT = 65,
    }
    
    /// <summary>
    /// Holds four filter-property codes, 1 to 4. RecordID is 1 here, as in
    /// ESBCHARGESFilterProperties, but BillingScheduleID is 4 here while the charges counterpart is
    /// 2.
    /// </summary>
    [GuidAttribute("83B96AE9-350F-4074-8718-0B9AE4A70CB0")]
    public enum ESBCREDITSFilterProperties
    {
        
        /// 1
        SBCREDITS_FilterProp_RecordID = 1,
        
        /// 2
        SBCREDITS_FilterProp_AdvanceDepositID = 2,
        
        /// 3
        SBCREDITS_FilterProp_FinancialAidID = 3,
        
        /// 4
        SBCREDITS_FilterProp_BillingScheduleID = 4,
    }
    
    /// <summary>
    /// Numbers 19 fields for copying billing items, 1 to 19. Unlike most field enums in this
    /// namespace, these member names use mixed case after the fld_ marker, such as FromStartDate,
    /// and the C# names must be matched exactly. The From and To groups each have a description,
    /// start and end field, at 2–4 and 5–7.
    /// </summary>
    [GuidAttribute("5346F948-C34A-403C-9BD0-063F34F3B69A")]
    public enum ESBCopyBillingItemsFields
    {
        
        /// 1
        SBCOPYBILLINGITEMS_fld_CopyBillingItemsID = 1,
        
        /// 2
        SBCOPYBILLINGITEMS_fld_FromDateDesc = 2,
        
        /// 3
        SBCOPYBILLINGITEMS_fld_FromStartDate = 3,
        
        /// 4
        SBCOPYBILLINGITEMS_fld_FromEndDate = 4,
        
        /// 5
        SBCOPYBILLINGITEMS_fld_ToDateDesc = 5,
        
        /// 6
        SBCOPYBILLINGITEMS_fld_ToStartDate = 6,
        
        /// 7
        SBCOPYBILLINGITEMS_fld_ToEndDate = 7,
        
        /// 8
        SBCOPYBILLINGITEMS_fld_ChangePrice = 8,
        
        /// 9
        SBCOPYBILLINGITEMS_fld_DollarPercent = 9,
        
        /// 10
        SBCOPYBILLINGITEMS_fld_IncDec = 10,
        
        /// 11
        SBCOPYBILLINGITEMS_fld_Amount = 11,
        
        /// 12
        SBCOPYBILLINGITEMS_fld_Percent = 12,
        
        /// 13
        SBCOPYBILLINGITEMS_fld_ChangeUnitPrice = 13,
        
        /// 14
        SBCOPYBILLINGITEMS_fld_ChangeSchedule = 14,
        
        /// 15
        SBCOPYBILLINGITEMS_fld_ChangeScheduleDesc = 15,
        
        /// 16
        SBCOPYBILLINGITEMS_fld_PrintReport = 16,
        
        /// 17
        SBCOPYBILLINGITEMS_fld_Printer = 17,
        
        /// 18
        SBCOPYBILLINGITEMS_fld_ReloadGrid = 18,
        
        /// 19
        SBCOPYBILLINGITEMS_fld_RecalculateAmounts = 19,
    }
    
    /// <summary>
    /// Numbers 12 preview fields. SELECTED comes first at 1 and the preview row ID is 2, while many
    /// other field enums here put their ID at 1. Code that assumes the ID is always the first
    /// member would read SELECTED instead.
    /// </summary>
    [GuidAttribute("61CAF13D-5361-4D89-BC15-EBCED9D0FCEC")]
    public enum ESBCreateFinAidsPreviewFields
    {
        
        /// 1
        SBCREATEFINAIDSPREVIEW_fld_SELECTED = 1,
        
        /// 2
        SBCREATEFINAIDSPREVIEW_fld_SBCREATEFINAIDSPREVIEWID = 2,
        
        /// 3
        SBCREATEFINAIDSPREVIEW_fld_PARENTID = 3,
        
        /// 4
        SBCREATEFINAIDSPREVIEW_fld_EA7RECORDSID = 4,
        
        /// 5
        SBCREATEFINAIDSPREVIEW_fld_RECORDID = 5,
        
        /// 6
        SBCREATEFINAIDSPREVIEW_fld_RECORDNAME = 6,
        
        /// 7
        SBCREATEFINAIDSPREVIEW_fld_SB7BILLINGITEMSID = 7,
        
        /// 8
        SBCREATEFINAIDSPREVIEW_fld_ITEMDESC = 8,
        
        /// 9
        SBCREATEFINAIDSPREVIEW_fld_AMOUNT = 9,
        
        /// 10
        SBCREATEFINAIDSPREVIEW_fld_TYPES = 10,
        
        /// 11
        SBCREATEFINAIDSPREVIEW_fld_ITEMID = 11,
        
        /// 12
        SBCREATEFINAIDSPREVIEW_fld_COMMENTS = 12,
    }
    
    /// <summary>
    /// Numbers five fields, 1 to 5, starting with ID at 1 and ending with TYPE at 5.
    /// </summary>
    [GuidAttribute("F9447534-EAF7-4B8B-838D-AA1BDF6D50DF")]
    public enum ESBCreateFinAidsTypeBillingItemFields
    {
        
        /// 1
        SBCREATEFINAIDSTYPEBILLINGITEM_fld_ID = 1,
        
        /// 2
        SBCREATEFINAIDSTYPEBILLINGITEM_fld_SB7BILLINGITEMSID = 2,
        
        /// 3
        SBCREATEFINAIDSTYPEBILLINGITEM_fld_ITEMID = 3,
        
        /// 4
        SBCREATEFINAIDSTYPEBILLINGITEM_fld_ITEMDESC = 4,
        
        /// 5
        SBCREATEFINAIDSTYPEBILLINGITEM_fld_TYPE = 5,
    }
    
    /// <summary>
    /// Uses the rul_ marker for two rule codes, 1 and 2, rather than field codes. These numbers
    /// overlap the values of the Children and Fields enums beside it, so the enum type is what
    /// tells them apart.
    /// </summary>
    [GuidAttribute("87ECFB0A-40D7-4F77-8A21-19978AD0E29B")]
    public enum ESBCreateFinAidsWizard
    {
        
        /// 1
        SBCREATEFINAIDSWIZARD_rul_ValidDates = 1,
        
        /// 2
        SBCREATEFINAIDSWIZARD_rul_AtLeastOneTypeSelected = 2,
    }
    
    /// <summary>
    /// Uses the child_ marker for two child collections, FILTERVALUES at 1 and ATTRIBUTES at 2.
    /// ESBFINAIDEXPORTChildren gives FILTERVALUES the number 3, so the same suffix means a
    /// different number there.
    /// </summary>
    [GuidAttribute("34B5601A-2DF7-488B-ADD5-79C95EF6D62C")]
    public enum ESBCreateFinAidsWizardChildren
    {
        
        /// 1
        SBCREATEFINAIDSWIZARD_child_FILTERVALUES = 1,
        
        /// 2
        SBCREATEFINAIDSWIZARD_child_ATTRIBUTES = 2,
    }
    
    /// <summary>
    /// Numbers 14 wizard fields, 1 to 14. The first member, CREATEFINAIDSID, carries
    /// TypeLibVar(64), the FHidden value of TypeLibVarFlags. It is hidden in the type library but
    /// keeps its value of 1 for code that uses it.
    /// </summary>
    [GuidAttribute("85AEEBA9-B424-471A-9DBE-DDD4B6C6D6D6")]
    public enum ESBCreateFinAidsWizardFields
    {
        
        /// 1
        [TypeLibVar(64)]
        SBCREATEFINAIDSWIZARD_fld_CREATEFINAIDSID = 1,
        
        /// 2
        SBCREATEFINAIDSWIZARD_fld_TRANDATE = 2,
        
        /// 3
        SBCREATEFINAIDSWIZARD_fld_QUALIFICATIONDATERANGE = 3,
        
        /// 4
        SBCREATEFINAIDSWIZARD_fld_QUALIFICATIONSTARTDATE = 4,
        
        /// 5
        SBCREATEFINAIDSWIZARD_fld_QUALIFICATIONENDDATE = 5,
        
        /// 6
        SBCREATEFINAIDSWIZARD_fld_GRANTDATERANGE = 6,
        
        /// 7
        SBCREATEFINAIDSWIZARD_fld_GRANTSTARTDATE = 7,
        
        /// 8
        SBCREATEFINAIDSWIZARD_fld_GRANTENDDATE = 8,
        
        /// 9
        SBCREATEFINAIDSWIZARD_fld_INCLUDEONLYACCEPTED = 9,
        
        /// 10
        SBCREATEFINAIDSWIZARD_fld_COMBINERECORDS = 10,
        
        /// 11
        SBCREATEFINAIDSWIZARD_fld_CREATEEXCEPTIONQUERY = 11,
        
        /// 12
        SBCREATEFINAIDSWIZARD_fld_CREATEOUTPUTQUERY = 12,
        
        /// 13
        SBCREATEFINAIDSWIZARD_fld_PRINTCONTROLREPORT = 13,
        
        /// 14
        SBCREATEFINAIDSWIZARD_fld_PRINTER = 14,
    }
    
    /// <summary>
    /// Numbers 11 fields, 1 to 11. AMOUNT (5), BALANCE (6), GENERATEDAMOUNT (8) and PERCENT (9) are
    /// separate codes, so each amount-like column is addressed by its own number.
    /// </summary>
    [GuidAttribute("4597AAEA-9E45-45DB-98C4-50A12B7D872A")]
    public enum ESBDefaultCreditDistributionFields
    {
        
        /// 1
        SBDefaultCreditDistribution_fld_DISTRIBUTIONSID = 1,
        
        /// 2
        SBDefaultCreditDistribution_fld_PARENTID = 2,
        
        /// 3
        SBDefaultCreditDistribution_fld_OWNERID = 3,
        
        /// 4
        SBDefaultCreditDistribution_fld_PAYEEID = 4,
        
        /// 5
        SBDefaultCreditDistribution_fld_AMOUNT = 5,
        
        /// 6
        SBDefaultCreditDistribution_fld_BALANCE = 6,
        
        /// 7
        SBDefaultCreditDistribution_fld_PAYEENAME = 7,
        
        /// 8
        SBDefaultCreditDistribution_fld_GENERATEDAMOUNT = 8,
        
        /// 9
        SBDefaultCreditDistribution_fld_PERCENT = 9,
        
        /// 10
        SBDefaultCreditDistribution_fld_SB7APPLICATIONRESTRICTIONSID = 10,
        
        /// 11
        SBDefaultCreditDistribution_fld_USERESTRICTIONFROM = 11,
    }
    
    /// <summary>
    /// Numbers 19 fields, 1 to 19. The date filter takes three consecutive codes: TRANDATERANGE at
    /// 5, then TRANDATESPECIFICFROMDATE at 6 and TRANDATETODATE at 7. The audit-style fields from
    /// ADDEDBYID onward fill 12 to 19.
    /// </summary>
    [GuidAttribute("8634AFD7-FE7C-4403-A3F9-819C0AACE3EE")]
    public enum ESBDeleteTransactionFields
    {
        
        /// 1
        SBDELETETRANSACTION_fld_ID = 1,
        
        /// 2
        SBDELETETRANSACTION_fld_NAME = 2,
        
        /// 3
        SBDELETETRANSACTION_fld_DESCRIPTION = 3,
        
        /// 4
        SBDELETETRANSACTION_fld_DELETETYPE = 4,
        
        /// 5
        SBDELETETRANSACTION_fld_TRANDATERANGE = 5,
        
        /// 6
        SBDELETETRANSACTION_fld_TRANDATESPECIFICFROMDATE = 6,
        
        /// 7
        SBDELETETRANSACTION_fld_TRANDATETODATE = 7,
        
        /// 8
        SBDELETETRANSACTION_fld_CREATEEXCEPTIONQUERY = 8,
        
        /// 9
        SBDELETETRANSACTION_fld_PRINTCONTROLREPORT = 9,
        
        /// 10
        SBDELETETRANSACTION_fld_PRINTER = 10,
        
        /// 11
        SBDELETETRANSACTION_fld_SB7GENERALINFOID = 11,
        
        /// 12
        SBDELETETRANSACTION_fld_ADDEDBYID = 12,
        
        /// 13
        SBDELETETRANSACTION_fld_DATEADDED = 13,
        
        /// 14
        SBDELETETRANSACTION_fld_LASTCHANGEDBYID = 14,
        
        /// 15
        SBDELETETRANSACTION_fld_DATECHANGED = 15,
        
        /// 16
        SBDELETETRANSACTION_fld_LASTRUNBYID = 16,
        
        /// 17
        SBDELETETRANSACTION_fld_LASTRUNON = 17,
        
        /// 18
        SBDELETETRANSACTION_fld_OTHERSCANEXECUTE = 18,
        
        /// 19
        SBDELETETRANSACTION_fld_OTHERSCANMODIFY = 19,
    }
    
    /// <summary>
    /// Numbers 13 preview fields. As in ESBCreateFinAidsPreviewFields, SELECTED is 1 and the
    /// preview ID is 2. Member names here carry the plural SBDELETETRANSACTIONSPREVIEW prefix even
    /// though the type name is singular.
    /// </summary>
    [GuidAttribute("99F6178D-7723-47AA-B5F1-7CCBD28E9F80")]
    public enum ESBDeleteTransactionPreviewFields
    {
        
        /// 1
        SBDELETETRANSACTIONSPREVIEW_fld_SELECTED = 1,
        
        /// 2
        SBDELETETRANSACTIONSPREVIEW_fld_SBDELETETRANSACTIONSPREVIEWID = 2,
        
        /// 3
        SBDELETETRANSACTIONSPREVIEW_fld_SB7DELETETRANSACTIONSID = 3,
        
        /// 4
        SBDELETETRANSACTIONSPREVIEW_fld_OWNER = 4,
        
        /// 5
        SBDELETETRANSACTIONSPREVIEW_fld_TRANSACTIONID = 5,
        
        /// 6
        SBDELETETRANSACTIONSPREVIEW_fld_TRANSACTIONDATE = 6,
        
        /// 7
        SBDELETETRANSACTIONSPREVIEW_fld_BILLINGITEM = 7,
        
        /// 8
        SBDELETETRANSACTIONSPREVIEW_fld_BILLINGITEMDESCRIPTION = 8,
        
        /// 9
        SBDELETETRANSACTIONSPREVIEW_fld_AMOUNT = 9,
        
        /// 10
        SBDELETETRANSACTIONSPREVIEW_fld_POSTSTATUS = 10,
        
        /// 11
        SBDELETETRANSACTIONSPREVIEW_fld_POSTDATE = 11,
        
        /// 12
        SBDELETETRANSACTIONSPREVIEW_fld_OWNERSORT = 12,
        
        /// 13
        SBDELETETRANSACTIONSPREVIEW_fld_RECORDID = 13,
    }
    
    /// <summary>
    /// Uses the rul_ marker for two rule codes: ValidTranDateRange at 1 and UniqueName at 2.
    /// </summary>
    [GuidAttribute("99E7F913-A824-4FC9-BB2E-71C083336FC2")]
    public enum ESBDeleteTransactionRules
    {
        
        /// 1
        SBDeleteTransaction_rul_ValidTranDateRange = 1,
        
        /// 2
        SBDeleteTransaction_rul_UniqueName = 2,
    }
    
    /// <summary>
    /// Defines one child, FilterValues, at 1. The type name uses the plural DeleteTransactions,
    /// unlike ESBDeleteTransactionFields.
    /// </summary>
    [GuidAttribute("09CD01A5-8952-4E6F-90A1-465A236287A5")]
    public enum ESBDeleteTransactionsChildren
    {
        
        /// 1
        SBDELETETRANSACTIONS_child_FilterValues = 1,
    }
    
    /// <summary>
    /// Defines one sub-object, FilterTypes, at 1. The type name is spelled with a capital O in
    /// SubObjects, whereas ESBFINAIDEXPORTSubobjects uses a lower-case o; C# treats these as
    /// different identifiers.
    /// </summary>
    [GuidAttribute("18BB44B5-A75B-4974-A6AA-C901C25E48BE")]
    public enum ESBDeleteTransactionsSubObjects
    {
        
        /// 1
        SBDELETETRANSACTIONS_sub_FilterTypes = 1,
    }
    
    /// <summary>
    /// Numbers eight fields, 1 to 8. SYSTEMRECORDTYPEID (4) and GLOBALRECORDTYPEID (5) are adjacent
    /// but separate codes, as are CUSTOMFIELDID (7) and CUSTOMFIELDNAMEID (8).
    /// </summary>
    [GuidAttribute("56D93ED0-17DD-42EA-B946-D7EDE885F080")]
    public enum ESBFAEXPATTRIBUTESFields
    {
        
        /// 1
        SBFAEXPATTRIBUTES_fld_SB7FAEXPATTRIBUTESID = 1,
        
        /// 2
        SBFAEXPATTRIBUTES_fld_SB7FINAIDEXPORTSID = 2,
        
        /// 3
        SBFAEXPATTRIBUTES_fld_SEQUENCE = 3,
        
        /// 4
        SBFAEXPATTRIBUTES_fld_SYSTEMRECORDTYPEID = 4,
        
        /// 5
        SBFAEXPATTRIBUTES_fld_GLOBALRECORDTYPEID = 5,
        
        /// 6
        SBFAEXPATTRIBUTES_fld_ATTRIBUTETYPESID = 6,
        
        /// 7
        SBFAEXPATTRIBUTES_fld_CUSTOMFIELDID = 7,
        
        /// 8
        SBFAEXPATTRIBUTES_fld_CUSTOMFIELDNAMEID = 8,
    }
    
    /// <summary>
    /// Holds six rule codes, 1 to 6. The three Unique rules take 1 to 3, followed by WithinRange,
    /// ValidNumber and ValidMapping at 4 to 6.
    /// </summary>
    [GuidAttribute("C8E7D290-6F5A-4DEE-AFB3-31B0B284E94A")]
    public enum ESBFAEXPATTRIBUTESRules
    {
        
        /// 1
        SBFAEXPATTRIBUTES_rul_UniqueAttributeType = 1,
        
        /// 2
        SBFAEXPATTRIBUTES_rul_UniqueCustomID = 2,
        
        /// 3
        SBFAEXPATTRIBUTES_rul_UniqueSystemID = 3,
        
        /// 4
        SBFAEXPATTRIBUTES_rul_WithinRange = 4,
        
        /// 5
        SBFAEXPATTRIBUTES_rul_ValidNumber = 5,
        
        /// 6
        SBFAEXPATTRIBUTES_rul_ValidMapping = 6,
    }
    
    /// <summary>
    /// Defines one child, FIELDDETAILS, at 1.
    /// </summary>
    [GuidAttribute("CF476F69-E556-41BE-8B30-986B525FC93F")]
    public enum ESBFAEXPFIELDSChildren
    {
        
        /// 1
        SBFAEXPFIELDS_child_FIELDDETAILS = 1,
    }
    
    /// <summary>
    /// Numbers six fields, 1 to 6. FIELDVALUE (4) and FIELDVALUES (6) differ by one letter but are
    /// different codes, so picking the wrong one addresses a different field.
    /// </summary>
    [GuidAttribute("55C6EA6D-753A-4D71-9D0F-5A09774A881E")]
    public enum ESBFAEXPFIELDSFields
    {
        
        /// 1
        SBFAEXPFIELDS_fld_SB7FAEXPFIELDSID = 1,
        
        /// 2
        SBFAEXPFIELDS_fld_SB7FINAIDEXPORTSID = 2,
        
        /// 3
        SBFAEXPFIELDS_fld_FIELDID = 3,
        
        /// 4
        SBFAEXPFIELDS_fld_FIELDVALUE = 4,
        
        /// 5
        SBFAEXPFIELDS_fld_FIELDNAME = 5,
        
        /// 6
        SBFAEXPFIELDS_fld_FIELDVALUES = 6,
    }
    
    /// <summary>
    /// Has a single legend item, Status, at 1, mirroring ESBBISLegendItems but as a separate type
    /// with its own GUID.
    /// </summary>
    [GuidAttribute("5EAB7C4A-67AA-4FD9-AA6B-A16321A55C0C")]
    public enum ESBFASLegendItems
    {
        
        /// 1
        SBFASLegendItemsStatus = 1,
    }
    
    /// <summary>
    /// Uses the same three status names in the same order as ESBBISSettingsStatus, so the numbers
    /// match (Fully_generated is 1 in both). They are still distinct types, and converting one to
    /// the other in C# requires a cast.
    /// </summary>
    [GuidAttribute("F5286C8B-9F4D-40CE-8519-71590947186A")]
    public enum ESBFASSettingsStatus
    {
        
        /// 1
        SBFASSettingStatus_Fully_generated = 1,
        
        /// 2
        SBFASSettingStatus_Partially_generated = 2,
        
        /// 3
        SBFASSettingStatus_Ungenerated = 3,
    }
    
    /// <summary>
    /// Names three children, 1 to 3. FILTERVALUES is 3 here but 1 in
    /// ESBCreateFinAidsWizardChildren, so child numbers are only meaningful within their own enum.
    /// </summary>
    [GuidAttribute("78958BB3-674F-4B18-95D9-9B00D0B0F1DC")]
    public enum ESBFINAIDEXPORTChildren
    {
        
        /// 1
        SBFINAIDEXPORT_child_FIELDS = 1,
        
        /// 2
        SBFINAIDEXPORT_child_ATTRIB = 2,
        
        /// 3
        SBFINAIDEXPORT_child_FILTERVALUES = 3,
    }
    
    /// <summary>
    /// Numbers 19 fields, 1 to 19, with many suffixes shared with ESBDeleteTransactionFields.
    /// LASTRUNBYID (16), LASTRUNON (17), OTHERSCANEXECUTE (18) and OTHERSCANMODIFY (19) have the
    /// same numbers in both enums. ADDEDBYID (11 here, 12 there) and SB7GENERALINFOID (15 here, 11
    /// there) do not.
    /// </summary>
    [GuidAttribute("C99B7462-0551-4778-9EAD-7410566351DF")]
    public enum ESBFINAIDEXPORTFields
    {
        
        /// 1
        SBFINAIDEXPORT_fld_SB7FINAIDEXPORTSID = 1,
        
        /// 2
        SBFINAIDEXPORT_fld_NAME = 2,
        
        /// 3
        SBFINAIDEXPORT_fld_DESCRIPTION = 3,
        
        /// 4
        SBFINAIDEXPORT_fld_SESSIONID = 4,
        
        /// 5
        SBFINAIDEXPORT_fld_SESSIONSELECTION = 5,
        
        /// 6
        SBFINAIDEXPORT_fld_FAPRODUCT = 6,
        
        /// 7
        SBFINAIDEXPORT_fld_PRINTER = 7,
        
        /// 8
        SBFINAIDEXPORT_fld_CREATEOUTPUTQUERY = 8,
        
        /// 9
        SBFINAIDEXPORT_fld_CREATEEXCEPTIONQUERY = 9,
        
        /// 10
        SBFINAIDEXPORT_fld_PRINTCONTROLREPORT = 10,
        
        /// 11
        SBFINAIDEXPORT_fld_ADDEDBYID = 11,
        
        /// 12
        SBFINAIDEXPORT_fld_DATEADDED = 12,
        
        /// 13
        SBFINAIDEXPORT_fld_LASTCHANGEDBYID = 13,
        
        /// 14
        SBFINAIDEXPORT_fld_DATECHANGED = 14,
        
        /// 15
        SBFINAIDEXPORT_fld_SB7GENERALINFOID = 15,
        
        /// 16
        SBFINAIDEXPORT_fld_LASTRUNBYID = 16,
        
        /// 17
        SBFINAIDEXPORT_fld_LASTRUNON = 17,
        
        /// 18
        SBFINAIDEXPORT_fld_OTHERSCANEXECUTE = 18,
        
        /// 19
        SBFINAIDEXPORT_fld_OTHERSCANMODIFY = 19,
    }
    
    /// <summary>
    /// Defines one sub-object, FILTERTYPES, at 1. The type name is spelled Subobjects with a
    /// lower-case o, unlike ESBDeleteTransactionsSubObjects.
    /// </summary>
    [GuidAttribute("BB5926A0-8E15-4CB5-A29D-BEFA0C57C2D3")]
    public enum ESBFINAIDEXPORTSubobjects
    {
        
        /// 1
        SBFINAIDEXPORT_sub_FILTERTYPES = 1,
    }
}
