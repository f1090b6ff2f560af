/*
 * Declares the data source control's event interface and one delegate type for each of its events.
 * The interface is the source interface named by _DataSourceControlEvent_Event together with its
 * provider, whose sink helpers are advised on the control's connection point and unadvised by
 * cookie. Every event method takes a single DSCEventInfo and returns nothing. The delegates mirror
 * the methods one to one, so a handler for an event gets a type whose parameter matches the method
 * of the same name.
 */
namespace OWC10
{
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// Dispatch-only event source of the data source control. The Guid is the one its event
    /// provider asks the connection point for; every event hands the handler a DSCEventInfo.
    /// </summary>
    [ComImport, InterfaceType(ComInterfaceType.InterfaceIsIDispatch), Guid("F5B39A9B-1480-11D3-8549-00C04FAC67D7")]
    public interface _DataSourceControlEvent
    {
        /// <summary>
        /// PreserveSig keeps the declared void signature with no HRESULT rewriting, and
        /// InternalCall marks a method with no managed body, so the call is carried by COM interop.
        /// The event info goes in as an interface pointer, In only; with no ref, a handler cannot
        /// swap the object, only use its members.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void Focus([MarshalAs(UnmanagedType.Interface), In] DSCEventInfo EventInfo);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void Undo([MarshalAs(UnmanagedType.Interface), In] DSCEventInfo EventInfo);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void RecordExit([MarshalAs(UnmanagedType.Interface), In] DSCEventInfo EventInfo);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void Dirty([MarshalAs(UnmanagedType.Interface), In] DSCEventInfo EventInfo);
        /// <summary>
        /// Before and After events come in pairs for update, insert and delete, with
        /// BeforeOverwrite placed among the Before events.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void BeforeUpdate([MarshalAs(UnmanagedType.Interface), In] DSCEventInfo EventInfo);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void BeforeOverwrite([MarshalAs(UnmanagedType.Interface), In] DSCEventInfo EventInfo);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void BeforeInsert([MarshalAs(UnmanagedType.Interface), In] DSCEventInfo EventInfo);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void BeforeDelete([MarshalAs(UnmanagedType.Interface), In] DSCEventInfo EventInfo);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void AfterUpdate([MarshalAs(UnmanagedType.Interface), In] DSCEventInfo EventInfo);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void AfterInsert([MarshalAs(UnmanagedType.Interface), In] DSCEventInfo EventInfo);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void AfterDelete([MarshalAs(UnmanagedType.Interface), In] DSCEventInfo EventInfo);
        /// <summary>
        /// This takes the same single argument as every other event here, so any progress a handler
        /// reads has to come from the DSCEventInfo.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void RecordsetSaveProgress([MarshalAs(UnmanagedType.Interface), In] DSCEventInfo EventInfo);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void BeforeInitialBind([MarshalAs(UnmanagedType.Interface), In] DSCEventInfo EventInfo);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void DataPageComplete([MarshalAs(UnmanagedType.Interface), In] DSCEventInfo EventInfo);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void DataError([MarshalAs(UnmanagedType.Interface), In] DSCEventInfo EventInfo);
        /// <summary>
        /// The four page events, for last, next, previous and first, share the single DSCEventInfo
        /// argument as well.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void BeforeLastPage([MarshalAs(UnmanagedType.Interface), In] DSCEventInfo EventInfo);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void BeforeNextPage([MarshalAs(UnmanagedType.Interface), In] DSCEventInfo EventInfo);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void BeforePreviousPage([MarshalAs(UnmanagedType.Interface), In] DSCEventInfo EventInfo);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void BeforeFirstPage([MarshalAs(UnmanagedType.Interface), In] DSCEventInfo EventInfo);
        /// <summary>
        /// BeforeCollapse and BeforeExpand follow the same one-argument rule.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void BeforeCollapse([MarshalAs(UnmanagedType.Interface), In] DSCEventInfo EventInfo);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void BeforeExpand([MarshalAs(UnmanagedType.Interface), In] DSCEventInfo EventInfo);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void Current([MarshalAs(UnmanagedType.Interface), In] DSCEventInfo EventInfo);
    }

    /// <summary>
    /// ComVisible(false) keeps each delegate out of the COM type view, so they serve managed
    /// handlers only. The parameter attributes repeat those of the matching interface method, so
    /// the delegate and the method agree on how DSCEventInfo is passed.
    /// </summary>
    [ComVisible(false)]
    public delegate void _DataSourceControlEvent_FocusEventHandler([MarshalAs(UnmanagedType.Interface), In] DSCEventInfo EventInfo);

