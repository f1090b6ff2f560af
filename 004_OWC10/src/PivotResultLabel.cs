/*
 * Describes a result label as a link to its source PivotLabel plus four int geometry values. The
 * runtime forwards each of these getters to the COM object. Unlike the axis interfaces, this one
 * declares Top before Left. Because declaration order sets the vtable slots, that order has to
 * stay as written.
 */
using System;
using System.Runtime.InteropServices;
using System.Runtime.CompilerServices;

namespace OWC10
{
    [ComImport]
    [Guid("D5A2B201-0334-11D3-8F39-00600893B533")]
    [TypeLibType(4288)]
    public interface PivotResultLabel
    {
        [DispId(1610743808)]
        PivotLabel SourceLabel { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610743808)] [return: MarshalAs(UnmanagedType.Interface)] get; }
        
        
        [DispId(1610743809)]
        int Top { [DispId(1610743809), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get; }
        
        
        [DispId(1610743810)]
        int Left { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610743810)] get; }
        
        
        [DispId(1610743811)]
        int Width { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610743811)] get; }
        
        
        [DispId(1610743812)]
        int Height { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610743812)] get; }
    }
}
