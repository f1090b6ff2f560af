/*
 * Declares the COM interface for one grouping level of a data page. It covers how records are
 * grouped (a mode plus an interval), which sections show, how many records a page holds, and the
 * edit permissions. It also holds sort and filter strings and the ids of the elements that render
 * each section. Each property reaches the unmanaged object through InternalCall accessors that
 * share its dispatch id, and strings cross as BSTRs. Some members are set-only, and some are
 * hidden or restricted by their TypeLibFunc flags. The declared order must stay fixed because
 * calls bind to vtable slots.
 */
namespace OWC10 {
    using global::System.Runtime.CompilerServices;
    using global::System.Runtime.InteropServices;
    
    
    /// <summary>
    /// Flags 4288 (0x10C0) mark the interface dispatchable, dual and non-extensible. With no
    /// InterfaceType attribute, the runtime treats a ComImport interface as dual, so IDispatch's
    /// slots come before these members.
    /// </summary>
    [ComImport()]
    [GuidAttribute("F5B39A76-1480-11D3-8549-00C04FAC67D7")]
    [TypeLibTypeAttribute(((short)(4288)))]
    public interface GroupLevel {
        
        /// <summary>
        /// The grouping mode travels as the integer value of DscGroupOnEnum. GroupInterval is a
        /// separate double, so mode and interval are read and written in separate calls, and
        /// nothing here checks that they fit together.
        /// </summary>
        [DispId(800)]
        DscGroupOnEnum GroupOn {
            [DispId(800)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [DispId(800)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In()]
            set;
        }
        
        [DispId(807)]
        double GroupInterval {
            [DispId(807)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [DispId(807)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In()]
            set;
        }
        
        /// <summary>
        /// GroupHeader, GroupFooter, CaptionSection and RecordNavigationSection are independent
        /// bool switches with dispatch ids 801 to 804, and each set is one call to the unmanaged
        /// object.
        /// </summary>
        [DispId(801)]
        bool GroupHeader {
            [DispId(801)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [DispId(801)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In()]
            set;
        }
        
        [DispId(802)]
        bool GroupFooter {
            [DispId(802)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [DispId(802)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In()]
            set;
        }
        
        [DispId(803)]
        bool CaptionSection {
            [DispId(803)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [DispId(803)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In()]
            set;
        }
        
        [DispId(804)]
        bool RecordNavigationSection {
            [DispId(804)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [DispId(804)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In()]
            set;
        }
        
        /// <summary>
        /// DataPageSize is a signed int with no managed range check, so zero or negative values
        /// reach the unmanaged object unchanged, and it alone decides how to treat them.
        /// </summary>
        [DispId(805)]
        int DataPageSize {
            [DispId(805)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [DispId(805)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In()]
            set;
        }
        
        [DispId(806)]
        bool ExpandedByDefault {
            [DispId(806)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [DispId(806)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In()]
            set;
        }
        
        /// <summary>
        /// GroupFilterControl and GroupFilterField (816) are separate strings. Assigning null sends
        /// a null BSTR, not an empty string.
        /// </summary>
        [DispId(808)]
        string GroupFilterControl {
            [DispId(808)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [DispId(808)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In()]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }
        
        [DispId(809)]
        string DefaultSort {
            [DispId(809)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [DispId(809)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In()]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }
        
        /// <summary>
        /// Flag 1024 is FNonBrowsable on both accessors, so RecordSource is left out of property
        /// browsers but stays readable and writable from code.
        /// </summary>
        [DispId(810)]
        string RecordSource {
            [DispId(810)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [TypeLibFuncAttribute(((short)(1024)))]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [DispId(810)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [TypeLibFuncAttribute(((short)(1024)))]
            [param: In()]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }
        
        /// <summary>
        /// Flag 64 is FHidden. This property and the next three element-id properties (dispatch ids
        /// 811 to 814) are hidden from object browsers yet still fully read-write from managed
        /// code.
        /// </summary>
        [DispId(811)]
        string CaptionElementId {
            [DispId(811)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [TypeLibFuncAttribute(((short)(64)))]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [DispId(811)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [TypeLibFuncAttribute(((short)(64)))]
            [param: In()]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }
        
        [DispId(812)]
        string HeaderElementId {
            [DispId(812)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [TypeLibFuncAttribute(((short)(64)))]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [DispId(812)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [TypeLibFuncAttribute(((short)(64)))]
            [param: In()]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }
        
        [DispId(813)]
        string FooterElementId {
            [DispId(813)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [TypeLibFuncAttribute(((short)(64)))]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [DispId(813)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [TypeLibFuncAttribute(((short)(64)))]
            [param: In()]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }
        
        [DispId(814)]
        string RecordNavigationElementId {
            [DispId(814)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [TypeLibFuncAttribute(((short)(64)))]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [DispId(814)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [TypeLibFuncAttribute(((short)(64)))]
            [param: In()]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }
        
        /// <summary>
        /// Flag 65 is FHidden plus FRestricted, which keeps GroupedOnField out of browsers and
        /// scripting. It is read-only and returns the field as an interface wrapper.
        /// </summary>
        [DispId(815)]
        PageField GroupedOnField {
            [DispId(815)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [TypeLibFuncAttribute(((short)(65)))]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }
        
        [DispId(816)]
        string GroupFilterField {
            [DispId(816)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [DispId(816)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In()]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }
        
        /// <summary>
        /// SGWindow and SGMessage have setters only, so values can be pushed to the unmanaged
        /// object but not read back through this interface. Both carry flag 65, like
        /// GroupedOnField.
        /// </summary>
        [DispId(817)]
        int SGWindow {
            [DispId(817)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [TypeLibFuncAttribute(((short)(65)))]
            [param: In()]
            set;
        }
        
        [DispId(818)]
        uint SGMessage {
            [DispId(818)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [TypeLibFuncAttribute(((short)(65)))]
            [param: In()]
            set;
        }
        
        /// <summary>
        /// SetDesignerFlags is the interface's only plain method. It sends an int and a bool in one
        /// call and, with flag 65, is hidden and restricted.
        /// </summary>
        [DispId(830)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [TypeLibFuncAttribute(((short)(65)))]
        void SetDesignerFlags([In()] int grfFlags, bool vfSet);
        
        /// <summary>
        /// AllowEdits, AllowAdditions, AllowDeletions and RecordSelector are independent bool
        /// switches with dispatch ids 819 to 822.
        /// </summary>
        [DispId(819)]
        bool AllowEdits {
            [DispId(819)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [DispId(819)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In()]
            set;
        }
        
        [DispId(820)]
        bool AllowAdditions {
            [DispId(820)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [DispId(820)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In()]
            set;
        }
        
        [DispId(821)]
        bool AllowDeletions {
            [DispId(821)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [DispId(821)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In()]
            set;
        }
        
        [DispId(822)]
        bool RecordSelector {
            [DispId(822)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [DispId(822)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In()]
            set;
        }
        
        /// <summary>
        /// AlternateRowColor is typed as a string, so the colour crosses as BSTR text in whatever
        /// form the unmanaged object accepts, not as a number.
        /// </summary>
        [DispId(823)]
        string AlternateRowColor {
            [DispId(823)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [DispId(823)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In()]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }
        
        /// <summary>
        /// Dispatch id -800 is the standard name id. Name has only a getter, flagged 1088
        /// (FNonBrowsable plus FHidden), so a level cannot be renamed through this interface.
        /// </summary>
        [DispId(-800)]
        string Name {
            [DispId(-800)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [TypeLibFuncAttribute(((short)(1088)))]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }
    }
}
