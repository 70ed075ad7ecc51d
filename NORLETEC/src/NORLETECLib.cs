/*
 * Declares ten enums, each pinned to a fixed COM GUID, whose members are explicitly numbered from
 * 1 upward. The types carry no logic of their own. None of them defines a member with value 0, so
 * default(T) or a zeroed field of any of these types matches no named member.
 */
namespace NORLETEC
{
    /// <summary>
    /// GuidAttribute fixes the identifier this type has when exposed through COM interop, so it
    /// stays the same across builds; a new GUID makes it a different type to COM clients built
    /// against the old one.
    /// </summary>
    [System.Runtime.InteropServices.GuidAttribute("D6016B28-B898-4C5F-A9A4-3383D1B3433A")]
    public enum EStaticLocalLoadTransactionsTables
    {
        /// <summary>
        /// Values are assigned explicitly, so reordering members leaves their numbers unchanged,
        /// while renumbering one changes which member any stored or passed integer maps to.
        /// </summary>
        staticlocalnum_LoadTransactions_DatesToInclude = 1,
        staticlocalnum_LoadTransactions_CommentType = 2,
        staticlocalnum_LoadTransactions_PostStatus = 3
    }

    [System.Runtime.InteropServices.GuidAttribute("1B0F5C28-AB4E-4324-93D9-8F618C976F56")]
    public enum EStaticLocalIntMatchConfig
    {
        staticlocalnum_IntMatchConfig_Type = 1,
        staticlocalnum_IntMatchConfig_TableGroup = 2
    }

    [System.Runtime.InteropServices.GuidAttribute("9B688E1E-A717-424E-A971-FBA0AABEF293")]
    public enum EStaticLocalSBCopyBillingItemTables
    {
        staticlocalnum_SBCopyBillingItemDates = 1,
        staticlocalnum_SBCopyBillingItemChangeScheduleDates = 2
    }

    [System.Runtime.InteropServices.GuidAttribute("4908512A-1189-4067-BEB5-AFD62C098397")]
    public enum EStaticLocalSBFinAidImpTables
    {
        staticlocalnum_SBFinAidImp_ImportFrom = 1,
        staticlocalnum_SBFinAidImp_ImportWhat = 2,
        staticlocalnum_SBFinAidImp_MatchUsing = 3,
        staticlocalnum_SBFinAidImp_TransactionDate = 4,
        staticlocalnum_SBFinAidImp_PreviewStatus = 5
    }

    [System.Runtime.InteropServices.GuidAttribute("77258615-CF84-453C-983C-78418AC674CA")]
    public enum EStaticLocalSBTMSTables
    {
        staticlocalnum_SBTMSImportFileTypes = 1,
        staticlocalnum_SBTMSMatchRecordsByType = 2
    }

    [System.Runtime.InteropServices.GuidAttribute("4E11FBDE-774F-46F8-876C-40A59FBB6232")]
    public enum EStaticLocalPYCheckllistItems
    {
        /// <summary>
        /// A single-member enum still starts at 1, like the others in this namespace.
        /// </summary>
        staticlocalnum_PYChecklistItem_Status = 1
    }

    [System.Runtime.InteropServices.GuidAttribute("39B5E43B-0362-4018-9D77-C89DE1F3B68B")]
    public enum EStaticLocalSBGenerate1098TTables
    {
        staticlocalnum_SBGenerate1098T_Years = 1
    }

    [System.Runtime.InteropServices.GuidAttribute("0CDC7CD9-0265-4604-8DAA-09EFF451B2A9")]
    public enum EStaticLocalTransactionTable
    {
        staticlocalnum_TransactionTypes = 1,
        staticlocalnum_ARTransactionTypes = 2
    }

    [System.Runtime.InteropServices.GuidAttribute("702620CF-D486-40A7-9194-3D2D6473D838")]
    public enum EStaticLocalSBFinancialAidTables
    {
        staticlocalnum_SBFinancialAid_SessionAll = 1
    }

    [System.Runtime.InteropServices.GuidAttribute("8B684DF0-BC06-4B21-8AD1-6B58C36E5E9F")]
    public enum EStaticLocalPrintIDsTables
    {
        /// <summary>
        /// Three members numbered 1 to 3; adding one as 4 keeps the existing values stable.
        /// </summary>
        staticlocalnum_PrintIDs_ClassOf = 1,
        staticlocalnum_PrintIDs_CardType = 2,
        staticlocalnum_PrintIDs_NameTooLong = 3
    }
}
