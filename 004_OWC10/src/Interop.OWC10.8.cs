/*
 * Declares a COM interface that the runtime binds, by the GUID below, to an existing pivot view
 * object, so managed code can read and change that view's layout, formatting and totals. No member
 * has a managed body. Every accessor and method is marked InternalCall, and the runtime forwards
 * the call to the COM object; a failing HRESULT comes back as an exception. Many getters hand back
 * further COM interfaces (field sets, axes, labels, fonts, a PivotTable), and callers reach most
 * settings by walking into those objects. Totals and field sets are created with the Add methods
 * and removed with the matching Delete methods.
 */
namespace OWC10 {
    using System.Runtime.InteropServices;
    
    
    /// <summary>
    /// With ComImport, no managed class implements this interface. Casting a COM object to
    /// PivotView succeeds only when that object answers QueryInterface for this GUID. Declaration
    /// order fixes the vtable slots used by early-bound calls, so moving, inserting or removing a
    /// member would make later calls land on the wrong slot.
    /// </summary>
    [ComImport()]
    [GuidAttribute("F5B39B29-1480-11D3-8549-00C04FAC67D7")]
    [TypeLibTypeAttribute(((short)4288))]
    public interface PivotView {
        /// <summary>
        /// Dispatch IDs start here and rise in declaration order. A read-only property or a method
        /// uses one ID, and a property with both get and set uses two. So TotalForeColor at
        /// 1610743817 is followed by TotalBackColor at 1610743819. A changed ID would send calls
        /// made through IDispatch to a different member.
        /// </summary>
        [DispIdAttribute(1610743808)]
        PivotFieldSets FieldSets {
            // InternalCall leaves the body to the runtime's COM call path, and the same attribute
            // serves this purpose on every member below. MarshalAs Interface turns the returned
            // interface pointer into a managed reference typed as PivotFieldSets.
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: MarshalAsAttribute(UnmanagedType.Interface)]
            [DispIdAttribute(1610743808)]
            get;
        }
        
