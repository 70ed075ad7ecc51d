/*
 * Gives twenty tax distribution kinds the codes 1 to 20 in one sequence that spans the PYFEDTAX,
 * PYSTATETAX and PYLOCALTAX prefixes.
 */
namespace NORLETEC
{

    using System;
    using System.Runtime.InteropServices;

    [Guid("9800F716-6867-44F6-AE09-F7A27D2D20FF")]
    public enum EPYTaxDistributions
    {

        PYFEDTAX_FEDTAXWH_DIST = 1,

        PYFEDTAX_SOCSECTAXWH_DIST = 2,

        PYFEDTAX_SOCSECTAXET_DIST = 3,

        PYFEDTAX_MEDTAXWH_DIST = 4,

        PYFEDTAX_MEDTAXET_DIST = 5,

        PYFEDTAX_FUTATAX = 6,

        PYFEDTAX_ADVEIC = 7,

        PYSTATETAX_STATEIT_DIST = 8,

        PYSTATETAX_SUTAER_DIST = 9,

        PYSTATETAX_SUTAEY_DIST = 10,

        PYSTATETAX_SDIER_DIST = 11,

        PYSTATETAX_SDIEY_DIST = 12,

        PYSTATETAX_SDIWCER_DIST = 13,

        PYSTATETAX_SDIWCEY_DIST = 14,

        PYSTATETAX_UHICER_DIST = 15,

        PYLOCALTAX_EMPLOYER_DIST = 16,

        PYLOCALTAX_EMPLOYEE_DIST = 17,

        PYLOCALTAX_RESIDENT_DIST = 18,

        PYLOCALTAX_NONRESIDENT_DIST = 19,

        /// <summary>
        /// PYSTATETAX_FLIEY_DIST takes 20, after the PYLOCALTAX members, so codes are not grouped
        /// by prefix and a range check per prefix cannot assume contiguous values.
        /// </summary>
        PYSTATETAX_FLIEY_DIST = 20,
    }
}
