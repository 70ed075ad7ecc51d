/*
 * Nine client activity transaction types, numbered 1 to 9: charge, credit, invoice, return,
 * refund, payment and prepayment, then the line-item forms of invoice (8) and return (9).
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
	[Guid("146690B1-2A1A-4399-AB66-B392CEA84BF9")]
	public enum EST_ClientActivityTranTypes
	{
		staticentry_ClientActivityTranTypes_Charge = 1,
		staticentry_ClientActivityTranTypes_Credit = 2,
		staticentry_ClientActivityTranTypes_Invoice = 3,
		staticentry_ClientActivityTranTypes_Return = 4,
		staticentry_ClientActivityTranTypes_Refund = 5,
		staticentry_ClientActivityTranTypes_Payment = 6,
		staticentry_ClientActivityTranTypes_PrePayment = 7,
		staticentry_ClientActivityTranTypes_InvoiceLineItem = 8,
		staticentry_ClientActivityTranTypes_ReturnLineItem = 9,
	}
}
