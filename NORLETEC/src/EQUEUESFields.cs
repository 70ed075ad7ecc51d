/*
 * Numbers the 59 fields of a QUEUES row from 1 to 59 without gaps, under a fixed GUID for COM
 * export. Related fields mostly run together: scheduling settings with the SCH prefix fill 19–34,
 * with DELETEONCOMPLETION at 23 inside that run. Control-report settings with the CTRLREP prefix
 * fill 42–53. The status-mail settings are split across 39–41, 54–55 and 59.
 */
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [GuidAttribute("096F7637-FCF1-40F8-B335-C49C7B1D1D06")]
    public enum EQUEUESFields
    {
        QUEUES_fld_QUEUES7ID = 1,
        QUEUES_fld_NAME = 2,
        QUEUES_fld_DESCRIPTION = 3,
        QUEUES_fld_DATEADDED = 4,
        QUEUES_fld_ADDEDBYID = 5,
        QUEUES_fld_DATECHANGED = 6,
        QUEUES_fld_LASTCHANGEDBYID = 7,
        QUEUES_fld_INPUTQUERYID = 8,
        QUEUES_fld_LASTRUNON = 9,
        QUEUES_fld_LASTRUNOK = 10,
        QUEUES_fld_LASTRUNBYID = 11,
        QUEUES_fld_LASTRUNDURATION = 12,
        QUEUES_fld_CONTROLREPORT = 13,
        QUEUES_fld_STOPONERROR = 14,
        QUEUES_fld_OTHERSMAYMODIFY = 15,
        QUEUES_fld_OTHERSMAYEXECUTE = 16,
        QUEUES_fld_COMPANYID = 17,
        QUEUES_fld_LASTRUNBYNAME = 18,
        QUEUES_fld_SCHFREQUENCY = 19,
        QUEUES_fld_SCHSTARTDATE = 20,
        QUEUES_fld_SCHENDDATE = 21,
        QUEUES_fld_SCHSTARTTIME = 22,
        QUEUES_fld_DELETEONCOMPLETION = 23,
        QUEUES_fld_SCHMONTHMETHOD = 24,
        QUEUES_fld_SCHOCCURRENCE = 25,
        QUEUES_fld_SCHMONTHDAY = 26,
        QUEUES_fld_SCHMONTHWEEKSEQ = 27,
        QUEUES_fld_SCHMONTHWEEKDAY = 28,
        QUEUES_fld_SCHSEMIMONTHDAY1 = 29,
        QUEUES_fld_SCHSEMIMONTHDAY2 = 30,
        QUEUES_fld_SCHSEMIMONTHSPECDAY1 = 31,
        QUEUES_fld_SCHSEMIMONTHSPECDAY2 = 32,
        QUEUES_fld_SCHWEEKDAY = 33,
        QUEUES_fld_SCHHOURENDTIME = 34,
        QUEUES_fld_STATUS = 35,
        QUEUES_fld_NEXTRUNDATETIME = 36,
        QUEUES_fld_ACTUALENDDATETIME = 37,
        QUEUES_fld_STARTITEM = 38,
        QUEUES_fld_STATUSNOTIFICATION = 39,
        QUEUES_fld_STATUSMAILTO = 40,
        QUEUES_fld_STATUSMAILCC = 41,
        QUEUES_fld_CTRLREPFORMAT = 42,
        QUEUES_fld_CTRLREPACTION = 43,
        QUEUES_fld_CTRLREPPRINTER = 44,
        QUEUES_fld_CTRLREPNUMCOPIES = 45,
        QUEUES_fld_CTRLREPMAILTO = 46,
        QUEUES_fld_CTRLREPMAILCC = 47,
        QUEUES_fld_CTRLREPMAILSUBJECT = 48,
        QUEUES_fld_CTRLREPEXPORTOPTION = 49,
        QUEUES_fld_CTRLREPEXPORTOUTPUTFILE = 50,
        QUEUES_fld_CTRLREPINCHEADER = 51,
        QUEUES_fld_CTRLREPMAILTOSMTP = 52,
        QUEUES_fld_CTRLREPMAILCCSMTP = 53,
        /// <summary>
        /// The SMTP forms of the status addresses follow the control-report block instead of
        /// sitting next to 40 and 41, so code that walks a range of status-mail values must also
        /// list 54 and 55.
        /// </summary>
        QUEUES_fld_STATUSMAILTOSMTP = 54,
        QUEUES_fld_STATUSMAILCCSMTP = 55,
        QUEUES_fld_DURATIONFORMAT = 56,
        /// <summary>
        /// RUNASID and RUNONMACHINE have the same names as QUEUESSCHEDULE fields 13 and 15 but
        /// different numbers, so a value of one enum cannot be cast to the other.
        /// </summary>
        QUEUES_fld_RUNASID = 57,
        QUEUES_fld_RUNONMACHINE = 58,
        QUEUES_fld_STATUSMAILFROM = 59,
    }
}
