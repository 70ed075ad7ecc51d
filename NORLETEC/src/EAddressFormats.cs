/*
 * Numbers five country address formats from 1 to 5 in a COM-exported enum.
 */
namespace NORLETEC
{
    using System.Runtime.InteropServices;

    // *********************************************************************** // 
    // ------------------------------------------------------------------------- // 
    // The afXXXX (eg: afUNITED_STATES) means address format                     // 
    // that that country typically uses. 
    // ------------------------------------------------------------------------- // 
    // *********************************************************************** // 
    [Guid("FFCF363D-CF87-11D3-90B4-00C04F37AA48")]
    public enum EAddressFormats
    {
        /// <summary>
        /// The values are ordinal, not bits, so one variable holds exactly one format. Zero, the
        /// default for an unset field, matches none of them.
        /// </summary>
        afUNITED_STATES = 1,
        afUNITED_KINGDOM = 2,
        afCANADA = 3,
        afAUSTRALIA = 4,
        afNEW_ZEALAND = 5
    }
}
