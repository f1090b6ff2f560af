/*
 * Describes one data point of a chart series as a COM-imported interface. It gives the point's
 * border, interior, line and owning series, its index, read-only edge coordinates, a settable
 * explosion amount and a selection method. Values per chart dimension come back as objects, either
 * from GetValue or from an indexer that other languages see as PivotObject.
 */
namespace OWC10
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    [ComImport, Guid("F5B39AE9-1480-11D3-8549-00C04FAC67D7"), TypeLibType((short) 0x10c0)]
    public interface ChPoint
    {
        [DispId(0x138c)]
        OWC10.ChBorder Border { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x138c)] [return: MarshalAs(UnmanagedType.Interface)] get; }
        [DispId(0x60030001)]
        int Explosion { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030001)] get; [DispId(0x60030001), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [param: In] set; }
        [DispId(0x138f)]
        OWC10.ChInterior Interior { [DispId(0x138f), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [return: MarshalAs(UnmanagedType.Interface)] get; }
        [DispId(0x1451)]
        OWC10.ChSeries Parent { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x1451)] [return: MarshalAs(UnmanagedType.Interface)] get; }
        [DispId(0x1454)]
        int Index { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x1454)] get; }
        [DispId(0x13ac), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void Select();
        /// <summary>
        /// The result and the optional scaled argument are marshaled as VARIANTs, so the CLR type
        /// of the returned object depends on what the COM object puts in the VARIANT, and callers
        /// must test or convert it.
        /// </summary>
        [DispId(0x60030007), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object GetValue([In] OWC10.ChartDimensionsEnum Dimension, [Optional, MarshalAs(UnmanagedType.Struct), In] object scaled);
        [DispId(0x1455)]
        OWC10.ChLine Line { [DispId(0x1455), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [return: MarshalAs(UnmanagedType.Interface)] get; }
        /// <summary>
        /// IndexerName only renames the compiled indexer property to PivotObject, so C# still reads
        /// it as point[dimension], and the getter hands back the result through its IDispatch
        /// pointer.
        /// </summary>
        [DispId(0x60030009), IndexerName("PivotObject")]
        object this[[In] OWC10.ChartDimensionsEnum Dimension] { [DispId(0x60030009), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [return: MarshalAs(UnmanagedType.IDispatch)] get; }
        /// <summary>
        /// Top, Left, Bottom and Right have no setter here, unlike the plot area's edges, so a
        /// point's position can only be read.
        /// </summary>
        [DispId(0x6003000a)]
        int Top { [DispId(0x6003000a), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get; }
        [DispId(0x6003000b)]
        int Left { [DispId(0x6003000b), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get; }
        [DispId(0x6003000c)]
        int Bottom { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003000c)] get; }
        [DispId(0x6003000d)]
        int Right { [DispId(0x6003000d), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get; }
        [DispId(0x6003000e)]
        OWC10.ChartSelectionsEnum ObjectType { [DispId(0x6003000e), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get; }
    }
}
