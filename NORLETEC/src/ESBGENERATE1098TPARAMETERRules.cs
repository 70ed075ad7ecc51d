/*
 * Defines the single rule for 1098T generation parameters, a unique name, as value 1.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("25BEAEC3-0627-440F-8488-8C23E1E51ABE")]
    public enum ESBGENERATE1098TPARAMETERRules : int
    {
        SBGENERATE1098TPARAMETER_rul_UniqueName = 1
    }
}
