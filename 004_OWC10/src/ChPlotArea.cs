/*
 * Exposes a chart plot area to managed code as a COM-imported interface. Read-only accessors
 * return its border, interior, back wall, side wall, floor and owning chart as further interop
 * interfaces, four integer properties get and set its edges, and methods that take no arguments
 * flip, rotate or select it. No member has a managed body, so the runtime marshals each call to
 * the COM object, and the DispId on each member is the id used when the object is reached by late
 * binding through IDispatch.
 */
namespace OWC10
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// The Guid is the interface id passed to QueryInterface when a runtime-callable wrapper is
    /// cast to this interface, so the cast throws InvalidCastException if the COM object does not
    /// support it.
    /// </summary>
    [ComImport, TypeLibType((short) 0x10c0), Guid("F5B39ABA-1480-11D3-8549-00C04FAC67D7")]
    public interface ChPlotArea
    {
        /// <summary>
        /// MarshalAs Interface makes the returned COM pointer come back wrapped as a ChBorder
        /// runtime-callable wrapper, not as a raw pointer.
        /// </summary>
        [DispId(0x138c)]
        OWC10.ChBorder Border { [DispId(0x138c), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [return: MarshalAs(UnmanagedType.Interface)] get; }
        [DispId(0x138f)]
        OWC10.ChInterior Interior { [DispId(0x138f), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [return: MarshalAs(UnmanagedType.Interface)] get; }
        [DispId(0x1451)]
        OWC10.ChChart Parent { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x1451)] [return: MarshalAs(UnmanagedType.Interface)] get; }
        /// <summary>
        /// The flip, rotate and select methods return nothing, so a failure HRESULT from the COM
        /// object surfaces as an exception thrown from the call.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030003)]
        void FlipHorizontal();
        [DispId(0x60030004), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void FlipVertical();
        [DispId(0x60030005), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void RotateClockwise();
        [DispId(0x60030006), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void RotateCounterClockwise();
        [DispId(0x13ac), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void Select();
        /// <summary>
        /// Getter and setter share one DispId because IDispatch tells a property read from a write
        /// by its invoke flags.
        /// </summary>
        [DispId(0x60030008)]
        int Top { [DispId(0x60030008), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030008)] [param: In] set; }
        [DispId(0x6003000a)]
        int Left { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003000a)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003000a)] [param: In] set; }
        [DispId(0x6003000c)]
        int Bottom { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003000c)] get; [DispId(0x6003000c), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [param: In] set; }
        [DispId(0x6003000e)]
        int Right { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003000e)] get; [DispId(0x6003000e), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [param: In] set; }
        [DispId(0x60030010)]
        OWC10.ChSurface BackWall { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030010)] [return: MarshalAs(UnmanagedType.Interface)] get; }
        [DispId(0x60030011)]
        OWC10.ChSurface SideWall { [DispId(0x60030011), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [return: MarshalAs(UnmanagedType.Interface)] get; }
        [DispId(0x60030012)]
        OWC10.ChSurface Floor { [DispId(0x60030012), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [return: MarshalAs(UnmanagedType.Interface)] get; }
        [DispId(0x60030013)]
        OWC10.ChartSelectionsEnum ObjectType { [DispId(0x60030013), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get; }
    }
}
