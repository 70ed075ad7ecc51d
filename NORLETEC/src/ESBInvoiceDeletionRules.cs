/*
 * Defines the single deletion rule for invoices, that no returns exist.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("4407C1F7-02AC-48CE-B53E-E825231788B3")]
    public enum ESBInvoiceDeletionRules : int
    {
        SBInvoice_deleterul_NoReturnsExist = 1
    }
}
