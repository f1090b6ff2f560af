/*
 * Represents one segment of a chart format map as a COM-imported interface. It returns the
 * segment's begin and end boundaries as ChSegmentBoundary objects and gets or sets flags for
 * absolute labels, discrete divisions and automatic divisions, along with an integer division
 * count.
 */
namespace OWC10
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    [ComImport, Guid("EB509C25-4748-4D52-A6FE-137BA0642027"), TypeLibType((short) 0x10c0)]
    public interface ChSegment
    {
        /// <summary>
        /// Begin and End are read-only, so a boundary is changed through its own properties and is
        /// never replaced.
        /// </summary>
        [DispId(0x60030000)]
        OWC10.ChSegmentBoundary Begin { [DispId(0x60030000), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [return: MarshalAs(UnmanagedType.Interface)] get; }
        [DispId(0x60030001)]
        OWC10.ChSegmentBoundary End { [DispId(0x60030001), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [return: MarshalAs(UnmanagedType.Interface)] get; }
        [DispId(0x60030002)]
        bool HasAbsoluteLabels { [DispId(0x60030002), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030002)] [param: In] set; }
        [DispId(0x60030004)]
        bool HasDiscreteDivisions { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030004)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030004)] [param: In] set; }
        /// <summary>
        /// HasAutoDivisions and Divisions are separate properties with no link between them in this
        /// declaration, so how an explicit count interacts with automatic divisions is left to the
        /// COM object.
        /// </summary>
        [DispId(0x60030006)]
        bool HasAutoDivisions { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030006)] get; [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030006)] [param: In] set; }
        [DispId(0x60030008)]
        int Divisions { [DispId(0x60030008), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get; [DispId(0x60030008), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [param: In] set; }
    }
}
