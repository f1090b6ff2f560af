/*
 * Gives read and write access to an axis scale on a COM chart object, covering whether minimum and
 * maximum are automatic, the explicit bounds, log base, orientation, scale type and split
 * settings. Each property pairs a getter and setter under one DispId, and every call goes straight
 * to the COM object, so the interface holds no state and checks no values itself. Whatever the COM
 * object rejects comes back as an exception.
 */
namespace OWC10
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    [ComImport, TypeLibType((short) 0x10c0), Guid("F5B39ABB-1480-11D3-8549-00C04FAC67D7")]
    public interface ChScaling
    {
        /// <summary>
        /// The automatic flags and the explicit Maximum and Minimum are separate properties, and
        /// nothing in this interface links them, so the effect of setting one on the other is up to
        /// the COM object.
        /// </summary>
        [DispId(0x60030000)]
        bool HasAutoMaximum { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030000)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030000)] [param: In] set; }
        [DispId(0x60030002)]
        bool HasAutoMinimum { [DispId(0x60030002), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030002)] [param: In] set; }
        /// <summary>
        /// HasSplit, SplitMinimum and SplitMaximum are likewise independent declarations, each a
        /// plain round trip to the COM object.
        /// </summary>
        [DispId(0x60030004)]
        bool HasSplit { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030004)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030004)] [param: In] set; }
        [DispId(0x60030006)]
        double LogBase { [DispId(0x60030006), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get; [DispId(0x60030006), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [param: In] set; }
        [DispId(0x60030008)]
        double Maximum { [DispId(0x60030008), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get; [DispId(0x60030008), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [param: In] set; }
        [DispId(0x6003000a)]
        double Minimum { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003000a)] get; [DispId(0x6003000a), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [param: In] set; }
        /// <summary>
        /// Orientation and Type are enum-typed and marshal as their underlying integers, so a value
        /// outside the enum's members still compiles and passes through unchecked on the managed
        /// side.
        /// </summary>
        [DispId(0x6003000c)]
        OWC10.ChartScaleOrientationEnum Orientation { [DispId(0x6003000c), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003000c)] [param: In] set; }
        [DispId(0x6003000e)]
        OWC10.ChartScaleTypeEnum Type { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x6003000e)] get; [DispId(0x6003000e), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [param: In] set; }
        [DispId(0x60030010)]
        double SplitMaximum { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030010)] get; [DispId(0x60030010), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [param: In] set; }
        [DispId(0x60030012)]
        double SplitMinimum { [DispId(0x60030012), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030012)] [param: In] set; }
    }
}
