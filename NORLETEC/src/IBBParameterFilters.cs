using System;
using System.Runtime.InteropServices;
using System.Runtime.CompilerServices;

namespace NORLETEC
{
    /// <summary>
    /// Exposes report parameter filters; the interface identity is fixed by its GUID.
    /// </summary>
    [ComImport()]
    [Guid("DF01C494-BC62-4135-8E11-EAC8D3B762B2")]
    [TypeLibType((short)4288)]
    public interface IBBParameterFilters
    {
        /// <summary>
        /// Property and getter share one DispId, which is how COM pairs them.
        /// </summary>
        [DispId(1745027073)]
        IBBFilterTypesAPI FilterTypes
        {
            [DispId(1745027073)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }
    }
}
