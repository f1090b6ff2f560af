/*
 * Declares a COM interface whose four read-write properties hold a drag switch, a switch for
 * calling back on child items, an unsigned menu value and an integer image value. Every accessor
 * has an InternalCall body, so each get or set leaves managed code and runs on the unmanaged
 * object. A property's getter and setter share one dispatch id.
 */
namespace OWC10 {
    using global::System.Runtime.CompilerServices;
    using global::System.Runtime.InteropServices;
    
    
    /// <summary>
    /// Flags 4304 (0x10D0) mark the interface dispatchable, dual, non-extensible and hidden. The
    /// other interfaces here use 4288, which lacks the hidden bit, so only this one is hidden from
    /// type browsers.
    /// </summary>
    [ComImport()]
    [GuidAttribute("63F85AD0-1ACC-11D3-854A-00C04FAC67D7")]
    [TypeLibTypeAttribute(((short)(4304)))]
    public interface FieldListType {
        
        [DispId(1)]
        bool CanDrag {
            [DispId(1)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [DispId(1)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In()]
            set;
        }
        
        [DispId(2)]
        bool CallbackForChildren {
            [DispId(2)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [DispId(2)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In()]
            set;
        }
        
        [DispId(3)]
        uint TypeMenu {
            [DispId(3)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [DispId(3)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In()]
            set;
        }
        
        [DispId(4)]
        int Image {
            [DispId(4)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [DispId(4)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In()]
            set;
        }
    }
}
