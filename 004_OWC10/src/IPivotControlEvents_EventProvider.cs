/*
 * Connects a COM connection point to .NET events. Each of the twenty-nine public events registers
 * a new IPivotControlEvents_SinkHelper with the connection point through Advise when a handler is
 * added, and stores it with its cookie and that one delegate in a single shared list. Init looks
 * up the connection point lazily, through the container given to the constructor, on the first
 * add. The connection point and the list go back to null when the last helper is removed. Every
 * add and remove accessor holds a Monitor lock on this instance, so changes to the shared fields
 * are serialized across all events. Warning 1591 about missing XML doc comments is switched off
 * for the whole file.
 */
#pragma warning disable 1591

namespace OWC10
{
    using System.Runtime.InteropServices;

    internal sealed partial class IPivotControlEvents_EventProvider : IPivotControlEvents_Event, System.IDisposable
    {
        /// <summary>
        /// Set once by the constructor and not cleared anywhere in this code. Init queries it again
        /// each time the connection point has been dropped, so it has to stay usable for the
        /// provider's whole life.
        /// </summary>
        private System.Runtime.InteropServices.UCOMIConnectionPointContainer m_ConnectionPointContainer;
        /// <summary>
        /// Holds one sink helper per successful add, for all events alike, in subscription order,
        /// and every remove searches it from index 0. It is null until the first add runs Init, and
        /// null again after the last helper is removed, which is why each remove treats a null list
        /// as a count of zero.
        /// </summary>
        private System.Collections.ArrayList m_aEventSinkHelpers;

        /// <summary>
        /// Also serves as the connected flag. Null means no lookup has happened yet or the last
        /// subscription was removed, and every add calls Init when it sees null. It is set and
        /// cleared together with m_aEventSinkHelpers.
        /// </summary>
        private System.Runtime.InteropServices.UCOMIConnectionPoint m_ConnectionPoint;

        /// <summary>
        /// Looks up the connection point for the event interface and starts an empty helper list.
        /// Only the add accessors call it, under the lock and only while m_ConnectionPoint is null.
        /// Whenever that holds in the shown code, the list is null as well, so Init never throws
        /// away registered helpers.
        /// </summary>
        private void Init()
        {
            System.Runtime.InteropServices.UCOMIConnectionPoint tmpConnectionPoint = null;
            System.Guid tmpGUID;
            // The interface ID that FindConnectionPoint matches on, given as the sixteen bytes
            // that the Guid(byte[]) constructor requires. Changing any byte would make the lookup
            // target a different interface.
            tmpGUID = new System.Guid(new byte[] {
                    0x87,
                    0x9A,
                    0xB3,
                    0xf5,
                    0x80,
                    0x14,
                    0xD3,
                    0x11,
                    0x85,
                    0x49,
                    0x00,
                    0xC0,
                    0x4f,
                    0xAC,
                    0x67,
                    0xD7});
            // Asks the container for the connection point of that interface. If this call throws,
            // the exception leaves Init before either field is written, so m_ConnectionPoint stays
            // null and the next add tries the lookup again.
            m_ConnectionPointContainer.FindConnectionPoint(ref tmpGUID, out tmpConnectionPoint);
            // Stored only after the lookup has returned, so the null test in each add accessor
            // still means "not connected".
            m_ConnectionPoint = tmpConnectionPoint;
            // A new empty list replaces the null left by the field's default or by the last
            // removal.
            m_aEventSinkHelpers = new System.Collections.ArrayList();
        }
        /// <summary>
        /// Every handler added here gets its own sink helper and its own Advise cookie. Adding the
        /// same delegate twice creates two helpers and two registrations, and each one needs its
        /// own remove.
        /// </summary>
        public event IPivotControlEvents_BeforeScreenTipEventHandler BeforeScreenTip
        {
            add
            {
                // One lock on this instance guards all twenty-nine events. An add for one event
                // and a remove for another therefore never interleave on the shared list or
                // connection point, and two first adds cannot both run Init.
                System.Threading.Monitor.Enter(this);
                try
                {
                    // This is the first subscription, or the first after the list was emptied, so
                    // the provider connects now. Without this step the Advise below would be
                    // called on a null reference.
                    if ((null == m_ConnectionPoint))
                    {
                        Init();
                    }
                    // A separate helper per subscription lets each handler later be unadvised on
                    // its own, by its own cookie, without touching the others.
                    IPivotControlEvents_SinkHelper tmpSinkHelper = new IPivotControlEvents_SinkHelper();
                    int cookie;
                    // Registers the helper as a sink on the connection point and returns the
                    // cookie for this registration. If Advise throws, the helper is never added to
                    // the list, so there is nothing to unadvise later, and the finally block still
                    // releases the lock.
                    m_ConnectionPoint.Advise(tmpSinkHelper, out cookie);
                    // The cookie is kept on the helper because remove needs it to cancel exactly
                    // this registration and no other.
                    tmpSinkHelper.m_dwCookie = cookie;
                    // Only this event's delegate field is written. BeforeScreenTip's remove
                    // inspects only this field when it looks for a match.
                    tmpSinkHelper.m_BeforeScreenTipDelegate = value;
                    // Appended at the end of the list. Among equal delegates, the earliest
                    // subscription sits at the lowest index and is the one a remove finds first.
                    m_aEventSinkHelpers.Add(tmpSinkHelper);
                }
                finally
                {
                    // Runs on every path, including a throw from Init or Advise, so the lock is
                    // never left held.
                    System.Threading.Monitor.Exit(this);
                }
            }
            // Undoes one earlier add of the same delegate. It finds the helper, takes it out of
            // the list, cancels its registration, and drops the connection point when no helpers
            // remain. A delegate that was never added, or null, matches nothing and leaves all
            // state unchanged, because Delegate.Equals(null) is false.
            remove
            {
                System.Threading.Monitor.Enter(this);
                try
                {
                    // Reads zero when the list is null, that is before any add or after the last
                    // removal. A remove on an unconnected provider then does nothing and never
                    // touches the null connection point.
                    int count = ((null == m_aEventSinkHelpers) ? 0 : m_aEventSinkHelpers.Count);
                    int index = 0;
                    // The do-while body runs before its test, so this guard keeps it from indexing
                    // an empty list.
                    if ((0 < count))
                    {
                        do
                        {
                            // The list holds helpers for every event, so entries added through
                            // other events are passed over here; only helpers whose
                            // BeforeScreenTip field is set can match.
                            IPivotControlEvents_SinkHelper tmpSinkHelper = ((IPivotControlEvents_SinkHelper)(m_aEventSinkHelpers[index]));
                            // The null test passes over helpers whose BeforeScreenTip field is
                            // unset. Equals compares delegates by target and method, so a delegate
                            // created separately for the same method still matches. Example: with
                            // handlers A then B added, removing B checks index 0 (A, no match) and
                            // then index 1 (B, match).
                            if (((null != tmpSinkHelper.m_BeforeScreenTipDelegate)
                                        && tmpSinkHelper.m_BeforeScreenTipDelegate.Equals(value)))
                            {
                                // Taken out of the list before Unadvise. If Unadvise throws, the
                                // helper is already gone and a later remove will not find it
                                // again.
                                m_aEventSinkHelpers.RemoveAt(index);
                                // Cancels the registration made by the matching add, using the
                                // cookie that add stored on the helper.
                                m_ConnectionPoint.Unadvise(tmpSinkHelper.m_dwCookie);
                                // count was read before RemoveAt, so 1 < count means at least one
                                // helper, for any event, is still registered and the connection
                                // must stay. Example: with two helpers, count is 2, the loop exits
                                // here, and one helper remains.
                                if ((1 < count))
                                {
                                    break;
                                }
                                // Reached only when the removed helper was the last one (count was
                                // 1). The connection point and list are dropped, so the next add
                                // for any event runs Init and looks the connection point up again.
                                m_ConnectionPoint = null;
                                m_aEventSinkHelpers = null;
                                // Leaving right after a removal also keeps the cached count from
                                // indexing past the shortened list.
                                break;
                            }
                            // No match at this index, so the search moves on. With count 3 and no
                            // match anywhere, indexes 0, 1 and 2 are checked and the loop ends
                            // with nothing changed.
                            index = (index + 1);
                        }
                        while ((index < count));
                    }
                }
                finally
                {
                    System.Threading.Monitor.Exit(this);
                }
            }
        }

