/*
 * Declares the COM collection of error-bar sets for a series, with Count, an integer indexer, Add
 * and Delete.
 */
namespace OWC10;

using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

/// <summary>
/// It does not extend IEnumerable and has no new-enum member, so foreach does not compile against
/// it. Loop with Count and the indexer instead.
/// </summary>
[ComImport, Guid("F5B39AB7-1480-11D3-8549-00C04FAC67D7"), TypeLibType(4288)]
public interface ChErrorBarsCollection
{
    [DispId(1610743808)]
    int Count
    {
        [DispId(1610743808)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        get;
    }

    [DispId(0)]
    ChErrorBars this[[In] int Index]
    {
        [return: MarshalAs(UnmanagedType.Interface)]
        [DispId(0)]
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
    /// Returns the added set as a ChErrorBars interface. Re-read Count after Add or Delete.
    /// </summary>
    [DispId(1610743811)]
    [return: MarshalAs(UnmanagedType.Interface)]
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    ChErrorBars Add();

    [DispId(5202)]
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    void Delete([In] int Index);
}
