/*
 * Declares the managed view of one COM window interface; the runtime binds it to an existing COM
 * object, and no managed code implements it. A caller gets a Window, for example from the Windows
 * collection's indexer, then reads its geometry, selection and scroll position, sets its display
 * flags, or calls the scroll and point-conversion methods. Each call crosses COM interop into that
 * object. Object-valued getters return further OWC10 interfaces (Spreadsheet, Workbook, Range,
 * Pane, Panes, Headings, Sheets), so moving from a window to its cells and panes runs through
 * these properties. No state is held on the managed side; each read asks the COM object again.
 */
namespace OWC10 {
    using System.Runtime.InteropServices;
    
    
    /// <summary>
    /// ComImport with the Guid ties this interface to that COM interface ID. Casting a COM object
    /// to Window performs a QueryInterface for it and throws InvalidCastException if the object
    /// lacks it. With no InterfaceType attribute the interface is treated as dual, so early-bound
    /// calls use vtable slots in declaration order. Moving, adding or removing a member or accessor
    /// therefore shifts every later slot and sends calls to the wrong native method.
    /// </summary>
    [System.Runtime.InteropServices.ComImport]
    [System.Runtime.InteropServices.GuidAttribute("F5B39BAA-1480-11D3-8549-00C04FAC67D7")]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(4288)))]
    public interface Window {
        
        /// <summary>
        /// The DispId on the property is repeated on its accessor, and every member in this
        /// interface follows that pattern. It is the identifier IDispatch callers use for the
        /// member. The result arrives as a COM interface pointer and is wrapped in a runtime
        /// callable wrapper typed as Spreadsheet.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743808)]
        OWC10.Spreadsheet Application {
            // InternalCall marks the accessor as having no managed body; the runtime forwards it
            // to the COM slot. With only a getter declared, assigning Application does not
            // compile.
            [System.Runtime.InteropServices.DispIdAttribute(1610743808)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// Typed as Workbook here, while the Windows collection exposes its Parent only as an
        /// untyped IDispatch object, so code that holds a Window can reach the workbook without a
        /// cast.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743809)]
        OWC10.Workbook Parent {
            [System.Runtime.InteropServices.DispIdAttribute(1610743809)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// Returns a Range wrapper for the active cell; it is fetched afresh on every read, so a
        /// reference kept across later calls reflects the state at the time it was read.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743810)]
        OWC10.Range ActiveCell {
            [System.Runtime.InteropServices.DispIdAttribute(1610743810)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// Only the active pane is returned here; the full set of panes comes from the Panes
        /// property further down.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743811)]
        OWC10.Pane ActivePane {
            [System.Runtime.InteropServices.DispIdAttribute(1610743811)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// Declared as Worksheet rather than a general sheet type, so callers receive that
        /// interface directly without casting.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743812)]
        OWC10.Worksheet ActiveSheet {
            [System.Runtime.InteropServices.DispIdAttribute(1610743812)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// Returns the same Headings interface type as RowHeadings; the two getters differ only in
        /// slot and DispId.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743813)]
        OWC10.Headings ColumnHeadings {
            [System.Runtime.InteropServices.DispIdAttribute(1610743813)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// Both accessors carry DispId 1013 and the same TypeLibFunc flag. The getter and setter
        /// take two consecutive vtable slots, getter first, so swapping their order would swap the
        /// native calls. bool is marshaled as a COM VARIANT_BOOL by default.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1013)]
        bool DisplayColumnHeadings {
            [System.Runtime.InteropServices.DispIdAttribute(1013)]
            [System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(4)))]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            // The In attribute on the implicit value parameter marks it as passed one way, into
            // the COM object.
            [System.Runtime.InteropServices.DispIdAttribute(1013)]
            [System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(4)))]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.InAttribute()]
            set;
        }
        
        /// <summary>
        /// Unlike the neighbouring Display flags, neither accessor carries a TypeLibFunc flag; the
        /// attributes follow the COM type's declaration member by member and are not made uniform.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743816)]
        bool DisplayCustomHeadings {
            [System.Runtime.InteropServices.DispIdAttribute(1610743816)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(1610743816)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.InAttribute()]
            set;
        }
        
        /// <summary>
        /// Follows the same pattern as DisplayColumnHeadings: a short DispId, a flagged getter and
        /// setter, and a bool sent as VARIANT_BOOL.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1015)]
        bool DisplayGridlines {
            [System.Runtime.InteropServices.DispIdAttribute(1015)]
            [System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(4)))]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(1015)]
            [System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(4)))]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.InAttribute()]
            set;
        }
        
        /// <summary>
        /// DisplayHeadings and DisplayRowHeadings are independent members with their own DispIds,
        /// 1016 and 1019. Setting one through this interface writes only that member's slot.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1016)]
        bool DisplayHeadings {
            [System.Runtime.InteropServices.DispIdAttribute(1016)]
            [System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(4)))]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(1016)]
            [System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(4)))]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.InAttribute()]
            set;
        }
        
        /// <summary>
        /// The horizontal and vertical scroll bar flags sit at separate positions, 1017 and 1021,
        /// with DisplayRowHeadings between them in declaration order. That order must stay as is.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1017)]
        bool DisplayHorizontalScrollBar {
            [System.Runtime.InteropServices.DispIdAttribute(1017)]
            [System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(4)))]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(1017)]
            [System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(4)))]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.InAttribute()]
            set;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(1019)]
        bool DisplayRowHeadings {
            [System.Runtime.InteropServices.DispIdAttribute(1019)]
            [System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(4)))]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(1019)]
            [System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(4)))]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.InAttribute()]
            set;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(1021)]
        bool DisplayVerticalScrollBar {
            [System.Runtime.InteropServices.DispIdAttribute(1021)]
            [System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(4)))]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(1021)]
            [System.Runtime.InteropServices.TypeLibFuncAttribute(((short)(4)))]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.InAttribute()]
            set;
        }
        
        /// <summary>
        /// Read-write bool with no TypeLibFunc flag. Its DispId is two above
        /// DisplayVerticalScrollBar's neighbour in the long numbering, as with the other read-write
        /// members here: ScrollColumn 1610743846 is followed by ScrollRow 1610743848.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743828)]
        bool DisplayWorkbookTabs {
            [System.Runtime.InteropServices.DispIdAttribute(1610743828)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(1610743828)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.InAttribute()]
            set;
        }
        
        /// <summary>
        /// Read-write bool; the getter returns the COM object's current value on each read.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743830)]
        bool DisplayZeros {
            [System.Runtime.InteropServices.DispIdAttribute(1610743830)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(1610743830)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.InAttribute()]
            set;
        }
        
        /// <summary>
        /// Read-write bool; like every setter in this interface it returns nothing, so any
        /// rejection by the COM object surfaces only as an exception from the interop call.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743832)]
        bool EnableResize {
            [System.Runtime.InteropServices.DispIdAttribute(1610743832)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(1610743832)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.InAttribute()]
            set;
        }
        
        /// <summary>
        /// Exposed as a simple bool read-write property, with a getter and setter in consecutive
        /// slots.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743834)]
        bool FreezePanes {
            [System.Runtime.InteropServices.DispIdAttribute(1610743834)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(1610743834)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.InAttribute()]
            set;
        }
        
        /// <summary>
        /// GridlineColor is declared as two SpecialName methods instead of a property because its
        /// getter returns int while its setter takes a VARIANT. A C# property cannot have different
        /// get and set types. C# callers invoke get_GridlineColor() and set_GridlineColor(ref
        /// value) directly.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743836)]
        [System.Runtime.CompilerServices.SpecialName]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int get_GridlineColor();
        
        /// <summary>
        /// The argument is an object passed by reference and marshaled as a VARIANT, so the caller
        /// must pass a variable, for example object clr = value; window.set_GridlineColor(ref clr).
        /// The In attribute marks it as input only, so the marshaler need not copy a changed value
        /// back into clr.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743836)]
        [System.Runtime.CompilerServices.SpecialName]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void set_GridlineColor([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] ref object clr);
        
        /// <summary>
        /// Typed with the XlColorIndex enum, which marshals as its underlying integer. This is a
        /// separate member from GridlineColor with its own DispId, so setting one through this
        /// interface does not go through the other's slot.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743838)]
        OWC10.XlColorIndex GridlineColorIndex {
            [System.Runtime.InteropServices.DispIdAttribute(1610743838)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(1610743838)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.InAttribute()]
            set;
        }
        
        /// <summary>
        /// Height, Left, Top and Width are read-only doubles here; no setter is declared, so a
        /// window's geometry cannot be assigned through this interface.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743840)]
        double Height {
            [System.Runtime.InteropServices.DispIdAttribute(1610743840)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// Read-only int; Index and WindowNumber are distinct members with their own DispIds,
        /// 1610743841 and 1610743863.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743841)]
        int Index {
            [System.Runtime.InteropServices.DispIdAttribute(1610743841)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(1610743842)]
        double Left {
            [System.Runtime.InteropServices.DispIdAttribute(1610743842)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// Returns the Panes collection, which complements the single ActivePane getter.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743843)]
        OWC10.Panes Panes {
            [System.Runtime.InteropServices.DispIdAttribute(1610743843)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// RangeSelection and Selection both return Range through different DispIds, 1610743844 and
        /// 1610743851, so they are separate native calls even though their types match.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743844)]
        OWC10.Range RangeSelection {
            [System.Runtime.InteropServices.DispIdAttribute(1610743844)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(1610743845)]
        OWC10.Headings RowHeadings {
            [System.Runtime.InteropServices.DispIdAttribute(1610743845)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// Read-write int; setting it sends the value straight to the COM object with no range
        /// check on the managed side.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743846)]
        int ScrollColumn {
            [System.Runtime.InteropServices.DispIdAttribute(1610743846)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(1610743846)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.InAttribute()]
            set;
        }
        
        /// <summary>
        /// Read-write int that pairs with ScrollColumn; each is set by its own call, so moving both
        /// is two separate interop calls.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743848)]
        int ScrollRow {
            [System.Runtime.InteropServices.DispIdAttribute(1610743848)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(1610743848)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.InAttribute()]
            set;
        }
        
        /// <summary>
        /// Returns a Sheets collection rather than a Worksheet, unlike ActiveSheet.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743850)]
        OWC10.Sheets SelectedSheets {
            [System.Runtime.InteropServices.DispIdAttribute(1610743850)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(1610743851)]
        OWC10.Range Selection {
            [System.Runtime.InteropServices.DispIdAttribute(1610743851)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// Read-write double, the only writable floating-point member of this interface.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743852)]
        double TabRatio {
            [System.Runtime.InteropServices.DispIdAttribute(1610743852)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(1610743852)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.InAttribute()]
            set;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(1610743854)]
        double Top {
            [System.Runtime.InteropServices.DispIdAttribute(1610743854)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// Typed with the XlWindowType enum and read-only. A value outside the declared enum
        /// members is still passed through as its integer.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743855)]
        OWC10.XlWindowType Type {
            [System.Runtime.InteropServices.DispIdAttribute(1610743855)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// UsableHeight and UsableWidth are read-only doubles and are separate from Height and
        /// Width.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743856)]
        double UsableHeight {
            [System.Runtime.InteropServices.DispIdAttribute(1610743856)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(1610743857)]
        double UsableWidth {
            [System.Runtime.InteropServices.DispIdAttribute(1610743857)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// The string is converted from a COM BSTR on read.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743858)]
        string ViewableRange {
            [System.Runtime.InteropServices.DispIdAttribute(1610743858)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            // On write the string is converted to a BSTR by the marshaler; both accessors must
            // keep the BStr marshaling to match the native signature.
            [System.Runtime.InteropServices.DispIdAttribute(1610743858)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.InAttribute()]
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            set;
        }
        
        /// <summary>
        /// Read-only here: there is no setter, so visibility cannot be changed through this
        /// interface.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743860)]
        bool Visible {
            [System.Runtime.InteropServices.DispIdAttribute(1610743860)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// Returns a Range from its own DispId, 1610743861, separate from ViewableRange, which is a
        /// string.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743861)]
        OWC10.Range VisibleRange {
            [System.Runtime.InteropServices.DispIdAttribute(1610743861)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(1610743862)]
        double Width {
            [System.Runtime.InteropServices.DispIdAttribute(1610743862)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// Read-only int with its own DispId, separate from Index.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743863)]
        int WindowNumber {
            [System.Runtime.InteropServices.DispIdAttribute(1610743863)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// Each of the four direction arguments is an optional object passed by reference as a
        /// VARIANT. In C#, leaving one out of a COM interop call fills it with Type.Missing, which
        /// COM receives as an omitted argument. An explicit value must be held in a variable
        /// because of ref.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743864)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void LargeScroll([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] ref object Down, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] ref object Up, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] ref object ToRight, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] ref object ToLeft);
        
        /// <summary>
        /// Takes and returns int, so a fractional point value must be rounded by the caller before
        /// the call.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743865)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int PointsToScreenPixelsX([System.Runtime.InteropServices.InAttribute()] int Points);
        
        /// <summary>
        /// The vertical counterpart of PointsToScreenPixelsX, with the same int-in, int-out
        /// signature and its own DispId.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743866)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int PointsToScreenPixelsY([System.Runtime.InteropServices.InAttribute()] int Points);
        
        /// <summary>
        /// The x and y arguments are plain ints passed in only; the result is a COM interface
        /// pointer wrapped as a Range.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743867)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        OWC10.Range RangeFromPoint([System.Runtime.InteropServices.InAttribute()] int x, [System.Runtime.InteropServices.InAttribute()] int y);
        
        /// <summary>
        /// Takes no arguments and returns nothing, so the call reports failure only by throwing.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743868)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ResetHeadings();
        
        /// <summary>
        /// The four int arguments are required and passed by value. Only Start is optional and sent
        /// by reference as a VARIANT, so it can be omitted in C# and arrives as Type.Missing.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743869)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ScrollIntoView([System.Runtime.InteropServices.InAttribute()] int Left, [System.Runtime.InteropServices.InAttribute()] int Top, [System.Runtime.InteropServices.InAttribute()] int Width, [System.Runtime.InteropServices.InAttribute()] int Height, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] ref object Start);
        
        /// <summary>
        /// Has the same four optional by-reference VARIANT arguments as LargeScroll, in the same
        /// order: Down, Up, ToRight, ToLeft. Omitted arguments are passed as Type.Missing.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743870)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void SmallScroll([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] ref object Down, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] ref object Up, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] ref object ToRight, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)] ref object ToLeft);
    }
}