        /// <summary>
        /// Same pattern as BeforeScreenTip, but it writes and matches only the m_EndEditDelegate
        /// field of its helpers. Its helpers share the single list, lock and connection point with
        /// every other event.
        /// </summary>
        public event IPivotControlEvents_EndEditEventHandler EndEdit
        {
            add
            {
                System.Threading.Monitor.Enter(this);
                try
                {
                    if ((null == m_ConnectionPoint))
                    {
                        Init();
                    }
                    IPivotControlEvents_SinkHelper tmpSinkHelper = new IPivotControlEvents_SinkHelper();
                    int cookie;
                    // One connection point serves all events. This Advise adds another sink to the
                    // same connection, even when helpers for other events are already registered
                    // there.
                    m_ConnectionPoint.Advise(tmpSinkHelper, out cookie);
                    tmpSinkHelper.m_dwCookie = cookie;
                    tmpSinkHelper.m_EndEditDelegate = value;
                    m_aEventSinkHelpers.Add(tmpSinkHelper);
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
                    int count = ((null == m_aEventSinkHelpers) ? 0 : m_aEventSinkHelpers.Count);
                    int index = 0;
                    if ((0 < count))
                    {
                        do
                        {
                            IPivotControlEvents_SinkHelper tmpSinkHelper = ((IPivotControlEvents_SinkHelper)(m_aEventSinkHelpers[index]));
                            if (((null != tmpSinkHelper.m_EndEditDelegate)
                                        && tmpSinkHelper.m_EndEditDelegate.Equals(value)))
                            {
                                m_aEventSinkHelpers.RemoveAt(index);
                                m_ConnectionPoint.Unadvise(tmpSinkHelper.m_dwCookie);
                                if ((1 < count))
                                {
                                    break;
                                }
                                // Removing the last EndEdit handler drops the connection only if
                                // no helper for any other event remains, because count covers the
                                // whole shared list and not only EndEdit entries.
                                m_ConnectionPoint = null;
                                m_aEventSinkHelpers = null;
                                break;
                            }
                            index = (index + 1);
                        }
                        while ((index < count));
                    }
                }
                finally
                {
                    System.Threading.Monitor.Exit(this);
                }
            }
        }

        /// <summary>
        /// Subscribing to StartEdit on an unconnected provider triggers Init. Whichever event is
        /// added first pays for the lookup, and later adds only call Advise.
        /// </summary>
        public event IPivotControlEvents_StartEditEventHandler StartEdit
        {
            add
            {
                System.Threading.Monitor.Enter(this);
                try
                {
                    if ((null == m_ConnectionPoint))
                    {
                        Init();
                    }
                    IPivotControlEvents_SinkHelper tmpSinkHelper = new IPivotControlEvents_SinkHelper();
                    int cookie;
                    m_ConnectionPoint.Advise(tmpSinkHelper, out cookie);
                    tmpSinkHelper.m_dwCookie = cookie;
                    tmpSinkHelper.m_StartEditDelegate = value;
                    m_aEventSinkHelpers.Add(tmpSinkHelper);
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
                    // A remove after an earlier last removal has nulled the list also lands here
                    // with count 0, and the accessor returns without any COM call.
                    int count = ((null == m_aEventSinkHelpers) ? 0 : m_aEventSinkHelpers.Count);
                    int index = 0;
                    if ((0 < count))
                    {
                        do
                        {
                            IPivotControlEvents_SinkHelper tmpSinkHelper = ((IPivotControlEvents_SinkHelper)(m_aEventSinkHelpers[index]));
                            if (((null != tmpSinkHelper.m_StartEditDelegate)
                                        && tmpSinkHelper.m_StartEditDelegate.Equals(value)))
                            {
                                // Example: the list is [A, B, C] and the StartEdit handler is C at
                                // index 2. count is 3, RemoveAt(2) leaves [A, B], and since 1 < 3
                                // the connection is kept.
                                m_aEventSinkHelpers.RemoveAt(index);
                                m_ConnectionPoint.Unadvise(tmpSinkHelper.m_dwCookie);
                                if ((1 < count))
                                {
                                    break;
                                }
                                m_ConnectionPoint = null;
                                m_aEventSinkHelpers = null;
                                break;
                            }
                            index = (index + 1);
                        }
                        while ((index < count));
                    }
                }
                finally
                {
                    System.Threading.Monitor.Exit(this);
                }
            }
        }

        /// <summary>
        /// Removing a BeforeContextMenu handler while other subscriptions exist leaves them
        /// registered. Only the first helper whose m_BeforeContextMenuDelegate equals the given
        /// delegate is touched.
        /// </summary>
        public event IPivotControlEvents_BeforeContextMenuEventHandler BeforeContextMenu
        {
            add
            {
                System.Threading.Monitor.Enter(this);
                try
                {
                    // Because this test and Init run under the lock, two threads adding handlers
                    // at the same moment cannot both see null and look up the connection point
                    // twice.
                    if ((null == m_ConnectionPoint))
                    {
                        Init();
                    }
                    IPivotControlEvents_SinkHelper tmpSinkHelper = new IPivotControlEvents_SinkHelper();
                    int cookie;
                    m_ConnectionPoint.Advise(tmpSinkHelper, out cookie);
                    tmpSinkHelper.m_dwCookie = cookie;
                    tmpSinkHelper.m_BeforeContextMenuDelegate = value;
                    m_aEventSinkHelpers.Add(tmpSinkHelper);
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
                    int count = ((null == m_aEventSinkHelpers) ? 0 : m_aEventSinkHelpers.Count);
                    int index = 0;
                    if ((0 < count))
                    {
                        do
                        {
                            IPivotControlEvents_SinkHelper tmpSinkHelper = ((IPivotControlEvents_SinkHelper)(m_aEventSinkHelpers[index]));
                            if (((null != tmpSinkHelper.m_BeforeContextMenuDelegate)
                                        && tmpSinkHelper.m_BeforeContextMenuDelegate.Equals(value)))
                            {
                                m_aEventSinkHelpers.RemoveAt(index);
                                m_ConnectionPoint.Unadvise(tmpSinkHelper.m_dwCookie);
                                if ((1 < count))
                                {
                                    break;
                                }
                                // Both fields are cleared together so they stay in step. A later
                                // add sees m_ConnectionPoint null, and Init rebuilds the list
                                // before anything is appended to it.
                                m_ConnectionPoint = null;
                                m_aEventSinkHelpers = null;
                                break;
                            }
                            index = (index + 1);
                        }
                        while ((index < count));
                    }
                }
                finally
                {
                    System.Threading.Monitor.Exit(this);
                }
            }
        }

        /// <summary>
        /// The delegate is stored exactly as given. If it is a multicast delegate, its remove must
        /// pass a delegate equal to that same combination, since Equals then compares the whole
        /// invocation list.
        /// </summary>
        public event IPivotControlEvents_BeforeKeyPressEventHandler BeforeKeyPress
        {
            add
            {
                System.Threading.Monitor.Enter(this);
                try
                {
                    if ((null == m_ConnectionPoint))
                    {
                        Init();
                    }
                    IPivotControlEvents_SinkHelper tmpSinkHelper = new IPivotControlEvents_SinkHelper();
                    int cookie;
                    m_ConnectionPoint.Advise(tmpSinkHelper, out cookie);
                    tmpSinkHelper.m_dwCookie = cookie;
                    tmpSinkHelper.m_BeforeKeyPressDelegate = value;
                    // Adding to the list is the last step, after Advise and the cookie assignment.
                    // Every helper in the list therefore carries the cookie Advise returned for
                    // it.
                    m_aEventSinkHelpers.Add(tmpSinkHelper);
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
                    int count = ((null == m_aEventSinkHelpers) ? 0 : m_aEventSinkHelpers.Count);
                    int index = 0;
                    if ((0 < count))
                    {
                        do
                        {
                            IPivotControlEvents_SinkHelper tmpSinkHelper = ((IPivotControlEvents_SinkHelper)(m_aEventSinkHelpers[index]));
                            // Only m_BeforeKeyPressDelegate is compared here. A helper whose field
                            // matches is the one this accessor's add created, because that add is
                            // the only shown code that writes this field.
                            if (((null != tmpSinkHelper.m_BeforeKeyPressDelegate)
                                        && tmpSinkHelper.m_BeforeKeyPressDelegate.Equals(value)))
                            {
                                m_aEventSinkHelpers.RemoveAt(index);
                                m_ConnectionPoint.Unadvise(tmpSinkHelper.m_dwCookie);
                                if ((1 < count))
                                {
                                    break;
                                }
                                m_ConnectionPoint = null;
                                m_aEventSinkHelpers = null;
                                break;
                            }
                            index = (index + 1);
                        }
                        while ((index < count));
                    }
                }
                finally
                {
                    System.Threading.Monitor.Exit(this);
                }
            }
        }

