/*
 * Declares a read-only COM interface for a single filter. It leads back to the owning spreadsheet,
 * its criteria and the enclosing auto filter, and each getter marshals the returned pointer as an
 * interface wrapper of the shown type.
 */
namespace OWC10 {
    using global::System.Runtime.CompilerServices;
    using global::System.Runtime.InteropServices;
    
    
    /// <summary>
    /// There are no setters, so none of these three links can be replaced through this interface;
    /// only the objects they return can be used.
    /// </summary>
    [ComImport()]
    [GuidAttribute("F5B39B03-1480-11D3-8549-00C04FAC67D7")]
    [TypeLibTypeAttribute(((short)(4288)))]
    public interface Filter {
        
        [DispId(1610743808)]
        Spreadsheet Application {
            [DispId(1610743808)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }
        
        [DispId(1610743809)]
        Criteria Criteria {
            [DispId(1610743809)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }
        
        [DispId(1610743810)]
        AutoFilter Parent {
            [DispId(1610743810)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }
    }
}
