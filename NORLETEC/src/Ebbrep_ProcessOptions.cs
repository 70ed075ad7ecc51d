using System.Runtime.InteropServices;

namespace NORLETEC
{
    /// <summary>
    /// Used in the type parameter of the DoPrint method.
    /// </summary>
    [Guid("A5EE8B64-D289-11D3-90B6-00C04F37AA48")]
    public enum Ebbrep_ProcessOptions
    {
        /// <summary>
        /// Values 1 to 6 select the action; zero is not a listed option.
        /// </summary>
        gartadex_ProcessOption_Preview = 1,
        gartadex_ProcessOption_Print = 2,
        gartadex_ProcessOption_Export = 3,
        gartadex_ProcessOption_Mail = 4,
        gartadex_ProcessOption_ShowParameterForm = 5,
        gartadex_ProcessOption_Layout = 6,
    }
}
