/*
 * Numbers the general items of the projected depreciation settings.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("0E58B50B-4ED0-4816-9779-4B16C9486F0B")]
    public enum ProjectedDepreciationGeneralItems
    {
        ProjectedDepreciationAltYearColor = 1,
        /// <summary>
        /// Max shares value 1 with AltYearColor, so converting 1 back to a name may return either.
        /// </summary>
        ProjectedDepreciationMax = 1
    }
}
