/*
 * One child link collection, code 1, under a fixed COM GUID.
 */
namespace NORLETEC
{

    using System;
    using System.Runtime.InteropServices;

    [Guid("C0CE7C13-FB4D-4848-97CA-0173EAC83C99")]
    public enum EQUERIESChildren
    {

        EQUERIES_child_QUERYCATEGORYLINKS = 1,
    }
}
