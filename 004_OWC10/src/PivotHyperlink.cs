/*
 * Declares the COM interface for a hyperlink in a pivot view. Through it, managed code can read
 * and change the link's address, sub-address and display name, follow or delete the link, and
 * reach its parent. Calls are forwarded by runtime interop, and strings are marshaled as BSTRs.
 */
namespace OWC10
{
    using System.Runtime.InteropServices;
    using System.Runtime.CompilerServices;
    using System;

    [ComImport()]
    [Guid("F5B39A9C-1480-11D3-8549-00C04FAC67D7")]
    [TypeLibType(4288)]
    public interface PivotHyperlink
    {
        [DispId(1610743808)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Delete();
        /// <summary>
        /// NewWindow defaults to false, so a bare Follow() passes false to the COM side.
        /// </summary>
        [DispId(1610743809)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        void Follow([In] bool NewWindow = false);
        /// <summary>
        /// Parent is marshaled as IDispatch and typed as object, so callers must cast it or use
        /// late binding to reach its members.
        /// </summary>
        [DispId(1610743810)]
        object Parent
        {
            [DispId(1610743810)]
            [return: MarshalAs(UnmanagedType.IDispatch)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }
        [DispId(1610743811)]
        string Address
        {
            // The getter and setter share one DispId, and COM tells them apart by invoke kind,
            // property get versus property put.
            [DispId(1610743811)]
            [return: MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [DispId(1610743811)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }
        [DispId(1610743813)]
        string Name
        {
            [DispId(1610743813)]
            [return: MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [DispId(1610743813)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }
        [DispId(1610743815)]
        string SubAddress
        {
            [DispId(1610743815)]
            [return: MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            get;
            [DispId(1610743815)]
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }
    }
}
