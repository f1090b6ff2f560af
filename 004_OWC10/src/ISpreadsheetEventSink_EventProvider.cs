/*
 * Connects .NET delegates to a COM connection point on a spreadsheet event source. The constructor
 * keeps the source object as a connection point container, and the first add_ call runs Init,
 * which looks up one connection point by a fixed identifier and creates the helper list. Each add_
 * method creates a new ISpreadsheetEventSink_SinkHelper, advises it on that connection point,
 * stores the returned cookie and the single handler in that event's delegate field, and appends it
 * to the shared list. Each remove_ method finds the first helper whose field for that event equals
 * the handler and unadvises it by cookie. When that helper was the last one, it drops both the
 * connection point and the list, so a later add_ looks the connection point up again; every add_
 * and remove_ body locks the instance, and Dispose calls ReleaseConnectionPoint before suppressing
 * finalization.
 */
using System;
using System.Collections;
using System.Runtime.InteropServices;



namespace OWC10
{
	#region ISpreadsheetEventSink_EventProvider Class

	/// <summary>
	/// Event provider for ISpreadsheetEventSink outgoing interface
	/// </summary>
	internal sealed partial class ISpreadsheetEventSink_EventProvider : ISpreadsheetEventSink_Event, IDisposable
	{
		#region Private member variables
		/// <summary>
		/// Source object cast in the constructor; Init asks it for the connection point, and
		/// nothing in this class ever clears it.
		/// </summary>
		private UCOMIConnectionPointContainer m_ConnectionPointContainer;
		/// <summary>
		/// Holds one ISpreadsheetEventSink_SinkHelper per successful add_ call, across all events,
		/// in order of registration. It is null before the first add_ and again after the last
		/// helper is removed, so a null list means no helper is advised.
		/// </summary>
		private ArrayList m_aEventSinkHelpers;
		/// <summary>
		/// Set by Init. The add_ methods test it for null to decide whether Init must run, and the
		/// remove_ methods set it back to null together with the list when the last helper goes.
		/// </summary>
		private UCOMIConnectionPoint m_ConnectionPoint;
		#endregion

		#region Initialization and construction

		/// <summary>
		/// Store the connection point container for this event
		/// </summary>
		/// <param name="o">Object containing the connection point</param>
		public ISpreadsheetEventSink_EventProvider(Object o)
		{
			// Only the reference is stored; no connection point lookup happens until the first
			// add_ call. The cast throws InvalidCastException if the object does not implement
			// UCOMIConnectionPointContainer.
			m_ConnectionPointContainer = (UCOMIConnectionPointContainer)o;
		}

		/// <summary>
		/// Called only from add_ methods, while the lock is held and the connection point is null.
		/// It replaces the helper list with a new empty one.
		/// </summary>
		private void Init()
		{
			UCOMIConnectionPoint tmp = null;
			// The sixteen bytes form the identifier passed to FindConnectionPoint; the Guid
			// byte-array constructor requires exactly sixteen bytes.
			Guid tmpGUID = new Guid(new Byte[] {
												   117, 154, 179, 
												   245, 128, 20, 
												   211, 17, 133, 
												   73, 0, 192, 
												   79, 172, 103, 215 });
			// FindConnectionPoint takes the identifier by ref and returns the connection point
			// through the out parameter. If it throws, neither field is assigned and the calling
			// add_ method fails with the exception.
			m_ConnectionPointContainer.FindConnectionPoint(ref tmpGUID, out tmp);
			m_ConnectionPoint = tmp;
			// Created after the connection point is stored, so the two fields become non-null
			// together.
			m_aEventSinkHelpers = new ArrayList();
		}

		/// <summary>
		/// Cleanup entry point; it does not walk the helper list itself but hands the work to
		/// ReleaseConnectionPoint.
		/// </summary>
		public void Dispose()
		{
			ReleaseConnectionPoint();
			// Tells the runtime not to run a finalizer for this object after the explicit cleanup
			// above.
			GC.SuppressFinalize(this);
		}
		#endregion

		/// <summary>
		/// Method to connect a delegate to ViewChange
		/// </summary>
		public void add_ViewChange(ISpreadsheetEventSink_ViewChangeEventHandler hander)
		{
			// Locking the instance makes Init, Advise and the list append one step relative to
			// every other add_ and remove_ call on this provider.
			lock(this)
			{
				// A null connection point means no helper is advised, either before first use or
				// after the last remove_. Init then looks it up again and starts an empty list.
				if (null == m_ConnectionPoint)
					Init();
				// A fresh helper for each call, so adding the same handler twice yields two
				// helpers with two cookies, and each needs its own remove_ call.
				ISpreadsheetEventSink_SinkHelper tmp = new ISpreadsheetEventSink_SinkHelper();
				int cookie = 0;
				// Advise registers the helper as a sink and returns the cookie that Unadvise needs
				// later. If it throws, the helper is never stored, because the list append comes
				// after.
				m_ConnectionPoint.Advise(tmp, out cookie);
				// Storing the cookie on the helper lets remove_ unadvise the exact registration it
				// found.
				tmp.m_dwCookie = cookie;
				// Only the ViewChange field is set on this helper; remove_ViewChange finds it by
				// this field alone.
				tmp.m_ViewChangeDelegate = hander;
				m_aEventSinkHelpers.Add(tmp);
			}
		}

		/// <summary>
		/// Method to detach a delegate from ViewChange
		/// </summary>
		public void remove_ViewChange(ISpreadsheetEventSink_ViewChangeEventHandler hander)
		{
			// Same instance lock as the add_ methods, so the list cannot change between the count
			// and the RemoveAt below.
			lock(this)
			{
				// A null list means nothing has been added since construction or since the last
				// helper was removed. size is then 0, the loop is skipped and the call does
				// nothing.
				int size = (null == m_aEventSinkHelpers) ? 0 : m_aEventSinkHelpers.Count;
				for (int i = 0; i < size; i++)
				{
					ISpreadsheetEventSink_SinkHelper tmp = (ISpreadsheetEventSink_SinkHelper)m_aEventSinkHelpers[i];
					// Helpers created for other events carry no ViewChange delegate and are
					// skipped. Delegate Equals compares target and method, so a newly built
					// delegate for the same method on the same object still matches.
					if ((null != tmp.m_ViewChangeDelegate) && tmp.m_ViewChangeDelegate.Equals(hander))
					{
						// Only the first match is removed; the break below ends the loop before
						// the shifted indexes or the stale size could matter.
						m_aEventSinkHelpers.RemoveAt(i);
						// Unadvise uses the cookie stored at add time, ending this sink's
						// registration on the connection point.
						m_ConnectionPoint.Unadvise(tmp.m_dwCookie);
						// size is the count taken before RemoveAt, so size 1 means the list is now
						// empty. With three helpers, size is 3 and the connection point is kept
						// for the remaining two.
						if (size <= 1)
						{
							// Dropping both fields restores the state the add_ methods test for,
							// so the next add_ call runs Init and a fresh FindConnectionPoint.
							m_ConnectionPoint = null;
							m_aEventSinkHelpers = null;
						}
						break;
					}
				}
			}
		}
		/// <summary>
		/// Method to connect a delegate to StartEdit
		/// </summary>
		public void add_StartEdit(ISpreadsheetEventSink_StartEditEventHandler hander)
		{
			lock(this)
			{
				// When handlers for other events are already registered, the connection point is
				// non-null and Init is skipped, so this StartEdit helper joins the same list and
				// connection point.
				if (null == m_ConnectionPoint)
					Init();
				ISpreadsheetEventSink_SinkHelper tmp = new ISpreadsheetEventSink_SinkHelper();
				int cookie = 0;
				m_ConnectionPoint.Advise(tmp, out cookie);
				tmp.m_dwCookie = cookie;
				tmp.m_StartEditDelegate = hander;
				m_aEventSinkHelpers.Add(tmp);
			}
		}

