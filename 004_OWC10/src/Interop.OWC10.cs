/*
 * Bridges COM connection-point events to .NET delegates. A sink helper implements a COM event
 * interface and forwards each call to the delegate stored in one of its fields, or does nothing if
 * that field is null. _NavigationEvent_EventProvider finds the container's connection point on the
 * first add_ButtonClick and creates one sink helper per added handler. It calls Advise on each
 * helper and keeps the helper and its cookie in a list, so remove_ButtonClick can find the
 * matching helper and Unadvise it. When the last helper is removed, the connection point and list
 * are cleared so the next add finds them again.
 */
namespace OWC10
{
    using System;
    using System.Diagnostics.CodeAnalysis;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    using msdatasrc;
    using MSComctlLib;
    using ADODB;

    /// <summary>
    /// ClassInterfaceType.None stops COM from getting a generated class interface, so COM sees this
    /// helper only through _NavigationEvent. Each instance carries exactly one handler and the
    /// cookie from its own Advise call.
    /// </summary>
    [ClassInterface(ClassInterfaceType.None)]
    internal sealed class _NavigationEvent_SinkHelper : _NavigationEvent {
        /// <summary>
        /// Cookie returned by Advise for this helper, kept so remove_ButtonClick can pass it to
        /// Unadvise and disconnect only this helper.
        /// </summary>
        public int m_dwCookie;
        public _NavigationEvent_ButtonClickEventHandler m_ButtonClickDelegate;
        
       /// <summary>
       /// The null check matters because add_ButtonClick calls Advise before it sets the delegate,
       /// so a click arriving in that gap is silently dropped instead of throwing.
       /// </summary>
       public void ButtonClick(NavButtonEnum a)
        {
            if ((m_ButtonClickDelegate != null)) {
                m_ButtonClickDelegate(a);
            }

        }

        internal _NavigationEvent_SinkHelper() {
            m_dwCookie = 0;
            m_ButtonClickDelegate = null;
        }
    }

    internal sealed partial class _NavigationEvent_EventProvider : _NavigationEvent_Event, IDisposable {
        /// <summary>
        /// One helper per added handler, in the order added; it is created by Init and set back to
        /// null when the last helper is removed.
        /// </summary>
        private System.Collections.ArrayList m_aEventSinkHelpers;
        private UCOMIConnectionPointContainer m_ConnectionPointContainer;
        private UCOMIConnectionPoint m_ConnectionPoint;
        
        /// <summary>
        /// Interface identifier of the navigation event interface, used only as the key passed to
        /// FindConnectionPoint.
        /// </summary>
        private System.Guid m__NavigationEvent_Guid = new System.Guid(new byte[] {
                    2,
                    157,
                    208,
                    75,
                    204,
                    69,
                    209,
                    17,
                    177,
                    209,
                    0,
                    96,
                    151,
                    201,
                    127,
                    155});
        
        
        /// <summary>
        /// Looks up the connection point for the navigation event interface and starts an empty
        /// helper list. The GUID is copied to a local because FindConnectionPoint takes it by ref,
        /// which keeps the field itself from being handed out for writing. Any earlier list is
        /// replaced, so this runs only when m_ConnectionPoint is null.
        /// </summary>
        private void Init() {
            UCOMIConnectionPoint tmp_ConnectionPoint = null;
            System.Guid tmp_Guid = m__NavigationEvent_Guid;
            m_ConnectionPointContainer.FindConnectionPoint(ref tmp_Guid, out tmp_ConnectionPoint);
            m_ConnectionPoint = tmp_ConnectionPoint;
            m_aEventSinkHelpers = new System.Collections.ArrayList();
        }
        
