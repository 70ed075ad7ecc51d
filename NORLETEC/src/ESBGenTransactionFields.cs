/*
 * Numbers the settings of a transaction-generation definition with int codes 1 to 48. They cover
 * identity and description, schedule and base date ranges, billing codes, and grade-based options.
 * They also cover exception query and report printing, due and post date rules, audit and run
 * stamps, sharing permissions, academic year and session, recalculation, the invoice start number,
 * and which fee kinds to generate.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("4D44625D-6185-4839-B570-1AE055CE00ED")]
    public enum ESBGenTransactionFields : int
    {
        SBGENTRANSACTION_fld_ID = 1,
        SBGENTRANSACTION_fld_NAME = 2,
        SBGENTRANSACTION_fld_DESCRIPTION = 3,
        SBGENTRANSACTION_fld_GENERATETYPE = 4,
        /// <summary>
        /// Each range comes as three codes: a range choice, a specific from date, and a to date.
        /// Codes 5 to 7 are for the schedule and 8 to 10 for the base dates.
        /// </summary>
        SBGENTRANSACTION_fld_SCHEDULERANGE = 5,
        SBGENTRANSACTION_fld_SCHEDULESPECIFICFROMDATE = 6,
        SBGENTRANSACTION_fld_SCHEDULETODATE = 7,
        SBGENTRANSACTION_fld_BASETRPONRANGE = 8,
        SBGENTRANSACTION_fld_BASETRPSPECIFICFROMDATE = 9,
        SBGENTRANSACTION_fld_BASETRPTODATE = 10,
        SBGENTRANSACTION_fld_BILLCODESANDTRANDATE = 11,
        SBGENTRANSACTION_fld_AUTOTRANFOR = 12,
        SBGENTRANSACTION_fld_COMMENT = 13,
        SBGENTRANSACTION_fld_GRADEBASED = 14,
        SBGENTRANSACTION_fld_GRADEBASEDDATE = 15,
        SBGENTRANSACTION_fld_INLCUDEPAYERS = 16,
        SBGENTRANSACTION_fld_CREATEEXCEPTIONQUERY = 17,
        SBGENTRANSACTION_fld_PRINTCONTROLREPORT = 18,
        SBGENTRANSACTION_fld_PRINTER = 19,
        /// <summary>
        /// Due date codes 20 to 25 combine a choice and a type with either a specific date, a day
        /// count from the transaction date, or a month and day of month. Post date codes 26 to 31
        /// repeat that pattern.
        /// </summary>
        SBGENTRANSACTION_fld_DUEDATE = 20,
        SBGENTRANSACTION_fld_SPECIFICDUEDATE = 21,
        SBGENTRANSACTION_fld_DUEDATETYPE = 22,
        SBGENTRANSACTION_fld_DUEDATEDAYSFROMTRANDATE = 23,
        SBGENTRANSACTION_fld_DUEDATEMONTH = 24,
        SBGENTRANSACTION_fld_DUEDATEDAYOFMONTH = 25,
        SBGENTRANSACTION_fld_POSTDATE = 26,
        SBGENTRANSACTION_fld_SPECIFICPOSTDATE = 27,
        SBGENTRANSACTION_fld_POSTDATETYPE = 28,
        SBGENTRANSACTION_fld_POSTDATEDAYSFROMTRANDATE = 29,
        SBGENTRANSACTION_fld_POSTDATEMONTH = 30,
        SBGENTRANSACTION_fld_POSTDATEDAYOFMONTH = 31,
        SBGENTRANSACTION_fld_POSTSTATUS = 32,
        SBGENTRANSACTION_fld_ADDEDBYID = 33,
        SBGENTRANSACTION_fld_DATEADDED = 34,
        SBGENTRANSACTION_fld_LASTCHANGEDBYID = 35,
        SBGENTRANSACTION_fld_DATECHANGED = 36,
        SBGENTRANSACTION_fld_SB7GENERALINFOID = 37,
        SBGENTRANSACTION_fld_LASTRUNBYID = 38,
        SBGENTRANSACTION_fld_LASTRUNON = 39,
        SBGENTRANSACTION_fld_OTHERSCANEXECUTE = 40,
        SBGENTRANSACTION_fld_OTHERSCANMODIFY = 41,
        SBGENTRANSACTION_fld_ACADEMICYEAR = 42,
        SBGENTRANSACTION_fld_SESSION = 43,
        SBGENTRANSACTION_fld_RECALCULATEALL = 44,
        SBGENTRANSACTION_fld_INVOICESTARTNUMBER = 45,
        /// <summary>
        /// Codes 46 to 48 are the three generate switches for course, residence and meal plan fees.
        /// </summary>
        SBGENTRANSACTION_fld_GENERATECOURSEFEES = 46,
        SBGENTRANSACTION_fld_GENERATERESIDENCEFEES = 47,
        SBGENTRANSACTION_fld_GENERATEMEALPLANFEES = 48
    }
}
