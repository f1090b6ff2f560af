/*
 * A COM-imported collection of segments that can count, add, delete and index them by integer.
 * Unlike ChPoints it declares no enumerator, so foreach on a ChSegments variable does not compile.
 */
namespace OWC10
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    [ComImport, Guid("BEAE3F41-6FB5-11D2-A8FF-00C04FAC6830"), TypeLibType((short) 0x10c0)]
    public interface ChSegments
    {
        [DispId(0x60030000)]
        int Count { [DispId(0x60030000), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get; }
        [DispId(0x1451)]
        OWC10.ChFormatMap Parent { [DispId(0x1451), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [return: MarshalAs(UnmanagedType.Interface)] get; }
        /// <summary>
        /// Add returns the new segment's wrapper, so callers can set its boundaries at once without
        /// looking it up by index.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x60030002)]
        [return: MarshalAs(UnmanagedType.Interface)]
        OWC10.ChSegment Add();
        [DispId(0x1452), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void Delete([In] int Index);
        [DispId(0)]
        OWC10.ChSegment this[[In] int Index] { [DispId(0), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [return: MarshalAs(UnmanagedType.Interface)] get; }
    }
}