        /// <summary>
        /// BeforeKeyUp handlers are matched through their own typed field. A handler passed to this
        /// remove can only match helpers that were created by this event's add.
        /// </summary>
        public event IPivotControlEvents_BeforeKeyUpEventHandler BeforeKeyUp
        {
            add
            {
                System.Threading.Monitor.Enter(this);
                try
                {
                    if ((null == m_ConnectionPoint))
                    {
                        Init();
                    }
                    IPivotControlEvents_SinkHelper tmpSinkHelper = new IPivotControlEvents_SinkHelper();
                    int cookie;
                    m_ConnectionPoint.Advise(tmpSinkHelper, out cookie);
                    tmpSinkHelper.m_dwCookie = cookie;
                    // The delegate is attached after Advise has returned. A subscription whose
                    // Advise failed never reaches this line and leaves no helper behind.
                    tmpSinkHelper.m_BeforeKeyUpDelegate = value;
                    m_aEventSinkHelpers.Add(tmpSinkHelper);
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
                    int count = ((null == m_aEventSinkHelpers) ? 0 : m_aEventSinkHelpers.Count);
                    int index = 0;
                    if ((0 < count))
                    {
                        do
                        {
                            IPivotControlEvents_SinkHelper tmpSinkHelper = ((IPivotControlEvents_SinkHelper)(m_aEventSinkHelpers[index]));
                            if (((null != tmpSinkHelper.m_BeforeKeyUpDelegate)
                                        && tmpSinkHelper.m_BeforeKeyUpDelegate.Equals(value)))
                            {
                                m_aEventSinkHelpers.RemoveAt(index);
                                m_ConnectionPoint.Unadvise(tmpSinkHelper.m_dwCookie);
                                // When other helpers remain, the loop exits here with the
                                // connection point still set, so the next add skips Init and only
                                // calls Advise.
                                if ((1 < count))
                                {
                                    break;
                                }
                                m_ConnectionPoint = null;
                                m_aEventSinkHelpers = null;
                                break;
                            }
                            index = (index + 1);
                        }
                        while ((index < count));
                    }
                }
                finally
                {
                    System.Threading.Monitor.Exit(this);
                }
            }
        }

        /// <summary>
        /// Follows the shared add and remove pattern for BeforeKeyDown. Add always grows the list
        /// by one, and a successful remove always shrinks it by one.
        /// </summary>
        public event IPivotControlEvents_BeforeKeyDownEventHandler BeforeKeyDown
        {
            add
            {
                System.Threading.Monitor.Enter(this);
                try
                {
                    if ((null == m_ConnectionPoint))
                    {
                        Init();
                    }
                    // Helpers are never reused across adds. Even an add of a delegate that is
                    // already subscribed gets a new helper and a new registration.
                    IPivotControlEvents_SinkHelper tmpSinkHelper = new IPivotControlEvents_SinkHelper();
                    int cookie;
                    m_ConnectionPoint.Advise(tmpSinkHelper, out cookie);
                    tmpSinkHelper.m_dwCookie = cookie;
                    tmpSinkHelper.m_BeforeKeyDownDelegate = value;
                    m_aEventSinkHelpers.Add(tmpSinkHelper);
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
                    int count = ((null == m_aEventSinkHelpers) ? 0 : m_aEventSinkHelpers.Count);
                    int index = 0;
                    if ((0 < count))
                    {
                        do
                        {
                            IPivotControlEvents_SinkHelper tmpSinkHelper = ((IPivotControlEvents_SinkHelper)(m_aEventSinkHelpers[index]));
                            if (((null != tmpSinkHelper.m_BeforeKeyDownDelegate)
                                        && tmpSinkHelper.m_BeforeKeyDownDelegate.Equals(value)))
                            {
                                m_aEventSinkHelpers.RemoveAt(index);
                                // The cookie is read from the helper that was just removed from
                                // the list. The local reference keeps it reachable for this call
                                // even though the list no longer holds it.
                                m_ConnectionPoint.Unadvise(tmpSinkHelper.m_dwCookie);
                                if ((1 < count))
                                {
                                    break;
                                }
                                m_ConnectionPoint = null;
                                m_aEventSinkHelpers = null;
                                break;
                            }
                            index = (index + 1);
                        }
                        while ((index < count));
                    }
                }
                finally
                {
                    System.Threading.Monitor.Exit(this);
                }
            }
        }

        /// <summary>
        /// KeyPress uses the same lock as every other accessor. A long Advise or Unadvise call here
        /// delays adds and removes for all events on this instance until it returns.
        /// </summary>
        public event IPivotControlEvents_KeyPressEventHandler KeyPress
        {
            add
            {
                System.Threading.Monitor.Enter(this);
                try
                {
                    if ((null == m_ConnectionPoint))
                    {
                        Init();
                    }
                    IPivotControlEvents_SinkHelper tmpSinkHelper = new IPivotControlEvents_SinkHelper();
                    int cookie;
                    m_ConnectionPoint.Advise(tmpSinkHelper, out cookie);
                    // The cookie is written to the helper before the helper goes into the list. No
                    // remove can see the helper without its cookie, since both steps happen under
                    // the lock.
                    tmpSinkHelper.m_dwCookie = cookie;
                    tmpSinkHelper.m_KeyPressDelegate = value;
                    m_aEventSinkHelpers.Add(tmpSinkHelper);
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
                    int count = ((null == m_aEventSinkHelpers) ? 0 : m_aEventSinkHelpers.Count);
                    int index = 0;
                    // Without this guard, a zero count would still run one pass of the loop and
                    // index an empty list.
                    if ((0 < count))
                    {
                        do
                        {
                            IPivotControlEvents_SinkHelper tmpSinkHelper = ((IPivotControlEvents_SinkHelper)(m_aEventSinkHelpers[index]));
                            if (((null != tmpSinkHelper.m_KeyPressDelegate)
                                        && tmpSinkHelper.m_KeyPressDelegate.Equals(value)))
                            {
                                m_aEventSinkHelpers.RemoveAt(index);
                                m_ConnectionPoint.Unadvise(tmpSinkHelper.m_dwCookie);
                                if ((1 < count))
                                {
                                    break;
                                }
                                m_ConnectionPoint = null;
                                m_aEventSinkHelpers = null;
                                break;
                            }
                            index = (index + 1);
                        }
                        while ((index < count));
                    }
                }
                finally
                {
                    System.Threading.Monitor.Exit(this);
                }
            }
        }

        /// <summary>
        /// KeyUp subscriptions live in the same list as every other event's. The list's length, not
        /// the number of KeyUp handlers, decides when the connection point is dropped.
        /// </summary>
        public event IPivotControlEvents_KeyUpEventHandler KeyUp
        {
            add
            {
                System.Threading.Monitor.Enter(this);
                try
                {
                    if ((null == m_ConnectionPoint))
                    {
                        Init();
                    }
                    IPivotControlEvents_SinkHelper tmpSinkHelper = new IPivotControlEvents_SinkHelper();
                    int cookie;
                    m_ConnectionPoint.Advise(tmpSinkHelper, out cookie);
                    tmpSinkHelper.m_dwCookie = cookie;
                    tmpSinkHelper.m_KeyUpDelegate = value;
                    m_aEventSinkHelpers.Add(tmpSinkHelper);
                }
                finally
                {
                    // Releasing the lock in finally keeps the provider usable after a failed add.
                    // The next add can take the lock and retry, including Init if the lookup was
                    // what failed.
                    System.Threading.Monitor.Exit(this);
                }
            }
            remove
            {
                System.Threading.Monitor.Enter(this);
                try
                {
                    int count = ((null == m_aEventSinkHelpers) ? 0 : m_aEventSinkHelpers.Count);
                    int index = 0;
                    if ((0 < count))
                    {
                        do
                        {
                            IPivotControlEvents_SinkHelper tmpSinkHelper = ((IPivotControlEvents_SinkHelper)(m_aEventSinkHelpers[index]));
                            if (((null != tmpSinkHelper.m_KeyUpDelegate)
                                        && tmpSinkHelper.m_KeyUpDelegate.Equals(value)))
                            {
                                m_aEventSinkHelpers.RemoveAt(index);
                                m_ConnectionPoint.Unadvise(tmpSinkHelper.m_dwCookie);
                                if ((1 < count))
                                {
                                    break;
                                }
                                m_ConnectionPoint = null;
                                m_aEventSinkHelpers = null;
                                break;
                            }
                            // Advances past a helper that belongs to another event or holds a
                            // different KeyUp handler. Example: with count 2 and the match at
                            // index 1, the first pass ends here with index 1.
                            index = (index + 1);
                        }
                        while ((index < count));
                    }
                }
                finally
                {
                    System.Threading.Monitor.Exit(this);
                }
            }
        }