        /// <summary>
        /// Locks on the provider itself so adds and removes cannot interleave on the shared list
        /// and connection point. The connection is made lazily here, not in the constructor. Adding
        /// the same handler twice creates two helpers and two COM connections, so each click
        /// reaches it twice until it is removed twice.
        /// </summary>
        public void add_ButtonClick(_NavigationEvent_ButtonClickEventHandler handler) {
            System.Threading.Monitor.Enter(this);
 try {
                if ((m_ConnectionPoint == null)) {
                    Init();
                }
                _NavigationEvent_SinkHelper tmp_EventSinkHelper = new _NavigationEvent_SinkHelper();
                int tmp_dwCookie = 0;
                // If Advise throws, the helper is never added to the list and the finally block
                // still releases the lock.
                m_ConnectionPoint.Advise(tmp_EventSinkHelper, out tmp_dwCookie);
                tmp_EventSinkHelper.m_dwCookie = tmp_dwCookie;
                tmp_EventSinkHelper.m_ButtonClickDelegate = handler;
                m_aEventSinkHelpers.Add(tmp_EventSinkHelper);
            }
			finally {
                System.Threading.Monitor.Exit(this);
            }

        }
        
        /// <summary>
        /// Removes at most one helper: the first one whose delegate Equals the handler, and
        /// delegates built from the same target and method compare equal. If nothing matches, or
        /// nothing was ever added so the list is null, it does nothing. Example: add A, then B,
        /// giving cookies c1 and c2. Removing A sees count 2, removes index 0 and calls
        /// Unadvise(c1), keeping the connection point. Removing B then sees count 1, calls
        /// Unadvise(c2) and clears both fields.
        /// </summary>
        public void remove_ButtonClick(_NavigationEvent_ButtonClickEventHandler handler) {
            System.Threading.Monitor.Enter(this);
 try {
                int tmp_index = 0;
                // A null list means no handler is currently connected, so a count of 0 skips the
                // loop.
                int tmp_Count = ((m_aEventSinkHelpers == null) ? 0 : m_aEventSinkHelpers.Count);
                for (
 ; (tmp_index < tmp_Count); tmp_index = (tmp_index + 1)) {
                    _NavigationEvent_SinkHelper tmp_EventSinkHelper = ((_NavigationEvent_SinkHelper)(m_aEventSinkHelpers[tmp_index]));
                    if (((tmp_EventSinkHelper.m_ButtonClickDelegate != null) 
                        && tmp_EventSinkHelper.m_ButtonClickDelegate.Equals(handler))) {
                        m_aEventSinkHelpers.RemoveAt(tmp_index);
                        m_ConnectionPoint.Unadvise(tmp_EventSinkHelper.m_dwCookie);
                        // tmp_Count was read before RemoveAt, so 1 means the list is now empty;
                        // clearing m_ConnectionPoint makes the next add_ButtonClick call Init
                        // again.
                        if ((tmp_Count == 1)) {
                            m_ConnectionPoint = null;
                            m_aEventSinkHelpers = null;
                        }

                        // Stopping right after RemoveAt avoids walking past the shifted list with
                        // a count that is now stale by one.
                        break; 
                    }

                }

            }
 			finally {
                System.Threading.Monitor.Exit(this);
            }

        }
        
        /// <summary>
        /// Only stores the container; the cast throws if the object does not implement
        /// UCOMIConnectionPointContainer. No connection is made until a handler is added.
        /// </summary>
        public _NavigationEvent_EventProvider(object ConnectionPointContainer_Renamed) {
            m_ConnectionPointContainer = ((UCOMIConnectionPointContainer)(ConnectionPointContainer_Renamed));
        }
        
        /// <summary>
        /// Calls ReleaseConnectionPoint first, then suppresses finalization for this instance.
        /// </summary>
        public void Dispose() {
            ReleaseConnectionPoint();
            GC.SuppressFinalize(this);
        }
    }

