/*
 * Numbers the fields of a time batch entry from 1 to 27 without gaps or repeats, so one field can
 * be passed as a plain integer. The GUID attribute fixes the type's identity in a COM type
 * library.
 */
namespace NORLETEC
{

    using System;
    using System.Runtime.InteropServices;

    /// <summary>
    /// Changing this GUID gives the enum a new COM identity, so clients built against the current
    /// one would no longer match it.
    /// </summary>
    [Guid("23C64CEB-257F-43D2-A837-3E1FC0AC0385")]
    public enum EPYTIMEBATCHENTRYFields
    {

        /// <summary>
        /// No member is 0, so default(EPYTIMEBATCHENTRYFields) holds a value with no name, and a
        /// switch over this type needs a default branch for it.
        /// </summary>
        PYTIMEBATCHENTRY_fld_PY7TIMEBATCHENTRYID = 1,

        PYTIMEBATCHENTRY_fld_PY7TIMEBATCHENTRY = 2,

        PYTIMEBATCHENTRY_fld_PY7EMPLOYEESID = 3,

        PYTIMEBATCHENTRY_fld_ENTRYTYPE = 4,

        PYTIMEBATCHENTRY_fld_PY7COMPENSATIONTYPESID = 5,

        PYTIMEBATCHENTRY_fld_PY7ATTENDANCECODESID = 6,

        PYTIMEBATCHENTRY_fld_STARTDATE = 7,

        PYTIMEBATCHENTRY_fld_ENDDATE = 8,

        PYTIMEBATCHENTRY_fld_ACTION = 9,

        PYTIMEBATCHENTRY_fld_NUMUNITS = 10,

        PYTIMEBATCHENTRY_fld_RATE = 11,

        PYTIMEBATCHENTRY_fld_TOTALAMOUNT = 12,

        PYTIMEBATCHENTRY_fld_COMMENTS = 13,

        PYTIMEBATCHENTRY_fld_CALCULATED = 14,

        PYTIMEBATCHENTRY_fld_IMPORTID = 15,

        PYTIMEBATCHENTRY_fld_SEQUENCE = 16,

        PYTIMEBATCHENTRY_fld_INTERFUNDSETS7ID = 17,

        PYTIMEBATCHENTRY_fld_EMPLOYEENAME = 18,

        PYTIMEBATCHENTRY_fld_EMPLOYEEID = 19,

        PYTIMEBATCHENTRY_fld_EMPLOYEESSN = 20,

        PYTIMEBATCHENTRY_fld_EMPLOYEE_FIRSTNAME = 21,

        PYTIMEBATCHENTRY_fld_EMPLOYEE_MIDDLENAME = 22,

        PYTIMEBATCHENTRY_fld_EMPLOYEE_LASTNAME = 23,

        PYTIMEBATCHENTRY_fld_NOTES = 24,

        PYTIMEBATCHENTRY_fld_PY7EMPLOYEECOMPTYPESID = 25,

        PYTIMEBATCHENTRY_fld_PY7CALCULATIONSID = 26,

        /// <summary>
        /// 27 is the highest code, so a new field added as 28 leaves every existing integer code
        /// unchanged.
        /// </summary>
        PYTIMEBATCHENTRY_fld_RATETYPE = 27,
    }
}
