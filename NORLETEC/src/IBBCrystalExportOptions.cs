/*
 * Declares the managed view of a COM interface holding report export settings: output file name,
 * export type and format, text delimiters and number and date formatting, mail recipients and
 * message, an ODBC target, and a password. Nearly every property has a getter and a setter, each
 * forwarded to the COM object by its DispId, with strings marshaled as BSTR in both directions.
 * Two read-only members report whether the required parameters were supplied and name a missing
 * one. Callers can therefore set the options first and then read the check, all on the same COM
 * object.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    /// <summary>
    /// The Guid is the interface ID used when the runtime queries the COM object, and declaration
    /// order fixes the vtable slots. Getters and setters each take a slot, so reordering or
    /// inserting members breaks calls.
    /// </summary>
    [TypeLibType(4304)]
    [ComImport]
    [Guid("2E011D87-0F57-4245-8D82-2D9E922CD3F0")]
    public interface IBBCrystalExportOptions
    {
        /// <summary>
        /// Getter and setter share one DispId, as COM property get and put do; the dispatch call
        /// picks the accessor.
        /// </summary>
        [DispId(1745027094)]
        string ExportFileName
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.BStr)]
            [DispId(1745027094)]
            get;
            // The managed string is copied into a freshly allocated BSTR for the call, and the
            // runtime frees that copy afterwards.
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027094)]
            [param: In]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }

        /// <summary>
        /// Enum values are marshaled as their underlying integer, so the managed enum must keep the
        /// same numeric values as the COM side.
        /// </summary>
        [DispId(1745027093)]
        CrystalExportType ExportType
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027093)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027093)]
            [param: In]
            set;
        }

        /// <summary>
        /// Same enum marshaling as ExportType: only the integer crosses the boundary, so a value
        /// not defined in CrystalExportFormat is still passed unchanged.
        /// </summary>
        [DispId(1745027092)]
        CrystalExportFormat ExportFormat
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027092)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027092)]
            [param: In]
            set;
        }

        /// <summary>
        /// Read-only; the result is computed by the COM object from what has been set, so read it
        /// after assigning the options rather than before.
        /// </summary>
        [DispId(1745027091)]
        bool ValidParametersSupplied
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027091)]
            get;
        }

        /// <summary>
        /// Read-only companion to ValidParametersSupplied, returned as a newly created managed
        /// string from the COM object's BSTR on every read.
        /// </summary>
        [DispId(1745027089)]
        string MissingParameter
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.BStr)]
            [DispId(1745027089)]
            get;
        }

        /// <summary>
        /// A plain int with no marshaling attribute, passed as a 32-bit value; the interface
        /// declares no range.
        /// </summary>
        [DispId(1745027088)]
        int PaginatedTextLinesPerPage
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027088)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027088)]
            [param: In]
            set;
        }

        /// <summary>
        /// The bool is marshaled with the default COM interface rule, as a VARIANT_BOOL, where true
        /// crosses the boundary as -1 and false as 0.
        /// </summary>
        [DispId(1745027087)]
        bool UseNumberFormat
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027087)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027087)]
            [param: In]
            set;
        }

        /// <summary>
        /// Marshaled the same way as UseNumberFormat; the lowercase name is part of the managed
        /// contract, while late-bound callers reach it by DispId.
        /// </summary>
        [DispId(1745027086)]
        bool useDateFormat
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027086)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027086)]
            [param: In]
            set;
        }

        /// <summary>
        /// StringDelimiter and FieldDelimiter are separate BSTR properties, so setting one never
        /// changes the other.
        /// </summary>
        [DispId(1745027085)]
        string StringDelimiter
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.BStr)]
            [DispId(1745027085)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027085)]
            [param: In]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }

        [DispId(1745027084)]
        string FieldDelimiter
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.BStr)]
            [DispId(1745027084)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027084)]
            [param: In]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }

        /// <summary>
        /// Each assignment makes one call to the COM object, and each read returns a new string
        /// rather than a cached one.
        /// </summary>
        [DispId(1745027083)]
        string ExchangeProfile
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.BStr)]
            [DispId(1745027083)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027083)]
            [param: In]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }

        [DispId(1745027082)]
        string ExchangeFolder
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.BStr)]
            [DispId(1745027082)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027082)]
            [param: In]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }

        /// <summary>
        /// Stored on the COM object like the other string options; the getter returns the value as
        /// a managed string.
        /// </summary>
        [DispId(1745027081)]
        string Password
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.BStr)]
            [DispId(1745027081)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027081)]
            [param: In]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }

        /// <summary>
        /// Declared as a plain int, not an enum, so any 32-bit value can be assigned; valid values
        /// are not defined in this interface.
        /// </summary>
        [DispId(1745027080)]
        int htmlType
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027080)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027080)]
            [param: In]
            set;
        }

        /// <summary>
        /// MapiToList, MapiCCList, MapiSubject and MapiMessage are independent BSTR properties,
        /// each read and written through its own DispId.
        /// </summary>
        [DispId(1745027079)]
        string MapiToList
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.BStr)]
            [DispId(1745027079)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027079)]
            [param: In]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }

        [DispId(1745027078)]
        string MapiCCList
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.BStr)]
            [DispId(1745027078)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027078)]
            [param: In]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }

        [DispId(1745027077)]
        string MapiSubject
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.BStr)]
            [DispId(1745027077)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027077)]
            [param: In]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }

        [DispId(1745027076)]
        string MapiMessage
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.BStr)]
            [DispId(1745027076)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027076)]
            [param: In]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }

        /// <summary>
        /// ODBCDataSource, ODBCUserID and ODBCExportTableName are separate BSTR properties with no
        /// validation declared on the managed side.
        /// </summary>
        [DispId(1745027075)]
        string ODBCDataSource
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.BStr)]
            [DispId(1745027075)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027075)]
            [param: In]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }

        [DispId(1745027074)]
        string ODBCUserID
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.BStr)]
            [DispId(1745027074)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027074)]
            [param: In]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }

        /// <summary>
        /// The last declared member, so the final two vtable slots belong to its getter and setter;
        /// new members must go after it.
        /// </summary>
        [DispId(1745027073)]
        string ODBCExportTableName
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.BStr)]
            [DispId(1745027073)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [DispId(1745027073)]
            [param: In]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }
    }
}
