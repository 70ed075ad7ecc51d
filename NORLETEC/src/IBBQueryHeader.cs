/*
 * Declares a COM interface that holds three header values of a query: a queue flag, a macro name
 * and an integer ID. Each value can be read and written.
 */
namespace NORLETEC
{
    using System;
    using System.Runtime.InteropServices;
    using System.Runtime.CompilerServices;

    [Guid("21F148E4-1367-4E30-8DCD-405339721F9C"), TypeLibType(0x10C0), ComImport]
    public interface IBBQueryHeader
    {
        [DispId(0x6803002E)]
        bool FromQueue
        {
            [DispId(0x6803002E), MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [DispId(0x6803002E), MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            set;
        }
        /// <summary>
        /// MacroName is declared as separate get_ and set_ methods, not as a C# property, because
        /// the setter takes its string by ref. Both methods share DispId 0x6803002F, so COM treats
        /// them as the get and put of one property.
        /// </summary>
        [DispId(0x6803002F), MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_MacroName();
        [DispId(0x6803002F), MethodImpl(MethodImplOptions.InternalCall)]
        void set_MacroName([In, MarshalAs(UnmanagedType.BStr)] ref string __MIDL_1003);
        [DispId(0x68030030)]
        int QueryID
        {
            [DispId(0x68030030), MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [DispId(0x68030030), MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            set;
        }
    }
}
