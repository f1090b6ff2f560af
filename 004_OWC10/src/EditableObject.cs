/*
 * Declares a hidden dual COM interface with a start call, a Value property and an end call, which
 * callers reach by vtable order and by DispId. The getter and setter of Value share one DispId and
 * pass the content as a VARIANT, so any type the COM side accepts can pass through it.
 */
namespace OWC10
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    [ComImport]
    [Guid("EB3286D3-226C-48F0-8049-2DB1E01DEE9C")]
    [TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    public interface EditableObject
    {
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60020000)]
        void StartEdit([In, MarshalAs(UnmanagedType.Struct)] object InitialValue, [In] bool ArrowMode, [In] int CaretPosition);

        [DispId(0x60020001)]
        object Value { [DispId(0x60020001), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [return: MarshalAs(UnmanagedType.Struct)] get; [DispId(0x60020001), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [param: In, MarshalAs(UnmanagedType.Struct)] set; }

        /// <summary>
        /// Accept is a bool, so it crosses to COM as a VARIANT_BOOL.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60020003)]
        void EndEdit([In] bool Accept);
    }
}
