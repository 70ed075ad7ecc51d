namespace NORLETEC
{
    using System;
    using System.Runtime.InteropServices;

    [Guid("F4BC07FF-48D5-4c1f-ACFE-B397ED23BB85"), TypeLibType(0x10c0), ComImport]
    public interface IBBStudentCourses
    {
        /// <summary>
        /// Both arguments are in and out references, so the COM side may replace the caller's
        /// session context or parent.
        /// </summary>
        [DispId(0x6004000a)]
        void Init([In, Out, MarshalAs(UnmanagedType.Interface)] ref IBBSessionContext oSC, [In, Out, MarshalAs(UnmanagedType.Interface)] ref IBBDataObject oParent);
        [DispId(0x6004000b)]
        void Save();
        [DispId(0x6004000c)]
        bool Dirty { [DispId(0x6004000c)] get; }
        [DispId(0x6004000d)]
        void Validate();
        [DispId(0x6004000e)]
        void CloseDown();
        [DispId(0x6004000f)]
        void BeginCollectionTransaction();
        [DispId(0x6004001a)]
        void CommitCollectionTransaction();
        /// <summary>
        /// InTransaction is a method here, unlike the property on the statement collections.
        /// </summary>
        [DispId(0x6004001b)]
        bool InTransaction();
        [DispId(0x6004001c)]
        void RollbackCollectionTransaction();
    }
}
