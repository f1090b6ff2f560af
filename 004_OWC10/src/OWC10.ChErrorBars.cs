/*
 * Declares the COM interface for the error bars of one series. It covers end style, direction,
 * amount, include and type settings, the drawing line, the bounds, and custom values addressed per
 * ChartErrorBarCustomValuesEnum dimension. SetData passes a data source index and an optional
 * reference for one dimension to the COM object. GetData, GetDataReference and GetDataSourceIndex
 * read those values back for the dimension given.
 */
namespace OWC10;

using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

[ComImport, TypeLibType(4288), Guid("F5B39AEB-1480-11D3-8549-00C04FAC67D7")]
public interface ChErrorBars
{
    /// <summary>
    /// EndStyle and Direction, like Include and Type, are read-write enum properties whose get and
    /// put share one DispId.
    /// </summary>
    [DispId(1610743808)]
    ChartEndStyleEnum EndStyle
    {
        [DispId(1610743808)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        get;
        [DispId(1610743808)]
        [param: In]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        set;
    }

    [DispId(1610743810)]
    ChartErrorBarDirectionEnum Direction
    {
        [DispId(1610743810)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        get;
        [DispId(1610743810)]
        [param: In]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        set;
    }

    [DispId(5204)]
    int Index
    {
        [DispId(5204)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        get;
    }

    /// <summary>
    /// There is no setter, so the bars' line is changed through the returned ChLine object.
    /// </summary>
    [DispId(5205)]
    ChLine Line
    {
        [return: MarshalAs(UnmanagedType.Interface)]
        [DispId(5205)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        get;
    }

    [DispId(5201)]
    ChSeries Parent
    {
        [return: MarshalAs(UnmanagedType.Interface)]
        [DispId(5201)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        get;
    }

    /// <summary>
    /// A double with no range check on the .NET side. Any rejection comes back from the COM object
    /// as an exception.
    /// </summary>
    [DispId(1610743815)]
    double Amount
    {
        [DispId(1610743815)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        get;
        [DispId(1610743815)]
        [param: In]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        set;
    }

    [DispId(1610743817)]
    ChartErrorBarIncludeEnum Include
    {
        [DispId(1610743817)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        get;
        [DispId(1610743817)]
        [param: In]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        set;
    }

    [DispId(1610743819)]
    ChartErrorBarTypeEnum Type
    {
        [DispId(1610743819)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        get;
        [DispId(1610743819)]
        [param: In]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        set;
    }

    /// <summary>
    /// DataReference is marshaled as a VARIANT and marked optional, so callers may leave it out.
    /// Dimension picks which set of custom values the call applies to.
    /// </summary>
    [DispId(1610743821)]
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    void SetData(
        [In] ChartErrorBarCustomValuesEnum Dimension,
        [In] int DataSourceIndex,
        [In, Optional, MarshalAs(UnmanagedType.Struct)] object DataReference);

    /// <summary>
    /// TypeLibFunc 1 flags this method and the next two as restricted in the type library, which
    /// hides them from some late-bound callers. .NET code can still call them through this
    /// interface.
    /// </summary>
    [DispId(1610743822)]
    [return: MarshalAs(UnmanagedType.BStr)]
    [TypeLibFunc((short)1)]
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    string GetDataReference([In] ChartErrorBarCustomValuesEnum ErrorBarDirection);

    [DispId(1610743823)]
    [return: MarshalAs(UnmanagedType.I4)]
    [TypeLibFunc((short)1)]
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    int GetDataSourceIndex([In] ChartErrorBarCustomValuesEnum ErrorBarDirection);

    /// <summary>
    /// Both results come back as VARIANTs in out parameters, so the index arrives boxed as object
    /// and must be cast. GetDataSourceIndex returns the same kind of value as a plain int.
    /// </summary>
    [DispId(1610743824)]
    [TypeLibFunc((short)1)]
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    void GetData(
        [In] ChartErrorBarCustomValuesEnum ErrorBarDirection,
        [MarshalAs(UnmanagedType.Struct)] out object DataSourceIndex,
        [MarshalAs(UnmanagedType.Struct)] out object DataReference);

    [DispId(5036)]
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    void Select();

    [DispId(1610743826)]
    int Top
    {
        [DispId(1610743826)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        get;
    }

    [DispId(1610743827)]
    int Left
    {
        [DispId(1610743827)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        get;
    }

    [DispId(1610743828)]
    int Bottom
    {
        [DispId(1610743828)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        get;
    }

    [DispId(1610743829)]
    int Right
    {
        [DispId(1610743829)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        get;
    }

    [DispId(1610743830)]
    ChartSelectionsEnum ObjectType
    {
        [DispId(1610743830)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        get;
    }
}
