/*
 * Nine phone fields get the codes 1 to 9, used as integer field keys.
 */
namespace NORLETEC
{

    using System;
    using System.Runtime.InteropServices;

    [Guid("E5A4B183-D001-11D3-90B5-00C04F37AA48")]
    public enum EPhonesFields
    {

        /// <summary>
        /// The names here use mixed case, unlike most sibling enums, so a case-sensitive lookup
        /// must match them exactly.
        /// </summary>
        Phone_fld_PhonesId = 1,

        Phone_fld_Num = 2,

        Phone_fld_PhoneType = 3,

        Phone_fld_Sequence = 4,

        Phone_fld_ImportID = 5,

        Phone_fld_ParentID = 6,

        Phone_fld_ShareStatus = 7,

        Phone_fld_IntegrationID = 8,

        Phone_fld_IntegrationDateChanged = 9,
    }
}
