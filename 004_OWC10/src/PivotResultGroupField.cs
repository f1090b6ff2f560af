/*
 * Adds a DisplayTotal flag, read from the COM object, to the result-field view. SourceField and
 * Axis are declared again with their base dispatch IDs because a ComImport interface does not
 * inherit vtable slots. Their position ahead of DisplayTotal fixes the slot order.
 */
using System;
using System.Runtime.InteropServices;
using System.Runtime.CompilerServices;

namespace OWC10
{
    [ComImport]
    [Guid("DC0342FE-039A-4D2D-80BF-BCA659270822")]
    [TypeLibType(4288)]
    public interface PivotResultGroupField : PivotResultField
    {
        [DispId(1610743808)]
        PivotField SourceField { [return: MarshalAs(UnmanagedType.Interface)] [DispId(1610743808), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get; }
        
        
        [DispId(1610743809)]
        PivotResultAxis Axis { [return: MarshalAs(UnmanagedType.Interface)] [DispId(1610743809), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get; }
        
        
        [DispId(1610809344)]
        bool DisplayTotal { [DispId(1610809344), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get; }
    }
}
