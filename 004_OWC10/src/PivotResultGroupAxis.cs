/*
 * Gives read-only access to a COM result group axis, such as a row or column axis, through getters
 * that the runtime forwards to the COM object. The group-axis-specific getters lead on to its
 * PivotFields, to its result group fields, and to a PivotAxisMember. PivotResultPageAxis builds on
 * this interface, so its declaration order is also the start of the page axis's vtable layout.
 */
using System;
using System.Runtime.InteropServices;
using System.Runtime.CompilerServices;

namespace OWC10
{
    [ComImport]
    [Guid("2C8CED10-01AF-11d3-8F35-00600893B533")]
    [TypeLibType(4288)]
    public interface PivotResultGroupAxis : PivotResultAxis
    {
        /// <summary>
        /// The shared PivotResultAxis members are repeated with the same dispatch IDs because
        /// ComImport interfaces get no slots from their base. Moving any of them would misalign
        /// Fields, GroupFields and Member.
        /// </summary>
        [DispId(1610743808)]
        PivotData Data { [return: MarshalAs(UnmanagedType.Interface)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610743808)] get; }
        
        
        [DispId(1610743809)]
        PivotAxis SourceAxis { [DispId(1610743809), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [return: MarshalAs(UnmanagedType.Interface)] get; }
        
        
        [DispId(1610743810)]
        PivotResultLabel Label { [DispId(1610743810), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [return: MarshalAs(UnmanagedType.Interface)] get; }
        
        
        [DispId(1610743811)]
        int Left { [DispId(1610743811), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get; }
        
        
        [DispId(1610743812)]
        int Top { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610743812)] get; }
        
        
        [DispId(1610743813)]
        int Width { [DispId(1610743813), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get; }
        
        
        [DispId(1610743814)]
        int Height { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610743814)] get; }
        
        
        [DispId(1610809344)]
        PivotFields Fields { [DispId(1610809344), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [return: MarshalAs(UnmanagedType.Interface)] get; }
        
        
        /// <summary>
        /// Returns the typed collection declared in PivotResultGroupFields, which callers can index
        /// with a VARIANT key or walk with foreach.
        /// </summary>
        [DispId(1610809345)]
        PivotResultGroupFields GroupFields { [return: MarshalAs(UnmanagedType.Interface)] [DispId(1610809345), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get; }
        
        
        [DispId(1610809346)]
        PivotAxisMember Member { [return: MarshalAs(UnmanagedType.Interface)] [DispId(1610809346), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get; }
    }
}
