/*
 * Models a page axis as a specialised group axis: it inherits PivotResultGroupAxis and adds
 * SourcePageAxis and PageMember. Every member is a getter that the runtime forwards to the COM
 * object. The inherited members are redeclared with new, in the same order and with the same
 * dispatch IDs as in PivotResultGroupAxis. This lays out the group-axis slots first in this
 * interface's vtable, with the two page-specific getters after them.
 */
using System;
using System.Runtime.InteropServices;
using System.Runtime.CompilerServices;

namespace OWC10
{
    [ComImport]
    [Guid("2719FF1C-6999-4C17-94B3-887FCA2DCFA0")]
    [TypeLibType(4288)]
    public interface PivotResultPageAxis : PivotResultGroupAxis
    {
        /// <summary>
        /// The new modifier hides the same-named inherited declarations. Calls made through a
        /// PivotResultPageAxis reference bind to these slots, while calls through a base-interface
        /// reference use that interface's own slots.
        /// </summary>
        [DispId(1610743808)]
        new PivotData Data { [return: MarshalAs(UnmanagedType.Interface)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610743808)] get; }
        
        
        [DispId(1610743809)]
        new PivotAxis SourceAxis { [DispId(1610743809), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [return: MarshalAs(UnmanagedType.Interface)] get; }
        
        
        [DispId(1610743810)]
        new PivotResultLabel Label { [return: MarshalAs(UnmanagedType.Interface)] [DispId(1610743810), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get; }
        
        
        [DispId(1610743811)]
        new int Left { [DispId(1610743811), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get; }
        
        
        [DispId(1610743812)]
        new int Top { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610743812)] get; }
        
        
        [DispId(1610743813)]
        new int Width { [DispId(1610743813), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get; }
        
        
        [DispId(1610743814)]
        new int Height { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610743814)] get; }
        
        
        [DispId(1610809344)]
        new PivotFields Fields { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809344)] [return: MarshalAs(UnmanagedType.Interface)] get; }
        
        
        [DispId(1610809345)]
        new PivotResultGroupFields GroupFields { [return: MarshalAs(UnmanagedType.Interface)] [DispId(1610809345), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get; }
        
        
        [DispId(1610809346)]
        new PivotAxisMember Member { [return: MarshalAs(UnmanagedType.Interface)] [DispId(1610809346), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get; }
        
        
        /// <summary>
        /// SourcePageAxis and PageMember are the only members this interface adds. They must remain
        /// after the redeclared block to keep their vtable positions, and their dispatch IDs begin
        /// a range above the group-axis IDs.
        /// </summary>
        [DispId(1610874880)]
        PivotGroupAxis SourcePageAxis { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610874880)] [return: MarshalAs(UnmanagedType.Interface)] get; }
        
        
        [DispId(1610874881)]
        PivotPageMember PageMember { [return: MarshalAs(UnmanagedType.Interface)] [DispId(1610874881), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get; }
    }
}
