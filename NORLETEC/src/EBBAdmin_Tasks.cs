/*
 * Numbers seven administrative tasks from 1 to 7 in a COM-exported enum; the values are ordinal
 * codes, not bits.
 */
namespace NORLETEC
{
    using System.Runtime.InteropServices;

    [Guid("FE0E4BF6-B420-4f0a-AB26-B79E99CBD477")]
    public enum EBBAdmin_Tasks
    {
        BBAdmin_InstallQueue = 1,
        BBAdmin_RegisterDB = 2,
        BBAdmin_IntegrationSync = 3,
        BBAdmin_UnlockModules = 4,
        BBAdmin_RegisterPlugins = 5,
        BBAdmin_Aatrix = 6,
        BBAdmin_CheckBMC = 7
    }
}
