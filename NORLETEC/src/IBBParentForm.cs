/*
 * Declares a COM interface with a boolean action call, a keyed property and a save call.
 * ParentProperty is one indexed COM property, split into a SpecialName setter and getter that
 * share a DispId, because C# cannot declare an indexed property on an interface. Declaration order
 * fixes the vtable slots of this dual interface, so members must not be reordered.
 */
using System;
using System.Runtime.InteropServices;
using System.Runtime.CompilerServices;

namespace NORLETEC
{
    [ComImport()]
    [Guid("C542E502-59BD-4911-9957-8AC2ED3AB8E4")]
    [TypeLibType((short)4304)]
    public interface IBBParentForm
    {
        [DispId(1745027073)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool ChildAction(
            [In] eChildActions eAction,
            [In] bbMetaObjects lMetaConstID,
            [In] int lRecordID,
            [In, MarshalAs(UnmanagedType.Interface)] IBBMoveServer oMoveServer);

        /// <summary>
        /// The value is passed by reference as a VARIANT, so the callee can read it and also
        /// replace it. Callers should check it again after setting.
        /// </summary>
        [DispId(1745027074)]
        [SpecialName]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void set_ParentProperty([In] eParentFormProperties lPropertyType,
            [In, Out, MarshalAs(UnmanagedType.Struct)] ref object __MIDL_0921);

        [DispId(1745027074)]
        [SpecialName]
        [return: MarshalAs(UnmanagedType.Struct)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        object get_ParentProperty([In] eParentFormProperties lPropertyType);

        [DispId(1610809349)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        bool SaveParentObject();
    }
}
