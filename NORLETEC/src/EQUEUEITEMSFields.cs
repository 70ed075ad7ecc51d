/*
 * Numbers the ten fields of a QUEUEITEMS row from 1 to 10, under a fixed GUID so the enum keeps
 * one identity in the COM type library.
 */
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [GuidAttribute("F5C65E5D-DFF5-4BB9-B52B-FDBBD31A8E8C")]
    public enum EQUEUEITEMSFields
    {
        QUEUEITEMS_fld_QUEUEITEMS7ID = 1,
        QUEUEITEMS_fld_QUEUES7ID = 2,
        QUEUEITEMS_fld_SEQUENCE = 3,
        QUEUEITEMS_fld_SYSTEM = 4,
        QUEUEITEMS_fld_MODULE = 5,
        QUEUEITEMS_fld_PARAMETERSID = 6,
        QUEUEITEMS_fld_DESCRIPTION = 7,
        QUEUEITEMS_fld_OUTPUTQUERYID = 8,
        QUEUEITEMS_fld_CATEGORY = 9,
        QUEUEITEMS_fld_CATEGORYNAME = 10,
    }
}
