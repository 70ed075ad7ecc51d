/*
 * Numbers four product profile parameters 1–4: sections, control report ID, then the distribution
 * flag followed by its characteristics value.
 */
using System.Runtime.InteropServices;

namespace NORLETEC
{
    /// <summary>
    /// The product profile parameters.
    /// </summary>
    [Guid("23BA04E6-BA3D-42A2-93E4-7919EC11BD9A")]
    public enum Ebbrep_ProductProfile_SpecificParams
    {
        gartadex_ProductProfile_Sections = 1,
        gartadex_ProductProfile_ControlReportID = 2,
        gartadex_ProductProfile_ShowDist = 3,
        gartadex_ProductProfile_Characteristics = 4,
    }
}
