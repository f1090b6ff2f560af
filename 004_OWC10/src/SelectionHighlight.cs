/*
 * Declares a one-method COM interface whose Highlight call passes a ViewSurface, marshalled as a
 * COM interface pointer, to the native object that implements it.
 */
namespace OWC10 {
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.GuidAttribute("58573A80-5025-11D3-BE84-0050041DB15A")]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(4176)))]
    public interface SelectionHighlight {
        
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1610743808)]
        void Highlight([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] OWC10.ViewSurface ViewSurface);
    }
}