        [DispIdAttribute(1610743809)]
        PivotGroupAxis RowAxis {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: MarshalAsAttribute(UnmanagedType.Interface)]
            [DispIdAttribute(1610743809)]
            get;
        }
        
        [DispIdAttribute(1610743810)]
        PivotGroupAxis ColumnAxis {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: MarshalAsAttribute(UnmanagedType.Interface)]
            [DispIdAttribute(1610743810)]
            get;
        }
        
        [DispIdAttribute(1610743811)]
        PivotDataAxis DataAxis {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: MarshalAsAttribute(UnmanagedType.Interface)]
            [DispIdAttribute(1610743811)]
            get;
        }
        
        [DispIdAttribute(1610743812)]
        PivotFilterAxis FilterAxis {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: MarshalAsAttribute(UnmanagedType.Interface)]
            [DispIdAttribute(1610743812)]
            get;
        }
        
        [DispIdAttribute(1610743813)]
        PivotLabel Label {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: MarshalAsAttribute(UnmanagedType.Interface)]
            [DispIdAttribute(1610743813)]
            get;
        }
        
        [DispIdAttribute(1610743814)]
        PivotLabel TitleBar {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: MarshalAsAttribute(UnmanagedType.Interface)]
            [DispIdAttribute(1610743814)]
            get;
        }
        
        [DispIdAttribute(1610743815)]
        PivotTotals Totals {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: MarshalAsAttribute(UnmanagedType.Interface)]
            [DispIdAttribute(1610743815)]
            get;
        }
        
        [DispIdAttribute(1610743816)]
        PivotFont TotalFont {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: MarshalAsAttribute(UnmanagedType.Interface)]
            [DispIdAttribute(1610743816)]
            get;
        }
        
        [DispIdAttribute(1610743817)]
        object TotalForeColor {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: MarshalAsAttribute(UnmanagedType.Struct)]
            [DispIdAttribute(1610743817)]
            get;
            // The In attribute makes the value travel one way, to the COM object. Nothing is
            // copied back into the caller's variable after the call.
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: In()]
            [param: MarshalAsAttribute(UnmanagedType.Struct)]
            [DispIdAttribute(1610743817)]
            set;
        }
        
        [DispIdAttribute(1610743819)]
        object TotalBackColor {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: MarshalAsAttribute(UnmanagedType.Struct)]
            [DispIdAttribute(1610743819)]
            get;
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: In()]
            [param: MarshalAsAttribute(UnmanagedType.Struct)]
            [DispIdAttribute(1610743819)]
            set;
        }
        
        [DispIdAttribute(1610743821)]
        PivotFont HeaderFont {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: MarshalAsAttribute(UnmanagedType.Interface)]
            [DispIdAttribute(1610743821)]
            get;
        }
        
        [DispIdAttribute(1610743822)]
        object HeaderForeColor {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: MarshalAsAttribute(UnmanagedType.Struct)]
            [DispIdAttribute(1610743822)]
            get;
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: In()]
            [param: MarshalAsAttribute(UnmanagedType.Struct)]
            [DispIdAttribute(1610743822)]
            set;
        }
        
        [DispIdAttribute(1610743824)]
        object HeaderBackColor {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: MarshalAsAttribute(UnmanagedType.Struct)]
            [DispIdAttribute(1610743824)]
            get;
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: In()]
            [param: MarshalAsAttribute(UnmanagedType.Struct)]
            [DispIdAttribute(1610743824)]
            set;
        }
        
        [DispIdAttribute(1610743826)]
        PivotHAlignmentEnum HeaderHAlignment {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispIdAttribute(1610743826)]
            get;
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: In()]
            [DispIdAttribute(1610743826)]
            set;
        }
        
        [DispIdAttribute(1610743828)]
        int HeaderHeight {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispIdAttribute(1610743828)]
            get;
        }
        
        [DispIdAttribute(1610743829)]
        PivotFont FieldLabelFont {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: MarshalAsAttribute(UnmanagedType.Interface)]
            [DispIdAttribute(1610743829)]
            get;
        }
        
        [DispIdAttribute(1610743830)]
        object FieldLabelForeColor {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: MarshalAsAttribute(UnmanagedType.Struct)]
            [DispIdAttribute(1610743830)]
            get;
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: In()]
            [param: MarshalAsAttribute(UnmanagedType.Struct)]
            [DispIdAttribute(1610743830)]
            set;
        }
        
        [DispIdAttribute(1610743832)]
        object FieldLabelBackColor {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: MarshalAsAttribute(UnmanagedType.Struct)]
            [DispIdAttribute(1610743832)]
            get;
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: In()]
            [param: MarshalAsAttribute(UnmanagedType.Struct)]
            [DispIdAttribute(1610743832)]
            set;
        }
        
        [DispIdAttribute(1610743834)]
        int FieldLabelHeight {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispIdAttribute(1610743834)]
            get;
        }
        
        [DispIdAttribute(1610743835)]
        int DetailRowHeight {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispIdAttribute(1610743835)]
            get;
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: In()]
            [DispIdAttribute(1610743835)]
            set;
        }
        
        [DispIdAttribute(1610743837)]
        object DetailSortOrder {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: MarshalAsAttribute(UnmanagedType.Struct)]
            [DispIdAttribute(1610743837)]
            get;
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: In()]
            [param: MarshalAsAttribute(UnmanagedType.Struct)]
            [DispIdAttribute(1610743837)]
            set;
        }
        
        [DispIdAttribute(1610743839)]
        PivotViewTotalOrientationEnum TotalOrientation {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispIdAttribute(1610743839)]
            get;
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: In()]
            [DispIdAttribute(1610743839)]
            set;
        }
        
        /// <summary>
        /// Name is marshalled as a BSTR, Field as an interface pointer and Function as its enum
        /// integer. The new total comes back as a PivotTotal reference, which is the same type
        /// AddCalculatedTotal returns.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: MarshalAsAttribute(UnmanagedType.Interface)]
        [DispIdAttribute(1610743841)]
        PivotTotal AddTotal([In()] [MarshalAs(UnmanagedType.BStr)] string Name, [In()] [MarshalAs(UnmanagedType.Interface)] PivotField Field, [In()] PivotTotalFunctionEnum Function);
        
        /// <summary>
        /// The argument is an object marshalled as VARIANT rather than the PivotTotal that AddTotal
        /// returns, so the compiler does not restrict what is passed here.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610743842)]
        void DeleteTotal([In()] [MarshalAs(UnmanagedType.Struct)] object Total);
        
        /// <summary>
        /// Takes only a name and returns the new PivotFieldSet interface. The name travels as a
        /// BSTR, like the names passed to AddTotal.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: MarshalAsAttribute(UnmanagedType.Interface)]
        [DispIdAttribute(1610743843)]
        PivotFieldSet AddFieldSet([In()] [MarshalAs(UnmanagedType.BStr)] string Name);
        
        /// <summary>
        /// Like DeleteTotal, this takes a VARIANT-marshalled object rather than the PivotFieldSet
        /// type, so the argument's type is not checked at compile time.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610743844)]
        void DeleteFieldSet([In()] [MarshalAs(UnmanagedType.Struct)] object FieldSet);
        
        /// <summary>
        /// MaxDataFields is a C# optional parameter. A call that omits it has 0 compiled in at the
        /// call site, so AutoLayout() sends exactly the same value as AutoLayout(0).
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [DispIdAttribute(1610743845)]
        void AutoLayout([In()] int MaxDataFields = 0);
        
        [DispIdAttribute(1610743846)]
        bool TotalAllMembers {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispIdAttribute(1610743846)]
            get;
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: In()]
            [DispIdAttribute(1610743846)]
            set;
        }
        
        [DispIdAttribute(1610743848)]
        int DetailMaxWidth {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispIdAttribute(1610743848)]
            get;
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: In()]
            [DispIdAttribute(1610743848)]
            set;
        }
        
        [DispIdAttribute(1610743850)]
        int DetailMaxHeight {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispIdAttribute(1610743850)]
            get;
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: In()]
            [DispIdAttribute(1610743850)]
            set;
        }
        
        [DispIdAttribute(1610743852)]
        bool DetailAutoFit {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispIdAttribute(1610743852)]
            get;
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: In()]
            [DispIdAttribute(1610743852)]
            set;
        }
        
        [DispIdAttribute(1610743854)]
        bool IsFiltered {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispIdAttribute(1610743854)]
            get;
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: In()]
            [DispIdAttribute(1610743854)]
            set;
        }
        
        [DispIdAttribute(1610743856)]
        bool DisplayCalculatedMembers {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispIdAttribute(1610743856)]
            get;
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: In()]
            [DispIdAttribute(1610743856)]
            set;
        }
        
        [DispIdAttribute(1610743858)]
        bool UseProviderFormatting {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [TypeLibFunc(((short)64))]
            [DispIdAttribute(1610743858)]
            get;
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [TypeLibFunc(((short)64))]
            [param: In()]
            [DispIdAttribute(1610743858)]
            set;
        }
        
        [DispIdAttribute(1610743860)]
        PivotTableExpandEnum ExpandDetails {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispIdAttribute(1610743860)]
            get;
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: In()]
            [DispIdAttribute(1610743860)]
            set;
        }
        
        [DispIdAttribute(1610743862)]
        PivotTable Control {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: MarshalAsAttribute(UnmanagedType.Interface)]
            [DispIdAttribute(1610743862)]
            get;
        }
        
        /// <summary>
        /// Unlike AddTotal, this takes no PivotField or function enum. It takes three BSTR strings
        /// and a SolveOrder that becomes 0 when omitted. The result is still a PivotTotal, so it
        /// fits wherever a PivotTotal is expected.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: MarshalAsAttribute(UnmanagedType.Interface)]
        [DispIdAttribute(1610743863)]
        PivotTotal AddCalculatedTotal([In()] [MarshalAs(UnmanagedType.BStr)] string Name, [In()] [MarshalAs(UnmanagedType.BStr)] string Caption, [In()] [MarshalAs(UnmanagedType.BStr)] string Expression, [In()] int SolveOrder = 0);
        
        [DispIdAttribute(1610743864)]
        PivotGroupAxis PageAxis {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: MarshalAsAttribute(UnmanagedType.Interface)]
            [DispIdAttribute(1610743864)]
            get;
        }
        
        [DispIdAttribute(1610743865)]
        PivotTableExpandEnum ExpandMembers {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispIdAttribute(1610743865)]
            get;
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: In()]
            [DispIdAttribute(1610743865)]
            set;
        }
        
        [DispIdAttribute(1610743867)]
        bool AllowEdits {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispIdAttribute(1610743867)]
            get;
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: In()]
            [DispIdAttribute(1610743867)]
            set;
        }
        
        [DispIdAttribute(1610743869)]
        bool AllowAdditions {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispIdAttribute(1610743869)]
            get;
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: In()]
            [DispIdAttribute(1610743869)]
            set;
        }
        
        [DispIdAttribute(1610743871)]
        bool AllowDeletions {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispIdAttribute(1610743871)]
            get;
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: In()]
            [DispIdAttribute(1610743871)]
            set;
        }
        
        [DispIdAttribute(1610743873)]
        PivotFont PropertyCaptionFont {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: MarshalAsAttribute(UnmanagedType.Interface)]
            [DispIdAttribute(1610743873)]
            get;
        }
        
        [DispIdAttribute(1610743874)]
        PivotFont PropertyValueFont {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: MarshalAsAttribute(UnmanagedType.Interface)]
            [DispIdAttribute(1610743874)]
            get;
        }
        
        [DispIdAttribute(1610743875)]
        PivotHAlignmentEnum PropertyCaptionHAlignment {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispIdAttribute(1610743875)]
            get;
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: In()]
            [DispIdAttribute(1610743875)]
            set;
        }
        
        [DispIdAttribute(1610743877)]
        PivotHAlignmentEnum PropertyValueHAlignment {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispIdAttribute(1610743877)]
            get;
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: In()]
            [DispIdAttribute(1610743877)]
            set;
        }
        
        [DispIdAttribute(1610743879)]
        bool DisplayCellColor {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [TypeLibFunc(((short)64))]
            [DispIdAttribute(1610743879)]
            get;
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [TypeLibFunc(((short)64))]
            [param: In()]
            [DispIdAttribute(1610743879)]
            set;
        }
        
        [DispIdAttribute(1610743881)]
        bool FilterCrossJoins {
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [DispIdAttribute(1610743881)]
            get;
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: In()]
            [DispIdAttribute(1610743881)]
            set;
        }
    }
}
