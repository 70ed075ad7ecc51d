/*
 * Codes for year-to-date tax types. The values are not in declaration order, and two of them use
 * 1030 and 1031.
 */
namespace NORLETEC
{

    using System;
    using System.Runtime.InteropServices;

    [Guid("C6AB4996-314A-47CF-89B4-99F605727DEA")]
    public enum EPYYTDTaxTypes
    {

        pyYTDTaxType_Federal = 1,

        pyYTDTaxType_SocialSecurity = 3,

        pyYTDTaxType_Medicare = 4,

        /// <summary>
        /// It is declared after 3 and 4 but has the value 2, so Enum.GetValues, which sorts by
        /// value, lists pyYTDTaxType_FUTA second, before SocialSecurity.
        /// </summary>
        pyYTDTaxType_FUTA = 2,

        pyYTDTaxType_State = 5,

        pyYTDTaxType_SUTA = 6,

        /// <summary>
        /// 1030 and 1031 lie far from 1 to 7, so a range check of 1 to 7 leaves out both Employer
        /// members.
        /// </summary>
        pyYTDTaxType_SUTA_Employer = 1030,

        pyYTDTaxType_SDI = 7,

        pyYTDTaxType_SDI_Employer = 1031,
    }
}
