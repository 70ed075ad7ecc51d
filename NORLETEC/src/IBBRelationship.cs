/*
 * Declares a COM interface for reading and writing values keyed by an ERELATIONSHIPSFields
 * constant in two forms: an int-typed indexer and a VARIANT-typed Fields accessor pair. The two
 * forms use different DispIds, so they are separate dispatch members, even though both take the
 * same key type.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("C2601180-92A2-493B-808F-3A0E199AEA2E")]
    [TypeLibType(4288)]
    [ComImport]
    public interface IBBRelationship
    {
        /// <summary>
        /// IndexerName makes this indexer appear as StaticEntryField in metadata. C# callers still
        /// use bracket syntax, as in rel[field].
        /// </summary>
        [DispId(1745027077)]
        [IndexerName("StaticEntryField")]
        int this[[In] ERELATIONSHIPSFields lFieldConstant]
        {
            [DispId(1745027077)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [DispId(1745027077)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            set;
        }

        /// <summary>
        /// SpecialName marks get_Fields and set_Fields as accessors of a parameterized property,
        /// which C# cannot declare, so callers invoke them as plain methods. Both share one DispId
        /// as its get and put halves. The value travels as a VARIANT.
        /// </summary>
        [DispId(1745027072)]
        [SpecialName]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object get_Fields([In] ERELATIONSHIPSFields lFieldConstant);

        [SpecialName]
        [DispId(1745027072)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void set_Fields([In] ERELATIONSHIPSFields lFieldConstant, [In] [MarshalAs(UnmanagedType.Struct)] object __MIDL_1167);
    }
}
