/*
 * Numbers the validation rules for a financial aid import, codes 1 to 5.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("B0F389CB-38EF-4A94-A862-DD99CE9597F4")]
    public enum ESBFinAidImpRules : int
    {
        SBFinAidImp_rul_UniqueName = 1,
        SBFinAidImp_rul_ValidImportFile = 2,
        SBFinAidImp_rul_StudentFieldsRequired = 3,
        /// <summary>
        /// The year-map rule is hidden from COM browsers but keeps value 4, so code 5 does not
        /// shift.
        /// </summary>
        [TypeLibVar(TypeLibVarFlags.FHidden)]
        SBFinAidImp_rul_YearMapRequired = 4,
        SBFinAidImp_rul_ValidFileRecordSize = 5
    }
}