		/// <summary>
		/// Method to detach a delegate from StartEdit
		/// </summary>
		public void remove_StartEdit(ISpreadsheetEventSink_StartEditEventHandler hander)
		{
			lock(this)
			{
				int size = (null == m_aEventSinkHelpers) ? 0 : m_aEventSinkHelpers.Count;
				for (int i = 0; i < size; i++)
				{
					ISpreadsheetEventSink_SinkHelper tmp = (ISpreadsheetEventSink_SinkHelper)m_aEventSinkHelpers[i];
					// The null test on m_StartEditDelegate passes over other events' helpers
					// before Equals is called.
					if ((null != tmp.m_StartEditDelegate) && tmp.m_StartEditDelegate.Equals(hander))
					{
						m_aEventSinkHelpers.RemoveAt(i);
						m_ConnectionPoint.Unadvise(tmp.m_dwCookie);
						if (size <= 1)
						{
							m_ConnectionPoint = null;
							m_aEventSinkHelpers = null;
						}
						break;
					}
				}
			}
		}
		/// <summary>
		/// Method to connect a delegate to SheetFollowHyperlink
		/// </summary>
		public void add_SheetFollowHyperlink(ISpreadsheetEventSink_SheetFollowHyperlinkEventHandler hander)
		{
			lock(this)
			{
				if (null == m_ConnectionPoint)
					Init();
				ISpreadsheetEventSink_SinkHelper tmp = new ISpreadsheetEventSink_SinkHelper();
				int cookie = 0;
				// The cookie is assigned right after Advise returns, so a helper never enters the
				// list without its cookie.
				m_ConnectionPoint.Advise(tmp, out cookie);
				tmp.m_dwCookie = cookie;
				tmp.m_SheetFollowHyperlinkDelegate = hander;
				m_aEventSinkHelpers.Add(tmp);
			}
		}

		/// <summary>
		/// Method to detach a delegate from SheetFollowHyperlink
		/// </summary>
		public void remove_SheetFollowHyperlink(ISpreadsheetEventSink_SheetFollowHyperlinkEventHandler hander)
		{
			lock(this)
			{
				int size = (null == m_aEventSinkHelpers) ? 0 : m_aEventSinkHelpers.Count;
				for (int i = 0; i < size; i++)
				{
					ISpreadsheetEventSink_SinkHelper tmp = (ISpreadsheetEventSink_SinkHelper)m_aEventSinkHelpers[i];
					if ((null != tmp.m_SheetFollowHyperlinkDelegate) && tmp.m_SheetFollowHyperlinkDelegate.Equals(hander))
					{
						m_aEventSinkHelpers.RemoveAt(i);
						// RemoveAt runs before Unadvise. If Unadvise throws, the helper has
						// already left the list, the exception passes to the caller, and the two
						// fields are not reset.
						m_ConnectionPoint.Unadvise(tmp.m_dwCookie);
						if (size <= 1)
						{
							m_ConnectionPoint = null;
							m_aEventSinkHelpers = null;
						}
						break;
					}
				}
			}
		}
		/// <summary>
		/// Method to connect a delegate to SheetDeactivate
		/// </summary>
		public void add_SheetDeactivate(ISpreadsheetEventSink_SheetDeactivateEventHandler hander)
		{
			lock(this)
			{
				if (null == m_ConnectionPoint)
					Init();
				ISpreadsheetEventSink_SinkHelper tmp = new ISpreadsheetEventSink_SinkHelper();
				int cookie = 0;
				m_ConnectionPoint.Advise(tmp, out cookie);
				tmp.m_dwCookie = cookie;
				// remove_SheetDeactivate matches this helper through this field.
				tmp.m_SheetDeactivateDelegate = hander;
				m_aEventSinkHelpers.Add(tmp);
			}
		}

		/// <summary>
		/// Method to detach a delegate from SheetDeactivate
		/// </summary>
		public void remove_SheetDeactivate(ISpreadsheetEventSink_SheetDeactivateEventHandler hander)
		{
			lock(this)
			{
				int size = (null == m_aEventSinkHelpers) ? 0 : m_aEventSinkHelpers.Count;
				for (int i = 0; i < size; i++)
				{
					ISpreadsheetEventSink_SinkHelper tmp = (ISpreadsheetEventSink_SinkHelper)m_aEventSinkHelpers[i];
					if ((null != tmp.m_SheetDeactivateDelegate) && tmp.m_SheetDeactivateDelegate.Equals(hander))
					{
						m_aEventSinkHelpers.RemoveAt(i);
						m_ConnectionPoint.Unadvise(tmp.m_dwCookie);
						// Example: one helper for SheetDeactivate and one for SheetChange.
						// Removing the first sees size 2, so the connection point stays for the
						// SheetChange helper.
						if (size <= 1)
						{
							m_ConnectionPoint = null;
							m_aEventSinkHelpers = null;
						}
						break;
					}
				}
			}
		}
		/// <summary>
		/// Method to connect a delegate to SheetChange
		/// </summary>
		public void add_SheetChange(ISpreadsheetEventSink_SheetChangeEventHandler hander)
		{
			lock(this)
			{
				// Init and the remove_ methods set and clear the two fields together, so testing
				// m_ConnectionPoint alone stands for both.
				if (null == m_ConnectionPoint)
					Init();
				ISpreadsheetEventSink_SinkHelper tmp = new ISpreadsheetEventSink_SinkHelper();
				int cookie = 0;
				m_ConnectionPoint.Advise(tmp, out cookie);
				tmp.m_dwCookie = cookie;
				tmp.m_SheetChangeDelegate = hander;
				m_aEventSinkHelpers.Add(tmp);
			}
		}

		/// <summary>
		/// Method to detach a delegate from SheetChange
		/// </summary>
		public void remove_SheetChange(ISpreadsheetEventSink_SheetChangeEventHandler hander)
		{
			lock(this)
			{
				int size = (null == m_aEventSinkHelpers) ? 0 : m_aEventSinkHelpers.Count;
				for (int i = 0; i < size; i++)
				{
					ISpreadsheetEventSink_SinkHelper tmp = (ISpreadsheetEventSink_SinkHelper)m_aEventSinkHelpers[i];
					if ((null != tmp.m_SheetChangeDelegate) && tmp.m_SheetChangeDelegate.Equals(hander))
					{
						m_aEventSinkHelpers.RemoveAt(i);
						m_ConnectionPoint.Unadvise(tmp.m_dwCookie);
						// With one helper left, size is 1 before removal, the list ends empty, and
						// both fields go null, so the next add_ repeats the lookup.
						if (size <= 1)
						{
							m_ConnectionPoint = null;
							m_aEventSinkHelpers = null;
						}
						break;
					}
				}
			}
		}
		/// <summary>
		/// Method to connect a delegate to SheetCalculate
		/// </summary>
		public void add_SheetCalculate(ISpreadsheetEventSink_SheetCalculateEventHandler hander)
		{
			lock(this)
			{
				if (null == m_ConnectionPoint)
					Init();
				ISpreadsheetEventSink_SinkHelper tmp = new ISpreadsheetEventSink_SinkHelper();
				int cookie = 0;
				// The helper object itself is handed to the connection point as the sink; the out
				// parameter overwrites the 0 the cookie was initialized with.
				m_ConnectionPoint.Advise(tmp, out cookie);
				tmp.m_dwCookie = cookie;
				tmp.m_SheetCalculateDelegate = hander;
				m_aEventSinkHelpers.Add(tmp);
			}
		}

