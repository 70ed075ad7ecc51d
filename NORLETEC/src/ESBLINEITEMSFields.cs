/*
 * Numbers the fields of an invoice line item with int codes 1 to 57. A line item links to its
 * record, to its invoice through code 3 and to its billing item through code 13. It carries
 * amounts and dates, posting and reversal status, quantity and unit price, tax, trade and terms
 * discounts, and audit stamps. Later codes add residence, meal plan, history and 1098T fields.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("CA8FE175-C3AF-41A5-AF7C-6FA17C23BCBA")]
    public enum ESBLINEITEMSFields : int
    {
        SBLINEITEMS_fld_SB7LINEITEMSID = 1,
        SBLINEITEMS_fld_EA7RECORDSID = 2,
        SBLINEITEMS_fld_SB7INVOICESID = 3,
        SBLINEITEMS_fld_CATEGORY = 4,
        SBLINEITEMS_fld_RECORDNAME = 5,
        SBLINEITEMS_fld_RECORDID = 6,
        SBLINEITEMS_fld_RECORDSSN = 7,
        SBLINEITEMS_fld_DOCUMENTNUMBER = 8,
        SBLINEITEMS_fld_EXTENDEDAMOUNT = 9,
        SBLINEITEMS_fld_TRANDATE = 10,
        SBLINEITEMS_fld_POSTSTATUS = 11,
        SBLINEITEMS_fld_POSTDATE = 12,
        SBLINEITEMS_fld_SB7BILLINGITEMSID = 13,
        SBLINEITEMS_fld_ITEMDESCRIPTION = 14,
        SBLINEITEMS_fld_STATUS = 15,
        SBLINEITEMS_fld_COMMENT = 16,
        SBLINEITEMS_fld_NOTES = 17,
        SBLINEITEMS_fld_BALANCE = 18,
        SBLINEITEMS_fld_DELETED = 19,
        /// <summary>
        /// Reversal post status and date, codes 20 and 21, sit beside the post status and date at
        /// codes 11 and 12.
        /// </summary>
        SBLINEITEMS_fld_REVERSALPOSTSTATUS = 20,
        SBLINEITEMS_fld_REVERSALPOSTDATE = 21,
        SBLINEITEMS_fld_HIDEONSTATEMENTS = 22,
        SBLINEITEMS_fld_INTERFUNDSETS7ID = 23,
        SBLINEITEMS_fld_ADDEDBYID = 24,
        SBLINEITEMS_fld_DATEADDED = 25,
        SBLINEITEMS_fld_LASTCHANGEDBYID = 26,
        SBLINEITEMS_fld_DATECHANGED = 27,
        SBLINEITEMS_fld_IMPORTID = 28,
        SBLINEITEMS_fld_SEQUENCE = 29,
        SBLINEITEMS_fld_TRANTYPE = 30,
        /// <summary>
        /// Quantity and unit price, codes 31 and 33, have their decimal counts stored separately,
        /// at codes 48 and 47.
        /// </summary>
        SBLINEITEMS_fld_QUANTITY = 31,
        SBLINEITEMS_fld_UNITOFMEASURE = 32,
        SBLINEITEMS_fld_UNITPRICE = 33,
        SBLINEITEMS_fld_SALESTAXITEMID = 34,
        SBLINEITEMS_fld_SALESTAXAMOUNT = 35,
        SBLINEITEMS_fld_TRADEDISCOUNTPERCENT = 36,
        SBLINEITEMS_fld_DUEDATE = 37,
        SBLINEITEMS_fld_TERMSDISCOUNTAVAILABLE = 38,
        SBLINEITEMS_fld_TRADEDISCOUNTAMOUNT = 39,
        SBLINEITEMS_fld_CHECKS7ID = 40,
        SBLINEITEMS_fld_DISCOUNTEDAMOUNTDUE = 41,
        SBLINEITEMS_fld_DISCOUNTTAKEN = 42,
        SBLINEITEMS_fld_BILLINGITEMNAME = 43,
        /// <summary>
        /// REVERSALOFLINEITEMID, code 44, holds the ID of another line item.
        /// </summary>
        SBLINEITEMS_fld_REVERSALOFLINEITEMID = 44,
        SBLINEITEMS_fld_SALESTAXCREDITID = 45,
        SBLINEITEMS_fld_INCLUDEINFINCHRGCALC = 46,
        SBLINEITEMS_fld_UNITPRICEDECIMALS = 47,
        SBLINEITEMS_fld_QUANTITYDECIMALS = 48,
        SBLINEITEMS_fld_EA7RESIDENCESID = 49,
        SBLINEITEMS_fld_MEALPLAN = 50,
        SBLINEITEMS_fld_HISTORIC = 51,
        SBLINEITEMS_fld_INTERNALCOMMENT = 52,
        /// <summary>
        /// ORIGINALQUANTITY and ORIGINALAMOUNT, codes 53 and 55, are kept apart from the quantity
        /// and amount fields at codes 31 and 9.
        /// </summary>
        SBLINEITEMS_fld_ORIGINALQUANTITY = 53,
        SBLINEITEMS_fld_PARENTDOCUMENTNUMBER = 54,
        SBLINEITEMS_fld_ORIGINALAMOUNT = 55,
        /// <summary>
        /// Codes 56 and 57 form the same 1098T pair as codes 22 and 23 of ESBFinancialAidsFields.
        /// </summary>
        SBLINEITEMS_fld_INCLUDEIN1098T = 56,
        SBLINEITEMS_fld_TYPEOF1098T = 57
    }
}
