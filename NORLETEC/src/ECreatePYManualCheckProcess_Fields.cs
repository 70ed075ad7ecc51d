/*
 * Field codes 1 to 19 for a manual check process, exposed to COM under a fixed GUID so callers can
 * address a field by number. The numbers mostly follow declaration order, but FILTEREMPLOYEESSN
 * takes 18, after NOTES and CLEARED. That places it apart from the other FILTER fields at 1 to 3
 * and 7 to 9.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("5B1C5C85-B3A3-4B9F-B3E6-688AD90C1F48")]
    public enum ECreatePYManualCheckProcess_Fields
    {
        ECreatePYManualCheckProcess_Field_FILTEREMPLOYEEID = 1,
        ECreatePYManualCheckProcess_Field_FILTERPY7EMPLOYEESID = 2,
        ECreatePYManualCheckProcess_Field_FILTEREMPLOYEENAME = 3,
        ECreatePYManualCheckProcess_Field_BANKID = 4,
        ECreatePYManualCheckProcess_Field_BANKACCOUNTID = 5,
        ECreatePYManualCheckProcess_Field_BANKDESCRIPTION = 6,
        ECreatePYManualCheckProcess_Field_FILTERPAYBYCOMPUTERCHECK = 7,
        ECreatePYManualCheckProcess_Field_FILTERPAYBYEFT = 8,
        ECreatePYManualCheckProcess_Field_FILTERPAYMENTDATE = 9,
        ECreatePYManualCheckProcess_Field_CHECKNUMBER = 10,
        ECreatePYManualCheckProcess_Field_CHECKDATETYPE = 11,
        ECreatePYManualCheckProcess_Field_CHECKDATE = 12,
        ECreatePYManualCheckProcess_Field_POSTSTATUS = 13,
        ECreatePYManualCheckProcess_Field_POSTSTATUSDATETYPE = 14,
        ECreatePYManualCheckProcess_Field_POSTSTATUSDATE = 15,
        ECreatePYManualCheckProcess_Field_NOTES = 16,
        ECreatePYManualCheckProcess_Field_CLEARED = 17,
        ECreatePYManualCheckProcess_Field_FILTEREMPLOYEESSN = 18,
        /// <summary>
        /// CLEAREDDATE is 19, not next to CLEARED at 17, so look a field up by its member rather
        /// than by assuming related fields are adjacent.
        /// </summary>
        ECreatePYManualCheckProcess_Field_CLEAREDDATE = 19
    }
}