		/// <summary>
		/// Method to detach a delegate from SheetCalculate
		/// </summary>
		public void remove_SheetCalculate(ISpreadsheetEventSink_SheetCalculateEventHandler hander)
		{
			lock(this)
			{
				int size = (null == m_aEventSinkHelpers) ? 0 : m_aEventSinkHelpers.Count;
				for (int i = 0; i < size; i++)
				{
					// The cast holds because every add_ method appends only
					// ISpreadsheetEventSink_SinkHelper objects to this list.
					ISpreadsheetEventSink_SinkHelper tmp = (ISpreadsheetEventSink_SinkHelper)m_aEventSinkHelpers[i];
					if ((null != tmp.m_SheetCalculateDelegate) && tmp.m_SheetCalculateDelegate.Equals(hander))
					{
						m_aEventSinkHelpers.RemoveAt(i);
						m_ConnectionPoint.Unadvise(tmp.m_dwCookie);
						if (size <= 1)
						{
							m_ConnectionPoint = null;
							m_aEventSinkHelpers = null;
						}
						break;
					}
				}
			}
		}
		/// <summary>
		/// Method to connect a delegate to SheetActivate
		/// </summary>
		public void add_SheetActivate(ISpreadsheetEventSink_SheetActivateEventHandler hander)
		{
			lock(this)
			{
				// Init runs inside the lock, so two threads adding their first handlers at once
				// cannot each look up the connection point and replace each other's list.
				if (null == m_ConnectionPoint)
					Init();
				ISpreadsheetEventSink_SinkHelper tmp = new ISpreadsheetEventSink_SinkHelper();
				int cookie = 0;
				m_ConnectionPoint.Advise(tmp, out cookie);
				tmp.m_dwCookie = cookie;
				tmp.m_SheetActivateDelegate = hander;
				m_aEventSinkHelpers.Add(tmp);
			}
		}

		/// <summary>
		/// Method to detach a delegate from SheetActivate
		/// </summary>
		public void remove_SheetActivate(ISpreadsheetEventSink_SheetActivateEventHandler hander)
		{
			lock(this)
			{
				int size = (null == m_aEventSinkHelpers) ? 0 : m_aEventSinkHelpers.Count;
				for (int i = 0; i < size; i++)
				{
					ISpreadsheetEventSink_SinkHelper tmp = (ISpreadsheetEventSink_SinkHelper)m_aEventSinkHelpers[i];
					// Passing null matches nothing. Null fields are skipped and a delegate's
					// Equals returns false for null, so the call returns without change.
					if ((null != tmp.m_SheetActivateDelegate) && tmp.m_SheetActivateDelegate.Equals(hander))
					{
						m_aEventSinkHelpers.RemoveAt(i);
						m_ConnectionPoint.Unadvise(tmp.m_dwCookie);
						if (size <= 1)
						{
							m_ConnectionPoint = null;
							m_aEventSinkHelpers = null;
						}
						break;
					}
				}
			}
		}
		/// <summary>
		/// Method to connect a delegate to SelectionChanging
		/// </summary>
		public void add_SelectionChanging(ISpreadsheetEventSink_SelectionChangingEventHandler hander)
		{
			lock(this)
			{
				if (null == m_ConnectionPoint)
					Init();
				// Each call creates and advises its own sink object, one per handler, rather than
				// sharing one sink per event.
				ISpreadsheetEventSink_SinkHelper tmp = new ISpreadsheetEventSink_SinkHelper();
				int cookie = 0;
				m_ConnectionPoint.Advise(tmp, out cookie);
				tmp.m_dwCookie = cookie;
				tmp.m_SelectionChangingDelegate = hander;
				m_aEventSinkHelpers.Add(tmp);
			}
		}

		/// <summary>
		/// Method to detach a delegate from SelectionChanging
		/// </summary>
		public void remove_SelectionChanging(ISpreadsheetEventSink_SelectionChangingEventHandler hander)
		{
			lock(this)
			{
				int size = (null == m_aEventSinkHelpers) ? 0 : m_aEventSinkHelpers.Count;
				for (int i = 0; i < size; i++)
				{
					ISpreadsheetEventSink_SinkHelper tmp = (ISpreadsheetEventSink_SinkHelper)m_aEventSinkHelpers[i];
					// If the same handler was added twice, the earlier helper in list order is
					// removed; the later one stays advised until another call.
					if ((null != tmp.m_SelectionChangingDelegate) && tmp.m_SelectionChangingDelegate.Equals(hander))
					{
						m_aEventSinkHelpers.RemoveAt(i);
						m_ConnectionPoint.Unadvise(tmp.m_dwCookie);
						if (size <= 1)
						{
							m_ConnectionPoint = null;
							m_aEventSinkHelpers = null;
						}
						break;
					}
				}
			}
		}
		/// <summary>
		/// Method to connect a delegate to SelectionChange
		/// </summary>
		public void add_SelectionChange(ISpreadsheetEventSink_SelectionChangeEventHandler hander)
		{
			lock(this)
			{
				if (null == m_ConnectionPoint)
					Init();
				ISpreadsheetEventSink_SinkHelper tmp = new ISpreadsheetEventSink_SinkHelper();
				int cookie = 0;
				m_ConnectionPoint.Advise(tmp, out cookie);
				// The cookie kept here lets the matching remove_ end this exact registration, even
				// when other helpers carry an equal handler.
				tmp.m_dwCookie = cookie;
				tmp.m_SelectionChangeDelegate = hander;
				m_aEventSinkHelpers.Add(tmp);
			}
		}

		/// <summary>
		/// Method to detach a delegate from SelectionChange
		/// </summary>
		public void remove_SelectionChange(ISpreadsheetEventSink_SelectionChangeEventHandler hander)
		{
			lock(this)
			{
				int size = (null == m_aEventSinkHelpers) ? 0 : m_aEventSinkHelpers.Count;
				for (int i = 0; i < size; i++)
				{
					ISpreadsheetEventSink_SinkHelper tmp = (ISpreadsheetEventSink_SinkHelper)m_aEventSinkHelpers[i];
					if ((null != tmp.m_SelectionChangeDelegate) && tmp.m_SelectionChangeDelegate.Equals(hander))
					{
						// Removing at i shifts later helpers down by one; leaving the loop right
						// after keeps the stale size from indexing past the end.
						m_aEventSinkHelpers.RemoveAt(i);
						m_ConnectionPoint.Unadvise(tmp.m_dwCookie);
						if (size <= 1)
						{
							m_ConnectionPoint = null;
							m_aEventSinkHelpers = null;
						}
						break;
					}
				}
			}
		}
		/// <summary>
		/// Method to connect a delegate to MouseWheel
		/// </summary>
		public void add_MouseWheel(ISpreadsheetEventSink_MouseWheelEventHandler hander)
		{
			lock(this)
			{
				// After the last helper of any event has been removed, this check finds null again
				// and Init starts a new list.
				if (null == m_ConnectionPoint)
					Init();
				ISpreadsheetEventSink_SinkHelper tmp = new ISpreadsheetEventSink_SinkHelper();
				int cookie = 0;
				m_ConnectionPoint.Advise(tmp, out cookie);
				tmp.m_dwCookie = cookie;
				tmp.m_MouseWheelDelegate = hander;
				m_aEventSinkHelpers.Add(tmp);
			}
		}