        /// <summary>
        /// Each add of a KeyDown handler costs one Advise on the connection point, and each
        /// matching remove costs one Unadvise. Registrations and list entries therefore stay one to
        /// one.
        /// </summary>
        public event IPivotControlEvents_KeyDownEventHandler KeyDown
        {
            add
            {
                System.Threading.Monitor.Enter(this);
                try
                {
                    if ((null == m_ConnectionPoint))
                    {
                        Init();
                    }
                    IPivotControlEvents_SinkHelper tmpSinkHelper = new IPivotControlEvents_SinkHelper();
                    int cookie;
                    // The out parameter receives the cookie for this registration only. It is
                    // stored per helper rather than shared, because many registrations coexist on
                    // the one connection point.
                    m_ConnectionPoint.Advise(tmpSinkHelper, out cookie);
                    tmpSinkHelper.m_dwCookie = cookie;
                    tmpSinkHelper.m_KeyDownDelegate = value;
                    m_aEventSinkHelpers.Add(tmpSinkHelper);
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
                    int count = ((null == m_aEventSinkHelpers) ? 0 : m_aEventSinkHelpers.Count);
                    int index = 0;
                    if ((0 < count))
                    {
                        do
                        {
                            IPivotControlEvents_SinkHelper tmpSinkHelper = ((IPivotControlEvents_SinkHelper)(m_aEventSinkHelpers[index]));
                            if (((null != tmpSinkHelper.m_KeyDownDelegate)
                                        && tmpSinkHelper.m_KeyDownDelegate.Equals(value)))
                            {
                                m_aEventSinkHelpers.RemoveAt(index);
                                m_ConnectionPoint.Unadvise(tmpSinkHelper.m_dwCookie);
                                if ((1 < count))
                                {
                                    break;
                                }
                                m_ConnectionPoint = null;
                                m_aEventSinkHelpers = null;
                                // After this break the list is null. A second remove of the same
                                // handler sees count 0 and does nothing.
                                break;
                            }
                            index = (index + 1);
                        }
                        while ((index < count));
                    }
                }
                finally
                {
                    System.Threading.Monitor.Exit(this);
                }
            }
        }

        /// <summary>
        /// CommandExecute follows the shared pattern. Removing a CommandExecute handler that was
        /// added twice takes out only the earlier of the two helpers, and a second remove is needed
        /// for the other.
        /// </summary>
        public event IPivotControlEvents_CommandExecuteEventHandler CommandExecute
        {
            add
            {
                System.Threading.Monitor.Enter(this);
                try
                {
                    if ((null == m_ConnectionPoint))
                    {
                        Init();
                    }
                    IPivotControlEvents_SinkHelper tmpSinkHelper = new IPivotControlEvents_SinkHelper();
                    int cookie;
                    m_ConnectionPoint.Advise(tmpSinkHelper, out cookie);
                    tmpSinkHelper.m_dwCookie = cookie;
                    tmpSinkHelper.m_CommandExecuteDelegate = value;
                    // Appending keeps subscription order, which is the order remove searches in.
                    m_aEventSinkHelpers.Add(tmpSinkHelper);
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
                    int count = ((null == m_aEventSinkHelpers) ? 0 : m_aEventSinkHelpers.Count);
                    int index = 0;
                    if ((0 < count))
                    {
                        do
                        {
                            IPivotControlEvents_SinkHelper tmpSinkHelper = ((IPivotControlEvents_SinkHelper)(m_aEventSinkHelpers[index]));
                            if (((null != tmpSinkHelper.m_CommandExecuteDelegate)
                                        && tmpSinkHelper.m_CommandExecuteDelegate.Equals(value)))
                            {
                                // Unadvise runs while the lock is still held, so no add can slip
                                // in between the list change and the cancellation of the
                                // registration.
                                m_aEventSinkHelpers.RemoveAt(index);
                                m_ConnectionPoint.Unadvise(tmpSinkHelper.m_dwCookie);
                                if ((1 < count))
                                {
                                    break;
                                }
                                m_ConnectionPoint = null;
                                m_aEventSinkHelpers = null;
                                break;
                            }
                            index = (index + 1);
                        }
                        while ((index < count));
                    }
                }
                finally
                {
                    System.Threading.Monitor.Exit(this);
                }
            }
        }

        /// <summary>
        /// CommandBeforeExecute handlers are held in their own typed field on the helper. Removal
        /// compares against this field alone, never against the fields for other events.
        /// </summary>
        public event IPivotControlEvents_CommandBeforeExecuteEventHandler CommandBeforeExecute
        {
            add
            {
                System.Threading.Monitor.Enter(this);
                try
                {
                    if ((null == m_ConnectionPoint))
                    {
                        // A reconnect happens here after all handlers of every event were removed
                        // earlier. Init then runs FindConnectionPoint again on the container kept
                        // from the constructor.
                        Init();
                    }
                    IPivotControlEvents_SinkHelper tmpSinkHelper = new IPivotControlEvents_SinkHelper();
                    int cookie;
                    m_ConnectionPoint.Advise(tmpSinkHelper, out cookie);
                    tmpSinkHelper.m_dwCookie = cookie;
                    tmpSinkHelper.m_CommandBeforeExecuteDelegate = value;
                    m_aEventSinkHelpers.Add(tmpSinkHelper);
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
                    int count = ((null == m_aEventSinkHelpers) ? 0 : m_aEventSinkHelpers.Count);
                    int index = 0;
                    if ((0 < count))
                    {
                        do
                        {
                            IPivotControlEvents_SinkHelper tmpSinkHelper = ((IPivotControlEvents_SinkHelper)(m_aEventSinkHelpers[index]));
                            if (((null != tmpSinkHelper.m_CommandBeforeExecuteDelegate)
                                        && tmpSinkHelper.m_CommandBeforeExecuteDelegate.Equals(value)))
                            {
                                m_aEventSinkHelpers.RemoveAt(index);
                                m_ConnectionPoint.Unadvise(tmpSinkHelper.m_dwCookie);
                                if ((1 < count))
                                {
                                    // Example: two helpers, one for CommandBeforeExecute and one
                                    // for another event. count is 2, so after removing the first
                                    // the loop exits here and the other helper keeps the
                                    // connection alive.
                                    break;
                                }
                                m_ConnectionPoint = null;
                                m_aEventSinkHelpers = null;
                                break;
                            }
                            index = (index + 1);
                        }
                        while ((index < count));
                    }
                }
                finally
                {
                    System.Threading.Monitor.Exit(this);
                }
            }
        }

        /// <summary>
        /// Same accessor pair as the others, keyed on m_CommandTipTextDelegate. Add increases the
        /// list by one helper and one registration, and a matching remove reverses exactly that.
        /// </summary>
        public event IPivotControlEvents_CommandTipTextEventHandler CommandTipText
        {
            add
            {
                System.Threading.Monitor.Enter(this);
                try
                {
                    if ((null == m_ConnectionPoint))
                    {
                        Init();
                    }
                    IPivotControlEvents_SinkHelper tmpSinkHelper = new IPivotControlEvents_SinkHelper();
                    int cookie;
                    m_ConnectionPoint.Advise(tmpSinkHelper, out cookie);
                    tmpSinkHelper.m_dwCookie = cookie;
                    tmpSinkHelper.m_CommandTipTextDelegate = value;
                    m_aEventSinkHelpers.Add(tmpSinkHelper);
                }
                finally
                {
                    // Exit in finally pairs with the Enter at the top of this accessor. The lock
                    // count on this instance returns to its previous value however the add ends.
                    System.Threading.Monitor.Exit(this);
                }
            }
            remove
            {
                System.Threading.Monitor.Enter(this);
                try
                {
                    int count = ((null == m_aEventSinkHelpers) ? 0 : m_aEventSinkHelpers.Count);
                    int index = 0;
                    if ((0 < count))
                    {
                        do
                        {
                            IPivotControlEvents_SinkHelper tmpSinkHelper = ((IPivotControlEvents_SinkHelper)(m_aEventSinkHelpers[index]));
                            // Equals is called on the stored delegate, not on value. A null value
                            // cannot cause an exception here and simply never matches.
                            if (((null != tmpSinkHelper.m_CommandTipTextDelegate)
                                        && tmpSinkHelper.m_CommandTipTextDelegate.Equals(value)))
                            {
                                m_aEventSinkHelpers.RemoveAt(index);
                                m_ConnectionPoint.Unadvise(tmpSinkHelper.m_dwCookie);
                                if ((1 < count))
                                {
                                    break;
                                }
                                m_ConnectionPoint = null;
                                m_aEventSinkHelpers = null;
                                break;
                            }
                            index = (index + 1);
                        }
                        while ((index < count));
                    }
                }
                finally
                {
                    System.Threading.Monitor.Exit(this);
                }
            }
        }

