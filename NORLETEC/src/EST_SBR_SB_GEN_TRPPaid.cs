/*
 * Declares three options valued 1 to 3 under a fixed interop Guid, with 0 left unnamed.
 */
#pragma warning disable 1591

namespace NORLETEC
{
    
    [System.Runtime.InteropServices.Guid("31E82967-4456-4F67-BCEB-B89E02FC6223")]
    public enum EST_SBR_SB_GEN_TRPPaid
    {
        /// <summary>
        /// Each member carries TypeLibVar FHidden, which marks it hidden in an exported type
        /// library while it stays usable from .NET code.
        /// </summary>
        [System.Runtime.InteropServices.TypeLibVar(System.Runtime.InteropServices.TypeLibVarFlags.FHidden)] staticentry_SBR_SB7_TRPPaid_Always = 1,
        [System.Runtime.InteropServices.TypeLibVar(System.Runtime.InteropServices.TypeLibVarFlags.FHidden)] staticentry_SBR_SB7_TRPPaid_Never = 2,
        [System.Runtime.InteropServices.TypeLibVar(System.Runtime.InteropServices.TypeLibVarFlags.FHidden)] staticentry_SBR_SB7_TRPPaid_Ask = 3,
    }
}