		/// <summary>
		/// Method to detach a delegate from MouseWheel
		/// </summary>
		public void remove_MouseWheel(ISpreadsheetEventSink_MouseWheelEventHandler hander)
		{
			lock(this)
			{
				int size = (null == m_aEventSinkHelpers) ? 0 : m_aEventSinkHelpers.Count;
				for (int i = 0; i < size; i++)
				{
					ISpreadsheetEventSink_SinkHelper tmp = (ISpreadsheetEventSink_SinkHelper)m_aEventSinkHelpers[i];
					if ((null != tmp.m_MouseWheelDelegate) && tmp.m_MouseWheelDelegate.Equals(hander))
					{
						m_aEventSinkHelpers.RemoveAt(i);
						m_ConnectionPoint.Unadvise(tmp.m_dwCookie);
						// The last-helper test counts helpers of all events, not only MouseWheel
						// ones, because they share one list.
						if (size <= 1)
						{
							m_ConnectionPoint = null;
							m_aEventSinkHelpers = null;
						}
						break;
					}
				}
			}
		}
		/// <summary>
		/// Method to connect a delegate to MouseUp
		/// </summary>
		public void add_MouseUp(ISpreadsheetEventSink_MouseUpEventHandler hander)
		{
			lock(this)
			{
				if (null == m_ConnectionPoint)
					Init();
				ISpreadsheetEventSink_SinkHelper tmp = new ISpreadsheetEventSink_SinkHelper();
				int cookie = 0;
				m_ConnectionPoint.Advise(tmp, out cookie);
				// m_dwCookie is the only record of this registration that remove_MouseUp has to
				// work with.
				tmp.m_dwCookie = cookie;
				tmp.m_MouseUpDelegate = hander;
				m_aEventSinkHelpers.Add(tmp);
			}
		}

		/// <summary>
		/// Method to detach a delegate from MouseUp
		/// </summary>
		public void remove_MouseUp(ISpreadsheetEventSink_MouseUpEventHandler hander)
		{
			lock(this)
			{
				// size is read once under the lock before the loop. It also serves as the
				// pre-removal count in the last-helper test.
				int size = (null == m_aEventSinkHelpers) ? 0 : m_aEventSinkHelpers.Count;
				for (int i = 0; i < size; i++)
				{
					ISpreadsheetEventSink_SinkHelper tmp = (ISpreadsheetEventSink_SinkHelper)m_aEventSinkHelpers[i];
					if ((null != tmp.m_MouseUpDelegate) && tmp.m_MouseUpDelegate.Equals(hander))
					{
						m_aEventSinkHelpers.RemoveAt(i);
						m_ConnectionPoint.Unadvise(tmp.m_dwCookie);
						if (size <= 1)
						{
							m_ConnectionPoint = null;
							m_aEventSinkHelpers = null;
						}
						break;
					}
				}
			}
		}
		/// <summary>
		/// Method to connect a delegate to MouseOver
		/// </summary>
		public void add_MouseOver(ISpreadsheetEventSink_MouseOverEventHandler hander)
		{
			lock(this)
			{
				if (null == m_ConnectionPoint)
					Init();
				ISpreadsheetEventSink_SinkHelper tmp = new ISpreadsheetEventSink_SinkHelper();
				int cookie = 0;
				m_ConnectionPoint.Advise(tmp, out cookie);
				tmp.m_dwCookie = cookie;
				// The helper is advised before its delegate field is set, and both steps finish
				// before the lock is released.
				tmp.m_MouseOverDelegate = hander;
				m_aEventSinkHelpers.Add(tmp);
			}
		}

		/// <summary>
		/// Method to detach a delegate from MouseOver
		/// </summary>
		public void remove_MouseOver(ISpreadsheetEventSink_MouseOverEventHandler hander)
		{
			lock(this)
			{
				int size = (null == m_aEventSinkHelpers) ? 0 : m_aEventSinkHelpers.Count;
				for (int i = 0; i < size; i++)
				{
					ISpreadsheetEventSink_SinkHelper tmp = (ISpreadsheetEventSink_SinkHelper)m_aEventSinkHelpers[i];
					// A handler built again from the same target and method compares equal here,
					// so callers need not keep the original delegate instance.
					if ((null != tmp.m_MouseOverDelegate) && tmp.m_MouseOverDelegate.Equals(hander))
					{
						m_aEventSinkHelpers.RemoveAt(i);
						m_ConnectionPoint.Unadvise(tmp.m_dwCookie);
						if (size <= 1)
						{
							m_ConnectionPoint = null;
							m_aEventSinkHelpers = null;
						}
						break;
					}
				}
			}
		}
		/// <summary>
		/// Method to connect a delegate to MouseOut
		/// </summary>
		public void add_MouseOut(ISpreadsheetEventSink_MouseOutEventHandler hander)
		{
			lock(this)
			{
				if (null == m_ConnectionPoint)
					Init();
				ISpreadsheetEventSink_SinkHelper tmp = new ISpreadsheetEventSink_SinkHelper();
				int cookie = 0;
				m_ConnectionPoint.Advise(tmp, out cookie);
				tmp.m_dwCookie = cookie;
				tmp.m_MouseOutDelegate = hander;
				// Appended at the end, so earlier registrations are found first by the remove_
				// loops.
				m_aEventSinkHelpers.Add(tmp);
			}
		}

		/// <summary>
		/// Method to detach a delegate from MouseOut
		/// </summary>
		public void remove_MouseOut(ISpreadsheetEventSink_MouseOutEventHandler hander)
		{
			lock(this)
			{
				int size = (null == m_aEventSinkHelpers) ? 0 : m_aEventSinkHelpers.Count;
				for (int i = 0; i < size; i++)
				{
					ISpreadsheetEventSink_SinkHelper tmp = (ISpreadsheetEventSink_SinkHelper)m_aEventSinkHelpers[i];
					if ((null != tmp.m_MouseOutDelegate) && tmp.m_MouseOutDelegate.Equals(hander))
					{
						m_aEventSinkHelpers.RemoveAt(i);
						m_ConnectionPoint.Unadvise(tmp.m_dwCookie);
						if (size <= 1)
						{
							// When this was the only helper, the connection point reference is
							// dropped here with no further call on it.
							m_ConnectionPoint = null;
							m_aEventSinkHelpers = null;
						}
						break;
					}
				}
			}
		}
		/// <summary>
		/// Method to connect a delegate to MouseDown
		/// </summary>
		public void add_MouseDown(ISpreadsheetEventSink_MouseDownEventHandler hander)
		{
			lock(this)
			{
				// Example: the first add_MouseDown on a new provider finds null, runs Init,
				// advises, and leaves a list of one helper.
				if (null == m_ConnectionPoint)
					Init();
				ISpreadsheetEventSink_SinkHelper tmp = new ISpreadsheetEventSink_SinkHelper();
				int cookie = 0;
				m_ConnectionPoint.Advise(tmp, out cookie);
				tmp.m_dwCookie = cookie;
				tmp.m_MouseDownDelegate = hander;
				m_aEventSinkHelpers.Add(tmp);
			}
		}

		/// <summary>
		/// Method to detach a delegate from MouseDown
		/// </summary>
		public void remove_MouseDown(ISpreadsheetEventSink_MouseDownEventHandler hander)
		{
			lock(this)
			{
				int size = (null == m_aEventSinkHelpers) ? 0 : m_aEventSinkHelpers.Count;
				for (int i = 0; i < size; i++)
				{
					ISpreadsheetEventSink_SinkHelper tmp = (ISpreadsheetEventSink_SinkHelper)m_aEventSinkHelpers[i];
					if ((null != tmp.m_MouseDownDelegate) && tmp.m_MouseDownDelegate.Equals(hander))
					{
						m_aEventSinkHelpers.RemoveAt(i);
						// Unadvise receives the cookie Advise returned for this helper, not a list
						// index, so index shifts do not affect it.
						m_ConnectionPoint.Unadvise(tmp.m_dwCookie);
						if (size <= 1)
						{
							m_ConnectionPoint = null;
							m_aEventSinkHelpers = null;
						}
						break;
					}
				}
			}
		}
		/// <summary>
		/// Method to connect a delegate to LoadCompleted
		/// </summary>
		public void add_LoadCompleted(ISpreadsheetEventSink_LoadCompletedEventHandler hander)
		{
			lock(this)
			{
				if (null == m_ConnectionPoint)
					Init();
				ISpreadsheetEventSink_SinkHelper tmp = new ISpreadsheetEventSink_SinkHelper();
				int cookie = 0;
				// If Advise throws, the lock statement still releases the lock, nothing is
				// appended, and the exception reaches the caller.
				m_ConnectionPoint.Advise(tmp, out cookie);
				tmp.m_dwCookie = cookie;
				tmp.m_LoadCompletedDelegate = hander;
				m_aEventSinkHelpers.Add(tmp);
			}
		}

