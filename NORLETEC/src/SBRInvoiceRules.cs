/*
 * Numbers four invoice rule checks 1 to 4: duplicates, default summary account, and validity and
 * uniqueness of the user-defined ID.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("49E47EDB-A6C3-46C3-921B-BD0D4E11EB55")]
    public enum SBRInvoiceRules
    {
        SBInvoice_rul_HasDuplicates = 1,
        SBInvoice_rul_HasDefaultSummaryAccount = 2,
        SBInvoice_rul_UserDefinedIDValid = 3,
        SBInvoice_rul_UniqueUserDefinedID = 4
    }
}
