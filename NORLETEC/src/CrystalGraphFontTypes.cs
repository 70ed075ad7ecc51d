/*
 * Eight values numbered 0 to 7 in declared order, from Title at 0 to DataLabel at 7.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("698A6C09-735E-445E-830C-AA05D694366F")]
    public enum CrystalGraphFontTypes
    {
        Title,
        Subtitle,
        FootNote,
        GroupTitle,
        DetailTitle,
        Legend,
        GroupLabel,
        DataLabel
    }
}
