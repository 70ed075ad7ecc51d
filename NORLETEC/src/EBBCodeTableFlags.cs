namespace NORLETEC
{
    using System.Runtime.InteropServices;

    /// <summary>
    /// Bit flags combined with OR on one code table. Normal is zero, so it means no other flag is
    /// set and cannot be tested with AND. Each later flag takes the next power of two, so a new
    /// flag takes 0x00004000. Both default description flags must not be set on the same table;
    /// with neither set the display defaults to ID and short description.
    /// </summary>
    [Guid("4996BF21-D51F-4104-BDF3-32D78BA07739")]
    public enum EBBCodeTableFlags
    {
        // Flags_Normal : Any normal code table has this flag. (Default)
        BBCodeTable_Flags_Normal            = 0x00000000,

        // Flags_NoDelete : Code tables with this flag cannot be deleted.
        BBCodeTable_Flags_NoDelete          = 0x00000001,

        // Flags_CodeTable : This flag means nothing for new code tables, but in early
        // versions of the FA6 databases, code tables did not have this flag.  We now
        // check by OR'ing the flags against the mask that is set equal to this to see
        // if this is a code table or not.  Most code tables will have this flag.
        BBCodeTable_Flags_CodeTable         = 0x00000002,

        // Flags_Reserved : Do not use.  The significance of this flag has become
        // outdated with the addition of cascading codes.
        BBCodeTable_Flags_Reserved          = 0x00000004,

        // Flags_DefaultToLongDescription : If set, this flag will force the user
        // interface to default to the long description when asking the user to select
        // an I.D. from this code table.  Do not use both default flags on the same
        // code table.  If neither of the default flags are set, the user interface
        // will default to I.D. and short description.
        BBCodeTable_Flags_DefaultToLongDesc = 0x00000008,

        // Flags_Default to Short Description : If set, this flag will force the user
        // interface to default to the short description when asking the user to select
        // an I.D. from this code table.  Do not use both default flags on the same
        // code table.  If neither of the default flags are set, the user interface
        // will default to I.D. and short description.
        BBCodeTable_Flags_DefaultToShortDesc= 0x00000010,

        // Flags_HasStaticTable : If a static code table is associated with this code
        // table has this flag set, an additional dialog will be presented that allows
        // the user to enter custom codes by using the "Codes..." button that appears
        // in the normal "select an I.D. from this code table" dialog.
        BBCodeTable_Flags_HasStaticTable    = 0x00000020,

        // Flags_Reserved2 : Do not use.  This flag may have a purpose in future
        // but is currently not used.  Required for proper function of cascading codes.
        BBCodeTable_Flags_Reserved2         = 0x00000040,

        // Flags_PhoneTypes : This code table is used for phone numbers and a flag is
        // used to enforce uniqueness for this flag.
        BBCodeTable_Flags_PhoneTypes        = 0x00000080,

        // Flags_StaffBuyer : This code table is used for student apprentice and other
        // cashier type distinctions.
        BBCodeTable_Flags_StaffBuyer        = 0x00000100,

        // Flags_CanNotRename : Do not allow end users to change the display of any
        // of the code table names for this code table.
        BBCodeTable_Flags_CanNotRename      = 0x00000200,

        // Flags_NoChangeLevel : If this flag is set, custom list codes are not allowed
        // to change the level on codes that are part of this table.
        BBCodeTable_Flags_NoChangeLevel     = 0x00000400,

        // Flags_ReceiptSource : Added in FA 6, this flag excludes all code entries that
        // are not pre-defined receipt sources in the client accounting code table.
        BBCodeTable_Flags_ReceiptSource     = 0x00000800,

        // Flags_PieceRate : Added in FA 8, this flag excludes all code entries that
        // are not pre-defined piece rates from the employee code table.
        BBCodeTable_Flags_PieceRate         = 0x00001000,

        // Flags_RatingsTable : Added in FA 8, this flag, when applied indentifies the
        // code table as a member of the review and assessment ratings set.
        BBCodeTable_Flags_RatingsTable      = 0x00002000
    }
}
