/*
 * Connects .NET event handlers to a COM connection point. Each add_ accessor finds the connection
 * point through Init if needed, advises a new sink helper that carries the handler, and stores it.
 * Each remove_ accessor finds the first helper whose matching delegate field equals the handler,
 * unadvises its cookie and drops it from the list. Every accessor locks on the provider instance
 * and shares two pieces of state, the connection point and the helper list. Init creates both, and
 * a remove clears both when its match came from a one-entry list. The container comes from the
 * constructor and must be set before any add.
 */
using System.Runtime.InteropServices; 
using System.Threading;
using System;
using System.Collections;
using System.Reflection;

namespace OWC10
{
	[StructLayout(LayoutKind.Sequential )]
	internal sealed partial class _DataSourceControlEvent_EventProvider : _DataSourceControlEvent_Event,IDisposable
	{
		/// <summary>
		/// Set only by the constructor. Init asks it for the connection point each time the
		/// connection point is null, so it must stay valid for the provider's lifetime.
		/// </summary>
		private UCOMIConnectionPointContainer m_ConnectionPointContainer ;
		/// <summary>
		/// Holds one sink helper per successful add call, in the order the calls were made. It is
		/// null before the first add and again after the last helper is removed, and each Init
		/// allocates it anew.
		/// </summary>
		private ArrayList m_aEventSinkHelpers ;
		/// <summary>
		/// Null means not connected. Every add_ accessor tests it to decide whether to call Init,
		/// and a remove that takes out the sole helper sets it back to null.
		/// </summary>
		private UCOMIConnectionPoint m_ConnectionPoint ;


		/// <summary>
		/// Precondition: the caller holds the monitor on this instance and the connection point is
		/// null. Both hold for every call shown, since only add_ accessors call it, inside their
		/// lock and after the null test.
		/// </summary>
		private void Init()
		{
			UCOMIConnectionPoint tmp = null ;

			// These 16 bytes form the interface identifier handed to FindConnectionPoint. The
			// container uses it to choose which of its connection points to return.
			Guid tmpGUID = new System.Guid(new byte[] {
				                                          155,
				                                          154,
				                                          179,
				                                          245,
				                                          128,
				                                          20,
				                                          211,
				                                          17,
				                                          133,
				                                          73,
				                                          0,
				                                          192,
				                                          79,
				                                          172,
				                                          103,
				                                          215});
			// If the container's call fails and throws, neither field below is assigned, so the
			// connection point stays null and the next add retries Init. A null container fails
			// here with NullReferenceException, not in the constructor.
			m_ConnectionPointContainer.FindConnectionPoint( ref tmpGUID , out tmp ) ;
			m_ConnectionPoint = tmp ;
			// A fresh list on every Init, so helpers from before a full disconnect are never seen
			// again.
			m_aEventSinkHelpers = new ArrayList() ;
		}

		#region _DataSourceControlEvent_Event Members