    [ComVisible(false)]
    public delegate void _DataSourceControlEvent_UndoEventHandler([MarshalAs(UnmanagedType.Interface), In] DSCEventInfo EventInfo);

    [ComVisible(false)]
    public delegate void _DataSourceControlEvent_RecordExitEventHandler([MarshalAs(UnmanagedType.Interface), In] DSCEventInfo EventInfo);

    [ComVisible(false)]
    public delegate void _DataSourceControlEvent_DirtyEventHandler([MarshalAs(UnmanagedType.Interface), In] DSCEventInfo EventInfo);

    /// <summary>
    /// The delegates follow the interface's order, one for each method. Each name puts the method
    /// name between the interface prefix and EventHandler.
    /// </summary>
    [ComVisible(false)]
    public delegate void _DataSourceControlEvent_BeforeUpdateEventHandler([MarshalAs(UnmanagedType.Interface), In] DSCEventInfo EventInfo);

    [ComVisible(false)]
    public delegate void _DataSourceControlEvent_BeforeOverwriteEventHandler([MarshalAs(UnmanagedType.Interface), In] DSCEventInfo EventInfo);

    [ComVisible(false)]
    public delegate void _DataSourceControlEvent_BeforeInsertEventHandler([MarshalAs(UnmanagedType.Interface), In] DSCEventInfo EventInfo);

    [ComVisible(false)]
    public delegate void _DataSourceControlEvent_BeforeDeleteEventHandler([MarshalAs(UnmanagedType.Interface), In] DSCEventInfo EventInfo);

    [ComVisible(false)]
    public delegate void _DataSourceControlEvent_AfterUpdateEventHandler([MarshalAs(UnmanagedType.Interface), In] DSCEventInfo EventInfo);

    [ComVisible(false)]
    public delegate void _DataSourceControlEvent_AfterInsertEventHandler([MarshalAs(UnmanagedType.Interface), In] DSCEventInfo EventInfo);

    [ComVisible(false)]
    public delegate void _DataSourceControlEvent_AfterDeleteEventHandler([MarshalAs(UnmanagedType.Interface), In] DSCEventInfo EventInfo);

    [ComVisible(false)]
    public delegate void _DataSourceControlEvent_RecordsetSaveProgressEventHandler([MarshalAs(UnmanagedType.Interface), In] DSCEventInfo EventInfo);

    [ComVisible(false)]
    public delegate void _DataSourceControlEvent_BeforeInitialBindEventHandler([MarshalAs(UnmanagedType.Interface), In] DSCEventInfo EventInfo);

    [ComVisible(false)]
    public delegate void _DataSourceControlEvent_DataPageCompleteEventHandler([MarshalAs(UnmanagedType.Interface), In] DSCEventInfo EventInfo);

    [ComVisible(false)]
    public delegate void _DataSourceControlEvent_DataErrorEventHandler([MarshalAs(UnmanagedType.Interface), In] DSCEventInfo EventInfo);

    [ComVisible(false)]
    public delegate void _DataSourceControlEvent_BeforeLastPageEventHandler([MarshalAs(UnmanagedType.Interface), In] DSCEventInfo EventInfo);

    [ComVisible(false)]
    public delegate void _DataSourceControlEvent_BeforeNextPageEventHandler([MarshalAs(UnmanagedType.Interface), In] DSCEventInfo EventInfo);

    [ComVisible(false)]
    public delegate void _DataSourceControlEvent_BeforePreviousPageEventHandler([MarshalAs(UnmanagedType.Interface), In] DSCEventInfo EventInfo);

    [ComVisible(false)]
    public delegate void _DataSourceControlEvent_BeforeFirstPageEventHandler([MarshalAs(UnmanagedType.Interface), In] DSCEventInfo EventInfo);

    [ComVisible(false)]
    public delegate void _DataSourceControlEvent_BeforeCollapseEventHandler([MarshalAs(UnmanagedType.Interface), In] DSCEventInfo EventInfo);

    [ComVisible(false)]
    public delegate void _DataSourceControlEvent_BeforeExpandEventHandler([MarshalAs(UnmanagedType.Interface), In] DSCEventInfo EventInfo);

    /// <summary>
    /// Last delegate, for Current. Like every delegate here it returns void, so a handler reports
    /// nothing back except through the DSCEventInfo it was given.
    /// </summary>
    [ComVisible(false)]
    public delegate void _DataSourceControlEvent_CurrentEventHandler([MarshalAs(UnmanagedType.Interface), In] DSCEventInfo EventInfo);
}
