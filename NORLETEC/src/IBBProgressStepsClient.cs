/*
 * Declares the COM interface a progress display reads its steps from. It exposes a step count, an
 * array of string keys, a description and a sub-step flag per key, and a nested client of the same
 * type for a key's sub-steps, so steps form a tree. The three start methods receive the
 * IBBProgressStepsCallback to report into, and the two cancel methods take no arguments.
 */
namespace NORLETEC
{
    using System;
    using System.Runtime.InteropServices;
    using System.Runtime.CompilerServices;

    [Guid("DCB71868-C332-4AA0-A184-D08F82356319"), TypeLibType(0x10C0), ComImport]
    public interface IBBProgressStepsClient
    {
        [DispId(1)]
        int StepCount
        {
            [DispId(1), MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }
        /// <summary>
        /// StepKeys arrives as an untyped System.Array marshalled from a COM SAFEARRAY, so callers
        /// must cast its elements. This declaration does not fix the element type.
        /// </summary>
        [DispId(2)]
        Array StepKeys
        {
            [DispId(2), MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }
        [DispId(3), IndexerName("HasSubSteps")]
        bool this[[In, MarshalAs(UnmanagedType.BStr)] string sStepKey]
        {
            [DispId(3), MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }
        /// <summary>
        /// get_SubSteps is a method rather than a property because the type's indexer name is
        /// already HasSubSteps, and a C# type cannot expose indexers under two names.
        /// </summary>
        [DispId(4), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        IBBProgressStepsClient get_SubSteps([In, MarshalAs(UnmanagedType.BStr)] string sStepKey);
        [DispId(5), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string StepDescription([In, MarshalAs(UnmanagedType.BStr)] string sStepKey);
        [DispId(6), MethodImpl(MethodImplOptions.InternalCall)]
        void UserCancel();
        [DispId(7), MethodImpl(MethodImplOptions.InternalCall)]
        void UserStart([In, MarshalAs(UnmanagedType.Interface)] IBBProgressStepsCallback oCallback);
        [DispId(8), MethodImpl(MethodImplOptions.InternalCall)]
        void AutoStart([In, MarshalAs(UnmanagedType.Interface)] IBBProgressStepsCallback oCallback);
        [DispId(9), MethodImpl(MethodImplOptions.InternalCall)]
        void ParentStart([In, MarshalAs(UnmanagedType.Interface)] IBBProgressStepsCallback oCallback);
        [DispId(0x10), MethodImpl(MethodImplOptions.InternalCall)]
        void ParentCancel();
    }
}
