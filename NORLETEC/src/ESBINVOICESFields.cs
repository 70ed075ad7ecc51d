/*
 * Numbers the fields of an invoice with int codes 1 to 37. They cover keys, the linked record and
 * a reversed invoice, deleted and type flags, the document number and dates, status and hold,
 * billing address, tax and terms, and text fields. They also cover audit stamps, totals and
 * balance, and display fields for the record.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("2ABFAE3D-D4BB-466F-9405-B09438021DF8")]
    public enum ESBINVOICESFields : int
    {
        SBINVOICES_fld_SB7INVOICESID = 1,
        SBINVOICES_fld_EA7RECORDSID = 2,
        /// <summary>
        /// REVERSEDINVOICEID, code 3, holds an invoice ID, so one invoice can refer to another.
        /// </summary>
        SBINVOICES_fld_REVERSEDINVOICEID = 3,
        SBINVOICES_fld_DELETED = 4,
        SBINVOICES_fld_TRANSACTIONTYPE = 5,
        SBINVOICES_fld_DOCUMENTNUMBER = 6,
        SBINVOICES_fld_INVOICEDATE = 7,
        SBINVOICES_fld_INVOICESTATUS = 8,
        SBINVOICES_fld_DUEDATE = 9,
        SBINVOICES_fld_ONHOLD = 10,
        SBINVOICES_fld_ASSESSFINANCECHARGES = 11,
        SBINVOICES_fld_BILLTOADDRESS = 12,
        SBINVOICES_fld_TAXCODEID = 13,
        SBINVOICES_fld_TERMSID = 14,
        SBINVOICES_fld_TERMSDISCOUNTDATE = 15,
        SBINVOICES_fld_TERMSDISCOUNTPERCENT = 16,
        SBINVOICES_fld_COMMENT = 17,
        SBINVOICES_fld_MESSAGETEXT = 18,
        SBINVOICES_fld_DESCRIPTION = 19,
        SBINVOICES_fld_NOTES = 20,
        SBINVOICES_fld_ADDEDBYID = 21,
        SBINVOICES_fld_DATEADDED = 22,
        SBINVOICES_fld_LASTCHANGEDBYID = 23,
        SBINVOICES_fld_DATECHANGED = 24,
        SBINVOICES_fld_IMPORTID = 25,
        /// <summary>
        /// Codes 26 to 32 hold the invoice totals, discounts, balance and item status.
        /// ESBLineItemSummaryFields numbers a matching set of summary amounts.
        /// </summary>
        SBINVOICES_fld_TOTALAMOUNT = 26,
        SBINVOICES_fld_SALESTAXSUBTOTAL = 27,
        SBINVOICES_fld_PROMPTPAYDISCOUNT = 28,
        SBINVOICES_fld_BALANCE = 29,
        SBINVOICES_fld_TRADEDISCOUNTPERCENT = 30,
        SBINVOICES_fld_ITEMSTATUS = 31,
        SBINVOICES_fld_LINEITEMSUBTOTAL = 32,
        SBINVOICES_fld_RECORDNAME = 33,
        SBINVOICES_fld_RECORDID = 34,
        SBINVOICES_fld_RECORDSSN = 35,
        /// <summary>
        /// TypeLibVar hides academic year and session, codes 36 and 37, from COM type library
        /// browsers, but both values still apply.
        /// </summary>
        [TypeLibVar(TypeLibVarFlags.FHidden)]
        SBINVOICES_fld_ACADEMICYEAR = 36,
        [TypeLibVar(TypeLibVarFlags.FHidden)]
        SBINVOICES_fld_SESSION = 37
    }
}
