/*
 * Declares a dual COM interface that groups its members into Init with a session context, option
 * properties, a Search call returning a bool, result getters, an exclusion list and CloseDown. The
 * declaration itself enforces no call order; any required sequence lives in the COM object. Each
 * property's getter and setter repeat the property's DispId, so each pair is one dispatch member.
 * Members must not be reordered or inserted, since declaration order sets the vtable slots.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("E5A4B1A8-D001-11D3-90B5-00C04F37AA48")]
    [TypeLibType(4288)]
    [ComImport]
    public interface IBBRecordFinder
    {
        /// <summary>
        /// This property is readable and writable, so its current value can be read, altered and
        /// written back.
        /// </summary>
        [DispId(1745027073)]
        RecordFinderLimits LimitFlags
        {
            [DispId(1745027073)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [DispId(1745027073)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            set;
        }

        /// <summary>
        /// RecordId has only a getter, so callers cannot set it from this side; it can only be
        /// read.
        /// </summary>
        [DispId(1745027072)]
        int RecordId
        {
            [DispId(1745027072)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }

        /// <summary>
        /// The name is sent as a BSTR. Search reports its outcome only through the bool it returns,
        /// and the other values must be read from the getters.
        /// </summary>
        [DispId(1610809347)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool Search([In] [MarshalAs(UnmanagedType.BStr)] string sDataEntryName);

        /// <summary>
        /// The session context is passed as [In, Out] by reference, so the callee may replace the
        /// caller's variable. Callers should use the variable they passed, not an earlier copy.
        /// </summary>
        [DispId(1610809349)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Init([In] [Out] [MarshalAs(UnmanagedType.Interface)] ref IBBSessionContext oSC);

        /// <summary>
        /// CloseDown takes no arguments and returns nothing, so any failure can surface only as a
        /// COM exception.
        /// </summary>
        [DispId(1610809350)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void CloseDown();

        [DispId(1745027079)]
        string RecordName
        {
            [DispId(1745027079)]
            [return: MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }

        [DispId(1745027080)]
        string ParentID
        {
            [DispId(1745027080)]
            [return: MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }

        [DispId(1745027081)]
        int DataEntryFormatType
        {
            [DispId(1745027081)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [DispId(1745027081)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            set;
        }

        [DispId(1745027089)]
        bool PromptIfNoMatch
        {
            [DispId(1745027089)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [DispId(1745027089)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            set;
        }

        [DispId(1745027091)]
        string DataEntryName
        {
            [DispId(1745027091)]
            [return: MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }

        /// <summary>
        /// Exclusions are added one ID per call. ExcludeIDsClear is the only declared way to empty
        /// the list, so adding the same ID twice depends on the COM side.
        /// </summary>
        [DispId(1610809365)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ExcludeIDsADD([In] int lID);

        [DispId(1610809366)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ExcludeIDsClear();

        [DispId(1745027095)]
        bool AllowAddNew
        {
            [DispId(1745027095)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [DispId(1745027095)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            set;
        }

        [DispId(1745027096)]
        bbSearchScreenOption SelectedOption
        {
            [DispId(1745027096)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }

        /// <summary>
        /// NoUI is set-only; there is no getter to check the value that is currently applied.
        /// </summary>
        [DispId(1745027097)]
        bool NoUI
        {
            [DispId(1745027097)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            set;
        }

        [DispId(1745027098)]
        bool DuplicatesFound
        {
            [DispId(1745027098)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }

        /// <summary>
        /// TypeLibFunc(64) marks this getter, and FirstName below, as hidden, so browsing tools
        /// omit them. They can still be called normally.
        /// </summary>
        [DispId(1745027099)]
        string LastName
        {
            [DispId(1745027099)]
            [TypeLibFunc(64)]
            [return: MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }

        [DispId(1745027100)]
        string FirstName
        {
            [DispId(1745027100)]
            [TypeLibFunc(64)]
            [return: MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }
    }
}
