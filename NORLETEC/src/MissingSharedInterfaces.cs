/*
 * Declares COM-imported interfaces by IID so that runtime-callable wrappers can be cast to them
 * and called into the underlying COM objects. Parameters marked In and Out and passed by ref can
 * be overwritten by the callee, and Optional ones may be left out by callers that support COM
 * optional arguments. Several interfaces here carry no members and serve only as type identities.
 */
namespace NORLETEC
{
    using System.Collections;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    // Shared interfaces that the declarations of this folder name but nobody declared. Each holds only
    // the members that a class here implements explicitly or that a caller uses; the rest stay empty.

    [ComImport, Guid("A6243047-751F-46FC-BC0A-9928D6D750B2"), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    public interface IBBUIForm
    {
        [MethodImpl(MethodImplOptions.InternalCall)]
        void CloseDown();
        /// <summary>
        /// When bModal is left out it defaults to false. oFormToCenterOn is passed as an IDispatch
        /// pointer and oMoveServer as an interface pointer, both by reference, so the form may hand
        /// back a different object in either.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ShowForm([In, Optional, DefaultParameterValue(false)] bool bModal, [In, Out, Optional, MarshalAs(UnmanagedType.IDispatch)] ref object oFormToCenterOn, [In, Optional] bool bDoNotCloseDataObject, [In, Out, Optional, MarshalAs(UnmanagedType.Interface)] ref IBBMoveServer oMoveServer);
        /// <summary>
        /// This takes the same by-ref centering form as ShowForm and returns the bool that the COM
        /// form reports.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool ShowFormOKCancel([In, Out, Optional, MarshalAs(UnmanagedType.IDispatch)] ref object oFormToCenterOn);
    }

    [ComImport, Guid("38DB54D1-2DD2-4871-847E-41C52AFF669E"), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    public interface IBBUICollection
    {
        /// <summary>
        /// DispId -4 is the standard DISPID_NEWENUM. The custom marshaler wraps the IEnumVARIANT
        /// that comes back as an IEnumerator, so a foreach over the collection walks the COM
        /// enumerator.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(-4), TypeLibFunc(TypeLibFuncFlags.FHidden)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=2.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        IEnumerator GetEnumerator();
    }

    [ComImport, Guid("E2A6547F-C7CE-4F02-8ACE-F4797F3B13EF"), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    public interface IBBWarningRule
    {
        [MethodImpl(MethodImplOptions.InternalCall)]
        int Count();
        /// <summary>
        /// Description and Valid both take a rule number. The range of valid numbers is set by the
        /// COM object, not checked here.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string Description([In] int lRuleNumber);
        /// <summary>
        /// lInvalidField is an in/out slot that the check may overwrite. Because it is Optional, a
        /// caller may omit it.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool Valid([In] int lRuleNumber, [In, Out, Optional] ref int lInvalidField);
    }

    [ComImport, Guid("82CBCB06-99DE-4FAE-AF65-60DC966CBD71"), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    public interface IBBAction
    {
        /// <summary>
        /// The session context goes by reference as an interface pointer, so after the call the
        /// caller's variable may point to a different object.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Init([In, Out, MarshalAs(UnmanagedType.Interface)] ref IBBSessionContext oSessionContext);
        /// <summary>
        /// When bReadOnly is left out it defaults to false.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Load([In] int lID, [In, Optional, DefaultParameterValue(false)] bool bReadOnly);
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Save();
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Delete();
        [MethodImpl(MethodImplOptions.InternalCall)]
        void CloseDown();
        /// <summary>
        /// CanBeDeleted and CanBeSaved return their verdict as a bool. They can also pass back a
        /// bbCantSaveReasons code and a BSTR message through the optional ref parameters.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool CanBeDeleted([In, Out, Optional] ref bbCantSaveReasons lDeniedReason, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool CanBeSaved([In, Out, Optional] ref bbCantSaveReasons lDeniedReason, [In, Out, Optional, MarshalAs(UnmanagedType.BStr)] ref string sDeniedMsg);
        bool ReadOnlyMode { [MethodImpl(MethodImplOptions.InternalCall)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In] set; }
        /// <summary>
        /// IndexerName exposes this indexer under the name Fields outside C#. It is keyed by an
        /// EACTIONSFields member, and its values travel as VARIANTs because UnmanagedType.Struct on
        /// object means VARIANT.
        /// </summary>
        [IndexerName("Fields")]
        object this[[In] EACTIONSFields cmp] { [MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.Struct)] get; [MethodImpl(MethodImplOptions.InternalCall)] [param: In, MarshalAs(UnmanagedType.Struct)] set; }
    }

    /// <summary>
    /// This interface and the other empty ones below carry only their IID. Casting a COM object to
    /// one of them makes the runtime query for that Guid, and the cast throws InvalidCastException
    /// if the object does not support it.
    /// </summary>
    [ComImport, Guid("4E01E249-4B59-4630-B49F-0F13E4E00DC3"), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    public interface IBBUIConfirmed
    {
    }

    [ComImport, Guid("22131D5E-5681-4D4D-9FD2-47D3236033CA"), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    public interface IBBWeakObj
    {
    }

    [ComImport, Guid("CA07C017-51CB-403D-BEC9-BF9EDA2CA025"), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    public interface IBBImportBrowseField
    {
    }

    [ComImport, Guid("FF8684DE-2C07-4833-BF5B-77E51F7CF81D"), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    public interface IBBVBAObject
    {
    }

    [ComImport, Guid("B5B7B176-58E2-41E8-9A00-D49D8F2EDE3F"), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    public interface IBBVBAObject2
    {
    }

    [ComImport, Guid("0E1E4E55-4E62-4818-BBE0-FD5A7A451429"), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    public interface IBBMetaFieldEx1
    {
    }

    [ComImport, Guid("F119849E-FDDF-4C19-AAB0-EB3A05EFD1A3"), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    public interface IBBSpecificListener
    {
    }

    [ComImport, Guid("D89AFE11-493F-40D1-8EB0-64C56177FE5A"), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    public interface IBBTableEntryField
    {
    }

    [ComImport, Guid("9664BADE-869D-4F6C-8B4D-11A78468DC47"), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    public interface IBBUIDispatcher
    {
    }

    [ComImport, Guid("28D3FA5F-0DF9-4234-BF62-5CD1E4741045"), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    public interface IBBUnitCosts
    {
    }

    [ComImport, Guid("EAD2B762-3C30-4B39-AB03-2796CA059FFB"), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    public interface IBBUpdateProcess
    {
    }

    [ComImport, Guid("3AF1CD53-FB2E-4DCE-93E2-05E9E5647734"), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    public interface IBBWebReportInfo
    {
    }

    /// <summary>
    /// Changing any Guid here changes the IID that casts request, so each one has to match the
    /// interface the COM server implements.
    /// </summary>
    [ComImport, Guid("3454D767-AC4F-4BF6-BCC6-C6CF1B580A3B"), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    public interface IBBFastObjectExtensions
    {
    }

    /// <summary>
    /// The Windows IObjectSafety interface as the type library imports it; the Guid is its documented IID.
    /// </summary>
    [ComImport, Guid("CB5BDC81-93C1-11CF-8F20-00805F2CD064"), InterfaceType(ComInterfaceType.InterfaceIsIUnknown)]
    public interface IObjectSafety
    {
    }
}
