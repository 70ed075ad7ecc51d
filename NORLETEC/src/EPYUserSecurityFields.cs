/*
 * Four user security fields take the codes 1 to 4, so any integer outside 1 to 4 names no field.
 */
namespace NORLETEC
{

    using System;
    using System.Runtime.InteropServices;

    [Guid("55FEC64D-5C04-430C-8255-9AC9AAF91212")]
    public enum EPYUserSecurityFields
    {

        PYUSERSECURITY_fld_PY7USERSECURITYID = 1,

        PYUSERSECURITY_fld_EMPLOYEESECURITY = 2,

        PYUSERSECURITY_fld_USERSID = 3,

        PYUSERSECURITY_fld_PY7GENERALINFOID = 4,
    }
}
