/*
 * Lists the COM-exported child collections, field indexes and validation and warning rule numbers
 * for automatic payment plans, their payees and their scheduled payments. Every enum starts at 1
 * and numbers its members without gaps, so 0 is never a named member. Error rules and warning
 * rules live in separate enums and reuse the same integers, so a rule number only has meaning
 * together with its enum type.
 */
namespace NORLETEC
{
    using System.Runtime.InteropServices;

    [Guid("ADFA0D8C-0E3B-4531-B0AF-4EC3BEBF8249")]
    public enum EAutoPaymentPlanChildren
    {
        /// <summary>
        /// Child collections are numbered 1 to 6 and are distinct values, not bit flags.
        /// </summary>
        AUTOPAYMENTPLAN_child_ATTRIBUTES = 1,
        AUTOPAYMENTPLAN_child_DISTRIBUTION = 2,
        AUTOPAYMENTPLAN_child_MISCENTRIES = 3,
        AUTOPAYMENTPLAN_child_SCHEDULE = 4,
        AUTOPAYMENTPLAN_child_SCHEDULEDPAYMENTS = 5,
        AUTOPAYMENTPLAN_child_PAYEES = 6
    }

    [Guid("899A1B60-0A65-4835-95AC-A0C0FE5A6831")]
    public enum EAutoPaymentPlanPayeeRules
    {
        AutoPaymentPlanPayee_rul_PayeeOnVariablePlan = 1,
        AutoPaymentPlanPayee_rul_PayeeOnVariablePlanOnStatements = 2,
        AutoPaymentPlanPayee_rul_ValidTransactionsFor = 3
    }

    [Guid("5A08D3A4-71DB-4809-BB8B-B38D30A9BC05")]
    public enum EAutoPaymentPlanPayeeWarningRules
    {
        /// <summary>
        /// Warning number 1 here is distinct from rule number 1 in the payee rules enum above, even
        /// though the integers are equal.
        /// </summary>
        AutoPaymentPlanPayee_Warning_PayeeOnFixedPlan = 1
    }

    [Guid("99EB3FA3-8395-443C-9F2D-C8903F7AD6A4")]
    public enum EAutoPaymentPlanPayeesFields
    {
        AUTOPAYMENTPLANPAYEES_fld_AUTOPAYPAYEESID = 1,
        AUTOPAYMENTPLANPAYEES_fld_AUTOPAYMENTPLANSID = 2,
        AUTOPAYMENTPLANPAYEES_fld_PAYEEID = 3,
        AUTOPAYMENTPLANPAYEES_fld_AMOUNT = 4,
        AUTOPAYMENTPLANPAYEES_fld_PERCENT = 5,
        AUTOPAYMENTPLANPAYEES_fld_PAYEENAME = 6,
        AUTOPAYMENTPLANPAYEES_fld_PAYEEUSERDEFINEDID = 7,
        AUTOPAYMENTPLANPAYEES_fld_PAYEERELATIONSHIP = 8,
        AUTOPAYMENTPLANPAYEES_fld_TRANSACTIONFORID = 9,
        AUTOPAYMENTPLANPAYEES_fld_TRANSACTIONSFORNAME = 10
    }

    [Guid("94CBEE97-CA5F-40B6-B515-0B976BD04D4F")]
    public enum EAutoPaymentPlanPayeesRules
    {
        AutoPaymentPlanPayees_rul_DuplicatePayees = 1,
        AutoPaymentPlanPayees_rul_FullyDistributedToPayees = 2,
        AutoPaymentPlanPayees_rul_AllRecordsExisted = 3
    }

    [Guid("AE3AF00B-59DD-4BD3-BD2B-EAD084833891")]
    public enum EAutoPaymentPlanPaymentsFields
    {
        AUTOPAYMENTPLANPAYMENTS_fld_AUTOPAYMENTPLANPAYMENTSID = 1,
        AUTOPAYMENTPLANPAYMENTS_fld_AUTOPAYMENTPLANSID = 2,
        AUTOPAYMENTPLANPAYMENTS_fld_PAYMENTHEADERS7ID = 3,
        AUTOPAYMENTPLANPAYMENTS_fld_PAYMENTDATE = 4,
        AUTOPAYMENTPLANPAYMENTS_fld_SEQUENCE = 5,
        AUTOPAYMENTPLANPAYMENTS_fld_STATUS = 6,
        AUTOPAYMENTPLANPAYMENTS_fld_DEPOSITNUMBER = 7,
        AUTOPAYMENTPLANPAYMENTS_fld_PAYMENTNUMBER = 8,
        AUTOPAYMENTPLANPAYMENTS_fld_AMOUNT = 9,
        /// <summary>
        /// TypeLibVar with FHidden marks this member as hidden in the exported type library, so COM
        /// object browsers do not list it. Its value 10 still works when it is passed in.
        /// </summary>
        [TypeLibVar(TypeLibVarFlags.FHidden)]
        AUTOPAYMENTPLANPAYMENTS_fld_SCHEDULEDETAILSID = 10
    }

