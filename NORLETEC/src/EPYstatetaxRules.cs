/*
 * Two rules take the codes 1 and 2. The casing of the member names differs, so a case-sensitive
 * parse must match each one as spelled.
 */
namespace NORLETEC
{

    using System;
    using System.Runtime.InteropServices;

    [Guid("2AD403C7-7B30-49EF-8926-057F63A60F70")]
    public enum EPYstatetaxRules
    {

        Pystatetax_rul_EffectiveDateUnique = 1,

        pystatetax_rul_Distribution = 2,
    }
}
