/*
 * Declares a COM-imported dual interface for reading a chart's category labels: how many levels
 * there are, the item count at each level, single labels by index and level, and the owning axis
 * or pivot axis. Enumeration goes through a custom marshaler that turns the COM enumerator into an
 * IEnumerator.
 */
namespace OWC10 {
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    using System.Collections;
    
    
    /// <summary>
    /// The interface is dual, so members must stay in this order to match the COM vtable, and
    /// reordering or inserting members misroutes calls.
    /// </summary>
    [TypeLibType(4288)]
    [ComImport()]
    [Guid("EDF774DC-D540-40F4-99F2-75C83379CAA8")]
    public interface ChCategoryLabels : IEnumerable {
        
        [DispId(1610743808)]
        int LevelCount {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.I4)]
            [DispId(1610743808)]
            get;
        }
        
        [IndexerName("ItemCount")]
        [DispId(1610743809)]
        int this[[In()] int Level = 0] {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.I4)]
            [DispId(1610743809)]
            get;
        }
        
        [DispId(5201)]
        OWC10.ChAxis Parent {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.Interface)]
            [DispId(5201)]
            get;
        }
        
        [TypeLibFunc(1)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarsha" +
            "ler, CustomMarshalers, Version=1.0.3300.0, Culture=neutral, PublicKeyToken=b03f5f" +
            "7f11d50a3a")]
        [DispId(-4)]
        new System.Collections.IEnumerator GetEnumerator();
        
        /// <summary>
        /// DispId 0 makes this the COM default member. Index travels as a VARIANT, so callers may
        /// pass any automation-compatible value, and Level is -1 when omitted.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [SpecialName]
        [return: MarshalAs(UnmanagedType.Interface)]
        [DispId(0)]
        OWC10.ChCategoryLabel get_Item([In()] [MarshalAs(UnmanagedType.Struct)] object Index, [In()] int Level = -1);
        
        [DispId(1610743813)]
        OWC10.PivotResultGroupAxis PivotAxis {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.Interface)]
            [DispId(1610743813)]
            get;
        }
    }
}