    /// <summary>
    /// Receives every spreadsheet event through ISpreadsheetEventSink and forwards each one to its
    /// matching delegate field. Any field left null makes that event a no-op, so one helper can
    /// serve any subset of handlers.
    /// </summary>
    [ClassInterface(ClassInterfaceType.None)]
    internal sealed class ISpreadsheetEventSink_SinkHelper : ISpreadsheetEventSink
    {
        /// <summary>
        /// Each field holds the handler for the method of the same name, and any of them may be
        /// null.
        /// </summary>
        public ISpreadsheetEventSink_SelectionChangeEventHandler m_SelectionChangeDelegate;
        public ISpreadsheetEventSink_LoadCompletedEventHandler m_LoadCompletedDelegate;
        public ISpreadsheetEventSink_InitializeEventHandler m_InitializeDelegate;
        public ISpreadsheetEventSink_DblClickEventHandler m_DblClickDelegate;
        public ISpreadsheetEventSink_ClickEventHandler m_ClickDelegate;
        public ISpreadsheetEventSink_ViewChangeEventHandler m_ViewChangeDelegate;
        public ISpreadsheetEventSink_StartEditEventHandler m_StartEditDelegate;
        public ISpreadsheetEventSink_SheetFollowHyperlinkEventHandler m_SheetFollowHyperlinkDelegate;
        public ISpreadsheetEventSink_SheetDeactivateEventHandler m_SheetDeactivateDelegate;
        public ISpreadsheetEventSink_SheetChangeEventHandler m_SheetChangeDelegate;
        public ISpreadsheetEventSink_SheetCalculateEventHandler m_SheetCalculateDelegate;
        public ISpreadsheetEventSink_SheetActivateEventHandler m_SheetActivateDelegate;
        public ISpreadsheetEventSink_SelectionChangingEventHandler m_SelectionChangingDelegate;
        public ISpreadsheetEventSink_MouseWheelEventHandler m_MouseWheelDelegate;
        public ISpreadsheetEventSink_MouseUpEventHandler m_MouseUpDelegate;
        public ISpreadsheetEventSink_MouseOverEventHandler m_MouseOverDelegate;
        public ISpreadsheetEventSink_MouseOutEventHandler m_MouseOutDelegate;
        public ISpreadsheetEventSink_MouseDownEventHandler m_MouseDownDelegate;
        public ISpreadsheetEventSink_KeyUpEventHandler m_KeyUpDelegate;
        public ISpreadsheetEventSink_KeyPressEventHandler m_KeyPressDelegate;
        public ISpreadsheetEventSink_KeyDownEventHandler m_KeyDownDelegate;
        public ISpreadsheetEventSink_EndEditEventHandler m_EndEditDelegate;
        public ISpreadsheetEventSink_CommandEnabledEventHandler m_CommandEnabledDelegate;
        public ISpreadsheetEventSink_CommandCheckedEventHandler m_CommandCheckedDelegate;
        public ISpreadsheetEventSink_CommandTipTextEventHandler m_CommandTipTextDelegate;
        public ISpreadsheetEventSink_CommandBeforeExecuteEventHandler m_CommandBeforeExecuteDelegate;
        public ISpreadsheetEventSink_CommandExecuteEventHandler m_CommandExecuteDelegate;
        public ISpreadsheetEventSink_BeforeKeyUpEventHandler m_BeforeKeyUpDelegate;
        public ISpreadsheetEventSink_BeforeKeyPressEventHandler m_BeforeKeyPressDelegate;
        public ISpreadsheetEventSink_BeforeKeyDownEventHandler m_BeforeKeyDownDelegate;
        public ISpreadsheetEventSink_BeforeContextMenuEventHandler m_BeforeContextMenuDelegate;

        /// <summary>
        /// Cookie for this helper's connection, kept alongside the delegates so the connection can
        /// be undone later with Unadvise.
        /// </summary>
        public int m_dwCookie;

        public void SelectionChange()
        {
            if ((m_SelectionChangeDelegate != null))
            {
                m_SelectionChangeDelegate();
            }

        }

        public void LoadCompleted()
        {
            if ((m_LoadCompletedDelegate != null))
            {
                m_LoadCompletedDelegate();
            }

        }

        public void Initialize()
        {
            if ((m_InitializeDelegate != null))
            {
                m_InitializeDelegate();
            }

        }

        public void DblClick()
        {
            if ((m_DblClickDelegate != null))
            {
                m_DblClickDelegate();
            }

        }

