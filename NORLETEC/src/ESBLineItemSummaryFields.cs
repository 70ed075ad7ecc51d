/*
 * Numbers six summary amounts for line items: the line item, sales tax and trade discount
 * subtotals, prompt pay discount, balance, and total amount.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("1C198363-3FAA-4D21-ABDA-0E7AC6C5042E")]
    public enum ESBLineItemSummaryFields : int
    {
        ESBLineItemSummaryField_LineItemSubtotal = 1,
        ESBLineItemSummaryField_SalesTaxSubtotal = 2,
        ESBLineItemSummaryField_TradeDiscountSubtotal = 3,
        ESBLineItemSummaryField_PromptPayDiscount = 4,
        ESBLineItemSummaryField_Balance = 5,
        ESBLineItemSummaryField_TotalAmount = 6
    }
}
