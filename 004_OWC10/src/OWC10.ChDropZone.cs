/*
 * Declares the COM interface for a chart drop zone. It exposes separate font, interior and border
 * objects for its buttons and for its watermark, plus the chart fields, parent, bounds and kind.
 * Each formatting member is read-only and returns a COM interface to be changed in place. Only Top
 * and Left can be set directly.
 */
namespace OWC10;

using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

[ComImport, Guid("F0706B76-6BB3-11D3-A18A-00C04F612970"), TypeLibType(4288)]
public interface ChDropZone
{
    /// <summary>
    /// The button font, interior and border reuse DispIds 5200, 5007 and 5004, the same ids the
    /// like-named members carry in ChDataLabels. The watermark trio has ids of its own.
    /// </summary>
    [DispId(5200)]
    ChFont ButtonFont
    {
        [return: MarshalAs(UnmanagedType.Interface)]
        [DispId(5200)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        get;
    }

    [DispId(5007)]
    ChInterior ButtonInterior
    {
        [return: MarshalAs(UnmanagedType.Interface)]
        [DispId(5007)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        get;
    }

    [DispId(5004)]
    ChBorder ButtonBorder
    {
        [return: MarshalAs(UnmanagedType.Interface)]
        [DispId(5004)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        get;
    }

    [DispId(1610743811)]
    ChFont WatermarkFont
    {
        [return: MarshalAs(UnmanagedType.Interface)]
        [DispId(1610743811)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        get;
    }

    [DispId(1610743812)]
    ChInterior WatermarkInterior
    {
        [return: MarshalAs(UnmanagedType.Interface)]
        [DispId(1610743812)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        get;
    }

    [DispId(1610743813)]
    ChBorder WatermarkBorder
    {
        [return: MarshalAs(UnmanagedType.Interface)]
        [DispId(1610743813)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        get;
    }

    [DispId(1610743814)]
    ChChartFields ChartFields
    {
        [return: MarshalAs(UnmanagedType.Interface)]
        [DispId(1610743814)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        get;
    }

    /// <summary>
    /// Marshaled as IDispatch and typed object, so callers must cast it or call it late-bound.
    /// </summary>
    [DispId(5201)]
    object Parent
    {
        [return: MarshalAs(UnmanagedType.IDispatch)]
        [DispId(5201)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        get;
    }

    /// <summary>
    /// Top and Left have setters, so the zone can be moved. Bottom and Right are read-only values
    /// reported by the COM object.
    /// </summary>
    [DispId(1610743816)]
    int Top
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
    int Left
    {
        [DispId(1610743818)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        get;
        [DispId(1610743818)]
        [param: In]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        set;
    }

    [DispId(1610743820)]
    int Bottom
    {
        [DispId(1610743820)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        get;
    }

    [DispId(1610743821)]
    int Right
    {
        [DispId(1610743821)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        get;
    }

    /// <summary>
    /// Typed as ChartDropZonesEnum rather than int, unlike the Index members of the other chart
    /// interfaces here.
    /// </summary>
    [DispId(5204)]
    ChartDropZonesEnum Index
    {
        [DispId(5204)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        get;
    }

    /// <summary>
    /// As elsewhere, ObjectType tells which ChartSelectionsEnum kind this object reports.
    /// </summary>
    [DispId(1610743823)]
    ChartSelectionsEnum ObjectType
    {
        [DispId(1610743823)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        get;
    }
}
