/*
 * Numbers the document types used in posting, codes 1 to 9. They cover charges, credits, payments
 * and refunds, credit and payment applications, and invoice and return line items.
 */
namespace NORLETEC
{
    public enum ESBPostDocTypes : int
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
