/*
 * Reads one result member property's name, caption and value from a COM object through a dual
 * interface. It also links that property back to its PivotMemberProperty definition.
 */
using System;
using System.Reflection;
using System.Runtime.InteropServices;
using System.Runtime.CompilerServices;

namespace OWC10
{
    [ComImport]
    [DefaultMember("Value")]
    [Guid("07C8959F-2E2A-4149-B6EA-6C511B21F485")]
    [TypeLibType(4160)]
    [InterfaceType(ComInterfaceType.InterfaceIsDual)]
    public interface PivotResultMemberProperty
    {
        /// <summary>
        /// Name and Caption arrive as BSTRs, which the interop layer converts into managed strings.
        /// </summary>
        [DispId(6023)]
        string Name { [return: MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(6023)] get; }
        
        
        [DispId(6028)]
        string Caption { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(6028)] [return: MarshalAs(UnmanagedType.BStr)] get; }
        
        
        /// <summary>
        /// Value is marshalled from a VARIANT, so its managed type depends on what the COM object
        /// holds. Together with DefaultMember("Value"), dispatch ID 0 makes it the default member.
        /// </summary>
        [DispId(0)]
        object Value { [return: MarshalAs(UnmanagedType.Struct)] [DispId(0), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get; }
        
        
        [DispId(1610743811)]
        PivotMemberProperty MemberProperty { [return: MarshalAs(UnmanagedType.Interface)] [DispId(1610743811), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get; }
    }
}
