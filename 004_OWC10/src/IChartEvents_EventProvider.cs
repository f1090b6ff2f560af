/*
 * Connects a COM object's connection-point events to .NET delegates, one helper object per
 * subscription. The constructor only stores the container. The first add_ call runs Init to look
 * up a single connection point. Every add_ then creates a helper, advises it, stores its cookie
 * and the one handler, and appends it to a list shared by all events. Each remove_ finds the first
 * helper whose matching delegate equals the handler, removes it from the list and unadvises its
 * cookie. When that helper was the only one listed, both the connection point and the list are
 * reset to null, so the next add_ repeats the lookup.
 */
namespace OWC10
{
	using System;
	using System.Runtime.InteropServices;
	using System.Collections;

	internal sealed partial class IChartEvents_EventProvider : IChartEvents_Event, System.IDisposable
	{
		/// <summary>
		/// Container handed to the constructor. Only Init reads it, so it is kept for the
		/// provider's whole life.
		/// </summary>
		private UCOMIConnectionPointContainer m_ConnectionPointContainer;
		/// <summary>
		/// Sink helpers for all events together, in the order they were added. It is null before
		/// the first add_ and again after the last helper is removed, which is why every remove_
		/// checks for null.
		/// </summary>
		private ArrayList m_aEventSinkHelpers;
		/// <summary>
		/// Connection point found by Init. Null means it has not been looked up yet, and each add_
		/// tests this to decide whether Init must run first.
		/// </summary>
		private UCOMIConnectionPoint m_ConnectionPoint;
		/// <summary>
		/// Looks up the connection point and starts an empty helper list. It is called only from
		/// the add_ methods, while they hold the lock, and only when m_ConnectionPoint is null.
		/// </summary>
		private void Init()
		{
			UCOMIConnectionPoint tmp;
			// These 16 bytes form the interface id the container is asked for.
			Guid g = new Guid(new byte[]{122,154,179,245,128,20,211,17,133,73,0,192,79,172,103,215});
			m_ConnectionPointContainer.FindConnectionPoint(ref g, out tmp);
			m_ConnectionPoint = tmp;
			// Any earlier list is replaced. Every path that nulls m_ConnectionPoint also nulls the
			// list, so at this point the old list is null or holds no advised helper.
			m_aEventSinkHelpers = new ArrayList();
		}

		/// <summary>
		/// Registers a handler, and each call gets its own helper and cookie even if the handler
		/// was added before. Adding the same delegate twice therefore needs two removes.
		/// </summary>
		public void add_ViewChange(IChartEvents_ViewChangeEventHandler handler)
		{
			// Locks on the provider itself, so add_ and remove_ calls for every event run one at a
			// time against the shared list and connection point.
			lock(this)
			{
				// The lookup is lazy: it runs on the first subscription rather than in the
				// constructor, and again after the last helper has been removed.
				if (m_ConnectionPoint == null) 
					Init();
			
				// One helper per subscription, and only this event's delegate field is assigned
				// here.
				IChartEvents_SinkHelper eventSink = new IChartEvents_SinkHelper();
				int cookie = 0;
				// Advise registers the helper with the COM object and hands back a cookie. If it
				// throws, the helper never reaches the list.
				m_ConnectionPoint.Advise(eventSink, out cookie);
				// The cookie is the only handle remove_ has for Unadvise, so it is stored on the
				// helper that gets listed.
				eventSink.m_dwCookie = cookie;
				eventSink.m_ViewChangeDelegate = handler;
				// Listing the helper is the last step, so a helper appears in the list only after
				// a successful Advise.
				m_aEventSinkHelpers.Add(eventSink);
			}

		}
		/// <summary>
		/// Detaches the first helper whose ViewChange delegate equals the handler. A handler that
		/// was never added, or a null handler, matches nothing and the call changes nothing.
		/// </summary>
		public void remove_ViewChange(IChartEvents_ViewChangeEventHandler handler)
		{
			lock(this)
			{
				// The count is read once. A null list, meaning nothing is subscribed or everything
				// was removed, gives zero and skips the loop, so the connection point is not
				// touched.
				int helperCount = (m_aEventSinkHelpers == null) ? 0 : m_aEventSinkHelpers.Count;
				for(int i = 0; i < helperCount; i++)
				{
					IChartEvents_SinkHelper eventSink = (IChartEvents_SinkHelper)m_aEventSinkHelpers[i];
					// Delegate Equals compares target and method, so a new delegate built from the
					// same instance method still matches. Helpers made for other events have null
					// here and are skipped.
					if (eventSink.m_ViewChangeDelegate != null && eventSink.m_ViewChangeDelegate.Equals(handler))
					{
						// The helper leaves the list before Unadvise, so if Unadvise throws, the
						// helper is already gone from the list.
						m_aEventSinkHelpers.RemoveAt(i);
						m_ConnectionPoint.Unadvise(eventSink.m_dwCookie);
						// helperCount covers helpers of every event, so the reset happens only
						// when this was the sole helper of any kind. With one ViewChange and one
						// Click helper the count is 2, and removing ViewChange keeps the
						// connection point. With only the ViewChange helper the count is 1, the
						// list is now empty, and both fields become null.
						if (helperCount == 1)
						{
							m_ConnectionPoint = null;
							m_aEventSinkHelpers = null;
						}
						// Stops at the first match, which also means the shift caused by RemoveAt
						// never affects the loop index.
						break;
					}
				}
			}
		}

