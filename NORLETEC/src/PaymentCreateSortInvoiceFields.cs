/*
 * Gives each invoice field a fixed number from 1 to 7 as a sort key for creating payments, with a
 * GUID that fixes the enum's identity when exposed to COM.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("25747B39-4E0A-483E-851D-C6526ACD6056")]
    public enum PaymentCreateSortInvoiceFields
    {
        epsgfieldInvoices_VendorName = 1,
        epsgfieldInvoices_Date = 2,
        epsgfieldInvoices_InvoiceNumber = 3,
        epsgfieldInvoices_Description = 4,
        epsgfieldInvoices_DueDate = 5,
        epsgfieldInvoices_AmountDue = 6,
        epsgfieldInvoices_Discount = 7
    }
}
