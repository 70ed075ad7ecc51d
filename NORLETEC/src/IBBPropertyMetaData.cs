/*
 * Declares the COM interface that describes one property's stored fields. It gives the property's
 * name and attributes, how many value fields it has and which one is the value field. For each
 * field, named by an EREPORTPARAMETERVALUES7Fields value, it also reports the format, default,
 * maximum length, table number, name, numeric limits, and whether the field is required or a value
 * field. Every per-field query takes that same enum argument.
 */
namespace NORLETEC
{
    using NORLETEC;
    using System;
    using System.Runtime.InteropServices;
    using System.Runtime.InteropServices.ComTypes;
    using System.Runtime.CompilerServices;

    [Guid("DDBF00F4-E3E1-11D3-9068-00C04F44F100"), TypeLibType(0x10C0), ComImport]
    public interface IBBPropertyMetaData
    {
        /// <summary>
        /// The format descriptor is the only per-field query exposed as a C# indexer,
        /// metaData[field]. The others are get_ methods because a C# type allows indexers under
        /// only one name.
        /// </summary>
        [DispId(0x68030006), IndexerName("FieldFormatDescriptor")]
        EFormatDescriptors this[[In] EREPORTPARAMETERVALUES7Fields Field]
        {
            [DispId(0x68030006), MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }
        /// <summary>
        /// UnmanagedType.Struct on an object return marshals a COM VARIANT. The default therefore
        /// arrives boxed, or as null for an empty VARIANT, and callers must test its runtime type.
        /// </summary>
        [DispId(0x68030005), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object get_FieldDefaultValue([In] EREPORTPARAMETERVALUES7Fields Field);
        [DispId(0x68030004), MethodImpl(MethodImplOptions.InternalCall)]
        int get_FieldMaxLength([In] EREPORTPARAMETERVALUES7Fields Field);
        [DispId(0x68030003), MethodImpl(MethodImplOptions.InternalCall)]
        int get_FieldTableNumber([In] EREPORTPARAMETERVALUES7Fields Field);
        [DispId(0x68030002)]
        EREPORTPARAMETERVALUES7Fields ValueField
        {
            [DispId(0x68030002), MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }
        [DispId(0x68030001)]
        string PropertyName
        {
            [DispId(0x68030001), MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }
        [DispId(0x68030000)]
        int PropertyAttributes
        {
            [DispId(0x68030000), MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }
        [DispId(0x68030008)]
        int NumberofValueFields
        {
            [DispId(0x68030008), MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }
        [DispId(0x68030007), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_ValueFieldName([In] EREPORTPARAMETERVALUES7Fields Field);
        [DispId(0x68030009), MethodImpl(MethodImplOptions.InternalCall)]
        bool get_FieldIsValueField([In] EREPORTPARAMETERVALUES7Fields Field);
        [DispId(0x68030010), MethodImpl(MethodImplOptions.InternalCall)]
        bool get_FieldIsRequired([In] EREPORTPARAMETERVALUES7Fields Field);
        /// <summary>
        /// Both numeric limits are Int32 values, so a limit outside that range cannot be expressed
        /// through this interface.
        /// </summary>
        [DispId(0x68030011), MethodImpl(MethodImplOptions.InternalCall)]
        int get_FieldMaxNumericValue([In] EREPORTPARAMETERVALUES7Fields Field);
        [DispId(0x68030012), MethodImpl(MethodImplOptions.InternalCall)]
        int get_FieldMinNumericValue([In] EREPORTPARAMETERVALUES7Fields Field);
    }
}