        /// <summary>
        /// CommandChecked subscriptions are matched by delegate equality, so a caller can remove
        /// with a new delegate for the same target and method instead of keeping the original
        /// instance.
        /// </summary>
        public event IPivotControlEvents_CommandCheckedEventHandler CommandChecked
        {
            add
            {
                System.Threading.Monitor.Enter(this);
                try
                {
                    if ((null == m_ConnectionPoint))
                    {
                        Init();
                    }
                    IPivotControlEvents_SinkHelper tmpSinkHelper = new IPivotControlEvents_SinkHelper();
                    int cookie;
                    m_ConnectionPoint.Advise(tmpSinkHelper, out cookie);
                    // Recording the cookie on the helper ties it to this one subscription. Later
                    // adds and removes for other handlers leave it untouched.
                    tmpSinkHelper.m_dwCookie = cookie;
                    tmpSinkHelper.m_CommandCheckedDelegate = value;
                    m_aEventSinkHelpers.Add(tmpSinkHelper);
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
                    int count = ((null == m_aEventSinkHelpers) ? 0 : m_aEventSinkHelpers.Count);
                    int index = 0;
                    if ((0 < count))
                    {
                        do
                        {
                            IPivotControlEvents_SinkHelper tmpSinkHelper = ((IPivotControlEvents_SinkHelper)(m_aEventSinkHelpers[index]));
                            if (((null != tmpSinkHelper.m_CommandCheckedDelegate)
                                        && tmpSinkHelper.m_CommandCheckedDelegate.Equals(value)))
                            {
                                m_aEventSinkHelpers.RemoveAt(index);
                                m_ConnectionPoint.Unadvise(tmpSinkHelper.m_dwCookie);
                                if ((1 < count))
                                {
                                    break;
                                }
                                // This is the only path that clears m_ConnectionPoint in this
                                // accessor, and it requires count to have been exactly 1.
                                m_ConnectionPoint = null;
                                m_aEventSinkHelpers = null;
                                break;
                            }
                            index = (index + 1);
                        }
                        while ((index < count));
                    }
                }
                finally
                {
                    System.Threading.Monitor.Exit(this);
                }
            }
        }

        /// <summary>
        /// CommandEnabled uses the shared pattern unchanged. Its add connects lazily, and its
        /// remove drops the connection only when the shared list becomes empty.
        /// </summary>
        public event IPivotControlEvents_CommandEnabledEventHandler CommandEnabled
        {
            add
            {
                System.Threading.Monitor.Enter(this);
                try
                {
                    if ((null == m_ConnectionPoint))
                    {
                        // Init also replaces the list, and that is only sound because the list is
                        // null whenever this test finds the connection point null.
                        Init();
                    }
                    IPivotControlEvents_SinkHelper tmpSinkHelper = new IPivotControlEvents_SinkHelper();
                    int cookie;
                    m_ConnectionPoint.Advise(tmpSinkHelper, out cookie);
                    tmpSinkHelper.m_dwCookie = cookie;
                    tmpSinkHelper.m_CommandEnabledDelegate = value;
                    m_aEventSinkHelpers.Add(tmpSinkHelper);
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
                    int count = ((null == m_aEventSinkHelpers) ? 0 : m_aEventSinkHelpers.Count);
                    int index = 0;
                    if ((0 < count))
                    {
                        do
                        {
                            IPivotControlEvents_SinkHelper tmpSinkHelper = ((IPivotControlEvents_SinkHelper)(m_aEventSinkHelpers[index]));
                            if (((null != tmpSinkHelper.m_CommandEnabledDelegate)
                                        && tmpSinkHelper.m_CommandEnabledDelegate.Equals(value)))
                            {
                                // The index comes from the search, so RemoveAt takes out exactly
                                // the helper that matched, and items after it shift down by one.
                                m_aEventSinkHelpers.RemoveAt(index);
                                m_ConnectionPoint.Unadvise(tmpSinkHelper.m_dwCookie);
                                if ((1 < count))
                                {
                                    break;
                                }
                                m_ConnectionPoint = null;
                                m_aEventSinkHelpers = null;
                                break;
                            }
                            index = (index + 1);
                        }
                        while ((index < count));
                    }
                }
                finally
                {
                    System.Threading.Monitor.Exit(this);
                }
            }
        }

        /// <summary>
        /// DblClick handlers each get their own sink registration. A caller that adds the same
        /// handler to both DblClick and Click ends up with two helpers, one per event field.
        /// </summary>
        public event IPivotControlEvents_DblClickEventHandler DblClick
        {
            add
            {
                System.Threading.Monitor.Enter(this);
                try
                {
                    if ((null == m_ConnectionPoint))
                    {
                        Init();
                    }
                    IPivotControlEvents_SinkHelper tmpSinkHelper = new IPivotControlEvents_SinkHelper();
                    int cookie;
                    // Called on the connection point chosen by Init, which is shared by all events
                    // on this provider.
                    m_ConnectionPoint.Advise(tmpSinkHelper, out cookie);
                    tmpSinkHelper.m_dwCookie = cookie;
                    tmpSinkHelper.m_DblClickDelegate = value;
                    m_aEventSinkHelpers.Add(tmpSinkHelper);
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
                    int count = ((null == m_aEventSinkHelpers) ? 0 : m_aEventSinkHelpers.Count);
                    int index = 0;
                    if ((0 < count))
                    {
                        do
                        {
                            IPivotControlEvents_SinkHelper tmpSinkHelper = ((IPivotControlEvents_SinkHelper)(m_aEventSinkHelpers[index]));
                            if (((null != tmpSinkHelper.m_DblClickDelegate)
                                        && tmpSinkHelper.m_DblClickDelegate.Equals(value)))
                            {
                                m_aEventSinkHelpers.RemoveAt(index);
                                m_ConnectionPoint.Unadvise(tmpSinkHelper.m_dwCookie);
                                if ((1 < count))
                                {
                                    break;
                                }
                                // Clearing the list here, rather than leaving it empty, makes the
                                // next remove see count 0 through the null test and makes the next
                                // add run Init.
                                m_ConnectionPoint = null;
                                m_aEventSinkHelpers = null;
                                break;
                            }
                            index = (index + 1);
                        }
                        while ((index < count));
                    }
                }
                finally
                {
                    System.Threading.Monitor.Exit(this);
                }
            }
        }

        /// <summary>
        /// Click follows the shared pattern. Example: Click handler H added, then removed: the list
        /// goes from null to [H] and back to null, and the connection point is looked up again on
        /// the next add.
        /// </summary>
        public event IPivotControlEvents_ClickEventHandler Click
        {
            add
            {
                System.Threading.Monitor.Enter(this);
                try
                {
                    if ((null == m_ConnectionPoint))
                    {
                        Init();
                    }
                    IPivotControlEvents_SinkHelper tmpSinkHelper = new IPivotControlEvents_SinkHelper();
                    int cookie;
                    m_ConnectionPoint.Advise(tmpSinkHelper, out cookie);
                    tmpSinkHelper.m_dwCookie = cookie;
                    // Only m_ClickDelegate is set, so this helper can be removed only through
                    // Click's remove accessor.
                    tmpSinkHelper.m_ClickDelegate = value;
                    m_aEventSinkHelpers.Add(tmpSinkHelper);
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
                    // The count is taken once under the lock. No other accessor can change the
                    // list during this search, so the cached value stays correct until the one
                    // RemoveAt below.
                    int count = ((null == m_aEventSinkHelpers) ? 0 : m_aEventSinkHelpers.Count);
                    int index = 0;
                    if ((0 < count))
                    {
                        do
                        {
                            IPivotControlEvents_SinkHelper tmpSinkHelper = ((IPivotControlEvents_SinkHelper)(m_aEventSinkHelpers[index]));
                            if (((null != tmpSinkHelper.m_ClickDelegate)
                                        && tmpSinkHelper.m_ClickDelegate.Equals(value)))
                            {
                                m_aEventSinkHelpers.RemoveAt(index);
                                m_ConnectionPoint.Unadvise(tmpSinkHelper.m_dwCookie);
                                if ((1 < count))
                                {
                                    break;
                                }
                                m_ConnectionPoint = null;
                                m_aEventSinkHelpers = null;
                                break;
                            }
                            index = (index + 1);
                        }
                        while ((index < count));
                    }
                }
                finally
                {
                    System.Threading.Monitor.Exit(this);
                }
            }
        }