		// Event Focus
		public void add_Focus( _DataSourceControlEvent_FocusEventHandler d )
		{
			// Every accessor locks this same object, so the null test, Init and the list update
			// below never interleave with another add or remove on this provider.
			Monitor.Enter(this) ;
			try
			{
				// Lazy connect: the first add, and the first add after a remove emptied the
				// provider, looks up the connection point again.
				if ( m_ConnectionPoint == null )
				{
					Init() ;
				}
				// Each subscription gets its own helper and its own Advise call, so the source
				// holds one connection per handler, not one per event or per provider.
				_DataSourceControlEvent_SinkHelper tmp = new _DataSourceControlEvent_SinkHelper();
				int cookie = 0 ;
				// The cookie returned here is the only key that Unadvise accepts later, so it is
				// stored on the helper that owns the connection.
				m_ConnectionPoint.Advise( tmp , out cookie ) ;
				tmp.m_dwCookie = cookie ;
				tmp.m_FocusDelegate = d ;
				// Reached only if Advise returned. If Advise throws, no helper is stored and the
				// finally block still releases the lock.
				m_aEventSinkHelpers.Add( tmp ) ;
			}
			finally
			{
				Monitor.Exit(this) ;
			}
		}
		public void remove_Focus( _DataSourceControlEvent_FocusEventHandler d )
		{
			Monitor.Enter(this) ;
			try
			{
				// A null list means nothing is connected, either because nothing was ever added or
				// because the last helper was already removed. Then size is 0, the loop is skipped
				// and the call has no effect.
				int size = ( m_aEventSinkHelpers == null ) ? 0 : m_aEventSinkHelpers.Count ;
				// Only the first match is removed. A handler added twice has two helpers and two
				// cookies, so it needs two remove calls.
				for ( int index = 0 ; index < size ; index ++ )
				{
					_DataSourceControlEvent_SinkHelper tmp = (_DataSourceControlEvent_SinkHelper)(m_aEventSinkHelpers[index]);
					// The null test skips helpers made by the other add_ accessors, whose Focus
					// field was never set. Delegate Equals compares target and method, so a new
					// delegate built from the same object and method still matches.
					if (tmp.m_FocusDelegate != null && tmp.m_FocusDelegate.Equals( d ) )
					{
						// RemoveAt shifts later entries down one place. The loop always breaks
						// straight after, so the stale size and index are never used again.
						m_aEventSinkHelpers.RemoveAt(index) ;
						m_ConnectionPoint.Unadvise( tmp.m_dwCookie ) ;
						// size is the count before removal. Example: helpers [Focus A, Undo B]
						// give size 2, and removing A leaves B connected, so the connection point
						// is kept.
						if ( size > 1 )
						{
							break ;
						}
						// Reached only when the list held exactly one helper. Clearing both fields
						// makes the next add call Init again.
						m_ConnectionPoint = null ;
						m_aEventSinkHelpers = null;
						break ;
					}
				}
			}
			finally
			{
				Monitor.Exit(this) ;
			}
		}
		// Event Undo
		public void add_Undo( _DataSourceControlEvent_UndoEventHandler d )
		{
			// The lock stays held across Init and Advise, which are calls into the COM source. Any
			// other thread using any accessor of this provider waits until they return.
			Monitor.Enter(this) ;
			try
			{
				// After a full disconnect both fields are null, so this test also ensures the Add
				// below has a list to add to.
				if ( m_ConnectionPoint == null )
				{
					Init() ;
				}
				_DataSourceControlEvent_SinkHelper tmp = new _DataSourceControlEvent_SinkHelper();
				int cookie = 0 ;
				m_ConnectionPoint.Advise( tmp , out cookie ) ;
				tmp.m_dwCookie = cookie ;
				// Only this delegate field is set on the new helper; its other delegate fields
				// stay null. That is what lets each remove_ accessor ignore helpers belonging to
				// other events.
				tmp.m_UndoDelegate = d ;
				m_aEventSinkHelpers.Add( tmp ) ;
			}
			finally
			{
				Monitor.Exit(this) ;
			}
		}
		public void remove_Undo( _DataSourceControlEvent_UndoEventHandler d )
		{
			Monitor.Enter(this) ;
			try
			{
				// Count is read inside the lock, so no other accessor can change it while the loop
				// runs.
				int size = ( m_aEventSinkHelpers == null ) ? 0 : m_aEventSinkHelpers.Count ;
				for ( int index = 0 ; index < size ; index ++ )
				{
					// The cast holds because entries reach the list only through the add_
					// accessors, and they add nothing but sink helpers.
					_DataSourceControlEvent_SinkHelper tmp = (_DataSourceControlEvent_SinkHelper)(m_aEventSinkHelpers[index]);
					if (tmp.m_UndoDelegate != null && tmp.m_UndoDelegate.Equals( d ) )
					{
						m_aEventSinkHelpers.RemoveAt(index) ;
						// Unadvise runs after RemoveAt. If it throws, the helper is already out of
						// the list and the finally block releases the lock.
						m_ConnectionPoint.Unadvise( tmp.m_dwCookie ) ;
						if ( size > 1 )
						{
							break ;
						}
						// Example: a single Undo helper gives size 1 and a match at index 0. The
						// size > 1 test fails, so the provider returns to the state it had before
						// its first add.
						m_ConnectionPoint = null ;
						m_aEventSinkHelpers = null;
						break ;
					}
				}
			}
			finally
			{
				Monitor.Exit(this) ;
			}
		}
		// Event RecordExit
		public void add_RecordExit( _DataSourceControlEvent_RecordExitEventHandler d )
		{
			Monitor.Enter(this) ;
			try
			{
				if ( m_ConnectionPoint == null )
				{
					Init() ;
				}
				_DataSourceControlEvent_SinkHelper tmp = new _DataSourceControlEvent_SinkHelper();
				// The 0 is always replaced by the out value from Advise; it is never used as a
				// cookie.
				int cookie = 0 ;
				// The object passed to Advise is the sink that the connection point holds and
				// calls back on. Here that is the helper, not the delegate d itself.
				m_ConnectionPoint.Advise( tmp , out cookie ) ;
				tmp.m_dwCookie = cookie ;
				tmp.m_RecordExitDelegate = d ;
				m_aEventSinkHelpers.Add( tmp ) ;
			}
			finally
			{
				Monitor.Exit(this) ;
			}
		}
		public void remove_RecordExit( _DataSourceControlEvent_RecordExitEventHandler d )
		{
			Monitor.Enter(this) ;
			try
			{
				int size = ( m_aEventSinkHelpers == null ) ? 0 : m_aEventSinkHelpers.Count ;
				for ( int index = 0 ; index < size ; index ++ )
				{
					_DataSourceControlEvent_SinkHelper tmp = (_DataSourceControlEvent_SinkHelper)(m_aEventSinkHelpers[index]);
					// A RecordExit handler can be matched only by this accessor, because this is
					// the only one that compares the RecordExit field.
					if (tmp.m_RecordExitDelegate != null && tmp.m_RecordExitDelegate.Equals( d ) )
					{
						m_aEventSinkHelpers.RemoveAt(index) ;
						m_ConnectionPoint.Unadvise( tmp.m_dwCookie ) ;
						// The test uses the count from before RemoveAt. Example: [RecordExit A,
						// Dirty B, RecordExit C], removing C: size 3, so B and A stay connected.
						if ( size > 1 )
						{
							break ;
						}
						m_ConnectionPoint = null ;
						m_aEventSinkHelpers = null;
						break ;
					}
				}
			}
			finally
			{
				Monitor.Exit(this) ;
			}
		}
		// Event Dirty
		public void add_Dirty( _DataSourceControlEvent_DirtyEventHandler d )
		{
			Monitor.Enter(this) ;
			try
			{
				// When several threads subscribe at once, the lock ensures only the first one sees
				// null here and runs Init.
				if ( m_ConnectionPoint == null )
				{
					Init() ;
				}
				_DataSourceControlEvent_SinkHelper tmp = new _DataSourceControlEvent_SinkHelper();
				int cookie = 0 ;
				m_ConnectionPoint.Advise( tmp , out cookie ) ;
				tmp.m_dwCookie = cookie ;
				tmp.m_DirtyDelegate = d ;
				// The list order is the order of successful adds. Removal scans from index 0, so
				// the earliest equal handler goes first.
				m_aEventSinkHelpers.Add( tmp ) ;
			}
			finally
			{
				Monitor.Exit(this) ;
			}
		}
		public void remove_Dirty( _DataSourceControlEvent_DirtyEventHandler d )
		{
			Monitor.Enter(this) ;
			try
			{
				int size = ( m_aEventSinkHelpers == null ) ? 0 : m_aEventSinkHelpers.Count ;
				for ( int index = 0 ; index < size ; index ++ )
				{
					_DataSourceControlEvent_SinkHelper tmp = (_DataSourceControlEvent_SinkHelper)(m_aEventSinkHelpers[index]);
					// Example: [Dirty A, Dirty B, Focus C], remove B. Index 0 fails Equals, index
					// 1 matches and is removed, leaving [A, C] with size 3 > 1.
					if (tmp.m_DirtyDelegate != null && tmp.m_DirtyDelegate.Equals( d ) )
					{
						m_aEventSinkHelpers.RemoveAt(index) ;
						m_ConnectionPoint.Unadvise( tmp.m_dwCookie ) ;
						if ( size > 1 )
						{
							break ;
						}
						m_ConnectionPoint = null ;
						m_aEventSinkHelpers = null;
						break ;
					}
				}
			}
			finally
			{
				Monitor.Exit(this) ;
			}
		}
		// Event BeforeUpdate
		public void add_BeforeUpdate( _DataSourceControlEvent_BeforeUpdateEventHandler d )
		{
			Monitor.Enter(this) ;
			try
			{
				// A remove that emptied the provider does not stop later adds; this test
				// reconnects them.
				if ( m_ConnectionPoint == null )
				{
					Init() ;
				}
				_DataSourceControlEvent_SinkHelper tmp = new _DataSourceControlEvent_SinkHelper();
				int cookie = 0 ;
				m_ConnectionPoint.Advise( tmp , out cookie ) ;
				tmp.m_dwCookie = cookie ;
				tmp.m_BeforeUpdateDelegate = d ;
				m_aEventSinkHelpers.Add( tmp ) ;
			}
			finally
			{
				Monitor.Exit(this) ;
			}
		}
		public void remove_BeforeUpdate( _DataSourceControlEvent_BeforeUpdateEventHandler d )
		{
			Monitor.Enter(this) ;
			try
			{
				int size = ( m_aEventSinkHelpers == null ) ? 0 : m_aEventSinkHelpers.Count ;
				for ( int index = 0 ; index < size ; index ++ )
				{
					_DataSourceControlEvent_SinkHelper tmp = (_DataSourceControlEvent_SinkHelper)(m_aEventSinkHelpers[index]);
					// If the same delegate was added twice, the earlier helper is at the lower
					// index and is the one removed here.
					if (tmp.m_BeforeUpdateDelegate != null && tmp.m_BeforeUpdateDelegate.Equals( d ) )
					{
						m_aEventSinkHelpers.RemoveAt(index) ;
						m_ConnectionPoint.Unadvise( tmp.m_dwCookie ) ;
						if ( size > 1 )
						{
							break ;
						}
						m_ConnectionPoint = null ;
						m_aEventSinkHelpers = null;
						break ;
					}
				}
			}
			finally
			{
				Monitor.Exit(this) ;
			}
		}
		// Event BeforeOverwrite
		public void add_BeforeOverwrite( _DataSourceControlEvent_BeforeOverwriteEventHandler d )
		{
			Monitor.Enter(this) ;
			try
			{
				// The connection point fetched by Init is reused by every add until a remove
				// empties the list.
				if ( m_ConnectionPoint == null )
				{
					Init() ;
				}
				_DataSourceControlEvent_SinkHelper tmp = new _DataSourceControlEvent_SinkHelper();
				int cookie = 0 ;
				m_ConnectionPoint.Advise( tmp , out cookie ) ;
				tmp.m_dwCookie = cookie ;
				// d is stored as given. A null d is still advised and kept, and since every
				// remove_ accessor skips null fields, that helper is never matched by a remove.
				tmp.m_BeforeOverwriteDelegate = d ;
				m_aEventSinkHelpers.Add( tmp ) ;
			}
			finally
			{
				Monitor.Exit(this) ;
			}
		}
		public void remove_BeforeOverwrite( _DataSourceControlEvent_BeforeOverwriteEventHandler d )
		{
			Monitor.Enter(this) ;
			try
			{
				int size = ( m_aEventSinkHelpers == null ) ? 0 : m_aEventSinkHelpers.Count ;
				for ( int index = 0 ; index < size ; index ++ )
				{
					_DataSourceControlEvent_SinkHelper tmp = (_DataSourceControlEvent_SinkHelper)(m_aEventSinkHelpers[index]);
					// Equality is by delegate value, not by reference, so unsubscribing with a
					// freshly created delegate for the same method and object works.
					if (tmp.m_BeforeOverwriteDelegate != null && tmp.m_BeforeOverwriteDelegate.Equals( d ) )
					{
						m_aEventSinkHelpers.RemoveAt(index) ;
						m_ConnectionPoint.Unadvise( tmp.m_dwCookie ) ;
						if ( size > 1 )
						{
							break ;
						}
						m_ConnectionPoint = null ;
						m_aEventSinkHelpers = null;
						break ;
					}
				}
			}
			finally
			{
				Monitor.Exit(this) ;
			}
		}
		// Event BeforeInsert
		public void add_BeforeInsert( _DataSourceControlEvent_BeforeInsertEventHandler d )
		{
			Monitor.Enter(this) ;
			try
			{
				// If Init throws, this accessor throws too and nothing is added, while the lock is
				// still released by the finally block.
				if ( m_ConnectionPoint == null )
				{
					Init() ;
				}
				_DataSourceControlEvent_SinkHelper tmp = new _DataSourceControlEvent_SinkHelper();
				int cookie = 0 ;
				m_ConnectionPoint.Advise( tmp , out cookie ) ;
				tmp.m_dwCookie = cookie ;
				tmp.m_BeforeInsertDelegate = d ;
				m_aEventSinkHelpers.Add( tmp ) ;
			}
			finally
			{
				Monitor.Exit(this) ;
			}
		}
		public void remove_BeforeInsert( _DataSourceControlEvent_BeforeInsertEventHandler d )
		{
			Monitor.Enter(this) ;
			try
			{
				// Calling this before any add, or twice for one handler, finds no match and leaves
				// every field unchanged.
				int size = ( m_aEventSinkHelpers == null ) ? 0 : m_aEventSinkHelpers.Count ;
				for ( int index = 0 ; index < size ; index ++ )
				{
					_DataSourceControlEvent_SinkHelper tmp = (_DataSourceControlEvent_SinkHelper)(m_aEventSinkHelpers[index]);
					if (tmp.m_BeforeInsertDelegate != null && tmp.m_BeforeInsertDelegate.Equals( d ) )
					{
						m_aEventSinkHelpers.RemoveAt(index) ;
						m_ConnectionPoint.Unadvise( tmp.m_dwCookie ) ;
						if ( size > 1 )
						{
							break ;
						}
						m_ConnectionPoint = null ;
						m_aEventSinkHelpers = null;
						break ;
					}
				}
			}
			finally
			{
				Monitor.Exit(this) ;
			}
		}
		// Event BeforeDelete
		public void add_BeforeDelete( _DataSourceControlEvent_BeforeDeleteEventHandler d )
		{
			Monitor.Enter(this) ;
			try
			{
				// Same lazy test as every add_ accessor. The lock makes the test and the Init call
				// a single step.
				if ( m_ConnectionPoint == null )
				{
					Init() ;
				}
				_DataSourceControlEvent_SinkHelper tmp = new _DataSourceControlEvent_SinkHelper();
				int cookie = 0 ;
				m_ConnectionPoint.Advise( tmp , out cookie ) ;
				tmp.m_dwCookie = cookie ;
				tmp.m_BeforeDeleteDelegate = d ;
				m_aEventSinkHelpers.Add( tmp ) ;
			}
			finally
			{
				Monitor.Exit(this) ;
			}
		}
		public void remove_BeforeDelete( _DataSourceControlEvent_BeforeDeleteEventHandler d )
		{
			Monitor.Enter(this) ;
			try
			{
				int size = ( m_aEventSinkHelpers == null ) ? 0 : m_aEventSinkHelpers.Count ;
				for ( int index = 0 ; index < size ; index ++ )
				{
					_DataSourceControlEvent_SinkHelper tmp = (_DataSourceControlEvent_SinkHelper)(m_aEventSinkHelpers[index]);
					if (tmp.m_BeforeDeleteDelegate != null && tmp.m_BeforeDeleteDelegate.Equals( d ) )
					{
						m_aEventSinkHelpers.RemoveAt(index) ;
						m_ConnectionPoint.Unadvise( tmp.m_dwCookie ) ;
						// With helpers left for other events, size is above 1 here and their
						// connections stay live.
						if ( size > 1 )
						{
							break ;
						}
						m_ConnectionPoint = null ;
						m_aEventSinkHelpers = null;
						break ;
					}
				}
			}
			finally
			{
				Monitor.Exit(this) ;
			}
		}
		// Event AfterUpdate
		public void add_AfterUpdate( _DataSourceControlEvent_AfterUpdateEventHandler d )
		{
			Monitor.Enter(this) ;
			try
			{
				if ( m_ConnectionPoint == null )
				{
					Init() ;
				}
				_DataSourceControlEvent_SinkHelper tmp = new _DataSourceControlEvent_SinkHelper();
				int cookie = 0 ;
				// Each add yields a distinct cookie from the source, so two AfterUpdate
				// subscriptions can be undone independently.
				m_ConnectionPoint.Advise( tmp , out cookie ) ;
				tmp.m_dwCookie = cookie ;
				tmp.m_AfterUpdateDelegate = d ;
				m_aEventSinkHelpers.Add( tmp ) ;
			}
			finally
			{
				Monitor.Exit(this) ;
			}
		}
		public void remove_AfterUpdate( _DataSourceControlEvent_AfterUpdateEventHandler d )
		{
			Monitor.Enter(this) ;
			try
			{
				int size = ( m_aEventSinkHelpers == null ) ? 0 : m_aEventSinkHelpers.Count ;
				for ( int index = 0 ; index < size ; index ++ )
				{
					_DataSourceControlEvent_SinkHelper tmp = (_DataSourceControlEvent_SinkHelper)(m_aEventSinkHelpers[index]);
					if (tmp.m_AfterUpdateDelegate != null && tmp.m_AfterUpdateDelegate.Equals( d ) )
					{
						m_aEventSinkHelpers.RemoveAt(index) ;
						m_ConnectionPoint.Unadvise( tmp.m_dwCookie ) ;
						// Example: [AfterUpdate A] alone gives size 1, so the provider drops its
						// connection point and list after A is removed.
						if ( size > 1 )
						{
							break ;
						}
						m_ConnectionPoint = null ;
						m_aEventSinkHelpers = null;
						break ;
					}
				}
			}
			finally
			{
				Monitor.Exit(this) ;
			}
		}
		// Event AfterInsert
		public void add_AfterInsert( _DataSourceControlEvent_AfterInsertEventHandler d )
		{
			Monitor.Enter(this) ;
			try
			{
				if ( m_ConnectionPoint == null )
				{
					Init() ;
				}
				_DataSourceControlEvent_SinkHelper tmp = new _DataSourceControlEvent_SinkHelper();
				int cookie = 0 ;
				// Advise is called on the field, not on a local copy, so it always uses the
				// connection point Init just stored.
				m_ConnectionPoint.Advise( tmp , out cookie ) ;
				tmp.m_dwCookie = cookie ;
				tmp.m_AfterInsertDelegate = d ;
				m_aEventSinkHelpers.Add( tmp ) ;
			}
			finally
			{
				Monitor.Exit(this) ;
			}
		}
		public void remove_AfterInsert( _DataSourceControlEvent_AfterInsertEventHandler d )
		{
			Monitor.Enter(this) ;
			try
			{
				int size = ( m_aEventSinkHelpers == null ) ? 0 : m_aEventSinkHelpers.Count ;
				for ( int index = 0 ; index < size ; index ++ )
				{
					_DataSourceControlEvent_SinkHelper tmp = (_DataSourceControlEvent_SinkHelper)(m_aEventSinkHelpers[index]);
					if (tmp.m_AfterInsertDelegate != null && tmp.m_AfterInsertDelegate.Equals( d ) )
					{
						// The entry is removed before Unadvise, so the list never keeps a helper
						// whose cookie has already been released.
						m_aEventSinkHelpers.RemoveAt(index) ;
						m_ConnectionPoint.Unadvise( tmp.m_dwCookie ) ;
						if ( size > 1 )
						{
							break ;
						}
						m_ConnectionPoint = null ;
						m_aEventSinkHelpers = null;
						break ;
					}
				}
			}
			finally
			{
				Monitor.Exit(this) ;
			}
		}
		// Event AfterDelete
		public void add_AfterDelete( _DataSourceControlEvent_AfterDeleteEventHandler d )
		{
			Monitor.Enter(this) ;
			try
			{
				if ( m_ConnectionPoint == null )
				{
					Init() ;
				}
				_DataSourceControlEvent_SinkHelper tmp = new _DataSourceControlEvent_SinkHelper();
				int cookie = 0 ;
				m_ConnectionPoint.Advise( tmp , out cookie ) ;
				tmp.m_dwCookie = cookie ;
				tmp.m_AfterDeleteDelegate = d ;
				m_aEventSinkHelpers.Add( tmp ) ;
			}
			finally
			{
				Monitor.Exit(this) ;
			}
		}
		public void remove_AfterDelete( _DataSourceControlEvent_AfterDeleteEventHandler d )
		{
			Monitor.Enter(this) ;
			try
			{
				int size = ( m_aEventSinkHelpers == null ) ? 0 : m_aEventSinkHelpers.Count ;
				for ( int index = 0 ; index < size ; index ++ )
				{
					_DataSourceControlEvent_SinkHelper tmp = (_DataSourceControlEvent_SinkHelper)(m_aEventSinkHelpers[index]);
					if (tmp.m_AfterDeleteDelegate != null && tmp.m_AfterDeleteDelegate.Equals( d ) )
					{
						m_aEventSinkHelpers.RemoveAt(index) ;
						m_ConnectionPoint.Unadvise( tmp.m_dwCookie ) ;
						if ( size > 1 )
						{
							break ;
						}
						m_ConnectionPoint = null ;
						m_aEventSinkHelpers = null;
						break ;
					}
				}
			}
			finally
			{
				Monitor.Exit(this) ;
			}
		}
		// Event RecordsetSaveProgress
		public void add_RecordsetSaveProgress( _DataSourceControlEvent_RecordsetSaveProgressEventHandler d )
		{
			Monitor.Enter(this) ;
			try
			{
				if ( m_ConnectionPoint == null )
				{
					// Reconnecting after a full disconnect repeats FindConnectionPoint on the same
					// container from the constructor.
					Init() ;
				}
				_DataSourceControlEvent_SinkHelper tmp = new _DataSourceControlEvent_SinkHelper();
				int cookie = 0 ;
				m_ConnectionPoint.Advise( tmp , out cookie ) ;
				tmp.m_dwCookie = cookie ;
				tmp.m_RecordsetSaveProgressDelegate = d ;
				m_aEventSinkHelpers.Add( tmp ) ;
			}
			finally
			{
				Monitor.Exit(this) ;
			}
		}
		public void remove_RecordsetSaveProgress( _DataSourceControlEvent_RecordsetSaveProgressEventHandler d )
		{
			Monitor.Enter(this) ;
			try
			{
				int size = ( m_aEventSinkHelpers == null ) ? 0 : m_aEventSinkHelpers.Count ;
				for ( int index = 0 ; index < size ; index ++ )
				{
					_DataSourceControlEvent_SinkHelper tmp = (_DataSourceControlEvent_SinkHelper)(m_aEventSinkHelpers[index]);
					if (tmp.m_RecordsetSaveProgressDelegate != null && tmp.m_RecordsetSaveProgressDelegate.Equals( d ) )
					{
						m_aEventSinkHelpers.RemoveAt(index) ;
						m_ConnectionPoint.Unadvise( tmp.m_dwCookie ) ;
						// size > 1 is the only test of whether other subscriptions remain. It
						// counts helpers for every event, not just this one.
						if ( size > 1 )
						{
							break ;
						}
						m_ConnectionPoint = null ;
						m_aEventSinkHelpers = null;
						break ;
					}
				}
			}
			finally
			{
				Monitor.Exit(this) ;
			}
		}
		// Event BeforeInitialBind
		public void add_BeforeInitialBind( _DataSourceControlEvent_BeforeInitialBindEventHandler d )
		{
			Monitor.Enter(this) ;
			try
			{
				if ( m_ConnectionPoint == null )
				{
					// This accessor shares its connection point and lock with every other event on
					// the provider.
					Init() ;
				}
				_DataSourceControlEvent_SinkHelper tmp = new _DataSourceControlEvent_SinkHelper();
				int cookie = 0 ;
				m_ConnectionPoint.Advise( tmp , out cookie ) ;
				tmp.m_dwCookie = cookie ;
				tmp.m_BeforeInitialBindDelegate = d ;
				m_aEventSinkHelpers.Add( tmp ) ;
			}
			finally
			{
				Monitor.Exit(this) ;
			}
		}
		public void remove_BeforeInitialBind( _DataSourceControlEvent_BeforeInitialBindEventHandler d )
		{
			Monitor.Enter(this) ;
			try
			{
				int size = ( m_aEventSinkHelpers == null ) ? 0 : m_aEventSinkHelpers.Count ;
				for ( int index = 0 ; index < size ; index ++ )
				{
					_DataSourceControlEvent_SinkHelper tmp = (_DataSourceControlEvent_SinkHelper)(m_aEventSinkHelpers[index]);
					if (tmp.m_BeforeInitialBindDelegate != null && tmp.m_BeforeInitialBindDelegate.Equals( d ) )
					{
						m_aEventSinkHelpers.RemoveAt(index) ;
						m_ConnectionPoint.Unadvise( tmp.m_dwCookie ) ;
						if ( size > 1 )
						{
							break ;
						}
						// Clearing the list here means the next Init's new list starts empty.
						m_ConnectionPoint = null ;
						m_aEventSinkHelpers = null;
						break ;
					}
				}
			}
			finally
			{
				Monitor.Exit(this) ;
			}
		}
		// Event DataPageComplete
		public void add_DataPageComplete( _DataSourceControlEvent_DataPageCompleteEventHandler d )
		{
			Monitor.Enter(this) ;
			try
			{
				if ( m_ConnectionPoint == null )
				{
					Init() ;
				}
				_DataSourceControlEvent_SinkHelper tmp = new _DataSourceControlEvent_SinkHelper();
				int cookie = 0 ;
				m_ConnectionPoint.Advise( tmp , out cookie ) ;
				tmp.m_dwCookie = cookie ;
				tmp.m_DataPageCompleteDelegate = d ;
				// The helper stays in the list, and its cookie stays advised, until a matching
				// remove_DataPageComplete call.
				m_aEventSinkHelpers.Add( tmp ) ;
			}
			finally
			{
				Monitor.Exit(this) ;
			}
		}
		public void remove_DataPageComplete( _DataSourceControlEvent_DataPageCompleteEventHandler d )
		{
			Monitor.Enter(this) ;
			try
			{
				int size = ( m_aEventSinkHelpers == null ) ? 0 : m_aEventSinkHelpers.Count ;
				for ( int index = 0 ; index < size ; index ++ )
				{
					_DataSourceControlEvent_SinkHelper tmp = (_DataSourceControlEvent_SinkHelper)(m_aEventSinkHelpers[index]);
					if (tmp.m_DataPageCompleteDelegate != null && tmp.m_DataPageCompleteDelegate.Equals( d ) )
					{
						m_aEventSinkHelpers.RemoveAt(index) ;
						m_ConnectionPoint.Unadvise( tmp.m_dwCookie ) ;
						if ( size > 1 )
						{
							break ;
						}
						m_ConnectionPoint = null ;
						m_aEventSinkHelpers = null;
						break ;
					}
				}
			}
			finally
			{
				Monitor.Exit(this) ;
			}
		}
		// Event DataError
		public void add_DataError( _DataSourceControlEvent_DataErrorEventHandler d )
		{
			Monitor.Enter(this) ;
			try
			{
				if ( m_ConnectionPoint == null )
				{
					Init() ;
				}
				_DataSourceControlEvent_SinkHelper tmp = new _DataSourceControlEvent_SinkHelper();
				int cookie = 0 ;
				m_ConnectionPoint.Advise( tmp , out cookie ) ;
				tmp.m_dwCookie = cookie ;
				tmp.m_DataErrorDelegate = d ;
				m_aEventSinkHelpers.Add( tmp ) ;
			}
			finally
			{
				Monitor.Exit(this) ;
			}
		}
		public void remove_DataError( _DataSourceControlEvent_DataErrorEventHandler d )
		{
			Monitor.Enter(this) ;
			try
			{
				int size = ( m_aEventSinkHelpers == null ) ? 0 : m_aEventSinkHelpers.Count ;
				for ( int index = 0 ; index < size ; index ++ )
				{
					_DataSourceControlEvent_SinkHelper tmp = (_DataSourceControlEvent_SinkHelper)(m_aEventSinkHelpers[index]);
					// Helpers with a null DataError field belong to other events and are passed
					// over, not compared.
					if (tmp.m_DataErrorDelegate != null && tmp.m_DataErrorDelegate.Equals( d ) )
					{
						m_aEventSinkHelpers.RemoveAt(index) ;
						m_ConnectionPoint.Unadvise( tmp.m_dwCookie ) ;
						if ( size > 1 )
						{
							break ;
						}
						m_ConnectionPoint = null ;
						m_aEventSinkHelpers = null;
						break ;
					}
				}
			}
			finally
			{
				Monitor.Exit(this) ;
			}
		}
		// Event BeforeLastPage
		public void add_BeforeLastPage( _DataSourceControlEvent_BeforeLastPageEventHandler d )
		{
			Monitor.Enter(this) ;
			try
			{
				if ( m_ConnectionPoint == null )
				{
					Init() ;
				}
				_DataSourceControlEvent_SinkHelper tmp = new _DataSourceControlEvent_SinkHelper();
				int cookie = 0 ;
				// The cookie is written to the helper before it joins the list, so every listed
				// helper has the cookie its remove needs.
				m_ConnectionPoint.Advise( tmp , out cookie ) ;
				tmp.m_dwCookie = cookie ;
				tmp.m_BeforeLastPageDelegate = d ;
				m_aEventSinkHelpers.Add( tmp ) ;
			}
			finally
			{
				Monitor.Exit(this) ;
			}
		}
		public void remove_BeforeLastPage( _DataSourceControlEvent_BeforeLastPageEventHandler d )
		{
			Monitor.Enter(this) ;
			try
			{
				int size = ( m_aEventSinkHelpers == null ) ? 0 : m_aEventSinkHelpers.Count ;
				for ( int index = 0 ; index < size ; index ++ )
				{
					_DataSourceControlEvent_SinkHelper tmp = (_DataSourceControlEvent_SinkHelper)(m_aEventSinkHelpers[index]);
					// A handler that matches nothing falls out of the loop; no exception is
					// thrown.
					if (tmp.m_BeforeLastPageDelegate != null && tmp.m_BeforeLastPageDelegate.Equals( d ) )
					{
						m_aEventSinkHelpers.RemoveAt(index) ;
						m_ConnectionPoint.Unadvise( tmp.m_dwCookie ) ;
						if ( size > 1 )
						{
							break ;
						}
						m_ConnectionPoint = null ;
						m_aEventSinkHelpers = null;
						break ;
					}
				}
			}
			finally
			{
				Monitor.Exit(this) ;
			}
		}
		// Event BeforeNextPage
		public void add_BeforeNextPage( _DataSourceControlEvent_BeforeNextPageEventHandler d )
		{
			Monitor.Enter(this) ;
			try
			{
				if ( m_ConnectionPoint == null )
				{
					Init() ;
				}
				_DataSourceControlEvent_SinkHelper tmp = new _DataSourceControlEvent_SinkHelper();
				int cookie = 0 ;
				m_ConnectionPoint.Advise( tmp , out cookie ) ;
				tmp.m_dwCookie = cookie ;
				tmp.m_BeforeNextPageDelegate = d ;
				m_aEventSinkHelpers.Add( tmp ) ;
			}
			finally
			{
				Monitor.Exit(this) ;
			}
		}
		public void remove_BeforeNextPage( _DataSourceControlEvent_BeforeNextPageEventHandler d )
		{
			Monitor.Enter(this) ;
			try
			{
				int size = ( m_aEventSinkHelpers == null ) ? 0 : m_aEventSinkHelpers.Count ;
				for ( int index = 0 ; index < size ; index ++ )
				{
					_DataSourceControlEvent_SinkHelper tmp = (_DataSourceControlEvent_SinkHelper)(m_aEventSinkHelpers[index]);
					if (tmp.m_BeforeNextPageDelegate != null && tmp.m_BeforeNextPageDelegate.Equals( d ) )
					{
						m_aEventSinkHelpers.RemoveAt(index) ;
						// The finally block releases the lock even when Unadvise throws.
						m_ConnectionPoint.Unadvise( tmp.m_dwCookie ) ;
						if ( size > 1 )
						{
							break ;
						}
						m_ConnectionPoint = null ;
						m_aEventSinkHelpers = null;
						break ;
					}
				}
			}
			finally
			{
				Monitor.Exit(this) ;
			}
		}
		// Event BeforePreviousPage
		public void add_BeforePreviousPage( _DataSourceControlEvent_BeforePreviousPageEventHandler d )
		{
			Monitor.Enter(this) ;
			try
			{
				if ( m_ConnectionPoint == null )
				{
					Init() ;
				}
				_DataSourceControlEvent_SinkHelper tmp = new _DataSourceControlEvent_SinkHelper();
				int cookie = 0 ;
				m_ConnectionPoint.Advise( tmp , out cookie ) ;
				tmp.m_dwCookie = cookie ;
				// Assigning the handler to this one field is what ties the helper to
				// BeforePreviousPage for later removal.
				tmp.m_BeforePreviousPageDelegate = d ;
				m_aEventSinkHelpers.Add( tmp ) ;
			}
			finally
			{
				Monitor.Exit(this) ;
			}
		}
		public void remove_BeforePreviousPage( _DataSourceControlEvent_BeforePreviousPageEventHandler d )
		{
			Monitor.Enter(this) ;
			try
			{
				int size = ( m_aEventSinkHelpers == null ) ? 0 : m_aEventSinkHelpers.Count ;
				for ( int index = 0 ; index < size ; index ++ )
				{
					_DataSourceControlEvent_SinkHelper tmp = (_DataSourceControlEvent_SinkHelper)(m_aEventSinkHelpers[index]);
					if (tmp.m_BeforePreviousPageDelegate != null && tmp.m_BeforePreviousPageDelegate.Equals( d ) )
					{
						m_aEventSinkHelpers.RemoveAt(index) ;
						m_ConnectionPoint.Unadvise( tmp.m_dwCookie ) ;
						if ( size > 1 )
						{
							break ;
						}
						// Only the removal of the very last listed helper, of any event, resets
						// the connection.
						m_ConnectionPoint = null ;
						m_aEventSinkHelpers = null;
						break ;
					}
				}
			}
			finally
			{
				Monitor.Exit(this) ;
			}
		}
		// Event BeforeFirstPage
		public void add_BeforeFirstPage( _DataSourceControlEvent_BeforeFirstPageEventHandler d )
		{
			Monitor.Enter(this) ;
			try
			{
				if ( m_ConnectionPoint == null )
				{
					Init() ;
				}
				_DataSourceControlEvent_SinkHelper tmp = new _DataSourceControlEvent_SinkHelper();
				int cookie = 0 ;
				// The lock is held, so the cookie and delegate are both set before any other
				// accessor can scan this helper.
				m_ConnectionPoint.Advise( tmp , out cookie ) ;
				tmp.m_dwCookie = cookie ;
				tmp.m_BeforeFirstPageDelegate = d ;
				m_aEventSinkHelpers.Add( tmp ) ;
			}
			finally
			{
				Monitor.Exit(this) ;
			}
		}
		public void remove_BeforeFirstPage( _DataSourceControlEvent_BeforeFirstPageEventHandler d )
		{
			Monitor.Enter(this) ;
			try
			{
				int size = ( m_aEventSinkHelpers == null ) ? 0 : m_aEventSinkHelpers.Count ;
				for ( int index = 0 ; index < size ; index ++ )
				{
					_DataSourceControlEvent_SinkHelper tmp = (_DataSourceControlEvent_SinkHelper)(m_aEventSinkHelpers[index]);
					if (tmp.m_BeforeFirstPageDelegate != null && tmp.m_BeforeFirstPageDelegate.Equals( d ) )
					{
						m_aEventSinkHelpers.RemoveAt(index) ;
						m_ConnectionPoint.Unadvise( tmp.m_dwCookie ) ;
						if ( size > 1 )
						{
							break ;
						}
						m_ConnectionPoint = null ;
						m_aEventSinkHelpers = null;
						// Breaking here avoids reading the list again after it has been set to
						// null.
						break ;
					}
				}
			}
			finally
			{
				Monitor.Exit(this) ;
			}
		}
		// Event BeforeCollapse
		public void add_BeforeCollapse( _DataSourceControlEvent_BeforeCollapseEventHandler d )
		{
			Monitor.Enter(this) ;
			try
			{
				if ( m_ConnectionPoint == null )
				{
					Init() ;
				}
				_DataSourceControlEvent_SinkHelper tmp = new _DataSourceControlEvent_SinkHelper();
				int cookie = 0 ;
				m_ConnectionPoint.Advise( tmp , out cookie ) ;
				tmp.m_dwCookie = cookie ;
				// Each subscription keeps its own helper, so two BeforeCollapse handlers are two
				// separate connections.
				tmp.m_BeforeCollapseDelegate = d ;
				m_aEventSinkHelpers.Add( tmp ) ;
			}
			finally
			{
				Monitor.Exit(this) ;
			}
		}
		public void remove_BeforeCollapse( _DataSourceControlEvent_BeforeCollapseEventHandler d )
		{
			Monitor.Enter(this) ;
			try
			{
				int size = ( m_aEventSinkHelpers == null ) ? 0 : m_aEventSinkHelpers.Count ;
				for ( int index = 0 ; index < size ; index ++ )
				{
					_DataSourceControlEvent_SinkHelper tmp = (_DataSourceControlEvent_SinkHelper)(m_aEventSinkHelpers[index]);
					if (tmp.m_BeforeCollapseDelegate != null && tmp.m_BeforeCollapseDelegate.Equals( d ) )
					{
						m_aEventSinkHelpers.RemoveAt(index) ;
						m_ConnectionPoint.Unadvise( tmp.m_dwCookie ) ;
						// Example: size 2 with one BeforeCollapse and one Current helper. Removing
						// the BeforeCollapse one keeps the connection for Current.
						if ( size > 1 )
						{
							break ;
						}
						m_ConnectionPoint = null ;
						m_aEventSinkHelpers = null;
						break ;
					}
				}
			}
			finally
			{
				Monitor.Exit(this) ;
			}
		}
		// Event BeforeExpand
		public void add_BeforeExpand( _DataSourceControlEvent_BeforeExpandEventHandler d )
		{
			Monitor.Enter(this) ;
			try
			{
				if ( m_ConnectionPoint == null )
				{
					Init() ;
				}
				_DataSourceControlEvent_SinkHelper tmp = new _DataSourceControlEvent_SinkHelper();
				int cookie = 0 ;
				m_ConnectionPoint.Advise( tmp , out cookie ) ;
				tmp.m_dwCookie = cookie ;
				tmp.m_BeforeExpandDelegate = d ;
				// Add goes to the list created by Init or kept from earlier adds; this accessor
				// never allocates a list itself.
				m_aEventSinkHelpers.Add( tmp ) ;
			}
			finally
			{
				Monitor.Exit(this) ;
			}
		}
		public void remove_BeforeExpand( _DataSourceControlEvent_BeforeExpandEventHandler d )
		{
			Monitor.Enter(this) ;
			try
			{
				int size = ( m_aEventSinkHelpers == null ) ? 0 : m_aEventSinkHelpers.Count ;
				for ( int index = 0 ; index < size ; index ++ )
				{
					_DataSourceControlEvent_SinkHelper tmp = (_DataSourceControlEvent_SinkHelper)(m_aEventSinkHelpers[index]);
					if (tmp.m_BeforeExpandDelegate != null && tmp.m_BeforeExpandDelegate.Equals( d ) )
					{
						m_aEventSinkHelpers.RemoveAt(index) ;
						m_ConnectionPoint.Unadvise( tmp.m_dwCookie ) ;
						// As in every remove_ accessor, size counts helpers for all events, not
						// just BeforeExpand.
						if ( size > 1 )
						{
							break ;
						}
						m_ConnectionPoint = null ;
						m_aEventSinkHelpers = null;
						break ;
					}
				}
			}
			finally
			{
				Monitor.Exit(this) ;
			}
		}
		// Event Current
		public void add_Current( _DataSourceControlEvent_CurrentEventHandler d )
		{
			Monitor.Enter(this) ;
			try
			{
				if ( m_ConnectionPoint == null )
				{
					Init() ;
				}
				_DataSourceControlEvent_SinkHelper tmp = new _DataSourceControlEvent_SinkHelper();
				int cookie = 0 ;
				m_ConnectionPoint.Advise( tmp , out cookie ) ;
				tmp.m_dwCookie = cookie ;
				// Like all add_ accessors, this one returns nothing, so the cookie is reachable
				// only through the stored helper.
				tmp.m_CurrentDelegate = d ;
				m_aEventSinkHelpers.Add( tmp ) ;
			}
			finally
			{
				Monitor.Exit(this) ;
			}
		}
		public void remove_Current( _DataSourceControlEvent_CurrentEventHandler d )
		{
			Monitor.Enter(this) ;
			try
			{
				int size = ( m_aEventSinkHelpers == null ) ? 0 : m_aEventSinkHelpers.Count ;
				for ( int index = 0 ; index < size ; index ++ )
				{
					_DataSourceControlEvent_SinkHelper tmp = (_DataSourceControlEvent_SinkHelper)(m_aEventSinkHelpers[index]);
					// Stops at the first helper whose Current field equals d, so a handler added
					// twice needs two remove calls.
					if (tmp.m_CurrentDelegate != null && tmp.m_CurrentDelegate.Equals( d ) )
					{
						m_aEventSinkHelpers.RemoveAt(index) ;
						m_ConnectionPoint.Unadvise( tmp.m_dwCookie ) ;
						if ( size > 1 )
						{
							break ;
						}
						m_ConnectionPoint = null ;
						m_aEventSinkHelpers = null;
						break ;
					}
				}
			}
			finally
			{
				Monitor.Exit(this) ;
			}
		}
		#endregion
/// <summary>
/// Stores the container and does not connect; the connection point is looked up only when the first
/// handler is added.
/// </summary>
public _DataSourceControlEvent_EventProvider(Object aContainer)
{
// The cast throws InvalidCastException if aContainer does not implement the connection point
// container interface. A null container passes the cast and fails only at the first add's Init.
m_ConnectionPointContainer = (UCOMIConnectionPointContainer)aContainer ;
}

/// <summary>
/// Runs the finalizer logic right away and then stops the garbage collector from running it a
/// second time.
/// </summary>
public void Dispose()
{
// Looks up a non-public instance method named Finalize on the runtime type, inherited ones
// included, and invokes it with no arguments.
GetType().GetMethod("Finalize", BindingFlags.NonPublic | BindingFlags.Instance).Invoke(this, null);
// Removes the object from the finalization queue, since its Finalize method has already run
// through the call above.
System.GC.SuppressFinalize(this);
}
	}
}
