/*
 * One event legend item code, 1, for the calendar.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("5483E9DF-F939-4640-B361-6F4C578438F4")]
    public enum EEAEventLegendItems
    {
        EAEventLegendItemsCalendar = 1
    }
}
