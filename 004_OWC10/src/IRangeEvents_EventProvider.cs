/*
 * Bridges the range's COM Change event to .NET delegates through a connection point.
 * IRangeEvents_EventProvider is built over the range object cast to a connection point container.
 * The first handler added calls Init, which looks up the connection point for the event interface
 * and starts an empty list. Each added handler gets its own IRangeEvents_SinkHelper, advised
 * separately and kept with its cookie, so the range calls Change on every helper and each helper
 * forwards to its one delegate. Removing a handler unadvises its helper, and removing the last one
 * drops the connection point, so the next add repeats Init. IChartEvents_SinkHelper is the same
 * kind of sink for the chart's events.
 */
using System;
using System.Runtime.InteropServices;

namespace OWC10
{
    /// <summary>
    /// With no class interface, COM sees this object only through IRangeEvents, the interface it is
    /// advised on.
    /// </summary>
    [ClassInterface(ClassInterfaceType.None)]
    internal sealed class IRangeEvents_SinkHelper : IRangeEvents
    {
        /// <summary>
        /// Set by the provider after Advise returns; remove compares against it to find the helper
        /// of a given handler.
        /// </summary>
        public IRangeEvents_ChangeEventHandler m_ChangeDelegate;
        /// <summary>
        /// Cookie from Advise, needed by Unadvise; zero until Advise has run.
        /// </summary>
        public int m_dwCookie;
        public void Change()
        {
            // The null test covers the gap between Advise and the delegate assignment in add: a
            // Change call in that gap finds no delegate and does nothing.
            if (m_ChangeDelegate != null)
                // Call the delegate
                m_ChangeDelegate();
        }
        internal IRangeEvents_SinkHelper()
        {
            this.m_dwCookie = 0;
            this.m_ChangeDelegate = null;
        }
    }

