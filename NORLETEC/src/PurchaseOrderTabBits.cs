/*
 * Gives each purchase order tab a distinct power of two from 1 to 16, so tabs combine by OR; all
 * five make 31.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("5109B037-096C-4A5F-A2A7-5B7A4AC44064")]
    public enum PurchaseOrderTabBits
    {
        PurchaseOrderTab_PurchaseOrder = 1,
        PurchaseOrderTab_LineItems = 2,
        PurchaseOrderTab_Receipts = 4,
        PurchaseOrderTab_Attributes = 8,
        PurchaseOrderTab_Notes = 16
    }
}
