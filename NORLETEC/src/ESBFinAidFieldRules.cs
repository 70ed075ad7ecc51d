/*
 * Defines the single field rule, a has-children rule, as value 1.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("744314A7-3BFC-44BA-8734-7E4BDA44ECB4")]
    public enum ESBFinAidFieldRules : int
    {
        SBFinAidField_rul_HasChildren = 1
    }
}
