/*
 * Exposes a result field's source PivotField and the result axis it belongs to. Both are getters
 * that the runtime forwards to the COM object, and each returns a marshalled COM interface
 * pointer.
 */
using System;
using System.Runtime.InteropServices;
using System.Runtime.CompilerServices;

namespace OWC10
{
    [ComImport]
    [Guid("682A2445-8F22-4E2D-A73B-D04E4CC273B5")]
    [TypeLibType(4288)]
    public interface PivotResultField
    {
        [DispId(1610743808)]
        PivotField SourceField { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1610743808)] [return: MarshalAs(UnmanagedType.Interface)] get; }
        
        
        [DispId(1610743809)]
        PivotResultAxis Axis { [return: MarshalAs(UnmanagedType.Interface)] [DispId(1610743809), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get; }
    }
}
