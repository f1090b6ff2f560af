/*
 * Imports an IUnknown-based COM interface with methods for sections, group levels, shared
 * connection objects, undo, data-tool refresh and design-time queries. Calls go through the vtable
 * only, so member order here must stay identical to the native layout; adding, removing or
 * reordering a method shifts every later slot. Every method returns void, and results come back
 * through ref parameters.
 */
namespace OWC10
{
    using OWC10;
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    [ComImport, Guid("F5B39ADD-1480-11D3-8549-00C04FAC67D7"), TypeLibType(TypeLibTypeFlags.FHidden), InterfaceType(ComInterfaceType.InterfaceIsIUnknown)]
    public interface IDataPageDesigner
    {
        /// <summary>
        /// No member uses PreserveSig, so a failing HRESULT from the native side surfaces as a .NET
        /// exception instead of a return code.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        void ConnectDataComponents([MarshalAs(UnmanagedType.Interface)] DataSourceControl pDataSourceControl);
        /// <summary>
        /// Recordset names are marshaled as LPWStr, a plain null-terminated UTF-16 pointer, while
        /// the file-name and instance-id outputs further down use BSTR.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        void CreateSection(SectTypeEnum SectType, [MarshalAs(UnmanagedType.LPWStr)] string wzRecordsetName);
        [MethodImpl(MethodImplOptions.InternalCall)]
        void DeleteSection(SectTypeEnum SectType, [MarshalAs(UnmanagedType.LPWStr)] string wzRecordsetName, int fInGroupingDefDelete);
        [MethodImpl(MethodImplOptions.InternalCall)]
        void OnGroupLevelAdded([MarshalAs(UnmanagedType.Interface)] GroupLevel pGroupLevel);
        [MethodImpl(MethodImplOptions.InternalCall)]
        void OnGroupLevelDeleted();
        [MethodImpl(MethodImplOptions.InternalCall)]
        void RebindGroupLevel([MarshalAs(UnmanagedType.Interface)] GroupLevel pGroupLevel, [MarshalAs(UnmanagedType.LPWStr)] string wzRecordsetNameOld, [MarshalAs(UnmanagedType.LPWStr)] string wzRecordsetNameNew);
        /// <summary>
        /// The shared connection comes back through a ref object marshaled as IUnknown, so the
        /// caller receives an untyped COM reference to query further.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        void GetSharedConnectionObject([MarshalAs(UnmanagedType.LPWStr)] string wzConnectionString, [MarshalAs(UnmanagedType.IUnknown)] ref object ppUnknownSharedConnection);
        [MethodImpl(MethodImplOptions.InternalCall)]
        void TWPerformanceMarker(int lMarker);
        /// <summary>
        /// The result is written into pfSecure, which is declared as an int by reference rather
        /// than a bool.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        void IsDatabaseSecure([MarshalAs(UnmanagedType.LPWStr)] string wzConnectionString, ref int pfSecure);
        [MethodImpl(MethodImplOptions.InternalCall)]
        void OnPropChanged(int dispidChanged);
        [MethodImpl(MethodImplOptions.InternalCall)]
        void GetSharedDBNS([MarshalAs(UnmanagedType.LPWStr)] string wzConnectionString, [MarshalAs(UnmanagedType.IUnknown)] ref object ppUnknownSharedDBNS);
        [MethodImpl(MethodImplOptions.InternalCall)]
        void GetDatapagePath([MarshalAs(UnmanagedType.BStr)] ref string ppbstrFileName);
        [MethodImpl(MethodImplOptions.InternalCall)]
        void IsDesignMode(ref int pfDesignMode);
        [MethodImpl(MethodImplOptions.InternalCall)]
        void RefreshDataTools([MarshalAs(UnmanagedType.Interface)] DataSourceControl pRequestingDSC, bool vfForceRefresh, RefreshType rt);
        [MethodImpl(MethodImplOptions.InternalCall)]
        void GetFieldListInstanceId([MarshalAs(UnmanagedType.BStr)] ref string ppbstrInstId);
        [MethodImpl(MethodImplOptions.InternalCall)]
        void GetUndoManager([MarshalAs(UnmanagedType.Interface)] ref IOleUndoManager pioum);
        /// <summary>
        /// Takes rowsources and relationships as VARIANTs and returns two typed interfaces through
        /// its last two ref parameters.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        void DoRelWiz([MarshalAs(UnmanagedType.Interface)] DataSourceControl pDSC, [MarshalAs(UnmanagedType.BStr)] string bstrRecordSetDef, [MarshalAs(UnmanagedType.BStr)] string bstrDropRowsource, [MarshalAs(UnmanagedType.Struct)] object varRowsources, [MarshalAs(UnmanagedType.Struct)] object varRelationships, [MarshalAs(UnmanagedType.Interface)] ref PageRowsource ppprs, [MarshalAs(UnmanagedType.Interface)] ref SchemaRelationship ppsr);
    }
}