		/// <summary>
		/// Method to detach a delegate from LoadCompleted
		/// </summary>
		public void remove_LoadCompleted(ISpreadsheetEventSink_LoadCompletedEventHandler hander)
		{
			lock(this)
			{
				// Nothing registered leaves size at 0. A handler that was never added runs the
				// loop without a match; both cases leave the state unchanged.
				int size = (null == m_aEventSinkHelpers) ? 0 : m_aEventSinkHelpers.Count;
				for (int i = 0; i < size; i++)
				{
					ISpreadsheetEventSink_SinkHelper tmp = (ISpreadsheetEventSink_SinkHelper)m_aEventSinkHelpers[i];
					if ((null != tmp.m_LoadCompletedDelegate) && tmp.m_LoadCompletedDelegate.Equals(hander))
					{
						m_aEventSinkHelpers.RemoveAt(i);
						m_ConnectionPoint.Unadvise(tmp.m_dwCookie);
						if (size <= 1)
						{
							m_ConnectionPoint = null;
							m_aEventSinkHelpers = null;
						}
						break;
					}
				}
			}
		}
		/// <summary>
		/// Method to connect a delegate to KeyUp
		/// </summary>
		public void add_KeyUp(ISpreadsheetEventSink_KeyUpEventHandler hander)
		{
			lock(this)
			{
				if (null == m_ConnectionPoint)
					Init();
				ISpreadsheetEventSink_SinkHelper tmp = new ISpreadsheetEventSink_SinkHelper();
				int cookie = 0;
				m_ConnectionPoint.Advise(tmp, out cookie);
				tmp.m_dwCookie = cookie;
				// Only this event's field is assigned here; the other remove_ methods test their
				// own fields instead.
				tmp.m_KeyUpDelegate = hander;
				m_aEventSinkHelpers.Add(tmp);
			}
		}

		/// <summary>
		/// Method to detach a delegate from KeyUp
		/// </summary>
		public void remove_KeyUp(ISpreadsheetEventSink_KeyUpEventHandler hander)
		{
			lock(this)
			{
				int size = (null == m_aEventSinkHelpers) ? 0 : m_aEventSinkHelpers.Count;
				for (int i = 0; i < size; i++)
				{
					ISpreadsheetEventSink_SinkHelper tmp = (ISpreadsheetEventSink_SinkHelper)m_aEventSinkHelpers[i];
					if ((null != tmp.m_KeyUpDelegate) && tmp.m_KeyUpDelegate.Equals(hander))
					{
						m_aEventSinkHelpers.RemoveAt(i);
						m_ConnectionPoint.Unadvise(tmp.m_dwCookie);
						// Example: one KeyUp helper and nothing else gives size 1, so after
						// Unadvise both fields become null.
						if (size <= 1)
						{
							m_ConnectionPoint = null;
							m_aEventSinkHelpers = null;
						}
						break;
					}
				}
			}
		}
		/// <summary>
		/// Method to connect a delegate to KeyPress
		/// </summary>
		public void add_KeyPress(ISpreadsheetEventSink_KeyPressEventHandler hander)
		{
			lock(this)
			{
				// Init must come first, because otherwise m_ConnectionPoint would be null at the
				// Advise call below.
				if (null == m_ConnectionPoint)
					Init();
				ISpreadsheetEventSink_SinkHelper tmp = new ISpreadsheetEventSink_SinkHelper();
				int cookie = 0;
				m_ConnectionPoint.Advise(tmp, out cookie);
				tmp.m_dwCookie = cookie;
				tmp.m_KeyPressDelegate = hander;
				m_aEventSinkHelpers.Add(tmp);
			}
		}

		/// <summary>
		/// Method to detach a delegate from KeyPress
		/// </summary>
		public void remove_KeyPress(ISpreadsheetEventSink_KeyPressEventHandler hander)
		{
			lock(this)
			{
				int size = (null == m_aEventSinkHelpers) ? 0 : m_aEventSinkHelpers.Count;
				for (int i = 0; i < size; i++)
				{
					ISpreadsheetEventSink_SinkHelper tmp = (ISpreadsheetEventSink_SinkHelper)m_aEventSinkHelpers[i];
					if ((null != tmp.m_KeyPressDelegate) && tmp.m_KeyPressDelegate.Equals(hander))
					{
						m_aEventSinkHelpers.RemoveAt(i);
						// Unadvise happens inside the lock, so no add_ call can advise a new
						// helper while this one is being detached.
						m_ConnectionPoint.Unadvise(tmp.m_dwCookie);
						if (size <= 1)
						{
							m_ConnectionPoint = null;
							m_aEventSinkHelpers = null;
						}
						break;
					}
				}
			}
		}
		/// <summary>
		/// Method to connect a delegate to KeyDown
		/// </summary>
		public void add_KeyDown(ISpreadsheetEventSink_KeyDownEventHandler hander)
		{
			lock(this)
			{
				if (null == m_ConnectionPoint)
					Init();
				ISpreadsheetEventSink_SinkHelper tmp = new ISpreadsheetEventSink_SinkHelper();
				int cookie = 0;
				m_ConnectionPoint.Advise(tmp, out cookie);
				tmp.m_dwCookie = cookie;
				tmp.m_KeyDownDelegate = hander;
				// The list grows by one on every call; nothing here checks whether the handler is
				// already present.
				m_aEventSinkHelpers.Add(tmp);
			}
		}

		/// <summary>
		/// Method to detach a delegate from KeyDown
		/// </summary>
		public void remove_KeyDown(ISpreadsheetEventSink_KeyDownEventHandler hander)
		{
			lock(this)
			{
				int size = (null == m_aEventSinkHelpers) ? 0 : m_aEventSinkHelpers.Count;
				for (int i = 0; i < size; i++)
				{
					ISpreadsheetEventSink_SinkHelper tmp = (ISpreadsheetEventSink_SinkHelper)m_aEventSinkHelpers[i];
					if ((null != tmp.m_KeyDownDelegate) && tmp.m_KeyDownDelegate.Equals(hander))
					{
						m_aEventSinkHelpers.RemoveAt(i);
						m_ConnectionPoint.Unadvise(tmp.m_dwCookie);
						if (size <= 1)
						{
							m_ConnectionPoint = null;
							m_aEventSinkHelpers = null;
						}
						// Leaving after the first match means one call undoes one add_KeyDown,
						// even when the same handler was added more than once.
						break;
					}
				}
			}
		}
		/// <summary>
		/// Method to connect a delegate to Initialize
		/// </summary>
		public void add_Initialize(ISpreadsheetEventSink_InitializeEventHandler hander)
		{
			lock(this)
			{
				// A provider that only ever gets Initialize handlers still looks up the connection
				// point lazily, on the first such call.
				if (null == m_ConnectionPoint)
					Init();
				ISpreadsheetEventSink_SinkHelper tmp = new ISpreadsheetEventSink_SinkHelper();
				int cookie = 0;
				m_ConnectionPoint.Advise(tmp, out cookie);
				tmp.m_dwCookie = cookie;
				tmp.m_InitializeDelegate = hander;
				m_aEventSinkHelpers.Add(tmp);
			}
		}

