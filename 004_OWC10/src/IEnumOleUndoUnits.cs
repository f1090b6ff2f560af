/*
 * Declares an IUnknown-only COM interface (InterfaceType 1 is InterfaceIsIUnknown) that enumerates
 * undo units. With no IDispatch, declaration order alone fixes the vtable slots and must not
 * change.
 */
namespace OWC10
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    [ComImport, Guid("B3E7C340-EF97-11CE-9BC9-00AA00608E01"), InterfaceType((short) 1)]
    public interface IEnumOleUndoUnits
    {
        /// <summary>
        /// A success code other than S_OK raises no exception, so callers should check
        /// pcEltFetched.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void RemoteNext([In] uint cElt, [MarshalAs(UnmanagedType.Interface)] out IOleUndoUnit rgElt, out uint pcEltFetched);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void Skip([In] uint cElt);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void Reset();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void Clone([MarshalAs(UnmanagedType.Interface)] out IEnumOleUndoUnits ppEnum);
    }
}