        public void Click()
        {
            if ((m_ClickDelegate != null))
            {
                m_ClickDelegate();
            }

        }

        public void ViewChange(Range Arg1)
        {
            if ((m_ViewChangeDelegate != null))
            {
                m_ViewChangeDelegate(Arg1);
            }

        }

        /// <summary>
        /// The ByRef arguments are handed to the delegate exactly as received, not as C# ref
        /// parameters. Any result a handler gives back has to go through those objects.
        /// </summary>
        public void StartEdit(object Tag, ByRef CancelEdit, ByRef Format, ByRef Clip)
        {
            if ((m_StartEditDelegate != null))
            {
                m_StartEditDelegate(Tag, CancelEdit, Format, Clip);
            }

        }

        public void SheetFollowHyperlink(Worksheet Sh, Hyperlink Target)
        {
            if ((m_SheetFollowHyperlinkDelegate != null))
            {
                m_SheetFollowHyperlinkDelegate(Sh, Target);
            }

        }

        public void SheetDeactivate(Worksheet Sh)
        {
            if ((m_SheetDeactivateDelegate != null))
            {
                m_SheetDeactivateDelegate(Sh);
            }

        }

        public void SheetChange(Worksheet Sh, Range Target)
        {
            if ((m_SheetChangeDelegate != null))
            {
                m_SheetChangeDelegate(Sh, Target);
            }

        }

        public void SheetCalculate(Worksheet Sh)
        {
            if ((m_SheetCalculateDelegate != null))
            {
                m_SheetCalculateDelegate(Sh);
            }

        }

        public void SheetActivate(Worksheet Sh)
        {
            if ((m_SheetActivateDelegate != null))
            {
                m_SheetActivateDelegate(Sh);
            }

        }

        public void SelectionChanging(Range Arg1)
        {
            if ((m_SelectionChangingDelegate != null))
            {
                m_SelectionChangingDelegate(Arg1);
            }

        }

        public void MouseWheel(bool Down, int Arg2)
        {
            if ((m_MouseWheelDelegate != null))
            {
                m_MouseWheelDelegate(Down, Arg2);
            }

        }

        public void MouseUp(int Button, int Shift, int X, int Y)
        {
            if ((m_MouseUpDelegate != null))
            {
                m_MouseUpDelegate(Button, Shift, X, Y);
            }

        }

        public void MouseOver(int Button, int Shift, Range Target)
        {
            if ((m_MouseOverDelegate != null))
            {
                m_MouseOverDelegate(Button, Shift, Target);
            }

        }

        public void MouseOut(int Button, int Shift, Range Target)
        {
            if ((m_MouseOutDelegate != null))
            {
                m_MouseOutDelegate(Button, Shift, Target);
            }

        }

        public void MouseDown(int Button, int Shift, int X, int Y)
        {
            if ((m_MouseDownDelegate != null))
            {
                m_MouseDownDelegate(Button, Shift, X, Y);
            }

        }

        public void KeyUp(int KeyCode, int Shift)
        {
            if ((m_KeyUpDelegate != null))
            {
                m_KeyUpDelegate(KeyCode, Shift);
            }

        }

        public void KeyPress(int KeyAscii)
        {
            if ((m_KeyPressDelegate != null))
            {
                m_KeyPressDelegate(KeyAscii);
            }

        }

        public void KeyDown(int KeyCode, int Shift)
        {
            if ((m_KeyDownDelegate != null))
            {
                m_KeyDownDelegate(KeyCode, Shift);
            }

        }

        /// <summary>
        /// Cancel is a plain bool here, so the handler only reads it; the ByRef arguments are
        /// passed on the same way as in StartEdit.
        /// </summary>
        public void EndEdit(bool Cancel, ByRef CancelEdit, ByRef Format, ByRef Clip)
        {
            if ((m_EndEditDelegate != null))
            {
                m_EndEditDelegate(Cancel, CancelEdit, Format, Clip);
            }

        }

