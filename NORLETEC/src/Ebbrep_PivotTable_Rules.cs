using System.Runtime.InteropServices;

namespace NORLETEC
{
    /// <summary>
    /// Specifies the pivot table report validation rules.
    /// </summary>
    [Guid("7BFD0B72-520D-4F76-9F9D-5163D597867F")]
    public enum Ebbrep_PivotTable_Rules
    {
        /// <summary>
        /// Only one rule is defined, numbered from 1 like the other rule sets.
        /// </summary>
        gartadex_PivotTable_Rule_ValidQuery = 1,
    }
}
