/*
 * Gives .NET code typed, read-only access to a COM result data axis. [ComImport] and the
 * InternalCall/Runtime attributes mean none of these getters has a managed body; the runtime
 * forwards each call to the underlying COM object, and nothing here keeps state. Every member is a
 * getter that returns either an int or another interop interface marshalled as a COM interface
 * pointer. Callers use it to step from this axis to its data, source axis, label, data-axis
 * source, fields and totals.
 */
using System;
using System.Runtime.InteropServices;
using System.Runtime.CompilerServices;

namespace OWC10
{
    [ComImport]
    [Guid("2C8CED15-01AF-11d3-8F35-00600893B533")]
    [TypeLibType(4288)]
    public interface PivotResultDataAxis : PivotResultAxis
    {
        /// <summary>
        /// The first seven properties repeat the PivotResultAxis members with the same dispatch
        /// IDs. A ComImport interface gets no vtable slots from its base, so these members must be
        /// listed here, before the data-axis members. Reordering them would shift every slot the
        /// COM object expects.
        /// </summary>
        [DispId(1610743808)]
        PivotData Data { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610743808)] [return: MarshalAs(UnmanagedType.Interface)] get; }
        
        
        [DispId(1610743809)]
        PivotAxis SourceAxis { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610743809)] [return: MarshalAs(UnmanagedType.Interface)] get; }
        
        
        [DispId(1610743810)]
        PivotResultLabel Label { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610743810)] [return: MarshalAs(UnmanagedType.Interface)] get; }
        
        
        [DispId(1610743811)]
        int Left { [DispId(1610743811), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get; }
        
        
        [DispId(1610743812)]
        int Top { [DispId(1610743812), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get; }
        
        
        [DispId(1610743813)]
        int Width { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610743813)] get; }
        
        
        [DispId(1610743814)]
        int Height { [DispId(1610743814), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get; }
        
        
        [DispId(1610809344)]
        PivotDataAxis SourceDataAxis { [DispId(1610809344), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [return: MarshalAs(UnmanagedType.Interface)] get; }
        
        
        [DispId(1610809345)]
        PivotFields Fields { [DispId(1610809345), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [return: MarshalAs(UnmanagedType.Interface)] get; }
        
        
        [DispId(1610809346)]
        PivotTotals Totals { [return: MarshalAs(UnmanagedType.Interface)] [DispId(1610809346), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get; }
    }
}
