/*
 * Declares a read-only COM interface of eight get-only properties: four ints, one string and three
 * bools. TypeLibType 0x1050 marks it dual, dispatchable and OLE-automation compatible, so each
 * getter can be reached by DispId or by its vtable slot in declaration order.
 */
namespace OWC10
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    [TypeLibType((short) 0x1050), Guid("F5B39AE3-1480-11D3-8549-00C04FAC67D7"), ComImport]
    public interface IOMEvent
    {
        /// <summary>
        /// DispIds run from 0x60020000 upward in step with declaration order, one per property, and
        /// each is repeated on the getter.
        /// </summary>
        [DispId(0x60020000)]
        int x { [DispId(0x60020000), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get; }
        [DispId(0x60020001)]
        int y { [DispId(0x60020001), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get; }
        [DispId(0x60020002)]
        int KeyCode { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60020002)] get; }
        /// <summary>
        /// The only string getter: the native BSTR is converted into a managed string.
        /// </summary>
        [DispId(0x60020003)]
        string KeyChar { [return: MarshalAs(UnmanagedType.BStr)] [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60020003)] get; }
        [DispId(0x60020004)]
        int Button { [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60020004)] get; }
        /// <summary>
        /// AltKey, CtrlKey and ShiftKey arrive as VARIANT_BOOL values that the runtime converts to
        /// bool.
        /// </summary>
        [DispId(0x60020005)]
        bool AltKey { [DispId(0x60020005), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get; }
        [DispId(0x60020006)]
        bool CtrlKey { [DispId(0x60020006), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get; }
        [DispId(0x60020007)]
        bool ShiftKey { [DispId(0x60020007), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get; }
    }
}
