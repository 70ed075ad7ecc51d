/*
 * Two deletion rules take the codes 1 and 2, and 0 stays unnamed.
 */
namespace NORLETEC
{

    using System;
    using System.Runtime.InteropServices;

    [Guid("A4AC21BE-2026-4F08-86F3-CDA37D2865D2")]
    public enum EPYstatetaxDeletionRules
    {

        Pystatetax_rul_NoLocalTaxesExist = 1,

        Pystatetax_rul_StateTaxLinked = 2,
    }
}
