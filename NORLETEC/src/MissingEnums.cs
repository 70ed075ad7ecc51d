namespace NORLETEC
{
    using System.Runtime.InteropServices;

    // Enums that the declarations of this folder (or the plug-in) name but nobody declared; members
    // only where a caller uses them.

    [Guid("9F6BF57F-2EE8-4360-97BC-5BB98F54ECFE")]
    public enum bbFilterTypes : int
    {
        bbftAPTransactionFilter = 1,
        bbftAP7VendorFilter = 2,
    }

    [Guid("351D6F06-95B8-4116-9E3E-46CDF3E4C747")]
    public enum EStaticTableNumbers : int
    {
    }

    [Guid("2D236EF4-807F-4B77-BD44-B11BD07DF538")]
    public enum Ebbrep_ReportStaticTables : int
    {
    }

    [Guid("210E49D2-3142-488C-B9A5-7D4D5A506D14")]
    public enum ExportNodeAlias : int
    {
    }
}
