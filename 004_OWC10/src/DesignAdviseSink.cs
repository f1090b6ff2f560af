/*
 * Declares an IUnknown-based COM interface whose methods mostly take a DscObjectTypeEnum kind
 * together with an object marshaled as a VARIANT, and whose method bodies the runtime supplies.
 * Callers reach these methods by vtable slot rather than by name, so the declaration order must
 * match the native interface: reordering or inserting a member would route calls to the wrong
 * method.
 */
namespace OWC10
{
    using System;
    using System.Reflection;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    [ComImport]
    [Guid("9B3E2331-87A6-11D1-BACD-00C04FAC6863")]
    [TypeLibType(TypeLibTypeFlags.FHidden)]
    [DefaultMember("ObjectAdded")]
    [InterfaceType(ComInterfaceType.InterfaceIsIUnknown)]
    public interface DesignAdviseSink
    {
        #region Methods

        /// <summary>
        /// fGrid is a plain int rather than a bool, so whatever integer the caller passes arrives
        /// as it is.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void ObjectAdded(OWC10.DscObjectTypeEnum dscobjtyp, [MarshalAs(UnmanagedType.Struct)] object varObject, int fGrid);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void ObjectDeleted(OWC10.DscObjectTypeEnum dscobjtyp, [MarshalAs(UnmanagedType.Struct)] object varObject);
        /// <summary>
        /// bstrRsd and bstrPreviousName travel as BSTRs, and a null string is passed as a null
        /// BSTR.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void ObjectMoved(OWC10.DscObjectTypeEnum dscobjtyp, [MarshalAs(UnmanagedType.Struct)] object varObject, [MarshalAs(UnmanagedType.BStr)] string bstrRsd);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void DataModelLoad();
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void ObjectChanged(OWC10.DscObjectTypeEnum dscobjtyp, [MarshalAs(UnmanagedType.Struct)] object varObject);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void ObjectDeleteComplete(OWC10.DscObjectTypeEnum dscobjtyp);
        [MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
        void ObjectRenamed(OWC10.DscObjectTypeEnum dscobjtyp, [MarshalAs(UnmanagedType.Struct)] object varObject, [MarshalAs(UnmanagedType.BStr)] string bstrPreviousName);
        #endregion

    }
}
