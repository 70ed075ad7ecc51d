/*
 * Defines three choices valued 1 to 3 with a fixed interop Guid; the enum default, 0, names none
 * of these members.
 */
#pragma warning disable 1591

namespace NORLETEC
{
    [System.Runtime.InteropServices.Guid("7FFDD441-C97C-4D12-A5EF-2C54412C7D55")]
    public enum EST_SBR_GL_Alloc_ProjectBudgetChecking
    {
        staticentry_SBR_GL_Alloc_ProjectBudgetChecking_Allow = 1,
        staticentry_SBR_GL_Alloc_ProjectBudgetChecking_Warn = 2,
        staticentry_SBR_GL_Alloc_ProjectBudgetChecking_DoNotAllow = 3,
    }
}
