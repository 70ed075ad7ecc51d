/*
 * Defines the single invoice filter property, a record ID, as value 1.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("EF65B642-5724-4C49-8B87-89F863BB80DF")]
    public enum ESBInvoiceFilterProperties : int
    {
        SBInvoice_FilterProp_RecordID = 1
    }
}
