/*
 * Duplicate-criteria record types 1 to 38 under a fixed COM GUID, one for each record kind named
 * in the members. Each name carries a prefix such as AP, AR or SB, but the numbers do not group by
 * prefix. SB spans 20 to 31 and again at 38, after EA at 32 to 36 and Grants at 37.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("A5EE8B5F-D289-11D3-90B6-00C04F37AA48")]
    public enum EDupCritTypes
    {
        eDupCrit_Projects = 1,
        eDupCrit_AP_Vendor = 2,
        eDupCrit_AP_Invoice = 3,
        eDupCrit_AP_CreditMemo = 4,
        eDupCrit_FA_Asset = 5,
        eDupCrit_AR_Client = 6,
        eDupCrit_AR_OrgClient = 7,
        eDupCrit_AR_Charge = 8,
        eDupCrit_AR_Credit = 9,
        eDupCrit_AR_Refund = 10,
        eDupCrit_AR_Invoice = 11,
        eDupCrit_AR_Payment = 12,
        eDupCrit_CR_Payment = 13,
        eDupCrit_RO_Student = 14,
        eDupCrit_AO_Applicant = 15,
        eDupCrit_RO_Organization = 16,
        eDupCrit_RO_Faculty = 17,
        eDupCrit_RO_Individual = 18,
        eDupCrit_PY_Employee = 19,
        eDupCrit_SB_Student = 20,
        eDupCrit_SB_Individual = 21,
        eDupCrit_SB_Organization = 22,
        eDupCrit_SB_Charge = 23,
        eDupCrit_SB_Credit = 24,
        eDupCrit_SB_Refund = 25,
        eDupCrit_SB_Payment = 26,
        eDupCrit_SB_AdvanceDeposit = 27,
        eDupCrit_SB_FinancialAid = 28,
        eDupCrit_SB_BillSchedule = 29,
        eDupCrit_SB_TRP = 30,
        /// <summary>
        /// FHidden hides SB_Faculty from type-library browsing, but 31 stays a valid value and the
        /// numbers after it keep their places.
        /// </summary>
        [TypeLibVar((short)TypeLibVarFlags.FHidden)] eDupCrit_SB_Faculty = 31,
        eDupCrit_EA_MergeApplicant = 32,
        eDupCrit_EA_MergeFaculty = 33,
        eDupCrit_EA_MergeIndividual = 34,
        eDupCrit_EA_MergeOrganization = 35,
        eDupCrit_EA_MergeStudent = 36,
        eDupCrit_Grants = 37,
        eDupCrit_SB_Invoice = 38
    }
}
