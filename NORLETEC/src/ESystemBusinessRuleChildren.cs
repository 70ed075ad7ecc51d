/*
 * Declares a one-member enum that carries a fixed interop GUID.
 */
namespace NORLETEC {
    [System.Runtime.InteropServices.GuidAttribute("CE7593C2-7E1B-4EB0-A98A-96CF0E1E727C")]
    public enum ESystemBusinessRuleChildren {
        /// <summary>
        /// Starts at 1, so the default value zero has no name.
        /// </summary>
        SystemBusinessRules_child_SYSBUSRULEVALUES = 1,
    }
}
