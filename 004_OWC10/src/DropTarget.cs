/*
 * Declares a dual COM interface with four methods that callers reach by vtable order and by the
 * listed DispIds, so neither may change. Three of the methods take x and y coordinates and a key
 * state and pass Effect by reference, which lets the implementation replace the caller's value.
 */
namespace OWC10
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    [ComImport]
    [TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    [Guid("77186960-CDB1-11D2-8F2E-00600893B533")]
    public interface DropTarget
    {
        #region Methods

        /// <summary>
        /// Only DragEnter takes an object argument, and that argument is marshaled as an IDispatch
        /// pointer.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60020000)]
        void DragEnter([In] int x, [In] int y, [In] int KeyState, [In, Out] ref uint Effect, [In, MarshalAs(UnmanagedType.IDispatch)] object Object);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60020001)]
        void DragOver([In] int x, [In] int y, [In] int KeyState, [In, Out] ref uint Effect);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60020002)]
        void DragLeave();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60020003)]
        void Drop([In] int x, [In] int y, [In] int KeyState, [In, Out] ref uint Effect);
		#endregion
	}
}
