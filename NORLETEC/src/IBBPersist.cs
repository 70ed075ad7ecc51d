/*
 * Exposes two persistence settings of a COM object: a read/write DeferFieldTriggers flag, and a
 * SecuritySetting property that takes a licence key, an access type and optional option, module
 * and system arguments.
 */
namespace NORLETEC
{
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    [ComImport, TypeLibType(0x12d0), Guid("8D1FB6B8-F4CD-4F8E-9FBF-05C3ECF5F0EF")]
    public interface IBBPersist
    {
        [DispId(0x68030000)]
        bool DeferFieldTriggers { [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030000)] get; [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030000)] [param: In] set; }
        /// <summary>
        /// A named property with arguments cannot be written as a C# property, so SecuritySetting
        /// is split into get_ and set_ methods that share one DispId. In the setter, the trailing
        /// ref bool is the value being assigned.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x68030001), SpecialName]
        void set_SecuritySetting([In, MarshalAs(UnmanagedType.BStr)] string sLicKey, [In] ESecurityAccessType lAccessType, [In, Optional] int lOption, [In, Optional] int lModule, [In, Optional] EEltelixSystems lBBSystem, [In, Out] ref bool __MIDL_1373);
        [MethodImpl(MethodImplOptions.InternalCall), SpecialName, DispId(0x68030001)]
        bool get_SecuritySetting([In, MarshalAs(UnmanagedType.BStr)] string sLicKey, [In] ESecurityAccessType lAccessType, [In, Optional] int lOption, [In, Optional] int lModule, [In, Optional] EEltelixSystems lBBSystem);
    }
}
