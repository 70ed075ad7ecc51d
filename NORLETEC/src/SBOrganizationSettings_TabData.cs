/*
 * Defines one organization tab data flag, data exists, as 1.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("7BB0AA94-8ED7-4307-83AE-B593AF25DEA7")]
    public enum SBOrganizationSettings_TabData
    {
        SBOrganizationSettingsTabData_DataExists = 1
    }
}