        /// <summary>
        /// MouseWheel handlers are subscribed and unsubscribed through the same single connection
        /// point as every other event.
        /// </summary>
        public event IPivotControlEvents_MouseWheelEventHandler MouseWheel
        {
            add
            {
                System.Threading.Monitor.Enter(this);
                try
                {
                    if ((null == m_ConnectionPoint))
                    {
                        Init();
                    }
                    IPivotControlEvents_SinkHelper tmpSinkHelper = new IPivotControlEvents_SinkHelper();
                    int cookie;
                    // The helper becomes a registered sink as soon as this call returns; its
                    // delegate field is filled on the next lines while the lock is still held.
                    m_ConnectionPoint.Advise(tmpSinkHelper, out cookie);
                    tmpSinkHelper.m_dwCookie = cookie;
                    tmpSinkHelper.m_MouseWheelDelegate = value;
                    m_aEventSinkHelpers.Add(tmpSinkHelper);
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
                    int count = ((null == m_aEventSinkHelpers) ? 0 : m_aEventSinkHelpers.Count);
                    int index = 0;
                    if ((0 < count))
                    {
                        do
                        {
                            IPivotControlEvents_SinkHelper tmpSinkHelper = ((IPivotControlEvents_SinkHelper)(m_aEventSinkHelpers[index]));
                            if (((null != tmpSinkHelper.m_MouseWheelDelegate)
                                        && tmpSinkHelper.m_MouseWheelDelegate.Equals(value)))
                            {
                                m_aEventSinkHelpers.RemoveAt(index);
                                m_ConnectionPoint.Unadvise(tmpSinkHelper.m_dwCookie);
                                if ((1 < count))
                                {
                                    break;
                                }
                                // After this line no sink helper is held by this provider, and the
                                // container remains the only COM reference kept in these fields.
                                m_ConnectionPoint = null;
                                m_aEventSinkHelpers = null;
                                break;
                            }
                            index = (index + 1);
                        }
                        while ((index < count));
                    }
                }
                finally
                {
                    System.Threading.Monitor.Exit(this);
                }
            }
        }

        /// <summary>
        /// Same pattern, keyed on m_MouseUpDelegate. A remove for a MouseUp handler that is not
        /// subscribed walks the whole list and changes nothing.
        /// </summary>
        public event IPivotControlEvents_MouseUpEventHandler MouseUp
        {
            add
            {
                System.Threading.Monitor.Enter(this);
                try
                {
                    if ((null == m_ConnectionPoint))
                    {
                        Init();
                    }
                    IPivotControlEvents_SinkHelper tmpSinkHelper = new IPivotControlEvents_SinkHelper();
                    int cookie;
                    m_ConnectionPoint.Advise(tmpSinkHelper, out cookie);
                    tmpSinkHelper.m_dwCookie = cookie;
                    tmpSinkHelper.m_MouseUpDelegate = value;
                    // The helper goes into the shared list, where removes for every event will
                    // step past it until a MouseUp remove with an equal delegate takes it out.
                    m_aEventSinkHelpers.Add(tmpSinkHelper);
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
                    int count = ((null == m_aEventSinkHelpers) ? 0 : m_aEventSinkHelpers.Count);
                    int index = 0;
                    if ((0 < count))
                    {
                        do
                        {
                            IPivotControlEvents_SinkHelper tmpSinkHelper = ((IPivotControlEvents_SinkHelper)(m_aEventSinkHelpers[index]));
                            if (((null != tmpSinkHelper.m_MouseUpDelegate)
                                        && tmpSinkHelper.m_MouseUpDelegate.Equals(value)))
                            {
                                m_aEventSinkHelpers.RemoveAt(index);
                                // The registration is cancelled after the list change. When this
                                // was the last helper, the fields are cleared on the following
                                // lines.
                                m_ConnectionPoint.Unadvise(tmpSinkHelper.m_dwCookie);
                                if ((1 < count))
                                {
                                    break;
                                }
                                m_ConnectionPoint = null;
                                m_aEventSinkHelpers = null;
                                break;
                            }
                            index = (index + 1);
                        }
                        while ((index < count));
                    }
                }
                finally
                {
                    System.Threading.Monitor.Exit(this);
                }
            }
        }

        /// <summary>
        /// MouseMove shares the lock with all events. A subscription change here waits for any add
        /// or remove in progress on another event of this instance.
        /// </summary>
        public event IPivotControlEvents_MouseMoveEventHandler MouseMove
        {
            add
            {
                System.Threading.Monitor.Enter(this);
                try
                {
                    if ((null == m_ConnectionPoint))
                    {
                        Init();
                    }
                    // One helper per add keeps subscriptions independent. Removing one MouseMove
                    // handler never affects another handler for the same event.
                    IPivotControlEvents_SinkHelper tmpSinkHelper = new IPivotControlEvents_SinkHelper();
                    int cookie;
                    m_ConnectionPoint.Advise(tmpSinkHelper, out cookie);
                    tmpSinkHelper.m_dwCookie = cookie;
                    tmpSinkHelper.m_MouseMoveDelegate = value;
                    m_aEventSinkHelpers.Add(tmpSinkHelper);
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
                    // Example: before any add, the list is null and count is 0, so removing a
                    // MouseMove handler leaves the accessor without entering the loop.
                    int count = ((null == m_aEventSinkHelpers) ? 0 : m_aEventSinkHelpers.Count);
                    int index = 0;
                    if ((0 < count))
                    {
                        do
                        {
                            IPivotControlEvents_SinkHelper tmpSinkHelper = ((IPivotControlEvents_SinkHelper)(m_aEventSinkHelpers[index]));
                            if (((null != tmpSinkHelper.m_MouseMoveDelegate)
                                        && tmpSinkHelper.m_MouseMoveDelegate.Equals(value)))
                            {
                                m_aEventSinkHelpers.RemoveAt(index);
                                m_ConnectionPoint.Unadvise(tmpSinkHelper.m_dwCookie);
                                if ((1 < count))
                                {
                                    break;
                                }
                                m_ConnectionPoint = null;
                                m_aEventSinkHelpers = null;
                                break;
                            }
                            index = (index + 1);
                        }
                        while ((index < count));
                    }
                }
                finally
                {
                    System.Threading.Monitor.Exit(this);
                }
            }
        }

        /// <summary>
        /// MouseDown uses the shared add and remove pattern. Its helpers are distinguished from
        /// other events' helpers only by which delegate field is set.
        /// </summary>
        public event IPivotControlEvents_MouseDownEventHandler MouseDown
        {
            add
            {
                System.Threading.Monitor.Enter(this);
                try
                {
                    if ((null == m_ConnectionPoint))
                    {
                        Init();
                    }
                    IPivotControlEvents_SinkHelper tmpSinkHelper = new IPivotControlEvents_SinkHelper();
                    int cookie;
                    // Advise is the only step here that calls into the COM object. The lines after
                    // it are plain field and list updates that complete the subscription.
                    m_ConnectionPoint.Advise(tmpSinkHelper, out cookie);
                    tmpSinkHelper.m_dwCookie = cookie;
                    tmpSinkHelper.m_MouseDownDelegate = value;
                    m_aEventSinkHelpers.Add(tmpSinkHelper);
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
                    int count = ((null == m_aEventSinkHelpers) ? 0 : m_aEventSinkHelpers.Count);
                    int index = 0;
                    if ((0 < count))
                    {
                        do
                        {
                            IPivotControlEvents_SinkHelper tmpSinkHelper = ((IPivotControlEvents_SinkHelper)(m_aEventSinkHelpers[index]));
                            if (((null != tmpSinkHelper.m_MouseDownDelegate)
                                        && tmpSinkHelper.m_MouseDownDelegate.Equals(value)))
                            {
                                // The match position is removed first so that the list never holds
                                // a helper whose registration is being cancelled.
                                m_aEventSinkHelpers.RemoveAt(index);
                                m_ConnectionPoint.Unadvise(tmpSinkHelper.m_dwCookie);
                                if ((1 < count))
                                {
                                    break;
                                }
                                m_ConnectionPoint = null;
                                m_aEventSinkHelpers = null;
                                break;
                            }
                            index = (index + 1);
                        }
                        while ((index < count));
                    }
                }
                finally
                {
                    System.Threading.Monitor.Exit(this);
                }
            }
        }