    /// <summary>
    /// Holds the container, the connection point and the list of sink helpers. The connection point
    /// and the list are set together by Init and cleared together by remove, so both are null or
    /// both are set.
    /// </summary>
    internal sealed class IRangeEvents_EventProvider : IRangeEvents_Event, IDisposable
    {
        /// <summary>
        /// Given once by the constructor and kept for every later Init.
        /// </summary>
        private System.Runtime.InteropServices.UCOMIConnectionPointContainer
            m_ConnectionPointContainer;
        /// <summary>
        /// Sink helpers in the order they were added; remove scans it front to back.
        /// </summary>
        private System.Collections.ArrayList m_aEventSinkHelpers;
        private System.Runtime.InteropServices.UCOMIConnectionPoint m_ConnectionPoint;
        /// <summary>
        /// Asks the container for the connection point of the event interface whose Guid is built
        /// from the bytes below, then starts a fresh helper list. It runs only from add, under the
        /// lock, when no connection point is held.
        /// </summary>
        private void Init()
        {
            System.Runtime.InteropServices.UCOMIConnectionPoint pUCOMIConnectionPoint = null;
            System.Guid guid;
            // The Guid(byte[]) constructor needs exactly 16 bytes and throws ArgumentException for
            // any other length.
            byte[] guidBytes = new byte[16];
            guidBytes[0] = 99;
            guidBytes[1] = 16;
            guidBytes[2] = 137;
            guidBytes[3] = 184;
            guidBytes[4] = 0;
            guidBytes[5] = 43;
            guidBytes[6] = 236;
            guidBytes[7] = 72;
            guidBytes[8] = 149;
            guidBytes[9] = 127;
            guidBytes[10] = 109;
            guidBytes[11] = 235;
            guidBytes[12] = 234;
            guidBytes[13] = 222;
            guidBytes[14] = 157;
            guidBytes[15] = 139;
            guid = new System.Guid(guidBytes);
            // If the lookup fails with an exception, neither field is set, so the add fails before
            // advising and a later add tries Init again.
            m_ConnectionPointContainer.FindConnectionPoint(ref guid,
                out pUCOMIConnectionPoint);

            m_ConnectionPoint = pUCOMIConnectionPoint;
            m_aEventSinkHelpers = new System.Collections.ArrayList();
        }
        /// <summary>
        /// Each add makes a new helper even if the same delegate is already attached, so a handler
        /// added twice is called twice per Change and must be removed twice.
        /// </summary>
        public event IRangeEvents_ChangeEventHandler Change
        {
            add
            {
                // Monitor.Enter on this, with Exit in finally, works like lock(this). It keeps
                // Init, Advise and the list update from interleaving across threads.
                System.Threading.Monitor.Enter(this);
                try
                {
                    // This is the first handler, or the first one after the last was removed, so
                    // the connection point and the list are set up here.
                    if (m_ConnectionPoint == null)
                    {
                        Init();
                    }
                    IRangeEvents_SinkHelper pIRangeEvents_SinkHelper = new
                        IRangeEvents_SinkHelper();
                    int pdwCookie = 0;
                    // Advise hands the helper to the range as a sink and returns the cookie. If
                    // Advise throws, the helper is never added, so there is nothing to unadvise
                    // later.
                    m_ConnectionPoint.Advise(pIRangeEvents_SinkHelper, out pdwCookie);
                    pIRangeEvents_SinkHelper.m_dwCookie = pdwCookie;
                    pIRangeEvents_SinkHelper.m_ChangeDelegate = value;
                    m_aEventSinkHelpers.Add(pIRangeEvents_SinkHelper);
                }
                finally
                {
                    System.Threading.Monitor.Exit(this);
                }
            }
            remove
            {
                System.Threading.Monitor.Enter(this);
                try
                {
                    // A null list means no handler is attached, so count is 0 and the loop is
                    // skipped; removing a handler that was never added does nothing.
                    int count = m_aEventSinkHelpers == null ? 0 : m_aEventSinkHelpers.Count;
                    int i = 0;
                    // count is read before any removal, so it is the list's size including the
                    // helper about to go.
                    if (0 < count)
                    {
                        do
                        {
                            IRangeEvents_SinkHelper pIRangeEvents_SinkHelper =
                                (IRangeEvents_SinkHelper)m_aEventSinkHelpers[i];
                            // Delegate Equals compares target and method, so a new delegate over
                            // the same method and object matches. Only the first matching helper
                            // is removed.
                            if (pIRangeEvents_SinkHelper.m_ChangeDelegate != null &&
                                pIRangeEvents_SinkHelper.m_ChangeDelegate.Equals(value))
                            {
                                m_aEventSinkHelpers.RemoveAt(i);
                                // The helper is unadvised after it is taken off the list, using
                                // the cookie stored at add.
                                m_ConnectionPoint.Unadvise(pIRangeEvents_SinkHelper.m_dwCookie);
                                // Because count is the size before RemoveAt, count <= 1 means the
                                // list is now empty. Example: with two handlers, removing one
                                // gives count 2, so the connection stays with one helper; removing
                                // the other gives count 1, both fields are cleared and the next
                                // add runs Init.
                                if (count <= 1)
                                {
                                    m_ConnectionPoint = null;
                                    m_aEventSinkHelpers = null;
                                }
                                // Stopping at the first match leaves any duplicates of the same
                                // handler attached.
                                break;
                            }
                            i++;
                        } while (i < count);
                    }
                }
                finally
                {
                    System.Threading.Monitor.Exit(this);
                }
            }
        }
        /// <summary>
        /// The cast to the connection point container throws if obj does not support it. No
        /// connection is made here, only when a handler is added.
        /// </summary>
        public IRangeEvents_EventProvider(object obj)
        {
            m_ConnectionPointContainer =
                (System.Runtime.InteropServices.UCOMIConnectionPointContainer)obj;
        }
        public void Dispose()
        {
            System.GC.SuppressFinalize(this);
        }
    }

