/*
 * Numbers nine posting document types 1 to 9: charge, credit, payment, refund, credit and payment
 * applications, invoice and return line items, and return line item application. No member is 0,
 * so the enum's default value names no type.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("407ACF55-ED35-4822-819E-DA7EC03F2758")]
    public enum SBRPostDocTypes
    {
        SBPostDocTypes_Charge = 1,
        SBPostDocTypes_Credit = 2,
        SBPostDocTypes_Payment = 3,
        SBPostDocTypes_Refund = 4,
        SBPostDocTypes_CreditApplication = 5,
        SBPostDocTypes_PaymentApplication = 6,
        SBPostDocTypes_InvoiceLineItem = 7,
        SBPostDocTypes_ReturnLineItem = 8,
        SBPostDocTypes_ReturnLineItemApplication = 9
    }
}