        public void CommandEnabled(object ID, ByRef Enabled)
        {
            if ((m_CommandEnabledDelegate != null))
            {
                m_CommandEnabledDelegate(ID, Enabled);
            }

        }

        public void CommandChecked(object ID, ByRef Checked)
        {
            if ((m_CommandCheckedDelegate != null))
            {
                m_CommandCheckedDelegate(ID, Checked);
            }

        }

        public void CommandTipText(object ID, ByRef TipText)
        {
            if ((m_CommandTipTextDelegate != null))
            {
                m_CommandTipTextDelegate(ID, TipText);
            }

        }

        public void CommandBeforeExecute(object ID, ByRef Cancel)
        {
            if ((m_CommandBeforeExecuteDelegate != null))
            {
                m_CommandBeforeExecuteDelegate(ID, Cancel);
            }

        }

        /// <summary>
        /// Unlike CommandBeforeExecute, Cancel arrives as a bool by value, so a handler cannot send
        /// a cancellation back through it.
        /// </summary>
        public void CommandExecute(object ID, bool Cancel)
        {
            if ((m_CommandExecuteDelegate != null))
            {
     m_CommandExecuteDelegate( ID,  Cancel);
            }

        }

        public void BeforeKeyUp(int KeyCode, int Shift, ByRef Cancel)
        {
            if ((m_BeforeKeyUpDelegate != null))
            {
                m_BeforeKeyUpDelegate(KeyCode, Shift, Cancel);
            }

        }

        public void BeforeKeyPress(int KeyAscii, ByRef Cancel)
        {
            if ((m_BeforeKeyPressDelegate != null))
            {
                m_BeforeKeyPressDelegate(KeyAscii, Cancel);
            }

        }

        public void BeforeKeyDown(int KeyCode, int Shift, ByRef Cancel)
        {
            if ((m_BeforeKeyDownDelegate != null))
            {
                m_BeforeKeyDownDelegate(KeyCode, Shift, Cancel);
            }

        }

        /// <summary>
        /// Both Cancel and ShowDefaultMenu are passed on as ByRef objects, so the handler gets the
        /// same instances the caller supplied.
        /// </summary>
        public void BeforeContextMenu(int X, int Y, ByRef Cancel, ByRef ShowDefaultMenu)
        {
            if ((m_BeforeContextMenuDelegate != null))
            {
                m_BeforeContextMenuDelegate(X, Y, Cancel, ShowDefaultMenu);
            }

        }

    
        /// <summary>
        /// Starts with no cookie and no handlers, so every event is ignored until the fields are
        /// set.
        /// </summary>
        internal ISpreadsheetEventSink_SinkHelper() {
            m_dwCookie = 0;
            m_SelectionChangeDelegate = null;
            m_LoadCompletedDelegate = null;
            m_InitializeDelegate = null;
            m_DblClickDelegate = null;
            m_ClickDelegate = null;
            m_ViewChangeDelegate = null;
            m_StartEditDelegate = null;
            m_SheetFollowHyperlinkDelegate = null;
            m_SheetDeactivateDelegate = null;
            m_SheetChangeDelegate = null;
            m_SheetCalculateDelegate = null;
            m_SheetActivateDelegate = null;
            m_SelectionChangingDelegate = null;
            m_MouseWheelDelegate = null;
            m_MouseUpDelegate = null;
            m_MouseOverDelegate = null;
            m_MouseOutDelegate = null;
            m_MouseDownDelegate = null;
            m_KeyUpDelegate = null;
            m_KeyPressDelegate = null;
            m_KeyDownDelegate = null;
            m_EndEditDelegate = null;
            m_CommandEnabledDelegate = null;
            m_CommandCheckedDelegate = null;
            m_CommandTipTextDelegate = null;
            m_CommandBeforeExecuteDelegate = null;
            m_CommandExecuteDelegate = null;
            m_BeforeKeyUpDelegate = null;
            m_BeforeKeyPressDelegate = null;
            m_BeforeKeyDownDelegate = null;
            m_BeforeContextMenuDelegate = null;
        }
    }
}