    /// <summary>
    /// Sink for the chart's event interface, built like the range helper: one delegate field per
    /// event, each event method calling its delegate only when it is set. A delegate left null
    /// makes its event a no-op, so a helper can carry handlers for some events only.
    /// </summary>
    [ClassInterface(ClassInterfaceType.None)]
    internal sealed class IChartEvents_SinkHelper : IChartEvents
    {
        public IChartEvents_ViewChangeEventHandler m_ViewChangeDelegate;
        public IChartEvents_AfterLayoutEventHandler m_AfterLayoutDelegate;
        public IChartEvents_AfterFinalRenderEventHandler m_AfterFinalRenderDelegate;
        public IChartEvents_AfterRenderEventHandler m_AfterRenderDelegate;
        public IChartEvents_BeforeRenderEventHandler m_BeforeRenderDelegate;
        public IChartEvents_BeforeContextMenuEventHandler m_BeforeContextMenuDelegate;
        public IChartEvents_CommandExecuteEventHandler m_CommandExecuteDelegate;
        public IChartEvents_CommandBeforeExecuteEventHandler
            m_CommandBeforeExecuteDelegate;
        public IChartEvents_CommandTipTextEventHandler m_CommandTipTextDelegate;
        public IChartEvents_CommandCheckedEventHandler m_CommandCheckedDelegate;
        public IChartEvents_CommandEnabledEventHandler m_CommandEnabledDelegate;
        public IChartEvents_BeforeScreenTipEventHandler m_BeforeScreenTipDelegate;
        public IChartEvents_SelectionChangeEventHandler m_SelectionChangeDelegate;
        public IChartEvents_MouseWheelEventHandler m_MouseWheelDelegate;
        public IChartEvents_MouseUpEventHandler m_MouseUpDelegate;
        public IChartEvents_MouseMoveEventHandler m_MouseMoveDelegate;
        public IChartEvents_MouseDownEventHandler m_MouseDownDelegate;
        public IChartEvents_BeforeKeyPressEventHandler m_BeforeKeyPressDelegate;
        public IChartEvents_BeforeKeyUpEventHandler m_BeforeKeyUpDelegate;
        public IChartEvents_BeforeKeyDownEventHandler m_BeforeKeyDownDelegate;
        public IChartEvents_KeyPressEventHandler m_KeyPressDelegate;
        public IChartEvents_KeyUpEventHandler m_KeyUpDelegate;
        public IChartEvents_KeyDownEventHandler m_KeyDownDelegate;
        public IChartEvents_ClickEventHandler m_ClickDelegate;
        public IChartEvents_DblClickEventHandler m_DblClickDelegate;
        public IChartEvents_DataSetChangeEventHandler m_DataSetChangeDelegate;
        /// <summary>
        /// Cookie from Advise; the chart provider's release step unadvises each helper by it.
        /// </summary>
        public int m_dwCookie;
        public void ViewChange()
        {
            if (m_ViewChangeDelegate != null)
                // Call the delegate
                m_ViewChangeDelegate();
        }
        public void AfterLayout(OWC10.ChChartDraw Draw)
        {
            if (m_AfterLayoutDelegate != null)
                // Call the delegate
                m_AfterLayoutDelegate(Draw);
        }
        public void AfterFinalRender(OWC10.ChChartDraw Draw)
        {
            if (m_AfterFinalRenderDelegate != null)
                // Call the delegate
                m_AfterFinalRenderDelegate(Draw);
        }
        public void AfterRender(OWC10.ChChartDraw Draw, object RenderContext)
        {
            if (m_AfterRenderDelegate != null)
                // Call the delegate
                m_AfterRenderDelegate(Draw, RenderContext);
        }
        /// <summary>
        /// RenderImmediate is passed by ref to the handler and back, so a value the handler assigns
        /// is what the caller sees when this call returns.
        /// </summary>
        public void BeforeRender(OWC10.ChChartDraw Draw, object RenderContext,
            ref object RenderImmediate)
        {
            if (m_BeforeRenderDelegate != null)
                // Call the delegate
                m_BeforeRenderDelegate(Draw, RenderContext, ref RenderImmediate);
        }
        /// <summary>
        /// Menu and DefaultMenu go by ref in both directions, so values the handler assigns go back
        /// to the caller.
        /// </summary>
        public void BeforeContextMenu(int x, int y, ref object Menu,
            ref object DefaultMenu)
        {
            if (m_BeforeContextMenuDelegate != null)
                // Call the delegate
                m_BeforeContextMenuDelegate(x, y, ref Menu, ref DefaultMenu);
        }
        public void CommandExecute(object bstrCmd, bool pVal)
        {
            if (m_CommandExecuteDelegate != null)
                // Call the delegate
                m_CommandExecuteDelegate(bstrCmd, pVal);
        }
        /// <summary>
        /// This method and the three after it share one shape: a command value in and a ref pVal
        /// the handler may set. CommandExecute above takes its second value by value instead.
        /// </summary>
        public void CommandBeforeExecute(object bstrCmd, ref object pVal)
        {
            if (m_CommandBeforeExecuteDelegate != null)
                // Call the delegate
                m_CommandBeforeExecuteDelegate(bstrCmd, ref pVal);
        }
        public void CommandTipText(object bstrCmd, ref object pVal)
        {
            if (m_CommandTipTextDelegate != null)
                // Call the delegate
                m_CommandTipTextDelegate(bstrCmd, ref pVal);
        }
        public void CommandChecked(object bstrCmd, ref object pVal)
        {
            if (m_CommandCheckedDelegate != null)
                // Call the delegate
                m_CommandCheckedDelegate(bstrCmd, ref pVal);
        }
        public void CommandEnabled(object bstrCmd, ref object pVal)
        {
            if (m_CommandEnabledDelegate != null)
                // Call the delegate
                m_CommandEnabledDelegate(bstrCmd, ref pVal);
        }
        public void BeforeScreenTip(ref object sTip, object dwTipType)
        {
            if (m_BeforeScreenTipDelegate != null)
                // Call the delegate
                m_BeforeScreenTipDelegate(ref sTip, dwTipType);
        }
        public void SelectionChange()
        {
            if (m_SelectionChangeDelegate != null)
                // Call the delegate
                m_SelectionChangeDelegate();
        }
        public void MouseWheel(bool fShift, int Delta)
        {
            if (m_MouseWheelDelegate != null)
                // Call the delegate
                m_MouseWheelDelegate(fShift, Delta);
        }
        public void MouseUp(int X, int Y, int Keys, int Button)
        {
            if (m_MouseUpDelegate != null)
                // Call the delegate
                m_MouseUpDelegate(X, Y, Keys, Button);
        }
        public void MouseMove(int X, int Y, int Keys, int Button)
        {
            if (m_MouseMoveDelegate != null)
                // Call the delegate
                m_MouseMoveDelegate(X, Y, Keys, Button);
        }
        public void MouseDown(int X, int Y, int Keys, int Button)
        {
            if (m_MouseDownDelegate != null)
                // Call the delegate
                m_MouseDownDelegate(X, Y, Keys, Button);
        }
        /// <summary>
        /// The three Before key methods pass KeyOut by ref, so a handler's value goes back to the
        /// caller; the plain key methods from KeyPress on pass values only.
        /// </summary>
        public void BeforeKeyPress(int KeyAscii, ref object KeyOut)
        {
            if (m_BeforeKeyPressDelegate != null)
                // Call the delegate
                m_BeforeKeyPressDelegate(KeyAscii, ref KeyOut);
        }
        public void BeforeKeyUp(int KeyCode, int Shift, ref object KeyOut)
        {
            if (m_BeforeKeyUpDelegate != null)
                // Call the delegate
                m_BeforeKeyUpDelegate(KeyCode, Shift, ref KeyOut);
        }
        public void BeforeKeyDown(int KeyCode, int Shift, ref object KeyOut)
        {
            if (m_BeforeKeyDownDelegate != null)
                // Call the delegate
                m_BeforeKeyDownDelegate(KeyCode, Shift, ref KeyOut);
        }
        public void KeyPress(int KeyAscii)
        {
            if (m_KeyPressDelegate != null)
                // Call the delegate
                m_KeyPressDelegate(KeyAscii);
        }
        public void KeyUp(int KeyCode, int Shift)
        {
            if (m_KeyUpDelegate != null)
                // Call the delegate
                m_KeyUpDelegate(KeyCode, Shift);
        }
        public void KeyDown(int KeyCode, int Shift)
        {
            if (m_KeyDownDelegate != null)
                // Call the delegate
                m_KeyDownDelegate(KeyCode, Shift);
        }
        public void Click()
        {
            if (m_ClickDelegate != null)
                // Call the delegate
                m_ClickDelegate();
        }
        public void DblClick()
        {
            if (m_DblClickDelegate != null)
                // Call the delegate
                m_DblClickDelegate();
        }
        public void DataSetChange()
        {
            if (m_DataSetChangeDelegate != null)
                // Call the delegate
                m_DataSetChangeDelegate();
        }
        /// <summary>
        /// Starts with no cookie and no delegates, so every event call is ignored until the
        /// provider fills a field.
        /// </summary>
        internal IChartEvents_SinkHelper()
        {
            this.m_dwCookie = 0;
            this.m_ViewChangeDelegate = null;
            this.m_AfterLayoutDelegate = null;
            this.m_AfterFinalRenderDelegate = null;
            this.m_AfterRenderDelegate = null;
            this.m_BeforeRenderDelegate = null;
            this.m_BeforeContextMenuDelegate = null;
            this.m_CommandExecuteDelegate = null;
            this.m_CommandBeforeExecuteDelegate = null;
            this.m_CommandTipTextDelegate = null;
            this.m_CommandCheckedDelegate = null;
            this.m_CommandEnabledDelegate = null;
            this.m_BeforeScreenTipDelegate = null;
            this.m_SelectionChangeDelegate = null;
            this.m_MouseWheelDelegate = null;
            this.m_MouseUpDelegate = null;
            this.m_MouseMoveDelegate = null;
            this.m_MouseDownDelegate = null;
            this.m_BeforeKeyPressDelegate = null;
            this.m_BeforeKeyUpDelegate = null;
            this.m_BeforeKeyDownDelegate = null;
            this.m_KeyPressDelegate = null;
            this.m_KeyUpDelegate = null;
            this.m_KeyDownDelegate = null;
            this.m_ClickDelegate = null;
            this.m_DblClickDelegate = null;
            this.m_DataSetChangeDelegate = null;
        }
    }
}