		/// <summary>
		/// Method to detach a delegate from Initialize
		/// </summary>
		public void remove_Initialize(ISpreadsheetEventSink_InitializeEventHandler hander)
		{
			lock(this)
			{
				int size = (null == m_aEventSinkHelpers) ? 0 : m_aEventSinkHelpers.Count;
				for (int i = 0; i < size; i++)
				{
					ISpreadsheetEventSink_SinkHelper tmp = (ISpreadsheetEventSink_SinkHelper)m_aEventSinkHelpers[i];
					if ((null != tmp.m_InitializeDelegate) && tmp.m_InitializeDelegate.Equals(hander))
					{
						m_aEventSinkHelpers.RemoveAt(i);
						m_ConnectionPoint.Unadvise(tmp.m_dwCookie);
						// Example: helpers for Initialize and Click give size 2. Removing the
						// Initialize one keeps the connection point and a list holding the Click
						// helper.
						if (size <= 1)
						{
							m_ConnectionPoint = null;
							m_aEventSinkHelpers = null;
						}
						break;
					}
				}
			}
		}
		/// <summary>
		/// Method to connect a delegate to EndEdit
		/// </summary>
		public void add_EndEdit(ISpreadsheetEventSink_EndEditEventHandler hander)
		{
			lock(this)
			{
				if (null == m_ConnectionPoint)
					Init();
				ISpreadsheetEventSink_SinkHelper tmp = new ISpreadsheetEventSink_SinkHelper();
				int cookie = 0;
				// The object passed to Advise is the same one kept in the list, so the advised
				// sink and the helper remove_ finds are one instance.
				m_ConnectionPoint.Advise(tmp, out cookie);
				tmp.m_dwCookie = cookie;
				tmp.m_EndEditDelegate = hander;
				m_aEventSinkHelpers.Add(tmp);
			}
		}

		/// <summary>
		/// Method to detach a delegate from EndEdit
		/// </summary>
		public void remove_EndEdit(ISpreadsheetEventSink_EndEditEventHandler hander)
		{
			lock(this)
			{
				int size = (null == m_aEventSinkHelpers) ? 0 : m_aEventSinkHelpers.Count;
				for (int i = 0; i < size; i++)
				{
					// The cast accepts helpers of any event; the EndEdit field test below is what
					// filters them.
					ISpreadsheetEventSink_SinkHelper tmp = (ISpreadsheetEventSink_SinkHelper)m_aEventSinkHelpers[i];
					if ((null != tmp.m_EndEditDelegate) && tmp.m_EndEditDelegate.Equals(hander))
					{
						m_aEventSinkHelpers.RemoveAt(i);
						m_ConnectionPoint.Unadvise(tmp.m_dwCookie);
						if (size <= 1)
						{
							m_ConnectionPoint = null;
							m_aEventSinkHelpers = null;
						}
						break;
					}
				}
			}
		}
		/// <summary>
		/// Method to connect a delegate to DblClick
		/// </summary>
		public void add_DblClick(ISpreadsheetEventSink_DblClickEventHandler hander)
		{
			lock(this)
			{
				if (null == m_ConnectionPoint)
					Init();
				ISpreadsheetEventSink_SinkHelper tmp = new ISpreadsheetEventSink_SinkHelper();
				int cookie = 0;
				m_ConnectionPoint.Advise(tmp, out cookie);
				tmp.m_dwCookie = cookie;
				// Assigning the DblClick field is the only event-specific step; the rest of the
				// method is the same for every event.
				tmp.m_DblClickDelegate = hander;
				m_aEventSinkHelpers.Add(tmp);
			}
		}

		/// <summary>
		/// Method to detach a delegate from DblClick
		/// </summary>
		public void remove_DblClick(ISpreadsheetEventSink_DblClickEventHandler hander)
		{
			lock(this)
			{
				int size = (null == m_aEventSinkHelpers) ? 0 : m_aEventSinkHelpers.Count;
				for (int i = 0; i < size; i++)
				{
					ISpreadsheetEventSink_SinkHelper tmp = (ISpreadsheetEventSink_SinkHelper)m_aEventSinkHelpers[i];
					if ((null != tmp.m_DblClickDelegate) && tmp.m_DblClickDelegate.Equals(hander))
					{
						m_aEventSinkHelpers.RemoveAt(i);
						m_ConnectionPoint.Unadvise(tmp.m_dwCookie);
						if (size <= 1)
						{
							// Nulling the list as well lets later remove_ calls see size 0 and
							// return at once.
							m_ConnectionPoint = null;
							m_aEventSinkHelpers = null;
						}
						break;
					}
				}
			}
		}
		/// <summary>
		/// Method to connect a delegate to CommandExecute
		/// </summary>
		public void add_CommandExecute(ISpreadsheetEventSink_CommandExecuteEventHandler hander)
		{
			lock(this)
			{
				// Init is skipped whenever any event already has a helper, since all events share
				// one connection point.
				if (null == m_ConnectionPoint)
					Init();
				ISpreadsheetEventSink_SinkHelper tmp = new ISpreadsheetEventSink_SinkHelper();
				int cookie = 0;
				m_ConnectionPoint.Advise(tmp, out cookie);
				tmp.m_dwCookie = cookie;
				tmp.m_CommandExecuteDelegate = hander;
				m_aEventSinkHelpers.Add(tmp);
			}
		}

		/// <summary>
		/// Method to detach a delegate from CommandExecute
		/// </summary>
		public void remove_CommandExecute(ISpreadsheetEventSink_CommandExecuteEventHandler hander)
		{
			lock(this)
			{
				int size = (null == m_aEventSinkHelpers) ? 0 : m_aEventSinkHelpers.Count;
				for (int i = 0; i < size; i++)
				{
					ISpreadsheetEventSink_SinkHelper tmp = (ISpreadsheetEventSink_SinkHelper)m_aEventSinkHelpers[i];
					if ((null != tmp.m_CommandExecuteDelegate) && tmp.m_CommandExecuteDelegate.Equals(hander))
					{
						m_aEventSinkHelpers.RemoveAt(i);
						// The cookie read here was written in add_CommandExecute right after
						// Advise returned it.
						m_ConnectionPoint.Unadvise(tmp.m_dwCookie);
						if (size <= 1)
						{
							m_ConnectionPoint = null;
							m_aEventSinkHelpers = null;
						}
						break;
					}
				}
			}
		}
		/// <summary>
		/// Method to connect a delegate to CommandBeforeExecute
		/// </summary>
		public void add_CommandBeforeExecute(ISpreadsheetEventSink_CommandBeforeExecuteEventHandler hander)
		{
			lock(this)
			{
				if (null == m_ConnectionPoint)
					Init();
				ISpreadsheetEventSink_SinkHelper tmp = new ISpreadsheetEventSink_SinkHelper();
				int cookie = 0;
				// A new helper is created even when an equal handler is already registered, and
				// Advise returns a separate cookie for it.
				m_ConnectionPoint.Advise(tmp, out cookie);
				tmp.m_dwCookie = cookie;
				tmp.m_CommandBeforeExecuteDelegate = hander;
				m_aEventSinkHelpers.Add(tmp);
			}
		}

