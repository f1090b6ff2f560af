/*
 * Declares the COM collection of data-label sets for one series, letting .NET code count, index,
 * add, delete and enumerate them.
 */
namespace OWC10;

using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;
using System.Collections;

[ComImport, TypeLibType(4288), Guid("F5B39A71-1480-11D3-8549-00C04FAC67D7")]
public interface ChDataLabelsCollection : IEnumerable
{
    [DispId(5201)]
    ChSeries Parent
    {
        [return: MarshalAs(UnmanagedType.Interface)]
        [DispId(5201)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        get;
    }

    /// <summary>
    /// DispId -4 is the COM new-enum member. The custom marshaler turns the returned COM enumerator
    /// into an IEnumerator so foreach works, and new hides the inherited IEnumerable method so this
    /// COM-backed one is called.
    /// </summary>
    [TypeLibFunc((short)1)]
    [DispId(-4)]
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType = "System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=1.0.3300.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
    new IEnumerator GetEnumerator();

    [DispId(0)]
    ChDataLabels this[[In] int Index]
    {
        [return: MarshalAs(UnmanagedType.Interface)]
        [DispId(0)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        get;
    }

    [DispId(1610743811)]
    int Count
    {
        [DispId(1610743811)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
        get;
    }

    /// <summary>
    /// Returns the added set as a ChDataLabels interface. Read Count again after Add or Delete
    /// rather than keeping an earlier value.
    /// </summary>
    [DispId(1610743812)]
    [return: MarshalAs(UnmanagedType.Interface)]
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    ChDataLabels Add();

    [DispId(5202)]
    [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime)]
    void Delete([In] int Index);
}
