/*
 * Declares the COM collection of filters, with a count, an integer-indexed item, enumeration and a
 * link back to the owning auto filter. Because it extends IEnumerable, a foreach over it runs
 * through the custom-marshalled GetEnumerator.
 */
namespace OWC10 {
    using global::System.Collections;
    using global::System.Runtime.CompilerServices;
    using global::System.Runtime.InteropServices;
    
    
    [ComImport()]
    [TypeLibTypeAttribute(((short)(4288)))]
    [GuidAttribute("F5B39B04-1480-11D3-8549-00C04FAC67D7")]
    public interface Filters : IEnumerable {
        
        /// <summary>
        /// Dispatch id -4 is the standard new-enum id. The EnumeratorToEnumVariantMarshaler wraps
        /// the IEnumVARIANT the object returns as a managed IEnumerator. Flag 1 (restricted) keeps
        /// the member from scripting clients, and new hides the inherited IEnumerable declaration.
        /// </summary>
        [DispId(-4)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [TypeLibFuncAttribute(((short)(1)))]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshale" +
            "r, CustomMarshalers, Version=1.0.3300.0, Culture=neutral, PublicKeyToken=b03f5f7" +
            "f11d50a3a")]
        new IEnumerator GetEnumerator();
        
        [DispId(1610743809)]
        Spreadsheet Application {
            [DispId(1610743809)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }
        
        [DispId(1610743810)]
        int Count {
            [DispId(1610743810)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// Dispatch id 0 makes this the default member, which is why it appears as the C# indexer.
        /// Whether Index starts at 0 or 1 is decided by the unmanaged object, not by this
        /// declaration.
        /// </summary>
        [DispId(0)]
        Filter this[[In()] int Index] {
            [DispId(0)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }
        
        [DispId(1610743812)]
        AutoFilter Parent {
            [DispId(1610743812)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }
    }
}
