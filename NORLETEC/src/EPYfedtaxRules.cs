/*
 * Three rules get the codes 1 to 3, so a rule can be identified by a plain integer.
 */
namespace NORLETEC
{

    using System;
    using System.Runtime.InteropServices;

    [Guid("9232E2CF-C8A3-44EB-91E3-F22AA702F3AB")]
    public enum EPYfedtaxRules
    {

        PYfedtax_rul_EffectiveDateUnique = 1,

        PYfedtax_rul_CheckValidUpperAmount = 2,

        PYfedtax_rul_Distributions = 3,
    }
}
