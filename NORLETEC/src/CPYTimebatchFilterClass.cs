/*
 * Lets managed code use a native COM class through a runtime-callable wrapper. ComImport together
 * with the Guid lets the runtime create the native object. Each extern member marked InternalCall
 * has no managed body; the runtime forwards the call to that object. The class implements three
 * interfaces, so one native object is reached both through its filter-properties members and
 * through the IBBDataFilter members. No managed state is kept here, because all state lives in the
 * COM object.
 */
namespace NORLETEC
{
  using System;

  /// <summary>
  /// The Guid identifies the native class to create. ClassInterfaceType.None means no class
  /// interface is generated, so callers work through the implemented interfaces.
  /// </summary>
  [System.Runtime.InteropServices.Guid("F41F66CE-5509-4979-B22B-A1F3AC94F408")]
  [System.Runtime.InteropServices.ClassInterfaceAttribute(System.Runtime.InteropServices.ClassInterfaceType.None)]
  [System.Runtime.InteropServices.ComImportAttribute()]
  public class CPYTimebatchFilterClass : NORLETEC._CPYTimebatchFilter, NORLETEC.CPYTimebatchFilter, NORLETEC.IBBDataFilter
  {
    /// <summary>
    /// Hidden from type-library browsers. PreserveSig keeps the native signature as declared, so
    /// the runtime does not turn a failing HRESULT into an exception for these three calls.
    /// </summary>
    [System.Runtime.InteropServices.DispIdAttribute(1610743808)]
    [System.Runtime.InteropServices.TypeLibFuncAttribute(System.Runtime.InteropServices.TypeLibFuncFlags.FHidden)]
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    public virtual extern void Missing7();
    
    [System.Runtime.InteropServices.TypeLibFuncAttribute(System.Runtime.InteropServices.TypeLibFuncFlags.FHidden)]
    [System.Runtime.InteropServices.DispIdAttribute(1610743809)]
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    public virtual extern void Missing8();
    
    [System.Runtime.InteropServices.TypeLibFuncAttribute(System.Runtime.InteropServices.TypeLibFuncFlags.FHidden)]
    [System.Runtime.InteropServices.DispIdAttribute(1610743810)]
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.PreserveSig | System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    public virtual extern void Missing9();
    
    [System.Runtime.InteropServices.DispIdAttribute(1610809356)]
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    public virtual extern void Clear();
    
    /// <summary>
    /// Reads the property chosen by the enum constant. The value comes back as a VARIANT
    /// (UnmanagedType.Struct) boxed into object, so callers must cast it to that property's type.
    /// </summary>
    [System.Runtime.InteropServices.DispIdAttribute(1745027075)]
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)]
    public virtual extern object get_FilterProperties([System.Runtime.InteropServices.InAttribute()] NORLETEC.EPY7TIMEBATCHSFilterProperties lFieldConstant);
    
    /// <summary>
    /// Shares the getter's DispId, so in dispatch terms get and set form one indexed property. The
    /// value is marshaled back out as a VARIANT.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    [System.Runtime.InteropServices.DispIdAttribute(1745027075)]
    public virtual extern void set_FilterProperties([System.Runtime.InteropServices.InAttribute()] NORLETEC.EPY7TIMEBATCHSFilterProperties lFieldConstant, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] object __MIDL_4737);
    
    /// <summary>
    /// Explicit implementation, reachable only through an IBBDataFilter reference. It is separate
    /// from the public Clear above, which has its own DispId.
    /// </summary>
    [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
    extern void NORLETEC.IBBDataFilter.Clear();
    
    extern NORLETEC.bbSortOrders NORLETEC.IBBDataFilter.SortOrder
    {
      [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
      get;
      [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
      [param: System.Runtime.InteropServices.InAttribute()]
      set;
    }
    
    /// <summary>
    /// Only a getter is declared, so the property is read-only through this interface. The returned
    /// BSTR is converted to a managed string.
    /// </summary>
    extern string NORLETEC.IBBDataFilter.WhereClause
    {
      [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
      [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
      get;
    }
  }
}
