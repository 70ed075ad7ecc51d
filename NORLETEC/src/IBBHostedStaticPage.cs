/*
 * Declares a dual COM interface for a page that is initialised with an MSHTML document and an
 * IBBHostedApp, both passed by reference. It also accepts Resize, NewPage and NewExternalPage
 * calls and has a write-only DoGradient flag.
 */
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace NORLETEC;

[ComImport]
[TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
[Guid("659ADB5C-33CA-11D3-9062-00C04F75D3B8")]
public interface IBBHostedStaticPage
{
    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1610809345)]
    void Init([In, Out, MarshalAs(UnmanagedType.Interface)] ref mshtml.DispHTMLDocument oDoc, [In, Out, MarshalAs(UnmanagedType.Interface)] ref IBBHostedApp oApp);

    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1610809346)]
    void CloseDown();

    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1610809347)]
    void Resize();

    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1610809348)]
    void NewPage([In, Out, MarshalAs(UnmanagedType.Interface)] ref IBBHostedDoc oDoc);

    [MethodImpl(MethodImplOptions.InternalCall)]
    [DispId(1610809349)]
    void NewExternalPage([In, MarshalAs(UnmanagedType.BStr)] string sTitle);

    /// <summary>
    /// DoGradient has only a setter, so callers can assign it but cannot read its value back
    /// through this interface.
    /// </summary>
    [DispId(1745027072)]
    bool DoGradient
    {
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1745027072)]
        [param: In]
        set;
    }
}
