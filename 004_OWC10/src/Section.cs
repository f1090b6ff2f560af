/*
 * Declares the COM interface for one section of a data page, which the runtime binds to a native
 * object by the interface GUID. Callers walk a tree of sections through six read-only links, and
 * each link returns another Section: parent, child, previous and next sibling, and previous and
 * next section. Expand, Collapse and IsExpanded all deal with the same expanded state, and
 * MakeCurrent moves focus to the section. Every call crosses into COM, so the native object
 * decides each result, including what a link at the edge of the tree returns.
 */
namespace OWC10 {
    using System;
    
    
    /// <summary>
    /// Member order matters here. A ComImport interface is dual by default, so the runtime maps
    /// each member to a vtable slot in declaration order. Inserting, removing or reordering members
    /// makes early-bound calls land on the wrong native method even when every DispId is still
    /// right.
    /// </summary>
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.GuidAttribute("F5B39A68-1480-11D3-8549-00C04FAC67D7")]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(((short)(4288)))]
    public interface Section {
        
        /// <summary>
        /// The DispIds are not in declaration order: Type is 1106 while Expand is 1104. Late-bound
        /// callers find members by these numbers, so each one must keep the value the native type
        /// library gives it.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1106)]
        OWC10.SectTypeEnum Type {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1106)]
            get;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(1102)]
        OWC10.DataPage DataPage {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1102)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
        }
        
        /// <summary>
        /// Marshalled as a bare IDispatch and typed object, so a caller must cast it or use late
        /// binding to reach its members.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1103)]
        object HTMLContainer {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1103)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.IDispatch)]
            get;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(1107)]
        OWC10.Section ParentSection {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1107)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
        }
        
        /// <summary>
        /// Returns a single Section, not a collection, so visiting several sections means chaining
        /// NextSibling or NextSection calls from it.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1108)]
        OWC10.Section ChildSection {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1108)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(1109)]
        OWC10.Section NextSibling {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1109)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(1110)]
        OWC10.Section PreviousSibling {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1110)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
        }
        
        /// <summary>
        /// NextSection and PreviousSection have DispIds 1111 and 1112, separate from the sibling
        /// links at 1109 and 1110. They are distinct native members even though all four return
        /// Section.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1111)]
        OWC10.Section NextSection {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1111)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
        }
        
        [System.Runtime.InteropServices.DispIdAttribute(1112)]
        OWC10.Section PreviousSection {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1112)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
        }
        
        /// <summary>
        /// Read-only here, so code changes this state by calling Expand or Collapse rather than by
        /// assigning it.
        /// </summary>
        [System.Runtime.InteropServices.DispIdAttribute(1113)]
        bool IsExpanded {
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [System.Runtime.InteropServices.DispIdAttribute(1113)]
            get;
        }
        
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1104)]
        void Expand();
        
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1105)]
        void Collapse();
        
        /// <summary>
        /// ScrollIntoView defaults to false, so a C# call with no argument passes false to the
        /// native method.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(1114)]
        void MakeCurrent([System.Runtime.InteropServices.In()] bool ScrollIntoView = false);
    }
}
