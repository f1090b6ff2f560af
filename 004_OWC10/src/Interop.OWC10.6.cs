/*
 * Declares managed views of COM interfaces for the detail area of a pivot table: a single detail
 * cell, a rectangular detail range, and two enums. Every accessor is marked InternalCall, so calls
 * are handled by the runtime's COM interop and reach the native object that the interface Guid
 * identifies; nothing here holds managed state. A PivotDetailRange gives its two corner cells as
 * PivotDetailCell objects, and both interfaces lead back to an owning PivotCell through Cell.
 * Values cross as VARIANTs (UnmanagedType.Struct), text as BSTR, and object references as COM
 * interface pointers.
 */
namespace OWC10 {
    using System.Runtime.InteropServices;
    
    
    /// <summary>
    /// ComImport means instances are never constructed in managed code: a COM object is cast to
    /// this interface, and the runtime queries it by the Guid below. Member order sets the vtable
    /// slot order, so reordering, inserting or removing members makes calls land in the wrong
    /// native slots.
    /// </summary>
    [System.Runtime.InteropServices.ComImport()]
    [System.Reflection.DefaultMemberAttribute("Value")]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(4288)))]
    [System.Runtime.InteropServices.GuidAttribute("F5B39B48-1480-11D3-8549-00C04FAC67D7")]
    public interface PivotDetailCell {
        
        /// <summary>
        /// DispId 0 together with DefaultMember("Value") makes this the default member, so
        /// late-bound callers that name no member reach it. Both directions marshal as a VARIANT,
        /// so the managed object carries whatever type the native side stores. The setter is
        /// In-only, so nothing is copied back to the caller's value.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0)]
        object Value {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(0)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
            get;
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(0)]
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
            [param: System.Runtime.InteropServices.In()]
            set;
        }
        
        /// <summary>
        /// Read-only and marshalled as a BSTR, so it arrives as a managed string, separate from the
        /// VARIANT in Value.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0x60020002)]
        string Text {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(0x60020002)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get;
        }
        
        /// <summary>
        /// Returned as a COM interface pointer wrapped for managed use, linking this detail cell
        /// back to a PivotCell.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0x60020003)]
        OWC10.PivotCell Cell {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(0x60020003)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(0x60020004)]
        OWC10.PivotField Field {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(0x60020004)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
        }
        
        /// <summary>
        /// Row through Column are read-only ints. Their DispIds run in declaration order, with
        /// Column after Height, and late-bound callers depend on these exact numbers.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0x60020005)]
        int Row {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(0x60020005)]
            get;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(0x60020006)]
        int Left {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(0x60020006)]
            get;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(0x60020007)]
        int Top {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(0x60020007)]
            get;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(0x60020008)]
        int Width {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(0x60020008)]
            get;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(0x60020009)]
        int Height {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(0x60020009)]
            get;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(0x6002000a)]
        int Column {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(0x6002000a)]
            get;
        }
        
        /// <summary>
        /// Returned as an interface pointer, like Cell and Field.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0x6002000b)]
        OWC10.PivotHyperlink Hyperlink {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(0x6002000b)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
        }
        
        /// <summary>
        /// Read-only VARIANT, so its managed type depends on what the native object returns.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0x6002000c)]
        object Bookmark {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(0x6002000c)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
            get;
        }
    }
    
    /// <summary>
    /// Same import rules as PivotDetailCell: the Guid selects the native interface, and member
    /// order fixes the vtable layout.
    /// </summary>
    [System.Runtime.InteropServices.ComImport()]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(4288)))]
    [System.Runtime.InteropServices.GuidAttribute("F5B39B47-1480-11D3-8549-00C04FAC67D7")]
    public interface PivotDetailRange {
        
        /// <summary>
        /// DispIds are scoped to each interface, so this range's ids starting at 0x60020000 do not
        /// clash with the detail cell's matching numbers.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0x60020000)]
        OWC10.PivotCell Cell {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(0x60020000)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
        }
        
        /// <summary>
        /// TopLeft and BottomRight both return PivotDetailCell, so a range's bounds can be read
        /// through each corner's own Row, Column and position properties.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0x60020001)]
        OWC10.PivotDetailCell TopLeft {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(0x60020001)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(0x60020002)]
        OWC10.PivotDetailCell BottomRight {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(0x60020002)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
        }
        
        /// <summary>
        /// Unlike the other getters, this one also carries a TypeLibFunc flag value from the type
        /// library, which is kept as declared.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0x60020003)]
        OWC10.PivotFields Fields {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(0x60020003)]
            [System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(65)))]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
        }
    }
    
    /// <summary>
    /// The explicit values must match the numeric constants the COM side uses, because the enum
    /// crosses as its integer value; renumbering would misread them.
    /// </summary>
    public enum PivotEditModeEnum
    {
        
        plEditNone = 0,
        
        plEditInProgress = 1,
    }
    
    /// <summary>
    /// The same fixed-value rule applies here: 0 and 1 are the integers exchanged with the native
    /// object.
    /// </summary>
    public enum PivotExportActionEnum
    {
        
        plExportActionNone = 0,
        
        plExportActionOpenInExcel = 1,
    }
}
