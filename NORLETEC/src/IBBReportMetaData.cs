namespace NORLETEC {
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// Most members select a property by ParameterOffSet and ParameterID, with an optional ValueSet
    /// string that defaults to "1".
    /// </summary>
    [ComImport, TypeLibType(0x10C0), Guid("DDBF00F1-E3E1-11D3-9068-00C04F44F100")]
    public interface IBBReportMetaData
    {
        /// <summary>
        /// Retrieves a given meta data object contained within the report meta data.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60020001)]
        [return: MarshalAs(UnmanagedType.Interface)]
        IBBPropertyMetaData PropertyMetaData([In] Ebbrep_ParameterTypeOffSets ParameterOffSet, [In] int ParameterID, [In, MarshalAs(UnmanagedType.BStr)] string ValueSet = "1", [In] int ValueNumber = 1);
        
        /// <summary>
        /// Retrieves a given data object contained within the report meta data.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6002000B)] [return: MarshalAs(UnmanagedType.Interface)]
        IBBDataObject PropertyDataObject([In, Optional] Ebbrep_ParameterTypeOffSets ParameterOffSet, [In, Optional] int ParameterID, [In, Optional, DefaultParameterValue(1)] int ValueNumber, [In, Optional, DefaultParameterValue("1"), MarshalAs(UnmanagedType.BStr)] string ValueSet, [In, Optional, MarshalAs(UnmanagedType.BStr)] string Key);
        
        /// <summary>
        /// Removes all property values of the ValueSet property for any given ParameterOffSet and ParameterID.
        /// </summary>
        [DispId(0x6002000C), MethodImpl(MethodImplOptions.InternalCall)]
        void RemovePropertyValues([In] Ebbrep_ParameterTypeOffSets ParameterOffSet, [In] int ParameterID, [In, MarshalAs(UnmanagedType.BStr)] string ValueSet = "1");
        
        /// <summary>
        /// Returns a data object that provides access to the report's parameter names.
        /// </summary>
        [DispId(0x68010009)]
        IBBDataObject ReportParameterNames
        {
            // Read-only; returns the data object as an interface pointer.
            [DispId(0x68010009), MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }
        
        /// <summary>
        /// Returns the total number of active values found within ValueSet for a given 
        /// PropertyID.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60020002)]
        int NumValuesInProperty([In] Ebbrep_ParameterTypeOffSets ParameterOffSet, [In] int ParameterID, [In, MarshalAs(UnmanagedType.BStr)] string ValueSet = "1");
        
        /// <summary>
        /// Gets the collection crystal options.
        /// </summary>
        [DispId(0x68010007)]
        IBBCrystalReportOptions CrystalOptions
        {
            // Read-only; returns the crystal options as an interface pointer.
            [return: MarshalAs(UnmanagedType.Interface)]
            [DispId(0x68010007), MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }

        /// <summary>
        /// Returns the key names within the report meta data.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60020003)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object PropertyKeys([In] Ebbrep_ParameterTypeOffSets ParameterOffSet, [In] int ParameterID, [In, MarshalAs(UnmanagedType.BStr)] string ValueSet = "1");
        
        /// <summary>
        /// Returned as a System.Array from a COM SAFEARRAY; its element type and bounds come from
        /// the engine.
        /// </summary>
        [DispId(0x68010003)]
        Array SearchTypes
        {
            [DispId(0x68010003), MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// Read-only; reports the default search type for output queries.
        /// </summary>
        [DispId(0x68010002)]
        bbSearchTypes DefaultOutputQueryType
        {
            [DispId(0x68010002), MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// Returns a sorted collection from the report meta data for a given PropertyID.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60020004)] [return: MarshalAs(UnmanagedType.Interface)]
        IBBSortedCollection PropertyValues([In] Ebbrep_ParameterTypeOffSets ParameterOffSet, [In] int ParameterID, [In, MarshalAs(UnmanagedType.BStr)] string ValueSet = "1");
        
        /// <summary>
        /// Exhausts the current criteria into a string array.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x6002000E)]
        void CriteriaString([In] int CriteriaID, [In, Out] ref Array CriteriaString, [In, Out] ref int Sequence, [In, Optional, DefaultParameterValue(false), Out] ref bool AllowBlankRow);

        /// <summary>
        /// Read-only indexer exposed as WebReportInfo; it is keyed by a report handle int.
        /// </summary>
        [IndexerName("WebReportInfo")]
        [DispId(0x68010012)]
        IBBWebReportInfo this[[In] int ReportHandle] { [DispId(0x68010012), MethodImpl(MethodImplOptions.InternalCall)] [return: MarshalAs(UnmanagedType.Interface)] get; }

        /// <summary>
        /// Returns the total number of properties found within ParameterOffSet.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68010013)]
        int get_PropertyCount([In] Ebbrep_ParameterTypeOffSets ParameterOffSet);
        
        /// <summary>
        /// The flag defaults to false, so output-query join fields are returned only when it is
        /// passed as true.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68010014)] [return: MarshalAs(UnmanagedType.BStr)]
        string get_QueryJoinField([In] bbSearchTypes SearchType, [In] bool QueryIsOutputQuery = false);
        
        /// <summary>
        /// Removes a single value from ValueSet.
        /// </summary>
        [DispId(0x60020005), MethodImpl(MethodImplOptions.InternalCall)]
        void RemovePropertyValue([In, Optional, MarshalAs(UnmanagedType.BStr)] string Key, [In, Optional] Ebbrep_ParameterTypeOffSets ParameterOffSet, [In, Optional] int ParameterID, [In, Optional, DefaultParameterValue(1)] int ValueNum, [In, Optional, DefaultParameterValue("1"), MarshalAs(UnmanagedType.BStr)] string ValueSet);
        
        /// <summary>
        /// Returns a Boolean value indicating if the given property is supported within ValueSet. 
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60020008)]
        bool PropertySupported([In] Ebbrep_ParameterTypeOffSets ParameterOffSet, [In] int PropertyID, [In, MarshalAs(UnmanagedType.BStr)] string ValueSet = "1", [In] bool ConsiderObjectState = true, [In] bool ConsiderSystem = true);
        
        /// <summary>
        /// Returns the total number of values supported for a given PropertyID.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x60020009)]
        int NumValuesSupportedForProperty([In] Ebbrep_ParameterTypeOffSets ParameterOffSet, [In] int PropertyID, [In, MarshalAs(UnmanagedType.BStr)] string ValueSet = "1");
    }
}
