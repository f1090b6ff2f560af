/*
 * Declares managed views of COM interfaces so .NET code can call a pivot component's objects: a
 * page member, a page-member collection, a cell range, and two kinds of result axis. The types
 * hold no state and have no managed bodies. Every getter, setter and method is routed by the
 * runtime to the COM object behind a runtime callable wrapper. A page member leads to its
 * children, parent, total and search results, each returned as another interface from this set or
 * a related one. The collection can be indexed with a VARIANT and walked with foreach. A range
 * addresses a cell by a row member paired with a column member. In each interface the declaration
 * order is the vtable order used for early-bound calls, so reordering, inserting or deleting a
 * member moves every later slot.
 */
namespace OWC10 {
    
    
    /// <summary>
    /// A COM page member. Casting a wrapper to this type runs QueryInterface with the GUID below,
    /// and an object that does not answer it makes the cast throw InvalidCastException. No
    /// InterfaceTypeAttribute is given, so the default dual layout applies. Calls go through the
    /// vtable in the order written here, and the DispIds are used only when a call goes through
    /// IDispatch. The members fall into three DispId runs that start at 1610743808, 1610809344 and
    /// 1610874880.
    /// </summary>
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.GuidAttribute("C575AE1E-3959-441A-BED4-D3DEA9EB8037")]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(4288)))]
    public interface PivotPageMember : OWC10.PivotAxisMember {
        
        /// <summary>
        /// This is the first vtable slot of the interface. The returned interface pointer comes
        /// back wrapped as a managed object, and that object keeps a COM reference until it is
        /// collected or released with Marshal.ReleaseComObject.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743808)]
        OWC10.PivotView View {
            // The accessor repeats the property's DispId so that IDispatch lookups of the getter
            // resolve to the same id. InternalCall marks the body as supplied by the runtime,
            // which is why no managed implementation exists.
            [System.Runtime.InteropServices.DispIdAttribute(1610743808)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
        }
        
        /// <summary>
        /// This is one of three child views on the same member. ChildMembers returns PivotMembers,
        /// ChildAxisMembers returns PivotAxisMembers, and ChildPageMembers returns
        /// PivotPageMembers, each in its own DispId run.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743809)]
        OWC10.PivotMembers ChildMembers {
            [System.Runtime.InteropServices.DispIdAttribute(1610743809)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
        }
        
        /// <summary>
        /// The parent is returned as the general PivotMember type. ParentAxisMember and
        /// ParentPageMember return the same relation typed for the later runs.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743810)]
        OWC10.PivotMember ParentMember {
            [System.Runtime.InteropServices.DispIdAttribute(1610743810)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
        }
        
        /// <summary>
        /// In C# this reads as member[path, format], and other .NET languages see it under the name
        /// FindMember. All indexers in a type must share one name, and FindAxisMember and
        /// FindPageMember take the same (string, enum) parameters. For that reason those two are
        /// declared as get_ methods and cannot be extra indexers. Path travels as a BSTR, and
        /// Format travels as the enum's integer value.
        /// </summary>
        [System.Runtime.CompilerServices.IndexerNameAttribute("FindMember")]
        [System.Runtime.InteropServices.DispIdAttribute(1610743811)]
        OWC10.PivotMember this[[System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Path, [System.Runtime.InteropServices.InAttribute()] OWC10.PivotMemberFindFormatEnum Format] {
            [System.Runtime.InteropServices.DispIdAttribute(1610743811)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
        }
        
        /// <summary>
        /// Name (6023), Caption (6028) and UniqueName (6022) carry small fixed ids. The members
        /// around them continue the 16107438xx run: FindMember is …811, Value is …814 and Field is
        /// …816. The vtable slot therefore follows position in this list, and the DispId says
        /// nothing about order.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(6023)]
        string Name {
            [System.Runtime.InteropServices.DispIdAttribute(6023)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get;
        }
        
        /// <summary>
        /// The returned BSTR is turned into a managed string and the native copy is freed by the
        /// marshaler, so the caller owns nothing to release.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(6028)]
        string Caption {
            [System.Runtime.InteropServices.DispIdAttribute(6028)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get;
        }
        
        /// <summary>
        /// UnmanagedType.Struct marshals a VARIANT, so the result is an object whose runtime type
        /// depends on the VARIANT type the server returns. For example, VT_I4 becomes a boxed int
        /// and VT_EMPTY becomes null. Callers must test the type before casting.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743814)]
        object Value {
            [System.Runtime.InteropServices.DispIdAttribute(1610743814)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
            get;
        }
        
        /// <summary>
        /// UniqueName takes the slot between Value (…814) and Field (…816) despite its id of 6022,
        /// so it must stay in this position.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(6022)]
        string UniqueName {
            [System.Runtime.InteropServices.DispIdAttribute(6022)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get;
        }
        
        /// <summary>
        /// The field is returned as an interface pointer and wrapped like the other object-valued
        /// getters.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743816)]
        OWC10.PivotField Field {
            [System.Runtime.InteropServices.DispIdAttribute(1610743816)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
        }
        
        /// <summary>
        /// get_Path is a parameterized getter written as a plain method, because the indexer name
        /// is already taken by FindMember. It takes the same PivotMemberFindFormatEnum type as
        /// FindMember and returns a managed string built from a BSTR.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743817)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string get_Path([System.Runtime.InteropServices.InAttribute()] OWC10.PivotMemberFindFormatEnum Format);
        
        /// <summary>
        /// Like Value, TimeValue is a VARIANT, so the boxed type of the result comes from the
        /// server and has to be checked by the caller.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743818)]
        object TimeValue {
            [System.Runtime.InteropServices.DispIdAttribute(1610743818)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Struct)]
            get;
        }
        
        /// <summary>
        /// Without MarshalAs, a bool on a COM interface uses VARIANT_BOOL. A non-zero short such as
        /// -1 arrives as true and 0 arrives as false.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743819)]
        bool IsValid {
            [System.Runtime.InteropServices.DispIdAttribute(1610743819)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// The enum comes back as its underlying integer. A C# enum can hold values that have no
        /// named member, so a switch over the result needs a default branch.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743820)]
        OWC10.PivotMemberCustomGroupTypeEnum CustomGroupType {
            [System.Runtime.InteropServices.DispIdAttribute(1610743820)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// The second DispId run begins here at 1610809344 and continues through SourceMember at
        /// 1610809365.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809344)]
        OWC10.PivotAxisMembers ChildAxisMembers {
            [System.Runtime.InteropServices.DispIdAttribute(1610809344)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
        }
        
        /// <summary>
        /// The result is typed as the base PivotAxisMember. Treating it as a PivotPageMember needs
        /// a cast, which performs another QueryInterface.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809345)]
        OWC10.PivotAxisMember ParentAxisMember {
            [System.Runtime.InteropServices.DispIdAttribute(1610809345)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
        }
        
        /// <summary>
        /// get_FindAxisMember has the same parameter list as the FindMember indexer but returns
        /// PivotAxisMember. Because of that shared signature it can only be a method here.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809346)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
        OWC10.PivotAxisMember get_FindAxisMember([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Path, [System.Runtime.InteropServices.InAttribute()] OWC10.PivotMemberFindFormatEnum Format);
        
        /// <summary>
        /// TotalMember returns the total as PivotAxisMember. TotalPageMember later returns the same
        /// relation typed as PivotPageMember.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809347)]
        OWC10.PivotAxisMember TotalMember {
            [System.Runtime.InteropServices.DispIdAttribute(1610809347)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
        }
        
        /// <summary>
        /// The axis comes back as a PivotResultGroupAxis, the base type that PivotResultColumnAxis
        /// below extends.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809348)]
        OWC10.PivotResultGroupAxis Axis {
            [System.Runtime.InteropServices.DispIdAttribute(1610809348)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
        }
        
        /// <summary>
        /// Expanded is read/write, and its getter and setter share DispId 1610809349. Assigning it
        /// calls the COM object at once. A failing HRESULT from that call is raised as a managed
        /// exception at the assignment.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809349)]
        bool Expanded {
            [System.Runtime.InteropServices.DispIdAttribute(1610809349)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            // [param: In] marks the implicit value parameter as input only, so nothing is copied
            // back after the call.
            [System.Runtime.InteropServices.DispIdAttribute(1610809349)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.InAttribute()]
            set;
        }
        
        /// <summary>
        /// Top and Left only have getters. Width and Height below also have setters, so only size
        /// can be changed through this interface.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809351)]
        int Top {
            [System.Runtime.InteropServices.DispIdAttribute(1610809351)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// Left is a 32-bit signed value like Top, read through its own slot directly after Top.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809352)]
        int Left {
            [System.Runtime.InteropServices.DispIdAttribute(1610809352)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// Width's setter has the same DispId as its getter. The next member, Height, starts at
        /// …355, two above …353.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809353)]
        int Width {
            [System.Runtime.InteropServices.DispIdAttribute(1610809353)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(1610809353)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.InAttribute()]
            set;
        }
        
        /// <summary>
        /// Height is read/write in the same way as Width. A failing set surfaces as an exception
        /// from the assignment.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809355)]
        int Height {
            [System.Runtime.InteropServices.DispIdAttribute(1610809355)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(1610809355)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.InAttribute()]
            set;
        }
        
        /// <summary>
        /// AutoFit is a read/write bool. Both directions use VARIANT_BOOL because no MarshalAs is
        /// given.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809357)]
        bool AutoFit {
            [System.Runtime.InteropServices.DispIdAttribute(1610809357)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
            [System.Runtime.InteropServices.DispIdAttribute(1610809357)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [param: System.Runtime.InteropServices.InAttribute()]
            set;
        }
        
        /// <summary>
        /// Hyperlink returns an interface pointer wrapped as a managed object, which holds a COM
        /// reference until it is released.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809359)]
        OWC10.PivotHyperlink Hyperlink {
            [System.Runtime.InteropServices.DispIdAttribute(1610809359)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
        }
        
        /// <summary>
        /// MemberProperties returns a PivotResultMemberProperties collection object, again as a
        /// wrapped interface pointer.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809360)]
        OWC10.PivotResultMemberProperties MemberProperties {
            [System.Runtime.InteropServices.DispIdAttribute(1610809360)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
        }
        
        /// <summary>
        /// GroupField returns PivotResultGroupField, the same kind of object that
        /// PivotResultColumnAxis.GroupFields hands out as a collection.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809361)]
        OWC10.PivotResultGroupField GroupField {
            [System.Runtime.InteropServices.DispIdAttribute(1610809361)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
        }
        
        /// <summary>
        /// ShowDetails takes no arguments and returns nothing. The only feedback is the HRESULT,
        /// and a failure code is thrown as an exception.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809362)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ShowDetails();
        
        /// <summary>
        /// HideDetails sits in the slot directly after ShowDetails, with DispId …363 following
        /// …362.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809363)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void HideDetails();
        
        /// <summary>
        /// IsTotal returns a bool marshaled as VARIANT_BOOL, like the other flags on this
        /// interface.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809364)]
        bool IsTotal {
            [System.Runtime.InteropServices.DispIdAttribute(1610809364)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// SourceMember returns a general PivotMember. It closes the second DispId run at …365.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809365)]
        OWC10.PivotMember SourceMember {
            [System.Runtime.InteropServices.DispIdAttribute(1610809365)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
        }
        
        /// <summary>
        /// The third DispId run starts here at 1610874880. Each member of this run returns
        /// page-member types rather than the general or axis types.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610874880)]
        OWC10.PivotPageMembers ChildPageMembers {
            [System.Runtime.InteropServices.DispIdAttribute(1610874880)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
        }
        
        /// <summary>
        /// ParentPageMember repeats the parent relation already offered by ParentMember and
        /// ParentAxisMember, this time typed as PivotPageMember.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610874881)]
        OWC10.PivotPageMember ParentPageMember {
            [System.Runtime.InteropServices.DispIdAttribute(1610874881)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
        }
        
        /// <summary>
        /// get_FindPageMember takes the same (Path, Format) pair as FindMember and
        /// get_FindAxisMember. It is a method for the same indexer-name reason.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610874882)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)]
        OWC10.PivotPageMember get_FindPageMember([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Path, [System.Runtime.InteropServices.InAttribute()] OWC10.PivotMemberFindFormatEnum Format);
        
        /// <summary>
        /// TotalPageMember returns PivotPageMember. It is the last slot, so any member added after
        /// it gets a new slot without moving the others.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610874883)]
        OWC10.PivotPageMember TotalPageMember {
            [System.Runtime.InteropServices.DispIdAttribute(1610874883)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
        }
    }
    
    /// <summary>
    /// This collection derives from IEnumerable, so foreach works on it. Each element comes back as
    /// object and is cast to the loop variable's type, PivotPageMember for example.
    /// </summary>
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.GuidAttribute("E3AB2FF8-B95F-4C05-BF3F-6E9BA007F81C")]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(4288)))]
    public interface PivotPageMembers : System.Collections.IEnumerable {
        
        /// <summary>
        /// DispId 0 makes the indexer the default member for IDispatch callers. The index is
        /// marshaled as a VARIANT, so a C# int arrives as VT_I4 and a string as VT_BSTR. Which
        /// kinds of index the server accepts is decided by the server.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(0)]
        OWC10.PivotPageMember this[[System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] object Index] {
            [System.Runtime.InteropServices.DispIdAttribute(0)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
        }
        
        /// <summary>
        /// Count is a 32-bit signed value read from the COM object on each access. Nothing is
        /// cached on the managed side.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743809)]
        int Count {
            [System.Runtime.InteropServices.DispIdAttribute(1610743809)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// DispId -4 is the standard enumerator id. The custom marshaler wraps the IEnumVARIANT
        /// that the server returns as an IEnumerator, and FRestricted marks the method as hidden
        /// from some late-bound tools while foreach still uses it.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(-4)]
        [System.Runtime.InteropServices.TypeLibFuncAttribute(System.Runtime.InteropServices.TypeLibFuncFlags.FRestricted)]
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler" +
            ", CustomMarshalers, Version=1.0.3300.0, Culture=neutral, PublicKeyToken=b03f5f7f" +
            "11d50a3a")]
        System.Collections.IEnumerator GetEnumerator();
    }
    
    /// <summary>
    /// PivotRange has no base interface, so its vtable starts with TopLeft right after the standard
    /// COM slots that dual interfaces always carry.
    /// </summary>
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.GuidAttribute("F5B39B4A-1480-11D3-8549-00C04FAC67D7")]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(4288)))]
    public interface PivotRange {
        
        /// <summary>
        /// TopLeft and BottomRight each return a PivotCell. They are separate calls, and each
        /// returns its own wrapper.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743808)]
        OWC10.PivotCell TopLeft {
            [System.Runtime.InteropServices.DispIdAttribute(1610743808)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
        }
        
        /// <summary>
        /// BottomRight takes the slot after TopLeft, with DispId …809 following …808.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743809)]
        OWC10.PivotCell BottomRight {
            [System.Runtime.InteropServices.DispIdAttribute(1610743809)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
        }
        
        /// <summary>
        /// RowMembers returns the PivotRowMembers collection for the range. ColumnMembers below is
        /// its column counterpart.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743810)]
        OWC10.PivotRowMembers RowMembers {
            [System.Runtime.InteropServices.DispIdAttribute(1610743810)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
        }
        
        /// <summary>
        /// ColumnMembers comes next as PivotColumnMembers, one slot after RowMembers.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743811)]
        OWC10.PivotColumnMembers ColumnMembers {
            [System.Runtime.InteropServices.DispIdAttribute(1610743811)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
        }
        
        /// <summary>
        /// This indexer reads as range[row, column] and is exposed to other languages as Cells. The
        /// row argument comes first and the column second, and both are marshaled as interface
        /// pointers of the declared types.
        /// </summary>
        [System.Runtime.CompilerServices.IndexerNameAttribute("Cells")]
        [System.Runtime.InteropServices.DispIdAttribute(1610743812)]
        OWC10.PivotCell this[[System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)] OWC10.PivotRowMember Row, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)] OWC10.PivotColumnMember Column] {
            [System.Runtime.InteropServices.DispIdAttribute(1610743812)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
        }
    }
    
    /// <summary>
    /// PivotResultAxis exposes a result axis: its data, source axis, label, and four read-only
    /// integer bounds. The first seven members of PivotResultColumnAxis below mirror it slot for
    /// slot.
    /// </summary>
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.GuidAttribute("D1AFFCE4-FCE5-11D2-8F35-00600893B533")]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(4288)))]
    public interface PivotResultAxis {
        
        /// <summary>
        /// The PivotData object is returned as a wrapped interface pointer.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743808)]
        OWC10.PivotData Data {
            [System.Runtime.InteropServices.DispIdAttribute(1610743808)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
        }
        
        /// <summary>
        /// SourceAxis returns a PivotAxis, which is a different interface from this result axis.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743809)]
        OWC10.PivotAxis SourceAxis {
            [System.Runtime.InteropServices.DispIdAttribute(1610743809)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
        }
        
        /// <summary>
        /// The label is returned as a PivotResultLabel object.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743810)]
        OWC10.PivotResultLabel Label {
            [System.Runtime.InteropServices.DispIdAttribute(1610743810)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
        }
        
        /// <summary>
        /// Left, Top, Width and Height are get-only here, unlike PivotPageMember's settable Width
        /// and Height. Note that the order is Left then Top, the reverse of PivotPageMember.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743811)]
        int Left {
            [System.Runtime.InteropServices.DispIdAttribute(1610743811)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// Top is read-only, with DispId …812.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743812)]
        int Top {
            [System.Runtime.InteropServices.DispIdAttribute(1610743812)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// Width has no setter on this interface, so the size cannot be changed through it.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743813)]
        int Width {
            [System.Runtime.InteropServices.DispIdAttribute(1610743813)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// Height closes this interface with DispId …814 and has no setter.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743814)]
        int Height {
            [System.Runtime.InteropServices.DispIdAttribute(1610743814)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }
    }
    
    /// <summary>
    /// This derives from PivotResultGroupAxis. Its first seven members match PivotResultAxis
    /// exactly, with the same names, types, order and DispIds from 1610743808 to 1610743814,
    /// followed by runs at 1610809344 and 1610874880.
    /// </summary>
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.GuidAttribute("2C8CED12-01AF-11D3-8F35-00600893B533")]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(4288)))]
    public interface PivotResultColumnAxis : OWC10.PivotResultGroupAxis {
        
        /// <summary>
        /// Data keeps the same DispId, 1610743808, as in PivotResultAxis. Changing it here would
        /// break IDispatch calls that use that id.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743808)]
        OWC10.PivotData Data {
            [System.Runtime.InteropServices.DispIdAttribute(1610743808)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
        }
        
        /// <summary>
        /// SourceAxis returns a PivotAxis, the same as in PivotResultAxis.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743809)]
        OWC10.PivotAxis SourceAxis {
            [System.Runtime.InteropServices.DispIdAttribute(1610743809)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
        }
        
        /// <summary>
        /// Label returns the same PivotResultLabel type as in PivotResultAxis.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743810)]
        OWC10.PivotResultLabel Label {
            [System.Runtime.InteropServices.DispIdAttribute(1610743810)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
        }
        
        /// <summary>
        /// Left through Height repeat PivotResultAxis in the same slot order, all of them get-only.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610743811)]
        int Left {
            [System.Runtime.InteropServices.DispIdAttribute(1610743811)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(1610743812)]
        int Top {
            [System.Runtime.InteropServices.DispIdAttribute(1610743812)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(1610743813)]
        int Width {
            [System.Runtime.InteropServices.DispIdAttribute(1610743813)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(1610743814)]
        int Height {
            [System.Runtime.InteropServices.DispIdAttribute(1610743814)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            get;
        }
        
        /// <summary>
        /// The second run starts here at 1610809344 with a PivotFields collection.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809344)]
        OWC10.PivotFields Fields {
            [System.Runtime.InteropServices.DispIdAttribute(1610809344)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
        }
        
        /// <summary>
        /// GroupFields returns a PivotResultGroupFields collection.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809345)]
        OWC10.PivotResultGroupFields GroupFields {
            [System.Runtime.InteropServices.DispIdAttribute(1610809345)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
        }
        
        /// <summary>
        /// Member is returned as the base PivotAxisMember type. Reaching page- or column-specific
        /// members needs a cast, which performs QueryInterface.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610809346)]
        OWC10.PivotAxisMember Member {
            [System.Runtime.InteropServices.DispIdAttribute(1610809346)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
        }
        
        /// <summary>
        /// The third run starts here at 1610874880. SourceColumnAxis returns a PivotGroupAxis,
        /// which is a different interface from SourceAxis's PivotAxis.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610874880)]
        OWC10.PivotGroupAxis SourceColumnAxis {
            [System.Runtime.InteropServices.DispIdAttribute(1610874880)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
        }
        
        /// <summary>
        /// ColumnMember returns the column-typed PivotColumnMember, one slot after
        /// SourceColumnAxis.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1610874881)]
        OWC10.PivotColumnMember ColumnMember {
            [System.Runtime.InteropServices.DispIdAttribute(1610874881)]
            [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
        }
    }
}
