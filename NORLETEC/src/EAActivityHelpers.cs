/*
 * Numbers the calculation kinds and filter groups used by activity and balance helpers as
 * COM-exported enums. Every member has an explicit value that starts at 1, so zero is never a
 * named member.
 */
namespace NORLETEC
{
    using System.Runtime.InteropServices;

    [Guid("D94375A4-8296-44B8-A414-FF44C2FB0A70")]
    public enum EActivityHelperActivityCalculationTypes
    {
        ActivityHelperActivityCalculationType_ProjectActivity = 1,
        ActivityHelperActivityCalculationType_ProjectDirectAllowableCosts = 2,
        ActivityHelperActivityCalculationType_ProjectDirectNonallowableCosts = 3,
        ActivityHelperActivityCalculationType_ProjectIndirectCosts = 4,
        ActivityHelperActivityCalculationType_AccountActivity = 5
    }

    [Guid("AB1E9852-92C0-4C92-843A-4608F4AEDDA8")]
    public enum EActivityHelperBalanceCalculationTypes
    {
        ActivityHelperBalanceCalculationType_ProjectBalance = 1,
        ActivityHelperBalanceCalculationType_AccountBalance = 2
    }

    /// <summary>
    /// Project groups take 1 and 2 and account groups take 3 and 4. A default-initialised variable
    /// holds 0, which matches no member.
    /// </summary>
    [Guid("BE5D67AA-E46D-4746-B5F7-69F7C4C78868")]
    public enum EActivityHelperFilterGroups
    {
        ActivityHelperFilterGroup_ProjectBalanceOrActivity = 1,
        ActivityHelperFilterGroup_ProjectActivityOnly = 2,
        ActivityHelperFilterGroup_AccountBalanceOrActivity = 3,
        ActivityHelperFilterGroup_AccountActivityOnly = 4
    }


}
