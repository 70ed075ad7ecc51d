/*
 * Five preference entries get the codes 1 to 5. 0 is left unnamed, so the default value matches
 * none of them.
 */
namespace NORLETEC
{

    using System;
    using System.Runtime.InteropServices;

    [Guid("EC5A47E3-0DB9-45A1-B0D6-B961D79166AD")]
    public enum EPYTimeAttPrefs
    {

        PYTimeAttPrefs_MaxScreenOptions = 1,

        PYTimeAttPrefs_DisEmpSumOptions = 2,

        PYTimeAttPrefs_DisMessageOptions = 3,

        PYTimeAttPrefs_TimeAttBatchWiz = 4,

        PYTimeAttPrefs_DefTab = 5,
    }
}