    [Guid("FD7914E6-4800-48C2-8532-0D5A85DA085A")]
    public enum EAutoPaymentPlanRules
    {
        /// <summary>
        /// Rule numbers 1 to 8 are plain integers, not bits, so several failures cannot be packed
        /// into one value.
        /// </summary>
        AutoPaymentPlan_rul_DescriptionUnique = 1,
        AutoPaymentPlan_rul_DatesEntered = 2,
        AutoPaymentPlan_rul_ValidDateRange = 3,
        AutoPaymentPlan_rul_ValidNumPayments = 4,
        AutoPaymentPlan_rul_ValidInterfundSet = 5,
        AutoPaymentPlan_rul_ValidEFTBank = 6,
        AutoPaymentPlan_rul_ValidAmount = 7,
        AutoPaymentPlan_rul_HasDefaultPaymentAccount = 8
    }

    [Guid("9D197F46-0499-4BF3-B85D-9284EB8BFFFA")]
    public enum EAutoPaymentPlanWarningRules
    {
        /// <summary>
        /// Warning numbers 1 to 3 overlap the rule numbers above, so keep the two enum types apart
        /// when storing or comparing them.
        /// </summary>
        AutoPaymentPlan_Warning_ScheduleExists = 1,
        AutoPaymentPlan_Warning_ScheduleTypeChangedToUnlimited = 2,
        AutoPaymentPlan_Warning_DateRangeConflicts = 3
    }

    [Guid("B585618A-9145-453E-9C5E-90ECE9930D09")]
    public enum EAutoPaymentPlansFields
    {
        /// <summary>
        /// Field 1 is the plan's own ID and field 2 is its parent. Indexes continue up to 25, and
        /// EFTBANKSNAME (25) is placed after the other fields rather than next to EFTBANKSID (11).
        /// </summary>
        AUTOPAYMENTPLANS_fld_AUTOPAYMENTPLANSID = 1,
        AUTOPAYMENTPLANS_fld_PARENTID = 2,
        AUTOPAYMENTPLANS_fld_DESCRIPTION = 3,
        AUTOPAYMENTPLANS_fld_STATUS = 4,
        AUTOPAYMENTPLANS_fld_PAYMENTPLANTYPE = 5,
        AUTOPAYMENTPLANS_fld_DATESALLOWED = 6,
        AUTOPAYMENTPLANS_fld_STARTDATE = 7,
        AUTOPAYMENTPLANS_fld_ENDDATE = 8,
        AUTOPAYMENTPLANS_fld_DEFAULTAMOUNT = 9,
        AUTOPAYMENTPLANS_fld_ALLOWEFT = 10,
        AUTOPAYMENTPLANS_fld_EFTBANKSID = 11,
        AUTOPAYMENTPLANS_fld_SCHEDULETYPE = 12,
        AUTOPAYMENTPLANS_fld_SCHEDULENUMPAYMENTS = 13,
        AUTOPAYMENTPLANS_fld_SCHEDULESTATUS = 14,
        AUTOPAYMENTPLANS_fld_SCHEDULEDEFINED = 15,
        AUTOPAYMENTPLANS_fld_INTERFUNDSETS7ID = 16,
        AUTOPAYMENTPLANS_fld_NOTES = 17,
        AUTOPAYMENTPLANS_fld_ADDEDBYID = 18,
        AUTOPAYMENTPLANS_fld_DATEADDED = 19,
        AUTOPAYMENTPLANS_fld_LASTCHANGEDBYID = 20,
        AUTOPAYMENTPLANS_fld_DATECHANGED = 21,
        AUTOPAYMENTPLANS_fld_IMPORTID = 22,
        AUTOPAYMENTPLANS_fld_AMOUNTGENERATED = 23,
        AUTOPAYMENTPLANS_fld_AMOUNTSCHEDULED = 24,
        AUTOPAYMENTPLANS_fld_EFTBANKSNAME = 25
    }
}
