/*
 * Wraps a COM collection of result member properties as a dual interface. Calls can therefore go
 * through the vtable or through IDispatch using the dispatch IDs given here. Items are fetched
 * with the indexer, counted with Count and walked with foreach.
 */
using System;
using System.Collections;
using System.Runtime.InteropServices;
using System.Runtime.CompilerServices;

namespace OWC10
{
    [ComImport]
    [TypeLibType(4160)]
    [InterfaceType(ComInterfaceType.InterfaceIsDual)]
    [Guid("23E41747-B2E7-4A36-9CEB-99799D619D02")]
    public interface PivotResultMemberProperties : IEnumerable
    {
        /// <summary>
        /// varIndex travels as a VARIANT, and the COM object decides how to resolve it. Dispatch ID
        /// 0 makes the indexer the default member for late-bound callers.
        /// </summary>
        [DispId(0)]
        PivotResultMemberProperty this[[MarshalAs(UnmanagedType.Struct), In] object varIndex] { [return: MarshalAs(UnmanagedType.Interface)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0)] get; }
        
        
        [DispId(1610743809)]
        int Count { [DispId(1610743809), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get; }
        
        
        /// <summary>
        /// The custom marshaller converts the COM enumerator (dispatch ID -4) into a managed
        /// IEnumerator, which is what foreach uses.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=1.0.3300.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        [DispId(-4)]
        [TypeLibFunc(1)]
        new IEnumerator GetEnumerator();
    }
}
