/*
 * Describes one end of a segment as a COM-imported interface, with read-only border, interior and
 * line formatting objects, a settable numeric Value and an enum-typed ValueType beside it.
 */
namespace OWC10
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    [ComImport, Guid("186FEDB0-6FB6-11D2-A8FF-00C04FAC6830"), TypeLibType((short) 0x10c0)]
    public interface ChSegmentBoundary
    {
        /// <summary>
        /// Border uses the same DispId as Border on the plot area and point interfaces, so
        /// late-bound callers read it by the same id on each, while Interior here has its own id.
        /// </summary>
        [DispId(0x138c)]
        OWC10.ChBorder Border { [DispId(0x138c), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [return: MarshalAs(UnmanagedType.Interface)] get; }
        [DispId(0x60030001)]
        OWC10.ChInterior Interior { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030001)] [return: MarshalAs(UnmanagedType.Interface)] get; }
        [DispId(0x60030002)]
        OWC10.ChLine Line { [DispId(0x60030002), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [return: MarshalAs(UnmanagedType.Interface)] get; }
        [DispId(0x60030003)]
        double Value { [DispId(0x60030003), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get; [DispId(0x60030003), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [param: In] set; }
        [DispId(0x60030005)]
        OWC10.ChartBoundaryValueTypeEnum ValueType { [DispId(0x60030005), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030005)] [param: In] set; }
    }
}
