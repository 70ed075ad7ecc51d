/*
 * Declares the COM interface through which .NET code works with a report instance object.
 * ComImport and InternalCall send every call to the COM object, and each DispId lets late-bound
 * callers reach the same member. Lifecycle members such as Init, Load, Save, Process and CloseDown
 * sit beside keyed parameter accessors that pass values as VARIANTs. Those accessors are keyed by
 * enums or plain ints. The interface is dual by default, so calls go through vtable slots in
 * declaration order, and members must not be reordered, inserted or removed.
 */
namespace NORLETEC {
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// An interface to the BBReportInstance Object.
    /// </summary>
    [ComImport, TypeLibType(0x10C0), Guid("4E94DB34-D5CC-11D3-90BA-00C04F37AA48")]
    public interface IBBReportInstance
    {
        /// <summary>
        /// Closes the report instance.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6002000D)]
        bool CloseDown();
        
        /// <summary>
        /// The indexer is emitted under the name ParametersQuery instead of Item, so the
        /// COM-visible name matches; its get and set share DispId 0x6801000C and are told apart by
        /// the dispatch invoke kind.
        /// </summary>
        [IndexerName("ParametersQuery")]
        [DispId(0x6801000C)]
        object this[[In] Ebbrep_QueryParameters ParameterID]
        {
            // The result comes back as a VARIANT, so callers receive whatever type the object
            // stored, boxed as object, and must cast it.
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6801000C)] [return: MarshalAs(UnmanagedType.Struct)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6801000C)]
            [param: In, MarshalAs(UnmanagedType.Struct)]
            set;
        }
        
        /// <summary>
        /// Gets the parameters formatting object.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x6801000B)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object get_ParametersFormat([In] Ebbrep_FormatParameters ParameterID);
        
        /// <summary>
        /// Sets the parameters formatting object.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x6801000B)]
        void set_ParametersFormat([In] Ebbrep_FormatParameters ParameterID, [MarshalAs(UnmanagedType.Struct), In] object __MIDL_0239);
        
        /// <summary>
        /// Getter and setter form one parameterized property under DispId 0x6801000A; C# cannot
        /// declare a named indexed property, so the pair is spelled as SpecialName methods keyed by
        /// a raw int ID rather than an enum.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x6801000A)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object get_ParametersReportSpecific([In] int ParameterID);

        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x6801000A)]
        void set_ParametersReportSpecific([In] int ParameterID, [MarshalAs(UnmanagedType.Struct), In] object __MIDL_0241);
        
        /// <summary>
        /// Gets the PrintCriteria.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68010009), SpecialName]
        bool get_ParametersPrintCriteria([In] Ebbrep_GenericCriteria CriteriaItem);
        
        /// <summary>
        /// Sets the PrintCriteria.
        /// </summary>
        [DispId(0x68010009), SpecialName, MethodImpl(MethodImplOptions.InternalCall)]
        void set_ParametersPrintCriteria([In] Ebbrep_GenericCriteria CriteriaItem, [In] bool __MIDL_0243);

        /// <summary>
        /// Read-only: only a getter is declared, so the selected process option cannot be changed
        /// through this interface.
        /// </summary>
        [DispId(0x68010007)]
        Ebbrep_ProcessOptions ProcessSelected
        {
            [DispId(0x68010007)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// Points to the report type object.
        /// </summary>
        [DispId(0x68010006)]
        IBBReportType ReportType
        {
            // Returned as a COM interface pointer rather than a VARIANT, so the result is typed as
            // IBBReportType directly.
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68010006)] [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }

        /// <summary>
        /// Both flags default to false, and the C# compiler fills these defaults in at each call
        /// site, so a bare Save() passes false for both.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6002000E)]
        void Save([In] bool OverWriteExistingFile = false, [In] bool ShowSaveDialog = false);
        
        /// <summary>
        /// Prepares a new report instance for use.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6002000F)]
        void Init([In, Out, MarshalAs(UnmanagedType.Interface)] ref IBBSessionContext SessionContext, [In, Optional, Out] ref bool QueMode);
        
        /// <summary>
        /// Opens a saved report instance.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60020010)]
        void Load([In] int ReportParameterID);

        /// <summary>
        /// Deletes the report instance.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60020011)]
        void Delete();

        /// <summary>
        /// ParameterName crosses as a BSTR; the two trailing flags default to false as in Save.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60020012)]
        void SaveAs([In, MarshalAs(UnmanagedType.BStr)] string ParameterName, [In] bool OverWriteExistingFile = false, [In] bool ShowSaveDialog = false);

        /// <summary>
        /// This is a read-only property. Returns True if the report instance has been initialized.
        /// </summary>
        [DispId(0x68010005)]
        bool Initialized
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68010005)]
            get;
        }
        
        /// <summary>
        /// Executes the report.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60020013)]
        int Process([In] Ebbrep_ProcessOptions Action, [In, Optional, DefaultParameterValue(false)] bool ShowModal, [In, Optional, Out, MarshalAs(UnmanagedType.IDispatch)] ref object FormToCenterOn, [In] Ebbrep_WebReportType RunFromWeb = Ebbrep_WebReportType.gartadex_WebReportType_NoWeb);
    
        /// <summary>
        /// Read-write: the options object crosses as an interface pointer in both directions, and
        /// the setter hands that pointer to the report instance.
        /// </summary>
        [DispId(0x68010004)]
        IBBCrystalExportOptions ExportOptions
        {
            [DispId(0x68010004), MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.Interface)]
            get;

            [DispId(0x68010004), MethodImpl(MethodImplOptions.InternalCall)]
            [param: In, MarshalAs(UnmanagedType.Interface)]
            set;
        }

        /// <summary>
        /// In a COM interface a bool is marshaled as VARIANT_BOOL by default, as for the other bool
        /// members here.
        /// </summary>
        [DispId(0x68010003)]
        bool ShowProgressIndicator
        {
            [DispId(0x68010003), MethodImpl(MethodImplOptions.InternalCall)]
            get;

            [DispId(0x68010003), MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            set;
        }
        
        /// <summary>
        /// Gets the ID of the report type for the instance.
        /// </summary>
        [DispId(0x68010002)]
        Ebbrep_ReportTypes ReportTypesID
        {
            [DispId(0x68010002), MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// Typed only as object and marshaled as IDispatch, so the printer can be used only through
        /// late binding or a cast.
        /// </summary>
        [DispId(0x68010001)]
        object Printer
        {
            [DispId(0x68010001), MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.IDispatch)]
            get;
        }
        
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68010000)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object get_Property([In] EREPORTPARAMETERNAMES7Fields PropertyID);
        
        /// <summary>
        /// The value is passed by ref as an In/Out VARIANT, so callers must supply a variable,
        /// which may hold a changed value on return.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68010000)]
        void set_Property([In] EREPORTPARAMETERNAMES7Fields PropertyID, [In, Out, MarshalAs(UnmanagedType.Struct)] ref object __MIDL_0255);
        
        /// <summary>
        /// Returns nothing; a failing HRESULT from the COM object surfaces as an exception, since
        /// the signature does not use PreserveSig.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60020016)]
        void ValidateProperties();

        [DispId(0x68010016)]
        bool Dirty
        {
            [DispId(0x68010016), MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }
        
        [DispId(0x68010017)]
        int System
        {
            [DispId(0x68010017), MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }
    }
}