		/// <summary>
		/// Method to detach a delegate from CommandBeforeExecute
		/// </summary>
		public void remove_CommandBeforeExecute(ISpreadsheetEventSink_CommandBeforeExecuteEventHandler hander)
		{
			lock(this)
			{
				// The loop bound comes from the count before any removal. It stays valid because
				// at most one element is removed, and the loop exits right after.
				int size = (null == m_aEventSinkHelpers) ? 0 : m_aEventSinkHelpers.Count;
				for (int i = 0; i < size; i++)
				{
					ISpreadsheetEventSink_SinkHelper tmp = (ISpreadsheetEventSink_SinkHelper)m_aEventSinkHelpers[i];
					if ((null != tmp.m_CommandBeforeExecuteDelegate) && tmp.m_CommandBeforeExecuteDelegate.Equals(hander))
					{
						m_aEventSinkHelpers.RemoveAt(i);
						m_ConnectionPoint.Unadvise(tmp.m_dwCookie);
						if (size <= 1)
						{
							m_ConnectionPoint = null;
							m_aEventSinkHelpers = null;
						}
						break;
					}
				}
			}
		}
		/// <summary>
		/// Method to connect a delegate to CommandTipText
		/// </summary>
		public void add_CommandTipText(ISpreadsheetEventSink_CommandTipTextEventHandler hander)
		{
			lock(this)
			{
				if (null == m_ConnectionPoint)
					Init();
				ISpreadsheetEventSink_SinkHelper tmp = new ISpreadsheetEventSink_SinkHelper();
				int cookie = 0;
				m_ConnectionPoint.Advise(tmp, out cookie);
				tmp.m_dwCookie = cookie;
				// Stored in m_CommandTipTextDelegate, the field that remove_CommandTipText
				// compares with its argument.
				tmp.m_CommandTipTextDelegate = hander;
				m_aEventSinkHelpers.Add(tmp);
			}
		}

		/// <summary>
		/// Method to detach a delegate from CommandTipText
		/// </summary>
		public void remove_CommandTipText(ISpreadsheetEventSink_CommandTipTextEventHandler hander)
		{
			lock(this)
			{
				int size = (null == m_aEventSinkHelpers) ? 0 : m_aEventSinkHelpers.Count;
				for (int i = 0; i < size; i++)
				{
					ISpreadsheetEventSink_SinkHelper tmp = (ISpreadsheetEventSink_SinkHelper)m_aEventSinkHelpers[i];
					if ((null != tmp.m_CommandTipTextDelegate) && tmp.m_CommandTipTextDelegate.Equals(hander))
					{
						m_aEventSinkHelpers.RemoveAt(i);
						m_ConnectionPoint.Unadvise(tmp.m_dwCookie);
						// Example: four helpers with the match at index 2. After RemoveAt, three
						// remain, size is still 4, and the connection point stays.
						if (size <= 1)
						{
							m_ConnectionPoint = null;
							m_aEventSinkHelpers = null;
						}
						break;
					}
				}
			}
		}
		/// <summary>
		/// Method to connect a delegate to CommandChecked
		/// </summary>
		public void add_CommandChecked(ISpreadsheetEventSink_CommandCheckedEventHandler hander)
		{
			lock(this)
			{
				// A provider whose handlers were all removed starts over here: Init looks up the
				// connection point again and builds a new empty list.
				if (null == m_ConnectionPoint)
					Init();
				ISpreadsheetEventSink_SinkHelper tmp = new ISpreadsheetEventSink_SinkHelper();
				int cookie = 0;
				m_ConnectionPoint.Advise(tmp, out cookie);
				tmp.m_dwCookie = cookie;
				tmp.m_CommandCheckedDelegate = hander;
				m_aEventSinkHelpers.Add(tmp);
			}
		}

		/// <summary>
		/// Method to detach a delegate from CommandChecked
		/// </summary>
		public void remove_CommandChecked(ISpreadsheetEventSink_CommandCheckedEventHandler hander)
		{
			lock(this)
			{
				int size = (null == m_aEventSinkHelpers) ? 0 : m_aEventSinkHelpers.Count;
				for (int i = 0; i < size; i++)
				{
					ISpreadsheetEventSink_SinkHelper tmp = (ISpreadsheetEventSink_SinkHelper)m_aEventSinkHelpers[i];
					// Helpers whose CommandChecked field is null belong to other events and are
					// passed over.
					if ((null != tmp.m_CommandCheckedDelegate) && tmp.m_CommandCheckedDelegate.Equals(hander))
					{
						m_aEventSinkHelpers.RemoveAt(i);
						m_ConnectionPoint.Unadvise(tmp.m_dwCookie);
						if (size <= 1)
						{
							m_ConnectionPoint = null;
							m_aEventSinkHelpers = null;
						}
						break;
					}
				}
			}
		}
		/// <summary>
		/// Method to connect a delegate to CommandEnabled
		/// </summary>
		public void add_CommandEnabled(ISpreadsheetEventSink_CommandEnabledEventHandler hander)
		{
			lock(this)
			{
				if (null == m_ConnectionPoint)
					Init();
				ISpreadsheetEventSink_SinkHelper tmp = new ISpreadsheetEventSink_SinkHelper();
				int cookie = 0;
				// If Advise fails, the new helper is left unreferenced and the list is unchanged.
				m_ConnectionPoint.Advise(tmp, out cookie);
				tmp.m_dwCookie = cookie;
				tmp.m_CommandEnabledDelegate = hander;
				m_aEventSinkHelpers.Add(tmp);
			}
		}

		/// <summary>
		/// Method to detach a delegate from CommandEnabled
		/// </summary>
		public void remove_CommandEnabled(ISpreadsheetEventSink_CommandEnabledEventHandler hander)
		{
			lock(this)
			{
				int size = (null == m_aEventSinkHelpers) ? 0 : m_aEventSinkHelpers.Count;
				for (int i = 0; i < size; i++)
				{
					ISpreadsheetEventSink_SinkHelper tmp = (ISpreadsheetEventSink_SinkHelper)m_aEventSinkHelpers[i];
					if ((null != tmp.m_CommandEnabledDelegate) && tmp.m_CommandEnabledDelegate.Equals(hander))
					{
						m_aEventSinkHelpers.RemoveAt(i);
						m_ConnectionPoint.Unadvise(tmp.m_dwCookie);
						// A pre-removal count of 1 or less means the removed helper was the last
						// one of all events.
						if (size <= 1)
						{
							m_ConnectionPoint = null;
							m_aEventSinkHelpers = null;
						}
						break;
					}
				}
			}
		}
		/// <summary>
		/// Method to connect a delegate to Click
		/// </summary>
		public void add_Click(ISpreadsheetEventSink_ClickEventHandler hander)
		{
			lock(this)
			{
				if (null == m_ConnectionPoint)
					Init();
				ISpreadsheetEventSink_SinkHelper tmp = new ISpreadsheetEventSink_SinkHelper();
				int cookie = 0;
				m_ConnectionPoint.Advise(tmp, out cookie);
				tmp.m_dwCookie = cookie;
				// The Click field holds the one handler this helper carries.
				tmp.m_ClickDelegate = hander;
				m_aEventSinkHelpers.Add(tmp);
			}
		}

