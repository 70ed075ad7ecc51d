/*
 * Three warning rules take the codes 1 to 3.
 */
namespace NORLETEC
{

    using System;
    using System.Runtime.InteropServices;

    [Guid("6C712780-6879-48F6-91B7-B6EF1EFDFDE7")]
    public enum EPhoneHeaderWarningRules
    {

        /// <summary>
        /// TypeLibVar(64) is TypeLibVarFlags.FHidden, which hides this member in COM type-library
        /// browsers while leaving it usable.
        /// </summary>
        [TypeLibVar(64)]
        PhoneHeader_Warning_UniquePhoneType = 1,

        PhoneHeader_Warning_DuplicatePhoneTypeInSharedAddress = 2,

        PhoneHeader_Warning_DeletePhoneInSharing = 3,
    }
}
