/*
 * Declares the COM interface that drives a progress display. The caller passes a step client,
 * title and description to Init, then reports each step's start, progress and result and the
 * overall outcome. Read-write properties carry the title, description, messages and progress
 * values. Every member is reached through COM by its DispId, and strings cross as BSTRs. The
 * client given to Init is an IBBProgressStepsClient, whose start methods take this interface back,
 * so each side holds a reference to the other.
 */
namespace NORLETEC
{
    using System;
    using System.Runtime.InteropServices;
    using System.Runtime.CompilerServices;

    /// <summary>
    /// TypeLibType 0x10C0 combines the dispatchable (0x1000), nonextensible (0x80) and dual (0x40)
    /// type flags. ComImport means the runtime never builds this type itself and routes every call
    /// to the COM object behind it.
    /// </summary>
    [Guid("B4C25EF5-7DB8-4B7D-9427-1C5FF5710741"), TypeLibType(0x10C0), ComImport]
    public interface IBBProgressStepsCallback
    {
        /// <summary>
        /// Default values on optional parameters are compiled into each C# call site, so changing a
        /// default here affects only callers that are rebuilt afterwards. The overall range
        /// defaults to 0 to 100.
        /// </summary>
        [DispId(1), MethodImpl(MethodImplOptions.InternalCall)]
        void Init([In, MarshalAs(UnmanagedType.Interface)] IBBProgressStepsClient oClient, [In, MarshalAs(UnmanagedType.BStr)] string sTitle, [In, MarshalAs(UnmanagedType.BStr)] string sDescription, [In] bool bHasOverallProgress = false, [In] int lOverAllProgressMin = 0, [In] int lOverAllProgressMax = 100, [In] int lOverAllProgressStart = -1);
        [DispId(2), MethodImpl(MethodImplOptions.InternalCall)]
        void Start();
        /// <summary>
        /// The processing-time and units-processed arguments default to -1 or an empty string, so a
        /// caller can pass the status alone. The per-status text at DispId 0x16 is keyed by the
        /// same eProgressStatus type.
        /// </summary>
        [DispId(3), MethodImpl(MethodImplOptions.InternalCall)]
        void StepComplete([In] eProgressStatus lStatus, [In] bool bUseDefaultDescAdd = true, [In, MarshalAs(UnmanagedType.BStr)] string sDescAdd = "", [In] int lProcessingTime = -1, [In, MarshalAs(UnmanagedType.BStr)] string sProcessingTimeUnit = "", [In] int lUnitsProcessed = -1, [In, MarshalAs(UnmanagedType.BStr)] string sUnitsProcessedName = "");
        /// <summary>
        /// bHasProgress and the min, max and start arguments mirror Init's overall range for a
        /// single step, again defaulting to 0 to 100. The step is named by its string key.
        /// </summary>
        [DispId(4), MethodImpl(MethodImplOptions.InternalCall)]
        void StepBegining([In, MarshalAs(UnmanagedType.BStr)] string sStepKey, [In, MarshalAs(UnmanagedType.BStr)] string sMessage = "", [In] bool bHasProgress = false, [In] int lStepProgressMin = 0, [In] int lStepProgressMax = 100, [In] int lStepProgressStart = -1);
        [DispId(5), MethodImpl(MethodImplOptions.InternalCall)]
        void Complete([In] eProgressStatus lStatus, [In, MarshalAs(UnmanagedType.BStr)] string sCompleteMessage = "", [In] int lProcessingTime = -1, [In, MarshalAs(UnmanagedType.BStr)] string sProcessingTimeUnit = "", [In] int lUnitsProcessed = -1, [In, MarshalAs(UnmanagedType.BStr)] string sUnitsProcessedName = "");
        /// <summary>
        /// The getter and setter share DispId 6, so COM sees one property with get and put
        /// accessors rather than two separate members.
        /// </summary>
        [DispId(6)]
        int StepProgress
        {
            [DispId(6), MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [DispId(6), MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            set;
        }
        [DispId(7)]
        string Title
        {
            [DispId(7), MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [DispId(7), MethodImpl(MethodImplOptions.InternalCall)]
            [param: In, MarshalAs(UnmanagedType.BStr)]
            set;
        }
        [DispId(8)]
        int OverAllProgress
        {
            [DispId(8), MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [DispId(8), MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            set;
        }
        [DispId(9)]
        string OverAllMessage
        {
            [DispId(9), MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [DispId(9), MethodImpl(MethodImplOptions.InternalCall)]
            [param: In, MarshalAs(UnmanagedType.BStr)]
            set;
        }
        /// <summary>
        /// DispId 0x10 is 16, so the ids jump from 9 to 16 here. Late-bound callers dispatch by
        /// this number, so it must stay equal to the one the COM server publishes.
        /// </summary>
        [DispId(0x10)]
        string CurrentStepKey
        {
            [DispId(0x10), MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }
        /// <summary>
        /// Cancel, CloseDown and Show take only optional arguments, so C# callers may call them
        /// with none. Show then defaults to auto start on, auto hide off and user cancel off.
        /// </summary>
        [DispId(0x11), MethodImpl(MethodImplOptions.InternalCall)]
        void Cancel([In, MarshalAs(UnmanagedType.BStr)] string sMessage = "");
        [DispId(0x12), MethodImpl(MethodImplOptions.InternalCall)]
        void CloseDown();
        [DispId(0x13), MethodImpl(MethodImplOptions.InternalCall)]
        void Show([In] bool bAutoStart = true, [In] bool bAutoHideAfterComplete = false, [In] bool bAllowUserCancel = false);
        /// <summary>
        /// DispId(20) is written in decimal. It equals 0x14, which places Description between Show
        /// (0x13) and StepMessage (0x15).
        /// </summary>
        [DispId(20)]
        string Description
        {
            [DispId(20), MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [DispId(20), MethodImpl(MethodImplOptions.InternalCall)]
            [param: In, MarshalAs(UnmanagedType.BStr)]
            set;
        }
        [DispId(0x15)]
        string StepMessage
        {
            [DispId(0x15), MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [DispId(0x15), MethodImpl(MethodImplOptions.InternalCall)]
            [param: In, MarshalAs(UnmanagedType.BStr)]
            set;
        }
        /// <summary>
        /// IndexerName gives this indexer the metadata name DefaultDescAdd, which other .NET
        /// languages see. C# code reads and writes it as callback[status].
        /// </summary>
        [DispId(0x16), IndexerName("DefaultDescAdd")]
        string this[[In] eProgressStatus lStatus]
        {
            [DispId(0x16), MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [DispId(0x16), MethodImpl(MethodImplOptions.InternalCall)]
            [param: In, MarshalAs(UnmanagedType.BStr)]
            set;
        }
        /// <summary>
        /// The four ReplaceWith string properties share their names with the processing-time and
        /// units parameters of StepComplete and Complete. Each is a plain read-write BSTR property.
        /// </summary>
        [DispId(0x17)]
        string ReplaceWithProcessingTime
        {
            [DispId(0x17), MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [DispId(0x17), MethodImpl(MethodImplOptions.InternalCall)]
            [param: In, MarshalAs(UnmanagedType.BStr)]
            set;
        }
        [DispId(0x18)]
        string ReplaceWithProcessingTimeUnit
        {
            [DispId(0x18), MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [DispId(0x18), MethodImpl(MethodImplOptions.InternalCall)]
            [param: In, MarshalAs(UnmanagedType.BStr)]
            set;
        }
        [DispId(0x19)]
        string ReplaceWithUnitsProcessed
        {
            [DispId(0x19), MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [DispId(0x19), MethodImpl(MethodImplOptions.InternalCall)]
            [param: In, MarshalAs(UnmanagedType.BStr)]
            set;
        }
        /// <summary>
        /// DispId 0x20 is 32, while the previous property uses 0x19 (25). Each number must match
        /// the server's and is not derived from declaration order.
        /// </summary>
        [DispId(0x20)]
        string ReplaceWithUnitsProcessedName
        {
            [DispId(0x20), MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [DispId(0x20), MethodImpl(MethodImplOptions.InternalCall)]
            [param: In, MarshalAs(UnmanagedType.BStr)]
            set;
        }
    }
}
