/*
 * Declares a COM-imported interface for reading and writing a chart marker's style and size. None
 * of its accessors has a managed body, so the runtime forwards every get and set to the underlying
 * COM object.
 */
namespace OWC10
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    [ComImport, TypeLibType((short) 0x10c0), Guid("F5B39ABC-1480-11D3-8549-00C04FAC67D7")]
    public interface ChMarker
    {
        [DispId(0x60030000)]
        OWC10.ChartMarkerStyleEnum Style { [DispId(0x60030000), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030000)] [param: In] set; }
        [DispId(0x60030002)]
        int Size { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030002)] get; [DispId(0x60030002), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [param: In] set; }
    }
}
