/*
 * Two budget types, Project and TCode, take the codes 1 and 2.
 */
namespace NORLETEC
{

    using System;
    using System.Runtime.InteropServices;

    [Guid("B854BF01-11F7-4965-B61A-3D164206CE93")]
    public enum EProjectAndTCodeBudgetTypes
    {

        Type_Project = 1,

        Type_TCode = 2,
    }
}
