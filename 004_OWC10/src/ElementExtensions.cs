/*
 * Declares a dual COM collection of ElementExtension objects with a default indexer, a count, an
 * enumerator, and methods to add and delete items. Index is any VARIANT, so the COM object decides
 * which keys it accepts.
 */
namespace OWC10
{
    using System;
    using System.Runtime.InteropServices;
    using System.Runtime.CompilerServices;

    [ComImport]
    [Guid("F5B39AC9-1480-11D3-8549-00C04FAC67D7")]
    [TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
    public interface ElementExtensions
    {
        #region Properties

        /// <summary>
        /// DispId 0 makes this indexer the default member for late-bound callers.
        /// </summary>
        [DispId(0)]
        ElementExtension this[[In, MarshalAs(UnmanagedType.Struct)] object Index] { [DispId(0), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [return: MarshalAs(UnmanagedType.Interface)] get; }
        [DispId(950)]
        int Count { [DispId(950), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] get; }
        /// <summary>
        /// DispId -4 is the standard COM enumerator member; it is restricted and is returned as a
        /// VARIANT.
        /// </summary>
        [DispId(-4)]
        object _NewEnum { [TypeLibFunc(TypeLibFuncFlags.FRestricted), DispId(-4), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)] [return: MarshalAs(UnmanagedType.Struct)] get; }

        #endregion

        #region Methods

        /// <summary>
        /// The C# compiler fills in the FailIfThere default of false at each call site; COM does
        /// not supply it.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x3b7)]
        [return: MarshalAs(UnmanagedType.Interface)]
        ElementExtension Add([In, MarshalAs(UnmanagedType.BStr)] string ElementID, [In] bool FailIfThere = false);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(0x3b8)]
        void Delete([In, MarshalAs(UnmanagedType.Struct)] object Index);
        #endregion

    }
}
