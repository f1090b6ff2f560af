/*
 * Declares a dual COM collection interface over DataPage objects, which can be read by index,
 * counted, or enumerated through the restricted _NewEnum member. Each call goes straight to the
 * COM object.
 */
namespace OWC10
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    [ComImport, Guid("F5B39A85-1480-11D3-8549-00C04FAC67D7"), TypeLibType(TypeLibTypeFlags.FDispatchable | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDual)]
    public interface DataPages
    {
        /// <summary>
        /// DispId 0 makes the indexer the default member, and the index travels as a VARIANT, so a
        /// caller may pass any value the COM object accepts as a key.
        /// </summary>
        [DispId(0)]
        OWC10.DataPage this[[In, MarshalAs(UnmanagedType.Struct)] object Index]
        {
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), 
             DispId(0)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }
        [DispId(850)]
        int Count
        {
            [DispId(850), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
            get;
        }
        /// <summary>
        /// DispId -4 is the standard enumerator identifier; the returned VARIANT holds the
        /// enumerator object that foreach-style iteration over the COM collection relies on.
        /// </summary>
        [DispId(-4)]
        object _NewEnum
        {
            [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
            [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), 
             DispId(-4)]
            [return: MarshalAs(UnmanagedType.Struct)]
            get;
        }
    }
}
