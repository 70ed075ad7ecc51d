/*
 * Declares COM interfaces that managed code calls on external objects through runtime-callable
 * wrappers: progress callbacks, a progress client, query settings, a process helper, a product
 * record and a product installer. Each member is InternalCall, so the runtime forwards it to the
 * COM object and marshals arguments as the attributes say: BStr strings as BSTR, Struct objects as
 * VARIANT, and Interface parameters as interface pointers. One link between the types here is that
 * IBBProgressClient.StartProcess is handed an IBBProcessCallback. The client can then call
 * ItemProcessed on it, and the ref bCancel lets a value flow back to the client.
 */
namespace NORLETEC
{
    using System;
    using System.Diagnostics;
    using System.Reflection.Emit;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// bCancel is marked In and Out, so any value the implementation writes is copied back to the
    /// caller after ItemProcessed returns. vData is an optional VARIANT that can also travel both
    /// ways.
    /// </summary>
    [ComImport, Guid("E5A4B1D7-D001-11D3-90B5-00C04F37AA48"), TypeLibType((short) 0x10c0)]
    public interface IBBProcessCallback
    {
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60020000)]
        void ItemProcessed(
          [In] int lItemNumber, 
          [In, Out] ref bool bCancel, 
          [In, Optional, Out, MarshalAs(UnmanagedType.Struct)] ref object vData);
    }

    /// <summary>
    /// Repeats ItemProcessed with the same DispId and signature, but it does not inherit
    /// IBBProcessCallback. An object typed only as this interface therefore cannot be passed where
    /// IBBProcessCallback is required, as in StartProcess.
    /// </summary>
    [ComImport, Guid("15105741-1CE5-4DBA-9F6A-C3D88832D783"), TypeLibType((short) 0x10c0)]
    public interface IBBProcessCallbackEx
    {
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60020000)]
        void ItemProcessed(
          [In] int lItemNumber, 
          [In, Out] ref bool bCancel, 
          [In, Optional, Out, MarshalAs(UnmanagedType.Struct)] ref object vData);
        /// <summary>
        /// Follows the same pattern as ItemProcessed: a count in, a two-way cancel flag, and an
        /// optional BSTR that can be returned to the caller.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60020001)]
        void ResetProgress(
          [In] int lItemCount, 
          [In, Out] ref bool bCancel, 
          [In, Optional, Out, MarshalAs(UnmanagedType.BStr)] ref string sItem);
    }

    [ComImport, Guid("57CFB3B5-2E74-4F1C-A261-8B58E3B4353B"), TypeLibType((short) 0x10c0)]
    public interface IBBProcessCreateQuery
    {
        /// <summary>
        /// The last three parameters carry DefaultParameterValue, so C# callers may omit them and
        /// get false, 0 and 1. They must stay after the required parameters.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68020000)]
        void SetQueryFields(
          [In, MarshalAs(UnmanagedType.BStr)] string sQuery_Name, 
          [In, MarshalAs(UnmanagedType.BStr)] string sQuery_Desc, 
          [In] bool bQuery_OthersModify, 
          [In] bool bQuery_OthersRun, 
          [In, Optional, DefaultParameterValue(false)] bool bExeptionQuery, 
          [In, Optional, DefaultParameterValue(0)] int lQueryType, 
          [In, Optional, DefaultParameterValue(1)] int lQueryCategory);
    }

    [ComImport, Guid("47317C72-719A-4910-8B49-9BE1DE96B84A"), TypeLibType((short) 0x10c0)]
    public interface IBBProcessHelper
    {
        /// <summary>
        /// For a ComImport interface, declaration order fixes the vtable slot each member maps to.
        /// Reordering or inserting members here or in any interface below would send calls to the
        /// wrong COM method.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60020000)]
        void Init(
          [In, Out, MarshalAs(UnmanagedType.Interface)] ref IBBSessionContext oSessionContext, 
          [In] int lID);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60020001)]
        void CloseDown();
        /// <summary>
        /// DataObject is exposed as a get_/set_ pair sharing one DispId rather than as a C#
        /// property. The setter takes its argument by ref, which a property setter cannot do.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68020002)]
        [return: MarshalAs(UnmanagedType.Interface)]
        IBBDataObject get_DataObject();
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68020002)]
        void set_DataObject([In, Out, MarshalAs(UnmanagedType.Interface)] ref IBBDataObject __MIDL_1416);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60020003)]
        bool Process([In] bool bPreProcessOnly, [In] ref Ebbrep_ProcessOptions eRepOption);
    }

    [ComImport, Guid("389186ED-EAAC-4888-94E2-18475CF22BF5"), TypeLibType((short) 0x10c0)]
    public interface IBBProduct
    {
        /// <summary>
        /// Returns an int per EPRODUCTSFields constant. Fields below takes the same parameter type,
        /// so it cannot be a second indexer and is declared as get_/set_ methods returning a
        /// VARIANT instead.
        /// </summary>
        [IndexerName("StaticEntryField"), DispId(0x6802004d)]
        int this[[In] EPRODUCTSFields lFieldConstant] { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6802004d)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6802004d)] [param: In] set; }
        /// <summary>
        /// lActiveSystem is an optional ref parameter, so a value the implementation writes to it
        /// reaches the caller.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60020051)]
        void Init([In, Out, MarshalAs(UnmanagedType.Interface)] ref IBBSessionContext oSessionContext, [In, Out, Optional] ref int lActiveSystem);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60020052)]
        void CloseDown();
        /// <summary>
        /// bReadOnly defaults to false when omitted.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60020053)]
        void Load([In] int lID, [In] bool bReadOnly = false);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60020058)]
        void Save();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60020059)]
        void Validate();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6002005a)]
        void Delete();
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x6802004c)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object get_Fields([In] EPRODUCTSFields lFieldConstant);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x6802004c)]
        void set_Fields([In] EPRODUCTSFields lFieldConstant, [In, MarshalAs(UnmanagedType.Struct)] object __MIDL_1352);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68020030)]
        bool get_ReadOnlyMode();
        /// <summary>
        /// The setter takes a ref bool, which keeps ReadOnlyMode as methods rather than a property.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68020030)]
        void set_ReadOnlyMode([In, Out] ref bool __MIDL_1354);
        [DispId(0x68020000)]
        bool CreatedFromLineItem { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68020000)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68020000)] [param: In] set; }
        [DispId(0x6802004f)]
        IBBPriceSchedules PricingSchedules { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6802004f)] [return: MarshalAs(UnmanagedType.Interface)] get; }
        [DispId(0x6802005b)]
        IBBAttributesAPI Attributes { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6802005b)] [return: MarshalAs(UnmanagedType.Interface)] get; }
        [DispId(0x6802005c)]
        IBBDistributions Distribution { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6802005c)] [return: MarshalAs(UnmanagedType.Interface)] get; }
        /// <summary>
        /// The date travels as a BSTR string and the quantity as a double.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6802005d)]
        double GetUnitPriceFromPricingSchedule([In, MarshalAs(UnmanagedType.BStr)] string sDate, [In] double dQuantity);
        [DispId(0x6802005e)]
        bool PriceDependsUponQuantity { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6802005e)] get; }
    }

    /// <summary>
    /// Every field accessor takes the same int constant: the FieldName indexer, get_FieldType,
    /// get_FieldValue and FieldIsDirty. FieldCount returns the count.
    /// </summary>
    [ComImport, Guid("BA5535B6-A8F2-11D4-A710-00C04F5C88E4"), TypeLibType((short) 0x10d0)]
    public interface IBBProductInstaller
    {
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60020006)]
        void CloseDown();
        [IndexerName("FieldName"), DispId(0x68020005)]
        string this[[In] int lFieldConstant] { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68020005)] [return: MarshalAs(UnmanagedType.BStr)] get; }
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68020004)]
        int get_FieldType([In] int lFieldConstant);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68020003)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object get_FieldValue([In] int lFieldConstant);
        /// <summary>
        /// Getter and setter share one DispId. Unlike ReadOnlyMode, the setter takes its bool by
        /// value.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68020002)]
        bool get_FieldIsDirty([In] int lFieldConstant);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68020002)]
        void set_FieldIsDirty([In] int lFieldConstant, [In] bool __MIDL_0417);
        /// <summary>
        /// The argument is marshaled as IDispatch, so any automation object can be passed, not a
        /// specific typed interface.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60020007)]
        void Init([In, Out, MarshalAs(UnmanagedType.IDispatch)] ref object oProdInstaller);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60020008)]
        int FieldCount();
        [DispId(0x68020001)]
        string TableName { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68020001)] [return: MarshalAs(UnmanagedType.BStr)] get; }
        [DispId(0x68020000)]
        string RegistrySection { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68020000)] [return: MarshalAs(UnmanagedType.BStr)] get; }
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60020009)]
        void UpdateRegistryWithInstallInfo();
    }

    [ComImport, Guid("E5A4B1D8-D001-11D3-90B5-00C04F37AA48"), TypeLibType((short) 0x10c0)]
    public interface IBBProgressClient
    {
        /// <summary>
        /// Returns an item count as an int.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60020000)]
        int CalculateNumberofItems();
        /// <summary>
        /// bResumeProcess is In and Out, so the implementation's value is copied back to the
        /// caller.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60020001)]
        void CancelQuery([In, Out] ref bool bResumeProcess);
        /// <summary>
        /// The callback is passed In only, as a typed IBBProcessCallback interface pointer.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60020002)]
        void StartProcess([In, MarshalAs(UnmanagedType.Interface)] IBBProcessCallback oProgressForm);
    }
}
