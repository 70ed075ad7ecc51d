namespace NORLETEC {
    using System;
    using System.Reflection;
    using System.Runtime.CompilerServices;
    using System.Collections;
    using System.Runtime.InteropServices;

	/// <summary>
	/// DefaultMember is Init (DispId 0), so a late-bound call on the collection object with no
	/// member name goes to Init, not Item.
	/// </summary>
	[ComImport, TypeLibType(0x10C0), Guid("1AEB1864-D5CA-11D3-90BA-00C04F37AA48"), DefaultMember("Init")]
    public interface IBBReportInstances : IEnumerable
    {
        /// <summary>
        /// Gets the ReportTypeID.
        /// </summary>
        [DispId(0x68010000)]
        Ebbrep_ReportTypes ReportTypeID
        {
            // Read-only; the value comes from the ReportTypesID passed to Init.
            [DispId(0x68010000), MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// Gets an item by its key or index.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60020001)] [return: MarshalAs(UnmanagedType.Interface)]
        IBBReportInstance Item([In, MarshalAs(UnmanagedType.Struct)] object Key);
        
        /// <summary>
        /// The Count function returns the current count of all objects in the collection.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60020002)]
        int Count();

        /// <summary>
        /// The Init function initializes the BBReportInstances collection using the stipulated ReportType.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0)]
        void Init([In, Out, MarshalAs(UnmanagedType.Interface)] ref IBBSessionContext oSessionContext,  [In] Ebbrep_ReportTypes ReportTypesID, [In] bool QueMode = false, [In] bool ShowOnlyMyReports = false);

        /// <summary>
        /// Read/write; Init also takes a ShowOnlyMyReports argument, so the value may be set there
        /// or here.
        /// </summary>
        [DispId(0x68010001)]
        bool ShowOnlyMyReports
        {
            // The getter keeps the property DispId so late-bound access resolves.
            [DispId(0x68010001), MethodImpl(MethodImplOptions.InternalCall)]
            get;

            // The setter keeps the property DispId so late-bound access resolves.
            [DispId(0x68010001), MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            set;
        }
        
        /// <summary>
        /// DispId -4 is the standard DISPID_NEWENUM. The custom marshaler wraps the COM
        /// IEnumVARIANT as a .NET IEnumerator, so foreach works on the collection.
        /// </summary>
        [TypeLibFunc(0x40), DispId(-4), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=2.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        System.Collections.IEnumerator GetEnumerator();
    }
}
