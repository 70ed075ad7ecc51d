/*
 * Numbers 20 requisition preferences from 1 to 20 under a fixed GUID. Requester details come first
 * (1–6), then routing choices (7–9), then the Email_ notification switches (10–16). The last group
 * holds the GL distribution, day count, day-over color and budget-checking date (17–20).
 */
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [GuidAttribute("4787C04E-CFBF-4C7D-89A4-004ED9A4C8E7")]
    public enum ERequisitionPrefs
    {
        RequisitionPref_RequestedBy = 1,
        RequisitionPref_DefaultShipToAddress = 2,
        RequisitionPref_Phone = 3,
        RequisitionPref_Extension = 4,
        RequisitionPref_Fax = 5,
        RequisitionPref_EmailAddress = 6,
        RequisitionPref_SendMyReqsTo = 7,
        RequisitionPref_OutOfOffice = 8,
        RequisitionPref_AutomaticallyForwardTo = 9,
        RequisitionPref_Email_Approved = 10,
        RequisitionPref_Email_Changed = 11,
        RequisitionPref_Email_Rejected = 12,
        RequisitionPref_Email_Ordered = 13,
        RequisitionPref_Email_Received = 14,
        RequisitionPref_Email_WhenSubmitted = 15,
        RequisitionPref_Email_WhenRejected = 16,
        RequisitionPref_DefaultGLDistribution = 17,
        RequisitionPref_NumDays = 18,
        RequisitionPref_DaysOverColor = 19,
        RequisitionPref_BudgetCheckingDate = 20,
    }
}
