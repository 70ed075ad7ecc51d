/*
 * Defines the single export rule, a unique-name rule, as value 1.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("79E14CC9-72BE-4AA1-881D-C4424DD6190F")]
    public enum ESBFinAidExportRules : int
    {
        SBFinAidExport_rul_UniqueName = 1
    }
}
