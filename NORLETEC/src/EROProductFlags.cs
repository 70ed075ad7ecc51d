/*
 * Each product gets a distinct power of two, from 1 to 64, so several products can be OR-ed into
 * one integer mask.
 */
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [GuidAttribute("0D9E2DD9-63CC-427C-B19A-7A5DF495CB45")]
    public enum EROProductFlags
    {
        bbROsys_GMS = 1,
        bbROsys_GSS = 2,
        bbROsys_FAWeb = 4,
        bbROsys_NetClassroom = 8,
        /// <summary>
        /// TypeLibVar(64) sets the hidden flag, so type-library browsers do not list this member,
        /// but the value 16 stays defined.
        /// </summary>
        [TypeLibVar(64)] bbROsys_College_Deprecated = 16,
        bbROsys_DegreeAudits = 32,
        bbROsys_ResidenceLife = 64,

    }
}