        /// <summary>
        /// OnDisconnect handlers are subscribed like any other event here. Each one adds a helper
        /// to the shared list and a registration on the shared connection point.
        /// </summary>
        public event IPivotControlEvents_OnDisconnectEventHandler OnDisconnect
        {
            add
            {
                System.Threading.Monitor.Enter(this);
                try
                {
                    if ((null == m_ConnectionPoint))
                    {
                        Init();
                    }
                    IPivotControlEvents_SinkHelper tmpSinkHelper = new IPivotControlEvents_SinkHelper();
                    int cookie;
                    // The registration is tied to the connection point cached in
                    // m_ConnectionPoint. If that connection point is dropped and looked up again,
                    // new adds register on the new reference.
                    m_ConnectionPoint.Advise(tmpSinkHelper, out cookie);
                    tmpSinkHelper.m_dwCookie = cookie;
                    tmpSinkHelper.m_OnDisconnectDelegate = value;
                    m_aEventSinkHelpers.Add(tmpSinkHelper);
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
                    int count = ((null == m_aEventSinkHelpers) ? 0 : m_aEventSinkHelpers.Count);
                    int index = 0;
                    if ((0 < count))
                    {
                        do
                        {
                            IPivotControlEvents_SinkHelper tmpSinkHelper = ((IPivotControlEvents_SinkHelper)(m_aEventSinkHelpers[index]));
                            if (((null != tmpSinkHelper.m_OnDisconnectDelegate)
                                        && tmpSinkHelper.m_OnDisconnectDelegate.Equals(value)))
                            {
                                m_aEventSinkHelpers.RemoveAt(index);
                                m_ConnectionPoint.Unadvise(tmpSinkHelper.m_dwCookie);
                                if ((1 < count))
                                {
                                    break;
                                }
                                // Only the shared fields are cleared; the container stays, so a
                                // later add can reconnect.
                                m_ConnectionPoint = null;
                                m_aEventSinkHelpers = null;
                                break;
                            }
                            index = (index + 1);
                        }
                        while ((index < count));
                    }
                }
                finally
                {
                    System.Threading.Monitor.Exit(this);
                }
            }
        }

        /// <summary>
        /// OnConnect follows the same pattern. Adding and then removing a single handler on a fresh
        /// provider runs Init once, then Advise, then Unadvise, and ends with both fields null.
        /// </summary>
        public event IPivotControlEvents_OnConnectEventHandler OnConnect
        {
            add
            {
                System.Threading.Monitor.Enter(this);
                try
                {
                    if ((null == m_ConnectionPoint))
                    {
                        Init();
                    }
                    IPivotControlEvents_SinkHelper tmpSinkHelper = new IPivotControlEvents_SinkHelper();
                    int cookie;
                    m_ConnectionPoint.Advise(tmpSinkHelper, out cookie);
                    tmpSinkHelper.m_dwCookie = cookie;
                    tmpSinkHelper.m_OnConnectDelegate = value;
                    // The list entry is what lets a later OnConnect remove find this
                    // subscription's cookie. Without it the registration could not be cancelled
                    // through this provider.
                    m_aEventSinkHelpers.Add(tmpSinkHelper);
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
                    int count = ((null == m_aEventSinkHelpers) ? 0 : m_aEventSinkHelpers.Count);
                    int index = 0;
                    if ((0 < count))
                    {
                        do
                        {
                            IPivotControlEvents_SinkHelper tmpSinkHelper = ((IPivotControlEvents_SinkHelper)(m_aEventSinkHelpers[index]));
                            if (((null != tmpSinkHelper.m_OnConnectDelegate)
                                        && tmpSinkHelper.m_OnConnectDelegate.Equals(value)))
                            {
                                m_aEventSinkHelpers.RemoveAt(index);
                                // Cancels the one registration found for this handler; any other
                                // OnConnect subscriptions stay registered.
                                m_ConnectionPoint.Unadvise(tmpSinkHelper.m_dwCookie);
                                if ((1 < count))
                                {
                                    break;
                                }
                                m_ConnectionPoint = null;
                                m_aEventSinkHelpers = null;
                                break;
                            }
                            index = (index + 1);
                        }
                        while ((index < count));
                    }
                }
                finally
                {
                    System.Threading.Monitor.Exit(this);
                }
            }
        }

        /// <summary>
        /// Query handlers are matched by equality on m_QueryDelegate. Duplicates are removed one
        /// per call, lowest index first.
        /// </summary>
        public event IPivotControlEvents_QueryEventHandler Query
        {
            add
            {
                System.Threading.Monitor.Enter(this);
                try
                {
                    if ((null == m_ConnectionPoint))
                    {
                        // Init runs while the lock is held, so an error during the lookup leaves
                        // the shared fields as they were for the next caller.
                        Init();
                    }
                    IPivotControlEvents_SinkHelper tmpSinkHelper = new IPivotControlEvents_SinkHelper();
                    int cookie;
                    m_ConnectionPoint.Advise(tmpSinkHelper, out cookie);
                    tmpSinkHelper.m_dwCookie = cookie;
                    tmpSinkHelper.m_QueryDelegate = value;
                    m_aEventSinkHelpers.Add(tmpSinkHelper);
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
                    int count = ((null == m_aEventSinkHelpers) ? 0 : m_aEventSinkHelpers.Count);
                    int index = 0;
                    if ((0 < count))
                    {
                        do
                        {
                            IPivotControlEvents_SinkHelper tmpSinkHelper = ((IPivotControlEvents_SinkHelper)(m_aEventSinkHelpers[index]));
                            if (((null != tmpSinkHelper.m_QueryDelegate)
                                        && tmpSinkHelper.m_QueryDelegate.Equals(value)))
                            {
                                m_aEventSinkHelpers.RemoveAt(index);
                                m_ConnectionPoint.Unadvise(tmpSinkHelper.m_dwCookie);
                                if ((1 < count))
                                {
                                    // Example: three helpers and the match at index 0; count is 3,
                                    // RemoveAt(0) shifts the other two down, and the loop exits
                                    // here with the connection kept.
                                    break;
                                }
                                m_ConnectionPoint = null;
                                m_aEventSinkHelpers = null;
                                break;
                            }
                            index = (index + 1);
                        }
                        while ((index < count));
                    }
                }
                finally
                {
                    System.Threading.Monitor.Exit(this);
                }
            }
        }

        /// <summary>
        /// BeforeQuery handlers follow the shared pattern. Each add stores the handler on a new
        /// helper, and each remove searches for the first equal one.
        /// </summary>
        public event IPivotControlEvents_BeforeQueryEventHandler BeforeQuery
        {
            add
            {
                System.Threading.Monitor.Enter(this);
                try
                {
                    if ((null == m_ConnectionPoint))
                    {
                        Init();
                    }
                    IPivotControlEvents_SinkHelper tmpSinkHelper = new IPivotControlEvents_SinkHelper();
                    int cookie;
                    m_ConnectionPoint.Advise(tmpSinkHelper, out cookie);
                    // The cookie assignment comes right after Advise, so the helper never sits in
                    // the list without it.
                    tmpSinkHelper.m_dwCookie = cookie;
                    tmpSinkHelper.m_BeforeQueryDelegate = value;
                    m_aEventSinkHelpers.Add(tmpSinkHelper);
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
                    int count = ((null == m_aEventSinkHelpers) ? 0 : m_aEventSinkHelpers.Count);
                    int index = 0;
                    if ((0 < count))
                    {
                        do
                        {
                            IPivotControlEvents_SinkHelper tmpSinkHelper = ((IPivotControlEvents_SinkHelper)(m_aEventSinkHelpers[index]));
                            // A helper whose BeforeQuery field is unset fails the first test, so
                            // Equals is never called on a null reference.
                            if (((null != tmpSinkHelper.m_BeforeQueryDelegate)
                                        && tmpSinkHelper.m_BeforeQueryDelegate.Equals(value)))
                            {
                                m_aEventSinkHelpers.RemoveAt(index);
                                m_ConnectionPoint.Unadvise(tmpSinkHelper.m_dwCookie);
                                if ((1 < count))
                                {
                                    break;
                                }
                                m_ConnectionPoint = null;
                                m_aEventSinkHelpers = null;
                                break;
                            }
                            index = (index + 1);
                        }
                        while ((index < count));
                    }
                }
                finally
                {
                    System.Threading.Monitor.Exit(this);
                }
            }
        }