		/// <summary>
		/// Method to detach a delegate from Click
		/// </summary>
		public void remove_Click(ISpreadsheetEventSink_ClickEventHandler hander)
		{
			lock(this)
			{
				// Without the null test, Count would be read on a null list after the last helper
				// had been removed.
				int size = (null == m_aEventSinkHelpers) ? 0 : m_aEventSinkHelpers.Count;
				for (int i = 0; i < size; i++)
				{
					ISpreadsheetEventSink_SinkHelper tmp = (ISpreadsheetEventSink_SinkHelper)m_aEventSinkHelpers[i];
					if ((null != tmp.m_ClickDelegate) && tmp.m_ClickDelegate.Equals(hander))
					{
						m_aEventSinkHelpers.RemoveAt(i);
						m_ConnectionPoint.Unadvise(tmp.m_dwCookie);
						if (size <= 1)
						{
							m_ConnectionPoint = null;
							m_aEventSinkHelpers = null;
						}
						break;
					}
				}
			}
		}
		/// <summary>
		/// Method to connect a delegate to BeforeKeyUp
		/// </summary>
		public void add_BeforeKeyUp(ISpreadsheetEventSink_BeforeKeyUpEventHandler hander)
		{
			lock(this)
			{
				// First use after construction or after a full removal runs Init; otherwise the
				// existing connection point is reused.
				if (null == m_ConnectionPoint)
					Init();
				ISpreadsheetEventSink_SinkHelper tmp = new ISpreadsheetEventSink_SinkHelper();
				int cookie = 0;
				m_ConnectionPoint.Advise(tmp, out cookie);
				tmp.m_dwCookie = cookie;
				tmp.m_BeforeKeyUpDelegate = hander;
				m_aEventSinkHelpers.Add(tmp);
			}
		}

		/// <summary>
		/// Method to detach a delegate from BeforeKeyUp
		/// </summary>
		public void remove_BeforeKeyUp(ISpreadsheetEventSink_BeforeKeyUpEventHandler hander)
		{
			lock(this)
			{
				int size = (null == m_aEventSinkHelpers) ? 0 : m_aEventSinkHelpers.Count;
				for (int i = 0; i < size; i++)
				{
					ISpreadsheetEventSink_SinkHelper tmp = (ISpreadsheetEventSink_SinkHelper)m_aEventSinkHelpers[i];
					// Matching is by this event's field only, so an equal delegate registered
					// under another event is not touched.
					if ((null != tmp.m_BeforeKeyUpDelegate) && tmp.m_BeforeKeyUpDelegate.Equals(hander))
					{
						m_aEventSinkHelpers.RemoveAt(i);
						m_ConnectionPoint.Unadvise(tmp.m_dwCookie);
						if (size <= 1)
						{
							m_ConnectionPoint = null;
							m_aEventSinkHelpers = null;
						}
						break;
					}
				}
			}
		}
		/// <summary>
		/// Method to connect a delegate to BeforeKeyPress
		/// </summary>
		public void add_BeforeKeyPress(ISpreadsheetEventSink_BeforeKeyPressEventHandler hander)
		{
			lock(this)
			{
				if (null == m_ConnectionPoint)
					Init();
				ISpreadsheetEventSink_SinkHelper tmp = new ISpreadsheetEventSink_SinkHelper();
				int cookie = 0;
				// The advised helper and its cookie are stored together in the list under the
				// lock.
				m_ConnectionPoint.Advise(tmp, out cookie);
				tmp.m_dwCookie = cookie;
				tmp.m_BeforeKeyPressDelegate = hander;
				m_aEventSinkHelpers.Add(tmp);
			}
		}

		/// <summary>
		/// Method to detach a delegate from BeforeKeyPress
		/// </summary>
		public void remove_BeforeKeyPress(ISpreadsheetEventSink_BeforeKeyPressEventHandler hander)
		{
			lock(this)
			{
				int size = (null == m_aEventSinkHelpers) ? 0 : m_aEventSinkHelpers.Count;
				for (int i = 0; i < size; i++)
				{
					ISpreadsheetEventSink_SinkHelper tmp = (ISpreadsheetEventSink_SinkHelper)m_aEventSinkHelpers[i];
					if ((null != tmp.m_BeforeKeyPressDelegate) && tmp.m_BeforeKeyPressDelegate.Equals(hander))
					{
						m_aEventSinkHelpers.RemoveAt(i);
						m_ConnectionPoint.Unadvise(tmp.m_dwCookie);
						// At size 1 the list is empty after RemoveAt, so both shared fields are
						// cleared below.
						if (size <= 1)
						{
							m_ConnectionPoint = null;
							m_aEventSinkHelpers = null;
						}
						break;
					}
				}
			}
		}
		/// <summary>
		/// Method to connect a delegate to BeforeKeyDown
		/// </summary>
		public void add_BeforeKeyDown(ISpreadsheetEventSink_BeforeKeyDownEventHandler hander)
		{
			lock(this)
			{
				if (null == m_ConnectionPoint)
					Init();
				ISpreadsheetEventSink_SinkHelper tmp = new ISpreadsheetEventSink_SinkHelper();
				int cookie = 0;
				m_ConnectionPoint.Advise(tmp, out cookie);
				tmp.m_dwCookie = cookie;
				// The BeforeKeyDown field is the only delegate set on this helper.
				tmp.m_BeforeKeyDownDelegate = hander;
				m_aEventSinkHelpers.Add(tmp);
			}
		}

		/// <summary>
		/// Method to detach a delegate from BeforeKeyDown
		/// </summary>
		public void remove_BeforeKeyDown(ISpreadsheetEventSink_BeforeKeyDownEventHandler hander)
		{
			lock(this)
			{
				int size = (null == m_aEventSinkHelpers) ? 0 : m_aEventSinkHelpers.Count;
				for (int i = 0; i < size; i++)
				{
					ISpreadsheetEventSink_SinkHelper tmp = (ISpreadsheetEventSink_SinkHelper)m_aEventSinkHelpers[i];
					// The first helper in list order whose BeforeKeyDown field equals the handler
					// is the one removed.
					if ((null != tmp.m_BeforeKeyDownDelegate) && tmp.m_BeforeKeyDownDelegate.Equals(hander))
					{
						m_aEventSinkHelpers.RemoveAt(i);
						m_ConnectionPoint.Unadvise(tmp.m_dwCookie);
						if (size <= 1)
						{
							m_ConnectionPoint = null;
							m_aEventSinkHelpers = null;
						}
						break;
					}
				}
			}
		}
		/// <summary>
		/// Method to connect a delegate to BeforeContextMenu
		/// </summary>
		public void add_BeforeContextMenu(ISpreadsheetEventSink_BeforeContextMenuEventHandler hander)
		{
			lock(this)
			{
				if (null == m_ConnectionPoint)
					Init();
				ISpreadsheetEventSink_SinkHelper tmp = new ISpreadsheetEventSink_SinkHelper();
				int cookie = 0;
				m_ConnectionPoint.Advise(tmp, out cookie);
				tmp.m_dwCookie = cookie;
				// As in every add_ method, the handler is stored on a new helper that is already
				// advised on the shared connection point.
				tmp.m_BeforeContextMenuDelegate = hander;
				m_aEventSinkHelpers.Add(tmp);
			}
		}

		/// <summary>
		/// Method to detach a delegate from BeforeContextMenu
		/// </summary>
		public void remove_BeforeContextMenu(ISpreadsheetEventSink_BeforeContextMenuEventHandler hander)
		{
			lock(this)
			{
				int size = (null == m_aEventSinkHelpers) ? 0 : m_aEventSinkHelpers.Count;
				for (int i = 0; i < size; i++)
				{
					ISpreadsheetEventSink_SinkHelper tmp = (ISpreadsheetEventSink_SinkHelper)m_aEventSinkHelpers[i];
					if ((null != tmp.m_BeforeContextMenuDelegate) && tmp.m_BeforeContextMenuDelegate.Equals(hander))
					{
						m_aEventSinkHelpers.RemoveAt(i);
						m_ConnectionPoint.Unadvise(tmp.m_dwCookie);
						// Example: a single BeforeContextMenu helper gives size 1, so after
						// Unadvise both the connection point and the list are dropped, and the
						// next add_ of any event runs Init again.
						if (size <= 1)
						{
							m_ConnectionPoint = null;
							m_aEventSinkHelpers = null;
						}
						break;
					}
				}
			}
		}
	}
	#endregion
}
