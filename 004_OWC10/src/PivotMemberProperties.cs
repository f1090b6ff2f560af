/*
 * Declares the COM collection of member properties, which provides an indexer, a count and an
 * enumerator so that managed code can loop over it with foreach.
 */
namespace OWC10
{
    using System.Runtime.InteropServices;
    using System.Collections;
    using System.Runtime.CompilerServices;

    [ComImport()]
    [Guid("0F57F292-726F-4817-A78B-52D452498519")]
    [TypeLibType(4160)]
    public interface PivotMemberProperties : IEnumerable
    {
        [DispId(0)]
        PivotMemberProperty this[[In] [MarshalAs(UnmanagedType.Struct)] object varIndex]
        {
            [DispId(0)]
            [return: MarshalAs(UnmanagedType.Interface)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }

        [DispId(1610743809)]
        int Count
        {
            [DispId(1610743809)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }
        /// <summary>
        /// DispId -4 is the COM new-enum slot. The custom marshaler wraps the returned IEnumVARIANT
        /// as an IEnumerator, and TypeLibFunc(1) marks the member restricted.
        /// </summary>
        [DispId(-4)]
        [TypeLibFunc(1)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalTypeRef=typeof(System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler))]
        [MethodImpl(MethodImplOptions.InternalCall)]
        IEnumerator GetEnumerator();
    }
}