        /// <summary>
        /// PivotTableChange subscriptions share the list with all other events. Removing the last
        /// one of these only disconnects if nothing else is subscribed.
        /// </summary>
        public event IPivotControlEvents_PivotTableChangeEventHandler PivotTableChange
        {
            add
            {
                System.Threading.Monitor.Enter(this);
                try
                {
                    if ((null == m_ConnectionPoint))
                    {
                        Init();
                    }
                    IPivotControlEvents_SinkHelper tmpSinkHelper = new IPivotControlEvents_SinkHelper();
                    int cookie;
                    // If the connection point rejects the sink, the exception propagates to the
                    // caller of the add and nothing is recorded, so no list entry points to a
                    // registration that does not exist.
                    m_ConnectionPoint.Advise(tmpSinkHelper, out cookie);
                    tmpSinkHelper.m_dwCookie = cookie;
                    tmpSinkHelper.m_PivotTableChangeDelegate = value;
                    m_aEventSinkHelpers.Add(tmpSinkHelper);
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
                    int count = ((null == m_aEventSinkHelpers) ? 0 : m_aEventSinkHelpers.Count);
                    int index = 0;
                    if ((0 < count))
                    {
                        do
                        {
                            IPivotControlEvents_SinkHelper tmpSinkHelper = ((IPivotControlEvents_SinkHelper)(m_aEventSinkHelpers[index]));
                            if (((null != tmpSinkHelper.m_PivotTableChangeDelegate)
                                        && tmpSinkHelper.m_PivotTableChangeDelegate.Equals(value)))
                            {
                                m_aEventSinkHelpers.RemoveAt(index);
                                m_ConnectionPoint.Unadvise(tmpSinkHelper.m_dwCookie);
                                if ((1 < count))
                                {
                                    break;
                                }
                                // Dropping the connection point here means the next add of any
                                // event triggers Init before Advise.
                                m_ConnectionPoint = null;
                                m_aEventSinkHelpers = null;
                                break;
                            }
                            index = (index + 1);
                        }
                        while ((index < count));
                    }
                }
                finally
                {
                    System.Threading.Monitor.Exit(this);
                }
            }
        }

        /// <summary>
        /// DataChange follows the shared pattern. A handler removed here stops being tracked in the
        /// list and its Advise registration is cancelled.
        /// </summary>
        public event IPivotControlEvents_DataChangeEventHandler DataChange
        {
            add
            {
                System.Threading.Monitor.Enter(this);
                try
                {
                    if ((null == m_ConnectionPoint))
                    {
                        Init();
                    }
                    IPivotControlEvents_SinkHelper tmpSinkHelper = new IPivotControlEvents_SinkHelper();
                    int cookie;
                    m_ConnectionPoint.Advise(tmpSinkHelper, out cookie);
                    tmpSinkHelper.m_dwCookie = cookie;
                    tmpSinkHelper.m_DataChangeDelegate = value;
                    m_aEventSinkHelpers.Add(tmpSinkHelper);
                }
                finally
                {
                    // The finally block makes sure the lock taken at the top is released even when
                    // this add ends in an exception.
                    System.Threading.Monitor.Exit(this);
                }
            }
            remove
            {
                System.Threading.Monitor.Enter(this);
                try
                {
                    int count = ((null == m_aEventSinkHelpers) ? 0 : m_aEventSinkHelpers.Count);
                    int index = 0;
                    if ((0 < count))
                    {
                        do
                        {
                            IPivotControlEvents_SinkHelper tmpSinkHelper = ((IPivotControlEvents_SinkHelper)(m_aEventSinkHelpers[index]));
                            if (((null != tmpSinkHelper.m_DataChangeDelegate)
                                        && tmpSinkHelper.m_DataChangeDelegate.Equals(value)))
                            {
                                // The removal happens at the index where the search stopped, and
                                // the search stops at the first match.
                                m_aEventSinkHelpers.RemoveAt(index);
                                m_ConnectionPoint.Unadvise(tmpSinkHelper.m_dwCookie);
                                if ((1 < count))
                                {
                                    break;
                                }
                                m_ConnectionPoint = null;
                                m_aEventSinkHelpers = null;
                                break;
                            }
                            index = (index + 1);
                        }
                        while ((index < count));
                    }
                }
                finally
                {
                    System.Threading.Monitor.Exit(this);
                }
            }
        }

        /// <summary>
        /// ViewChange handlers, like all others here, each cost one registration on the shared
        /// connection point for as long as they stay subscribed.
        /// </summary>
        public event IPivotControlEvents_ViewChangeEventHandler ViewChange
        {
            add
            {
                System.Threading.Monitor.Enter(this);
                try
                {
                    if ((null == m_ConnectionPoint))
                    {
                        Init();
                    }
                    IPivotControlEvents_SinkHelper tmpSinkHelper = new IPivotControlEvents_SinkHelper();
                    int cookie;
                    m_ConnectionPoint.Advise(tmpSinkHelper, out cookie);
                    tmpSinkHelper.m_dwCookie = cookie;
                    // Sets only the ViewChange field of the new helper, which fixes which remove
                    // accessor can later match it.
                    tmpSinkHelper.m_ViewChangeDelegate = value;
                    m_aEventSinkHelpers.Add(tmpSinkHelper);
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
                    int count = ((null == m_aEventSinkHelpers) ? 0 : m_aEventSinkHelpers.Count);
                    int index = 0;
                    if ((0 < count))
                    {
                        do
                        {
                            IPivotControlEvents_SinkHelper tmpSinkHelper = ((IPivotControlEvents_SinkHelper)(m_aEventSinkHelpers[index]));
                            if (((null != tmpSinkHelper.m_ViewChangeDelegate)
                                        && tmpSinkHelper.m_ViewChangeDelegate.Equals(value)))
                            {
                                m_aEventSinkHelpers.RemoveAt(index);
                                m_ConnectionPoint.Unadvise(tmpSinkHelper.m_dwCookie);
                                if ((1 < count))
                                {
                                    break;
                                }
                                // Together with the list reset below, this returns the provider to
                                // its initial state apart from the container.
                                m_ConnectionPoint = null;
                                m_aEventSinkHelpers = null;
                                break;
                            }
                            index = (index + 1);
                        }
                        while ((index < count));
                    }
                }
                finally
                {
                    System.Threading.Monitor.Exit(this);
                }
            }
        }

        /// <summary>
        /// SelectionChange is the last event with the shared pattern. Its add connects on demand,
        /// and its remove searches the shared list and disconnects when the list empties.
        /// </summary>
        public event IPivotControlEvents_SelectionChangeEventHandler SelectionChange
        {
            add
            {
                System.Threading.Monitor.Enter(this);
                try
                {
                    if ((null == m_ConnectionPoint))
                    {
                        Init();
                    }
                    IPivotControlEvents_SinkHelper tmpSinkHelper = new IPivotControlEvents_SinkHelper();
                    int cookie;
                    // Registers this subscription's helper on the shared connection point, created
                    // earlier by whichever event was added first.
                    m_ConnectionPoint.Advise(tmpSinkHelper, out cookie);
                    tmpSinkHelper.m_dwCookie = cookie;
                    tmpSinkHelper.m_SelectionChangeDelegate = value;
                    m_aEventSinkHelpers.Add(tmpSinkHelper);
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
                    // A null list means no helper of any event is registered, so the search is
                    // skipped entirely.
                    int count = ((null == m_aEventSinkHelpers) ? 0 : m_aEventSinkHelpers.Count);
                    int index = 0;
                    if ((0 < count))
                    {
                        do
                        {
                            IPivotControlEvents_SinkHelper tmpSinkHelper = ((IPivotControlEvents_SinkHelper)(m_aEventSinkHelpers[index]));
                            if (((null != tmpSinkHelper.m_SelectionChangeDelegate)
                                        && tmpSinkHelper.m_SelectionChangeDelegate.Equals(value)))
                            {
                                m_aEventSinkHelpers.RemoveAt(index);
                                m_ConnectionPoint.Unadvise(tmpSinkHelper.m_dwCookie);
                                if ((1 < count))
                                {
                                    break;
                                }
                                m_ConnectionPoint = null;
                                m_aEventSinkHelpers = null;
                                break;
                            }
                            index = (index + 1);
                        }
                        while ((index < count));
                    }
                }
                finally
                {
                    System.Threading.Monitor.Exit(this);
                }
            }
        }

        /// <summary>
        /// Only stores the container; no COM call is made until the first add. Constructing a
        /// provider registers nothing until a handler is subscribed.
        /// </summary>
        public IPivotControlEvents_EventProvider(object connectionPointContainerObj)
        {
            // The cast asks the object for the connection point container interface and throws
            // InvalidCastException if it does not provide it. A null argument passes the cast and
            // fails only later, when the first add calls Init on it.
            m_ConnectionPointContainer = ((UCOMIConnectionPointContainer)(connectionPointContainerObj));
        }

        /// <summary>
        /// Calls ReleaseConnectionPoint and then suppresses finalization of this instance.
        /// </summary>
        public void Dispose()
        {
            // Runs first, so if it throws, SuppressFinalize is skipped and finalization stays
            // registered.
            ReleaseConnectionPoint();
            // Tells the runtime not to call a finalizer for this object once the release step has
            // returned.
            System.GC.SuppressFinalize(this);
        }
    }
}

#pragma warning restore 1591
