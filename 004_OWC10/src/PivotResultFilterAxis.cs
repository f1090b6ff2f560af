/*
 * Gives read-only access to a COM result filter axis. The runtime forwards every getter to the
 * underlying object, and no state is kept on the managed side. Apart from the members shared with
 * other result axes, it adds the filter axis it was built from and its field sets. Both of these
 * are returned as COM interface pointers wrapped for managed use.
 */
using System;
using System.Runtime.InteropServices;
using System.Runtime.CompilerServices;

namespace OWC10
{
    [ComImport]
    [Guid("2C8CED13-01AF-11d3-8F35-00600893B533")]
    [TypeLibType(4288)]
    public interface PivotResultFilterAxis : PivotResultAxis
    {
        /// <summary>
        /// These seven members repeat the PivotResultAxis declarations with matching dispatch IDs.
        /// A ComImport interface does not inherit vtable slots, so their order here fixes where the
        /// later members land.
        /// </summary>
        [DispId(1610743808)]
        PivotData Data { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610743808)] [return: MarshalAs(UnmanagedType.Interface)] get; }
        
        
        [DispId(1610743809)]
        PivotAxis SourceAxis { [return: MarshalAs(UnmanagedType.Interface)] [DispId(1610743809), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get; }
        
        
        [DispId(1610743810)]
        PivotResultLabel Label { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610743810)] [return: MarshalAs(UnmanagedType.Interface)] get; }
        
        
        [DispId(1610743811)]
        int Left { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610743811)] get; }
        
        
        [DispId(1610743812)]
        int Top { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610743812)] get; }
        
        
        [DispId(1610743813)]
        int Width { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610743813)] get; }
        
        
        [DispId(1610743814)]
        int Height { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610743814)] get; }
        
        
        /// <summary>
        /// This getter and FieldSets are the two members specific to filter axes. Their dispatch
        /// IDs start a range above the shared block, and late-bound callers reach them by those
        /// IDs.
        /// </summary>
        [DispId(1610809344)]
        PivotFilterAxis SourceFilterAxis { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610809344)] [return: MarshalAs(UnmanagedType.Interface)] get; }
        
        
        [DispId(1610809345)]
        PivotFieldSets FieldSets { [return: MarshalAs(UnmanagedType.Interface)] [DispId(1610809345), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get; }
    }
}
