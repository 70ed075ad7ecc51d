/*
 * One child collection, code 1, under a fixed COM GUID.
 */
namespace NORLETEC
{

    using System;
    using System.Runtime.InteropServices;

    [Guid("8E8DA99E-EC13-4B62-BDBD-805722DE8F52")]
    public enum EProductPriceScheduleChildren
    {

        PRODUCTPRICESCHEDULE_child_UnitCosts = 1,
    }
}
