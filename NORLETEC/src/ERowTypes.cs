/*
 * Numbers label-row options from 1 to 8. The last two names reuse 7 and 8.
 */
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [GuidAttribute("08EA4C23-8CC9-419B-A4AC-9ECA941C00AE")]
    public enum ERowTypes
    {
        rowOmitPunctuation = 1,
        rowAllCaps = 2,
        rowNumLinesToSkip = 3,
        rowNumSpacesToInclude = 4,
        rowTotalNumOfLabels = 5,
        rowMessageOnSameLineAs = 6,
        rowCombineSpouseLabels = 7,
        rowCombineSameRelated = 8,
        /// <summary>
        /// Shares 7 with rowCombineSpouseLabels, so the two compare equal and a switch cannot have
        /// a case for each.
        /// </summary>
        rowEachContact = 7,
        rowOrgNameWhereNoContact = 8,
    }
}
