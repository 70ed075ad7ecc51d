/*
 * Numbers three attribute validation rules, for date, amount and type, from 1 to 3 in a
 * COM-exported enum.
 */
namespace NORLETEC
{
    using System.Runtime.InteropServices;

    [Guid("E5A4B181-D001-11D3-90B5-00C04F37AA48")]
    public enum EAttributeRules
    {
        attribute_rul_ATTRIBUTEDATE_VALID = 1,
        attribute_rul_ATTRIBUTEAMOUNT_VALID = 2,
        attribute_rul_ATTRIBUTETYPE_VALID = 3
    }
}
