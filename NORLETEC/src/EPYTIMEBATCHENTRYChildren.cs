/*
 * Gives each of two child kinds a fixed code, 1 or 2, and the GUID attribute sets the enum's COM
 * identity.
 */
namespace NORLETEC
{

    using System;
    using System.Runtime.InteropServices;

    [Guid("F7FE8B7F-684F-4358-8D2C-76A09DD6C837")]
    public enum EPYTIMEBATCHENTRYChildren
    {

        PYTIMEBATCHENTRY_child_DISTRIBUTION = 1,

        PYTIMEBATCHENTRY_child_ATTRIBUTES = 2,
    }
}