		/// <summary>
		/// Same subscription path for AfterLayout: a new helper, a fresh cookie, and the handler
		/// stored in m_AfterLayoutDelegate.
		/// </summary>
		public void add_AfterLayout(IChartEvents_AfterLayoutEventHandler handler)
		{
			lock(this)
			{
				// The connection point is shared with every other event, so this lookup is skipped
				// if any handler of any kind is already attached.
				if (m_ConnectionPoint == null) 
					Init();
			
				IChartEvents_SinkHelper eventSink = new IChartEvents_SinkHelper();
				int cookie = 0;
				m_ConnectionPoint.Advise(eventSink, out cookie);
				eventSink.m_dwCookie = cookie;
				eventSink.m_AfterLayoutDelegate = handler;
				m_aEventSinkHelpers.Add(eventSink);
			}

		}
		/// <summary>
		/// Removal for AfterLayout. Like every remove_ method, it finds the helper by its delegate
		/// rather than by cookie, because callers never see cookies.
		/// </summary>
		public void remove_AfterLayout(IChartEvents_AfterLayoutEventHandler handler)
		{
			lock(this)
			{
				int helperCount = (m_aEventSinkHelpers == null) ? 0 : m_aEventSinkHelpers.Count;
				for(int i = 0; i < helperCount; i++)
				{
					IChartEvents_SinkHelper eventSink = (IChartEvents_SinkHelper)m_aEventSinkHelpers[i];
					// The null test runs first, so Equals is never called on an unset field
					// belonging to a helper made for another event.
					if (eventSink.m_AfterLayoutDelegate != null && eventSink.m_AfterLayoutDelegate.Equals(handler))
					{
						m_aEventSinkHelpers.RemoveAt(i);
						m_ConnectionPoint.Unadvise(eventSink.m_dwCookie);
						if (helperCount == 1)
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
		/// With three helpers already listed, this call appends a fourth at index 3. Its cookie is
		/// whatever Advise returns, unrelated to that list position.
		/// </summary>
		public void add_AfterFinalRender(IChartEvents_AfterFinalRenderEventHandler handler)
		{
			lock(this)
			{
				if (m_ConnectionPoint == null) 
					Init();
			
				IChartEvents_SinkHelper eventSink = new IChartEvents_SinkHelper();
				int cookie = 0;
				m_ConnectionPoint.Advise(eventSink, out cookie);
				eventSink.m_dwCookie = cookie;
				eventSink.m_AfterFinalRenderDelegate = handler;
				m_aEventSinkHelpers.Add(eventSink);
			}

		}
		/// <summary>
		/// If two helpers hold the same AfterFinalRender handler, one call removes only the earlier
		/// one. The later helper stays advised until a second remove.
		/// </summary>
		public void remove_AfterFinalRender(IChartEvents_AfterFinalRenderEventHandler handler)
		{
			lock(this)
			{
				int helperCount = (m_aEventSinkHelpers == null) ? 0 : m_aEventSinkHelpers.Count;
				for(int i = 0; i < helperCount; i++)
				{
					IChartEvents_SinkHelper eventSink = (IChartEvents_SinkHelper)m_aEventSinkHelpers[i];
					if (eventSink.m_AfterFinalRenderDelegate != null && eventSink.m_AfterFinalRenderDelegate.Equals(handler))
					{
						m_aEventSinkHelpers.RemoveAt(i);
						m_ConnectionPoint.Unadvise(eventSink.m_dwCookie);
						if (helperCount == 1)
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
		/// Runs under the same lock as remove_, so a remove_ that empties the list cannot
		/// interleave between the null test and Advise here.
		/// </summary>
		public void add_AfterRender(IChartEvents_AfterRenderEventHandler handler)
		{
			lock(this)
			{
				if (m_ConnectionPoint == null) 
					Init();
			
				IChartEvents_SinkHelper eventSink = new IChartEvents_SinkHelper();
				int cookie = 0;
				m_ConnectionPoint.Advise(eventSink, out cookie);
				eventSink.m_dwCookie = cookie;
				eventSink.m_AfterRenderDelegate = handler;
				m_aEventSinkHelpers.Add(eventSink);
			}

		}
		/// <summary>
		/// Example: with the list [AfterRender h1, Click h2], helperCount is 2 and the match is at
		/// i = 0. RemoveAt(0) leaves [Click h2], Unadvise uses h1's cookie, and since 2 is not 1
		/// the connection point is kept.
		/// </summary>
		public void remove_AfterRender(IChartEvents_AfterRenderEventHandler handler)
		{
			lock(this)
			{
				int helperCount = (m_aEventSinkHelpers == null) ? 0 : m_aEventSinkHelpers.Count;
				for(int i = 0; i < helperCount; i++)
				{
					IChartEvents_SinkHelper eventSink = (IChartEvents_SinkHelper)m_aEventSinkHelpers[i];
					if (eventSink.m_AfterRenderDelegate != null && eventSink.m_AfterRenderDelegate.Equals(handler))
					{
						m_aEventSinkHelpers.RemoveAt(i);
						m_ConnectionPoint.Unadvise(eventSink.m_dwCookie);
						if (helperCount == 1)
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
		/// The BeforeRender helper records only m_BeforeRenderDelegate. No other delegate field on
		/// it is assigned by this method.
		/// </summary>
		public void add_BeforeRender(IChartEvents_BeforeRenderEventHandler handler)
		{
			lock(this)
			{
				if (m_ConnectionPoint == null) 
					Init();
			
				IChartEvents_SinkHelper eventSink = new IChartEvents_SinkHelper();
				int cookie = 0;
				m_ConnectionPoint.Advise(eventSink, out cookie);
				eventSink.m_dwCookie = cookie;
				eventSink.m_BeforeRenderDelegate = handler;
				m_aEventSinkHelpers.Add(eventSink);
			}

		}
		/// <summary>
		/// Scans from index 0, so with n helpers listed a match can take up to n delegate checks.
		/// </summary>
		public void remove_BeforeRender(IChartEvents_BeforeRenderEventHandler handler)
		{
			lock(this)
			{
				int helperCount = (m_aEventSinkHelpers == null) ? 0 : m_aEventSinkHelpers.Count;
				for(int i = 0; i < helperCount; i++)
				{
					IChartEvents_SinkHelper eventSink = (IChartEvents_SinkHelper)m_aEventSinkHelpers[i];
					if (eventSink.m_BeforeRenderDelegate != null && eventSink.m_BeforeRenderDelegate.Equals(handler))
					{
						m_aEventSinkHelpers.RemoveAt(i);
						m_ConnectionPoint.Unadvise(eventSink.m_dwCookie);
						if (helperCount == 1)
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
		/// If Init ran during this call, this helper becomes the first entry, at index 0, of a
		/// brand-new list.
		/// </summary>
		public void add_BeforeContextMenu(IChartEvents_BeforeContextMenuEventHandler handler)
		{
			lock(this)
			{
				if (m_ConnectionPoint == null) 
					Init();
			
				IChartEvents_SinkHelper eventSink = new IChartEvents_SinkHelper();
				int cookie = 0;
				m_ConnectionPoint.Advise(eventSink, out cookie);
				eventSink.m_dwCookie = cookie;
				eventSink.m_BeforeContextMenuDelegate = handler;
				m_aEventSinkHelpers.Add(eventSink);
			}

		}
		/// <summary>
		/// Unadvise uses the cookie saved for exactly this helper, so other helpers with the same
		/// kind of handler stay advised.
		/// </summary>
		public void remove_BeforeContextMenu(IChartEvents_BeforeContextMenuEventHandler handler)
		{
			lock(this)
			{
				int helperCount = (m_aEventSinkHelpers == null) ? 0 : m_aEventSinkHelpers.Count;
				for(int i = 0; i < helperCount; i++)
				{
					IChartEvents_SinkHelper eventSink = (IChartEvents_SinkHelper)m_aEventSinkHelpers[i];
					if (eventSink.m_BeforeContextMenuDelegate != null && eventSink.m_BeforeContextMenuDelegate.Equals(handler))
					{
						m_aEventSinkHelpers.RemoveAt(i);
						m_ConnectionPoint.Unadvise(eventSink.m_dwCookie);
						if (helperCount == 1)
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
		/// A handler on CommandExecute and another on CommandBeforeExecute give two separate
		/// helpers, each advised with its own cookie.
		/// </summary>
		public void add_CommandExecute(IChartEvents_CommandExecuteEventHandler handler)
		{
			lock(this)
			{
				if (m_ConnectionPoint == null) 
					Init();
			
				IChartEvents_SinkHelper eventSink = new IChartEvents_SinkHelper();
				int cookie = 0;
				m_ConnectionPoint.Advise(eventSink, out cookie);
				eventSink.m_dwCookie = cookie;
				eventSink.m_CommandExecuteDelegate = handler;
				m_aEventSinkHelpers.Add(eventSink);
			}

		}
		/// <summary>
		/// Shared state is reset only when helperCount was 1. With helperCount 0 the loop body
		/// never runs.
		/// </summary>
		public void remove_CommandExecute(IChartEvents_CommandExecuteEventHandler handler)
		{
			lock(this)
			{
				int helperCount = (m_aEventSinkHelpers == null) ? 0 : m_aEventSinkHelpers.Count;
				for(int i = 0; i < helperCount; i++)
				{
					IChartEvents_SinkHelper eventSink = (IChartEvents_SinkHelper)m_aEventSinkHelpers[i];
					if (eventSink.m_CommandExecuteDelegate != null && eventSink.m_CommandExecuteDelegate.Equals(handler))
					{
						m_aEventSinkHelpers.RemoveAt(i);
						m_ConnectionPoint.Unadvise(eventSink.m_dwCookie);
						if (helperCount == 1)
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
		/// The provider keeps no per-event count. Whether Init runs depends only on
		/// m_ConnectionPoint, never on which event is being added.
		/// </summary>
		public void add_CommandBeforeExecute(IChartEvents_CommandBeforeExecuteEventHandler handler)
		{
			lock(this)
			{
				if (m_ConnectionPoint == null) 
					Init();
			
				IChartEvents_SinkHelper eventSink = new IChartEvents_SinkHelper();
				int cookie = 0;
				m_ConnectionPoint.Advise(eventSink, out cookie);
				eventSink.m_dwCookie = cookie;
				eventSink.m_CommandBeforeExecuteDelegate = handler;
				m_aEventSinkHelpers.Add(eventSink);
			}

		}
		/// <summary>
		/// Only helpers whose m_CommandBeforeExecuteDelegate is set are candidates, so helpers made
		/// for any other command event are passed over.
		/// </summary>
		public void remove_CommandBeforeExecute(IChartEvents_CommandBeforeExecuteEventHandler handler)
		{
			lock(this)
			{
				int helperCount = (m_aEventSinkHelpers == null) ? 0 : m_aEventSinkHelpers.Count;
				for(int i = 0; i < helperCount; i++)
				{
					IChartEvents_SinkHelper eventSink = (IChartEvents_SinkHelper)m_aEventSinkHelpers[i];
					if (eventSink.m_CommandBeforeExecuteDelegate != null && eventSink.m_CommandBeforeExecuteDelegate.Equals(handler))
					{
						m_aEventSinkHelpers.RemoveAt(i);
						m_ConnectionPoint.Unadvise(eventSink.m_dwCookie);
						if (helperCount == 1)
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
		/// Each call advises exactly once, so k calls leave k advised helpers until matching
		/// removes are made.
		/// </summary>
		public void add_CommandTipText(IChartEvents_CommandTipTextEventHandler handler)
		{
			lock(this)
			{
				if (m_ConnectionPoint == null) 
					Init();
			
				IChartEvents_SinkHelper eventSink = new IChartEvents_SinkHelper();
				int cookie = 0;
				m_ConnectionPoint.Advise(eventSink, out cookie);
				eventSink.m_dwCookie = cookie;
				eventSink.m_CommandTipTextDelegate = handler;
				m_aEventSinkHelpers.Add(eventSink);
			}

		}
		/// <summary>
		/// After a reset m_aEventSinkHelpers is null, so repeating remove_ with the same handler
		/// reads zero and returns at once.
		/// </summary>
		public void remove_CommandTipText(IChartEvents_CommandTipTextEventHandler handler)
		{
			lock(this)
			{
				int helperCount = (m_aEventSinkHelpers == null) ? 0 : m_aEventSinkHelpers.Count;
				for(int i = 0; i < helperCount; i++)
				{
					IChartEvents_SinkHelper eventSink = (IChartEvents_SinkHelper)m_aEventSinkHelpers[i];
					if (eventSink.m_CommandTipTextDelegate != null && eventSink.m_CommandTipTextDelegate.Equals(handler))
					{
						m_aEventSinkHelpers.RemoveAt(i);
						m_ConnectionPoint.Unadvise(eventSink.m_dwCookie);
						if (helperCount == 1)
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
		/// If the container lookup threw during an earlier add_, m_ConnectionPoint is still null
		/// and Init is tried again on this call.
		/// </summary>
		public void add_CommandChecked(IChartEvents_CommandCheckedEventHandler handler)
		{
			lock(this)
			{
				if (m_ConnectionPoint == null) 
					Init();
			
				IChartEvents_SinkHelper eventSink = new IChartEvents_SinkHelper();
				int cookie = 0;
				m_ConnectionPoint.Advise(eventSink, out cookie);
				eventSink.m_dwCookie = cookie;
				eventSink.m_CommandCheckedDelegate = handler;
				m_aEventSinkHelpers.Add(eventSink);
			}

		}
		/// <summary>
		/// Example with a single CommandChecked helper: helperCount is 1, the match is at 0, and
		/// the list is emptied. The cookie is then unadvised and both fields are set to null, so
		/// the next add_ of any event calls Init again.
		/// </summary>
		public void remove_CommandChecked(IChartEvents_CommandCheckedEventHandler handler)
		{
			lock(this)
			{
				int helperCount = (m_aEventSinkHelpers == null) ? 0 : m_aEventSinkHelpers.Count;
				for(int i = 0; i < helperCount; i++)
				{
					IChartEvents_SinkHelper eventSink = (IChartEvents_SinkHelper)m_aEventSinkHelpers[i];
					if (eventSink.m_CommandCheckedDelegate != null && eventSink.m_CommandCheckedDelegate.Equals(handler))
					{
						m_aEventSinkHelpers.RemoveAt(i);
						m_ConnectionPoint.Unadvise(eventSink.m_dwCookie);
						if (helperCount == 1)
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
		/// Registers a CommandEnabled handler on a helper of its own, even when the same handler is
		/// already registered for another event.
		/// </summary>
		public void add_CommandEnabled(IChartEvents_CommandEnabledEventHandler handler)
		{
			lock(this)
			{
				if (m_ConnectionPoint == null) 
					Init();
			
				IChartEvents_SinkHelper eventSink = new IChartEvents_SinkHelper();
				int cookie = 0;
				m_ConnectionPoint.Advise(eventSink, out cookie);
				eventSink.m_dwCookie = cookie;
				eventSink.m_CommandEnabledDelegate = handler;
				m_aEventSinkHelpers.Add(eventSink);
			}

		}
		/// <summary>
		/// helperCount is read before the loop and the loop exits right after RemoveAt, so no index
		/// beyond the original count is ever read.
		/// </summary>
		public void remove_CommandEnabled(IChartEvents_CommandEnabledEventHandler handler)
		{
			lock(this)
			{
				int helperCount = (m_aEventSinkHelpers == null) ? 0 : m_aEventSinkHelpers.Count;
				for(int i = 0; i < helperCount; i++)
				{
					IChartEvents_SinkHelper eventSink = (IChartEvents_SinkHelper)m_aEventSinkHelpers[i];
					if (eventSink.m_CommandEnabledDelegate != null && eventSink.m_CommandEnabledDelegate.Equals(handler))
					{
						m_aEventSinkHelpers.RemoveAt(i);
						m_ConnectionPoint.Unadvise(eventSink.m_dwCookie);
						if (helperCount == 1)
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
		/// The handler is stored as given. A null handler still gets an advised helper, and because
		/// every remove_ skips null fields, remove_BeforeScreenTip can never match that helper.
		/// </summary>
		public void add_BeforeScreenTip(IChartEvents_BeforeScreenTipEventHandler handler)
		{
			lock(this)
			{
				if (m_ConnectionPoint == null) 
					Init();
			
				IChartEvents_SinkHelper eventSink = new IChartEvents_SinkHelper();
				int cookie = 0;
				m_ConnectionPoint.Advise(eventSink, out cookie);
				eventSink.m_dwCookie = cookie;
				eventSink.m_BeforeScreenTipDelegate = handler;
				m_aEventSinkHelpers.Add(eventSink);
			}

		}
		/// <summary>
		/// Removes at most one helper per call, whatever the number of BeforeScreenTip
		/// subscriptions.
		/// </summary>
		public void remove_BeforeScreenTip(IChartEvents_BeforeScreenTipEventHandler handler)
		{
			lock(this)
			{
				int helperCount = (m_aEventSinkHelpers == null) ? 0 : m_aEventSinkHelpers.Count;
				for(int i = 0; i < helperCount; i++)
				{
					IChartEvents_SinkHelper eventSink = (IChartEvents_SinkHelper)m_aEventSinkHelpers[i];
					if (eventSink.m_BeforeScreenTipDelegate != null && eventSink.m_BeforeScreenTipDelegate.Equals(handler))
					{
						m_aEventSinkHelpers.RemoveAt(i);
						m_ConnectionPoint.Unadvise(eventSink.m_dwCookie);
						if (helperCount == 1)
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
		/// The lock is taken before the null test, so two first subscriptions arriving together run
		/// Init once, not twice.
		/// </summary>
		public void add_SelectionChange(IChartEvents_SelectionChangeEventHandler handler)
		{
			lock(this)
			{
				if (m_ConnectionPoint == null) 
					Init();
			
				IChartEvents_SinkHelper eventSink = new IChartEvents_SinkHelper();
				int cookie = 0;
				m_ConnectionPoint.Advise(eventSink, out cookie);
				eventSink.m_dwCookie = cookie;
				eventSink.m_SelectionChangeDelegate = handler;
				m_aEventSinkHelpers.Add(eventSink);
			}

		}
		/// <summary>
		/// Leaves helpers of other events in place and in their original order. Only the matched
		/// entry moves out of the list.
		/// </summary>
		public void remove_SelectionChange(IChartEvents_SelectionChangeEventHandler handler)
		{
			lock(this)
			{
				int helperCount = (m_aEventSinkHelpers == null) ? 0 : m_aEventSinkHelpers.Count;
				for(int i = 0; i < helperCount; i++)
				{
					IChartEvents_SinkHelper eventSink = (IChartEvents_SinkHelper)m_aEventSinkHelpers[i];
					if (eventSink.m_SelectionChangeDelegate != null && eventSink.m_SelectionChangeDelegate.Equals(handler))
					{
						m_aEventSinkHelpers.RemoveAt(i);
						m_ConnectionPoint.Unadvise(eventSink.m_dwCookie);
						if (helperCount == 1)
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
		/// The MouseWheel helper is created even if Advise later throws, but it is only kept once
		/// it is listed.
		/// </summary>
		public void add_MouseWheel(IChartEvents_MouseWheelEventHandler handler)
		{
			lock(this)
			{
				if (m_ConnectionPoint == null) 
					Init();
			
				IChartEvents_SinkHelper eventSink = new IChartEvents_SinkHelper();
				int cookie = 0;
				m_ConnectionPoint.Advise(eventSink, out cookie);
				eventSink.m_dwCookie = cookie;
				eventSink.m_MouseWheelDelegate = handler;
				m_aEventSinkHelpers.Add(eventSink);
			}

		}
		/// <summary>
		/// Example: with the list [MouseWheel a, MouseWheel a], the first entry is removed and its
		/// cookie unadvised. The count was 2, so the remaining helper keeps the connection point
		/// alive.
		/// </summary>
		public void remove_MouseWheel(IChartEvents_MouseWheelEventHandler handler)
		{
			lock(this)
			{
				int helperCount = (m_aEventSinkHelpers == null) ? 0 : m_aEventSinkHelpers.Count;
				for(int i = 0; i < helperCount; i++)
				{
					IChartEvents_SinkHelper eventSink = (IChartEvents_SinkHelper)m_aEventSinkHelpers[i];
					if (eventSink.m_MouseWheelDelegate != null && eventSink.m_MouseWheelDelegate.Equals(handler))
					{
						m_aEventSinkHelpers.RemoveAt(i);
						m_ConnectionPoint.Unadvise(eventSink.m_dwCookie);
						if (helperCount == 1)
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
		/// Adds one more advised helper to the shared list, which in turn raises the count that
		/// every remove_ compares with 1.
		/// </summary>
		public void add_MouseUp(IChartEvents_MouseUpEventHandler handler)
		{
			lock(this)
			{
				if (m_ConnectionPoint == null) 
					Init();
			
				IChartEvents_SinkHelper eventSink = new IChartEvents_SinkHelper();
				int cookie = 0;
				m_ConnectionPoint.Advise(eventSink, out cookie);
				eventSink.m_dwCookie = cookie;
				eventSink.m_MouseUpDelegate = handler;
				m_aEventSinkHelpers.Add(eventSink);
			}

		}
		/// <summary>
		/// A MouseUp handler that matches nothing leaves both the list and the connection point
		/// exactly as they were.
		/// </summary>
		public void remove_MouseUp(IChartEvents_MouseUpEventHandler handler)
		{
			lock(this)
			{
				int helperCount = (m_aEventSinkHelpers == null) ? 0 : m_aEventSinkHelpers.Count;
				for(int i = 0; i < helperCount; i++)
				{
					IChartEvents_SinkHelper eventSink = (IChartEvents_SinkHelper)m_aEventSinkHelpers[i];
					if (eventSink.m_MouseUpDelegate != null && eventSink.m_MouseUpDelegate.Equals(handler))
					{
						m_aEventSinkHelpers.RemoveAt(i);
						m_ConnectionPoint.Unadvise(eventSink.m_dwCookie);
						if (helperCount == 1)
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
		/// The null test and Init happen under the lock, so this Advise always sees the connection
		/// point Init just stored, unless Init threw.
		/// </summary>
		public void add_MouseMove(IChartEvents_MouseMoveEventHandler handler)
		{
			lock(this)
			{
				if (m_ConnectionPoint == null) 
					Init();
			
				IChartEvents_SinkHelper eventSink = new IChartEvents_SinkHelper();
				int cookie = 0;
				m_ConnectionPoint.Advise(eventSink, out cookie);
				eventSink.m_dwCookie = cookie;
				eventSink.m_MouseMoveDelegate = handler;
				m_aEventSinkHelpers.Add(eventSink);
			}

		}
		/// <summary>
		/// Matches MouseMove helpers only. A helper subscribed for MouseDown with an equal delegate
		/// would not be removed here.
		/// </summary>
		public void remove_MouseMove(IChartEvents_MouseMoveEventHandler handler)
		{
			lock(this)
			{
				int helperCount = (m_aEventSinkHelpers == null) ? 0 : m_aEventSinkHelpers.Count;
				for(int i = 0; i < helperCount; i++)
				{
					IChartEvents_SinkHelper eventSink = (IChartEvents_SinkHelper)m_aEventSinkHelpers[i];
					if (eventSink.m_MouseMoveDelegate != null && eventSink.m_MouseMoveDelegate.Equals(handler))
					{
						m_aEventSinkHelpers.RemoveAt(i);
						m_ConnectionPoint.Unadvise(eventSink.m_dwCookie);
						if (helperCount == 1)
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
		/// Stores the handler in m_MouseDownDelegate after Advise returns the cookie.
		/// </summary>
		public void add_MouseDown(IChartEvents_MouseDownEventHandler handler)
		{
			lock(this)
			{
				if (m_ConnectionPoint == null) 
					Init();
			
				IChartEvents_SinkHelper eventSink = new IChartEvents_SinkHelper();
				int cookie = 0;
				m_ConnectionPoint.Advise(eventSink, out cookie);
				eventSink.m_dwCookie = cookie;
				eventSink.m_MouseDownDelegate = handler;
				m_aEventSinkHelpers.Add(eventSink);
			}

		}
		/// <summary>
		/// When this was the last helper, both shared fields are cleared together, keeping the rule
		/// that the list and the connection point are null at the same time.
		/// </summary>
		public void remove_MouseDown(IChartEvents_MouseDownEventHandler handler)
		{
			lock(this)
			{
				int helperCount = (m_aEventSinkHelpers == null) ? 0 : m_aEventSinkHelpers.Count;
				for(int i = 0; i < helperCount; i++)
				{
					IChartEvents_SinkHelper eventSink = (IChartEvents_SinkHelper)m_aEventSinkHelpers[i];
					if (eventSink.m_MouseDownDelegate != null && eventSink.m_MouseDownDelegate.Equals(handler))
					{
						m_aEventSinkHelpers.RemoveAt(i);
						m_ConnectionPoint.Unadvise(eventSink.m_dwCookie);
						if (helperCount == 1)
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
		/// Each BeforeKeyPress subscription is independent. Unsubscribing one does not affect the
		/// others' cookies.
		/// </summary>
		public void add_BeforeKeyPress(IChartEvents_BeforeKeyPressEventHandler handler)
		{
			lock(this)
			{
				if (m_ConnectionPoint == null) 
					Init();
			
				IChartEvents_SinkHelper eventSink = new IChartEvents_SinkHelper();
				int cookie = 0;
				m_ConnectionPoint.Advise(eventSink, out cookie);
				eventSink.m_dwCookie = cookie;
				eventSink.m_BeforeKeyPressDelegate = handler;
				m_aEventSinkHelpers.Add(eventSink);
			}

		}
		/// <summary>
		/// Searches in insertion order, so the oldest matching BeforeKeyPress helper is the one
		/// detached.
		/// </summary>
		public void remove_BeforeKeyPress(IChartEvents_BeforeKeyPressEventHandler handler)
		{
			lock(this)
			{
				int helperCount = (m_aEventSinkHelpers == null) ? 0 : m_aEventSinkHelpers.Count;
				for(int i = 0; i < helperCount; i++)
				{
					IChartEvents_SinkHelper eventSink = (IChartEvents_SinkHelper)m_aEventSinkHelpers[i];
					if (eventSink.m_BeforeKeyPressDelegate != null && eventSink.m_BeforeKeyPressDelegate.Equals(handler))
					{
						m_aEventSinkHelpers.RemoveAt(i);
						m_ConnectionPoint.Unadvise(eventSink.m_dwCookie);
						if (helperCount == 1)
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
		/// Subscribes through the same connection point as every other event and appends to the
		/// same list.
		/// </summary>
		public void add_BeforeKeyUp(IChartEvents_BeforeKeyUpEventHandler handler)
		{
			lock(this)
			{
				if (m_ConnectionPoint == null) 
					Init();
			
				IChartEvents_SinkHelper eventSink = new IChartEvents_SinkHelper();
				int cookie = 0;
				m_ConnectionPoint.Advise(eventSink, out cookie);
				eventSink.m_dwCookie = cookie;
				eventSink.m_BeforeKeyUpDelegate = handler;
				m_aEventSinkHelpers.Add(eventSink);
			}

		}
		/// <summary>
		/// If the list became null before this call, the loop is skipped and Unadvise is never
		/// reached.
		/// </summary>
		public void remove_BeforeKeyUp(IChartEvents_BeforeKeyUpEventHandler handler)
		{
			lock(this)
			{
				int helperCount = (m_aEventSinkHelpers == null) ? 0 : m_aEventSinkHelpers.Count;
				for(int i = 0; i < helperCount; i++)
				{
					IChartEvents_SinkHelper eventSink = (IChartEvents_SinkHelper)m_aEventSinkHelpers[i];
					if (eventSink.m_BeforeKeyUpDelegate != null && eventSink.m_BeforeKeyUpDelegate.Equals(handler))
					{
						m_aEventSinkHelpers.RemoveAt(i);
						m_ConnectionPoint.Unadvise(eventSink.m_dwCookie);
						if (helperCount == 1)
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
		/// The add is the only place a helper gains a cookie, and that cookie is never changed
		/// afterward.
		/// </summary>
		public void add_BeforeKeyDown(IChartEvents_BeforeKeyDownEventHandler handler)
		{
			lock(this)
			{
				if (m_ConnectionPoint == null) 
					Init();
			
				IChartEvents_SinkHelper eventSink = new IChartEvents_SinkHelper();
				int cookie = 0;
				m_ConnectionPoint.Advise(eventSink, out cookie);
				eventSink.m_dwCookie = cookie;
				eventSink.m_BeforeKeyDownDelegate = handler;
				m_aEventSinkHelpers.Add(eventSink);
			}

		}
		/// <summary>
		/// Both the list removal and the Unadvise happen inside the lock, so another add_ or
		/// remove_ never sees one without the other unless Unadvise throws.
		/// </summary>
		public void remove_BeforeKeyDown(IChartEvents_BeforeKeyDownEventHandler handler)
		{
			lock(this)
			{
				int helperCount = (m_aEventSinkHelpers == null) ? 0 : m_aEventSinkHelpers.Count;
				for(int i = 0; i < helperCount; i++)
				{
					IChartEvents_SinkHelper eventSink = (IChartEvents_SinkHelper)m_aEventSinkHelpers[i];
					if (eventSink.m_BeforeKeyDownDelegate != null && eventSink.m_BeforeKeyDownDelegate.Equals(handler))
					{
						m_aEventSinkHelpers.RemoveAt(i);
						m_ConnectionPoint.Unadvise(eventSink.m_dwCookie);
						if (helperCount == 1)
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
		/// Like every add_, it returns nothing to the caller; the helper and cookie stay private to
		/// the provider.
		/// </summary>
		public void add_KeyPress(IChartEvents_KeyPressEventHandler handler)
		{
			lock(this)
			{
				if (m_ConnectionPoint == null) 
					Init();
			
				IChartEvents_SinkHelper eventSink = new IChartEvents_SinkHelper();
				int cookie = 0;
				m_ConnectionPoint.Advise(eventSink, out cookie);
				eventSink.m_dwCookie = cookie;
				eventSink.m_KeyPressDelegate = handler;
				m_aEventSinkHelpers.Add(eventSink);
			}

		}
		/// <summary>
		/// The comparison uses the delegate's Equals, so passing a different delegate instance with
		/// the same target and method still removes the helper.
		/// </summary>
		public void remove_KeyPress(IChartEvents_KeyPressEventHandler handler)
		{
			lock(this)
			{
				int helperCount = (m_aEventSinkHelpers == null) ? 0 : m_aEventSinkHelpers.Count;
				for(int i = 0; i < helperCount; i++)
				{
					IChartEvents_SinkHelper eventSink = (IChartEvents_SinkHelper)m_aEventSinkHelpers[i];
					if (eventSink.m_KeyPressDelegate != null && eventSink.m_KeyPressDelegate.Equals(handler))
					{
						m_aEventSinkHelpers.RemoveAt(i);
						m_ConnectionPoint.Unadvise(eventSink.m_dwCookie);
						if (helperCount == 1)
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
		/// After a full reset, this call runs Init again and builds a new list before advising.
		/// </summary>
		public void add_KeyUp(IChartEvents_KeyUpEventHandler handler)
		{
			lock(this)
			{
				if (m_ConnectionPoint == null) 
					Init();
			
				IChartEvents_SinkHelper eventSink = new IChartEvents_SinkHelper();
				int cookie = 0;
				m_ConnectionPoint.Advise(eventSink, out cookie);
				eventSink.m_dwCookie = cookie;
				eventSink.m_KeyUpDelegate = handler;
				m_aEventSinkHelpers.Add(eventSink);
			}

		}
		/// <summary>
		/// With helperCount 3 and a match at i = 2, the last entry is removed, the count is no
		/// longer 1, and the loop stops there.
		/// </summary>
		public void remove_KeyUp(IChartEvents_KeyUpEventHandler handler)
		{
			lock(this)
			{
				int helperCount = (m_aEventSinkHelpers == null) ? 0 : m_aEventSinkHelpers.Count;
				for(int i = 0; i < helperCount; i++)
				{
					IChartEvents_SinkHelper eventSink = (IChartEvents_SinkHelper)m_aEventSinkHelpers[i];
					if (eventSink.m_KeyUpDelegate != null && eventSink.m_KeyUpDelegate.Equals(handler))
					{
						m_aEventSinkHelpers.RemoveAt(i);
						m_ConnectionPoint.Unadvise(eventSink.m_dwCookie);
						if (helperCount == 1)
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
		/// The cookie variable starts at 0 and is overwritten by the value Advise returns through
		/// its out parameter.
		/// </summary>
		public void add_KeyDown(IChartEvents_KeyDownEventHandler handler)
		{
			lock(this)
			{
				if (m_ConnectionPoint == null) 
					Init();
			
				IChartEvents_SinkHelper eventSink = new IChartEvents_SinkHelper();
				int cookie = 0;
				m_ConnectionPoint.Advise(eventSink, out cookie);
				eventSink.m_dwCookie = cookie;
				eventSink.m_KeyDownDelegate = handler;
				m_aEventSinkHelpers.Add(eventSink);
			}

		}
		/// <summary>
		/// Unadvise is sent to the current connection point, which is the same one used when this
		/// helper was advised, since it is only replaced after the list empties.
		/// </summary>
		public void remove_KeyDown(IChartEvents_KeyDownEventHandler handler)
		{
			lock(this)
			{
				int helperCount = (m_aEventSinkHelpers == null) ? 0 : m_aEventSinkHelpers.Count;
				for(int i = 0; i < helperCount; i++)
				{
					IChartEvents_SinkHelper eventSink = (IChartEvents_SinkHelper)m_aEventSinkHelpers[i];
					if (eventSink.m_KeyDownDelegate != null && eventSink.m_KeyDownDelegate.Equals(handler))
					{
						m_aEventSinkHelpers.RemoveAt(i);
						m_ConnectionPoint.Unadvise(eventSink.m_dwCookie);
						if (helperCount == 1)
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
		/// Click handlers are added to the same shared list as every other event.
		/// </summary>
		public void add_Click(IChartEvents_ClickEventHandler handler)
		{
			lock(this)
			{
				if (m_ConnectionPoint == null) 
					Init();
			
				IChartEvents_SinkHelper eventSink = new IChartEvents_SinkHelper();
				int cookie = 0;
				m_ConnectionPoint.Advise(eventSink, out cookie);
				eventSink.m_dwCookie = cookie;
				eventSink.m_ClickDelegate = handler;
				m_aEventSinkHelpers.Add(eventSink);
			}

		}
		/// <summary>
		/// Stops after one removal, so a handler added three times needs three calls to be fully
		/// detached.
		/// </summary>
		public void remove_Click(IChartEvents_ClickEventHandler handler)
		{
			lock(this)
			{
				int helperCount = (m_aEventSinkHelpers == null) ? 0 : m_aEventSinkHelpers.Count;
				for(int i = 0; i < helperCount; i++)
				{
					IChartEvents_SinkHelper eventSink = (IChartEvents_SinkHelper)m_aEventSinkHelpers[i];
					if (eventSink.m_ClickDelegate != null && eventSink.m_ClickDelegate.Equals(handler))
					{
						m_aEventSinkHelpers.RemoveAt(i);
						m_ConnectionPoint.Unadvise(eventSink.m_dwCookie);
						if (helperCount == 1)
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
		/// No check for an existing DblClick subscription is made before creating and advising
		/// another helper.
		/// </summary>
		public void add_DblClick(IChartEvents_DblClickEventHandler handler)
		{
			lock(this)
			{
				if (m_ConnectionPoint == null) 
					Init();
			
				IChartEvents_SinkHelper eventSink = new IChartEvents_SinkHelper();
				int cookie = 0;
				m_ConnectionPoint.Advise(eventSink, out cookie);
				eventSink.m_dwCookie = cookie;
				eventSink.m_DblClickDelegate = handler;
				m_aEventSinkHelpers.Add(eventSink);
			}

		}
		/// <summary>
		/// If the matched helper is the only one left, the provider returns to its freshly
		/// constructed state apart from the stored container.
		/// </summary>
		public void remove_DblClick(IChartEvents_DblClickEventHandler handler)
		{
			lock(this)
			{
				int helperCount = (m_aEventSinkHelpers == null) ? 0 : m_aEventSinkHelpers.Count;
				for(int i = 0; i < helperCount; i++)
				{
					IChartEvents_SinkHelper eventSink = (IChartEvents_SinkHelper)m_aEventSinkHelpers[i];
					if (eventSink.m_DblClickDelegate != null && eventSink.m_DblClickDelegate.Equals(handler))
					{
						m_aEventSinkHelpers.RemoveAt(i);
						m_ConnectionPoint.Unadvise(eventSink.m_dwCookie);
						if (helperCount == 1)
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
		/// Goes through the same lazy lookup, advise, cookie and list steps as every other add_
		/// method.
		/// </summary>
		public void add_DataSetChange(IChartEvents_DataSetChangeEventHandler handler)
		{
			lock(this)
			{
				if (m_ConnectionPoint == null) 
					Init();
			
				IChartEvents_SinkHelper eventSink = new IChartEvents_SinkHelper();
				int cookie = 0;
				m_ConnectionPoint.Advise(eventSink, out cookie);
				eventSink.m_dwCookie = cookie;
				eventSink.m_DataSetChangeDelegate = handler;
				m_aEventSinkHelpers.Add(eventSink);
			}

		}
		/// <summary>
		/// A DataSetChange handler that was never added leaves helperCount unchanged and nothing is
		/// unadvised.
		/// </summary>
		public void remove_DataSetChange(IChartEvents_DataSetChangeEventHandler handler)
		{
			lock(this)
			{
				int helperCount = (m_aEventSinkHelpers == null) ? 0 : m_aEventSinkHelpers.Count;
				for(int i = 0; i < helperCount; i++)
				{
					IChartEvents_SinkHelper eventSink = (IChartEvents_SinkHelper)m_aEventSinkHelpers[i];
					if (eventSink.m_DataSetChangeDelegate != null && eventSink.m_DataSetChangeDelegate.Equals(handler))
					{
						m_aEventSinkHelpers.RemoveAt(i);
						m_ConnectionPoint.Unadvise(eventSink.m_dwCookie);
						if (helperCount == 1)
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
		/// Only stores the container, and no connection point is looked up until the first add_.
		/// The cast throws InvalidCastException if the object does not support
		/// UCOMIConnectionPointContainer.
		/// </summary>
		public IChartEvents_EventProvider(System.Object container)
		{
			m_ConnectionPointContainer = (UCOMIConnectionPointContainer)container;
		}

		/// <summary>
		/// Takes no lock of its own. It calls ReleaseConnectionPoint first, then
		/// GC.SuppressFinalize so the runtime does not run a finalizer for this object.
		/// </summary>
		public void Dispose()
		{
			ReleaseConnectionPoint();
			System.GC.SuppressFinalize(this);
		}
	}
}
