/*
 * Wraps a COM collection of PivotResultGroupField items. Callers can fetch an item by key, read
 * the count, or enumerate the items with foreach.
 */
using System;
using System.Collections;
using System.Runtime.InteropServices;
using System.Runtime.CompilerServices;

namespace OWC10
{
    [ComImport]
    [Guid("3A3AF091-8C35-4CC7-A1F4-B70D239D773B")]
    [TypeLibType(4288)]
    public interface PivotResultGroupFields : IEnumerable
    {
        /// <summary>
        /// The key is marshalled as a VARIANT, so a boxed number or string reaches the COM object,
        /// and that object resolves it. Dispatch ID 0 makes this the default member.
        /// </summary>
        [DispId(0)]
        PivotResultGroupField this[[In, MarshalAs(UnmanagedType.Struct)] object Index] { [DispId(0), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [return: MarshalAs(UnmanagedType.Interface)] get; }
        
        
        [DispId(1610743809)]
        int Count { [DispId(1610743809), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get; }
        
        
        /// <summary>
        /// The custom marshaller converts the COM enumerator, fetched under the standard enumerator
        /// dispatch ID -4, into a managed IEnumerator. The new modifier replaces
        /// IEnumerable.GetEnumerator with this marshalled version.
        /// </summary>
        [TypeLibFunc(1)]
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=1.0.3300.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        [DispId(-4)]
        new IEnumerator GetEnumerator();
    }
}
