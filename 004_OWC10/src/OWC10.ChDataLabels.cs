/*
 * Declares the COM interface through which .NET code reads and changes one set of chart data
 * labels for a series, and the runtime forwards each member call to the underlying COM object.
 * Border, font and interior come back as further COM interfaces. The label content switches,
 * number format, position and separator can be read and written. The bounds, count and object type
 * are read-only. Individual labels are reached through the integer indexer together with Count.
 */
namespace OWC10;

using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

/// <summary>
/// In a ComImport interface, member order fixes the slot each call uses on the COM object, so
/// adding, removing or reordering members shifts every later call. The Guid must stay the interface
/// identity the COM object exposes.
/// </summary>
[ComImport, Guid("F5B39AC2-1480-11D3-8549-00C04FAC67D7"), TypeLibType(4288)]
public interface ChDataLabels
{
    /// <summary>
    /// Returned as a COM interface pointer wrapped by the runtime. There is no setter, so the
    /// border is changed through the returned object rather than replaced.
    /// </summary>
    [DispId(5004)]
    ChBorder Border
    {
        [return: MarshalAs(UnmanagedType.Interface)]
        [DispId(5004)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        get;
    }

    [DispId(5200)]
    ChFont Font
    {
        [return: MarshalAs(UnmanagedType.Interface)]
        [DispId(5200)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        get;
    }

    /// <summary>
    /// Getter and setter share one DispId, since COM pairs a property's get and put under a single
    /// dispatch identifier. The same holds for every read-write property below.
    /// </summary>
    [DispId(1610743810)]
    bool HasBubbleSize
    {
        [DispId(1610743810)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        get;
        [DispId(1610743810)]
        [param: In]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        set;
    }

    [DispId(1610743812)]
    bool HasCategoryName
    {
        [DispId(1610743812)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        get;
        [DispId(1610743812)]
        [param: In]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        set;
    }

    [DispId(1610743814)]
    bool HasPercentage
    {
        [DispId(1610743814)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        get;
        [DispId(1610743814)]
        [param: In]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        set;
    }

    [DispId(1610743816)]
    bool HasSeriesName
    {
        [DispId(1610743816)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        get;
        [DispId(1610743816)]
        [param: In]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        set;
    }

    [DispId(1610743818)]
    bool HasValue
    {
        [DispId(1610743818)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        get;
        [DispId(1610743818)]
        [param: In]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        set;
    }

    [DispId(5007)]
    ChInterior Interior
    {
        [return: MarshalAs(UnmanagedType.Interface)]
        [DispId(5007)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        get;
    }

    /// <summary>
    /// Strings cross the boundary as BSTRs in both directions. The format text is passed through as
    /// given, with no checking on the .NET side.
    /// </summary>
    [DispId(5203)]
    string NumberFormat
    {
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(5203)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        get;
        [DispId(5203)]
        [param: In]
        [param: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        set;
    }

    /// <summary>
    /// Typed as ChSeries, so the owner comes back as that interface rather than as a late-bound
    /// object.
    /// </summary>
    [DispId(5201)]
    ChSeries Parent
    {
        [return: MarshalAs(UnmanagedType.Interface)]
        [DispId(5201)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        get;
    }

    [DispId(1610743824)]
    ChartDataLabelPositionEnum Position
    {
        [DispId(1610743824)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        get;
        [DispId(1610743824)]
        [param: In]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        set;
    }

    [DispId(1610743826)]
    string Separator
    {
        [return: MarshalAs(UnmanagedType.BStr)]
        [DispId(1610743826)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        get;
        [DispId(1610743826)]
        [param: In]
        [param: MarshalAs(UnmanagedType.BStr)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        set;
    }

    /// <summary>
    /// Returns nothing. A failure reported by the COM object surfaces as an exception from the
    /// runtime's COM interop, as for every member here.
    /// </summary>
    [DispId(5036)]
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    void Select();

    /// <summary>
    /// Read-only, and separate from the indexer parameter of the same name below.
    /// </summary>
    [DispId(5204)]
    int Index
    {
        [DispId(5204)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        get;
    }

    /// <summary>
    /// DispId 0 makes this the default member, so late-bound callers reach a ChDataLabel with the
    /// same integer. The valid range is decided by the COM object, so check it against Count.
    /// </summary>
    [DispId(0)]
    ChDataLabel this[[In] int Index]
    {
        [return: MarshalAs(UnmanagedType.Interface)]
        [DispId(0)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        get;
    }

    [DispId(1610743831)]
    int Count
    {
        [DispId(1610743831)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        get;
    }

    /// <summary>
    /// The four edges are read-only ints. Placement is changed through Position, since none of
    /// these bounds has a setter.
    /// </summary>
    [DispId(1610743832)]
    int Top
    {
        [DispId(1610743832)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        get;
    }

    [DispId(1610743833)]
    int Left
    {
        [DispId(1610743833)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        get;
    }

    [DispId(1610743834)]
    int Bottom
    {
        [DispId(1610743834)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        get;
    }

    [DispId(1610743835)]
    int Right
    {
        [DispId(1610743835)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        get;
    }

    /// <summary>
    /// Reports which ChartSelectionsEnum kind this object is.
    /// </summary>
    [DispId(1610743836)]
    ChartSelectionsEnum ObjectType
    {
        [DispId(1610743836)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        get;
    }
}
