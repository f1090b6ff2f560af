/*
 * Receives data source control events through the _DataSourceControlEvent interface and relays
 * each one to a matching public delegate field. Each of the twenty-two interface methods checks
 * its own field and, when a handler is set, invokes it with the DSCEventInfo argument it was
 * given. When no handler is set, the call returns without doing anything, so an event that arrives
 * while its field is null is dropped. Handlers are attached by assigning the fields directly, and
 * the constructor starts every field as null and the cookie as zero.
 */
using System.Runtime.InteropServices;
namespace OWC10
{
	/// <summary>
	/// ClassInterfaceType.None stops COM from generating a class interface, so COM callers reach
	/// this object only through the interfaces it implements, here _DataSourceControlEvent.
	/// </summary>
	[ClassInterface(ClassInterfaceType.None)]
	internal sealed class _DataSourceControlEvent_SinkHelper : _DataSourceControlEvent
		{
		
		/// <summary>
		/// There is one delegate field per event, and each is public so code holding the sink can
		/// assign or combine handlers directly. A null field means that event has no listener.
		/// </summary>
		public _DataSourceControlEvent_FocusEventHandler m_FocusDelegate;
		public _DataSourceControlEvent_UndoEventHandler m_UndoDelegate;
		public _DataSourceControlEvent_RecordExitEventHandler m_RecordExitDelegate;
		public _DataSourceControlEvent_DirtyEventHandler m_DirtyDelegate;
		public _DataSourceControlEvent_BeforeUpdateEventHandler m_BeforeUpdateDelegate;
		public _DataSourceControlEvent_BeforeOverwriteEventHandler m_BeforeOverwriteDelegate;
		public _DataSourceControlEvent_BeforeInsertEventHandler m_BeforeInsertDelegate;
		public _DataSourceControlEvent_BeforeDeleteEventHandler m_BeforeDeleteDelegate;
		public _DataSourceControlEvent_AfterUpdateEventHandler m_AfterUpdateDelegate;
		public _DataSourceControlEvent_AfterInsertEventHandler m_AfterInsertDelegate;
		public _DataSourceControlEvent_AfterDeleteEventHandler m_AfterDeleteDelegate;
		public _DataSourceControlEvent_RecordsetSaveProgressEventHandler m_RecordsetSaveProgressDelegate;
		public _DataSourceControlEvent_BeforeInitialBindEventHandler m_BeforeInitialBindDelegate;
		public _DataSourceControlEvent_DataPageCompleteEventHandler m_DataPageCompleteDelegate;
		public _DataSourceControlEvent_DataErrorEventHandler m_DataErrorDelegate;
		public _DataSourceControlEvent_BeforeLastPageEventHandler m_BeforeLastPageDelegate;
		public _DataSourceControlEvent_BeforeNextPageEventHandler m_BeforeNextPageDelegate;
		public _DataSourceControlEvent_BeforePreviousPageEventHandler m_BeforePreviousPageDelegate;
		public _DataSourceControlEvent_BeforeFirstPageEventHandler m_BeforeFirstPageDelegate;
		public _DataSourceControlEvent_BeforeCollapseEventHandler m_BeforeCollapseDelegate;
		public _DataSourceControlEvent_BeforeExpandEventHandler m_BeforeExpandDelegate;
		public _DataSourceControlEvent_CurrentEventHandler m_CurrentDelegate;
		/// <summary>
		/// This integer is stored alongside the delegates. The constructor sets it to zero, and no
		/// method shown here reads or changes it.
		/// </summary>
		public int m_dwCookie;

		
		/// <summary>
		/// Every event method follows this pattern: a null check, then Invoke. Invoke calls each
		/// handler combined into the delegate in order and passes the same DSCEventInfo object to
		/// all of them. An exception thrown by a handler propagates out of this method, and any
		/// handlers after it are skipped.
		/// </summary>
		public void Focus(DSCEventInfo a)
		{
			if (m_FocusDelegate != null)
			{
				m_FocusDelegate.Invoke(a);
			}
		}

		/// <summary>
		/// This forwards the same way as Focus. With no handler assigned, an Undo notification is
		/// dropped without effect.
		/// </summary>
		public void Undo(DSCEventInfo a)
		{
			if (m_UndoDelegate != null)
			{
				m_UndoDelegate.Invoke(a);
			}
		}

		public void RecordExit(DSCEventInfo a)
		{
			if (m_RecordExitDelegate != null)
			{
				m_RecordExitDelegate.Invoke(a);
			}
		}

		public void Dirty(DSCEventInfo a)
		{
			if (m_DirtyDelegate != null)
			{
				m_DirtyDelegate.Invoke(a);
			}
		}

		/// <summary>
		/// This relays the event to the BeforeUpdate handler under the same rules. Any
		/// before-or-after ordering comes from whoever calls these methods, not from this sink.
		/// </summary>
		public void BeforeUpdate(DSCEventInfo a)
		{
			if (m_BeforeUpdateDelegate != null)
			{
				m_BeforeUpdateDelegate.Invoke(a);
			}
		}

		public void BeforeOverwrite(DSCEventInfo a)
		{
			if (m_BeforeOverwriteDelegate != null)
			{
				m_BeforeOverwriteDelegate.Invoke(a);
			}
		}

		public void BeforeInsert(DSCEventInfo a)
		{
			if (m_BeforeInsertDelegate != null)
			{
				m_BeforeInsertDelegate.Invoke(a);
			}
		}

		public void BeforeDelete(DSCEventInfo a)
		{
			if (m_BeforeDeleteDelegate != null)
			{
				m_BeforeDeleteDelegate.Invoke(a);
			}
		}

		public void AfterUpdate(DSCEventInfo a)
		{
			if (m_AfterUpdateDelegate != null)
			{
				m_AfterUpdateDelegate.Invoke(a);
			}
		}

		public void AfterInsert(DSCEventInfo a)
		{
			if (m_AfterInsertDelegate != null)
			{
				m_AfterInsertDelegate.Invoke(a);
			}
		}

		public void AfterDelete(DSCEventInfo a)
		{
			if (m_AfterDeleteDelegate != null)
			{
				m_AfterDeleteDelegate.Invoke(a);
			}
		}

		public void RecordsetSaveProgress(DSCEventInfo a)
		{
			if (m_RecordsetSaveProgressDelegate != null)
			{
				m_RecordsetSaveProgressDelegate.Invoke(a);
			}
		}

		public void BeforeInitialBind(DSCEventInfo a)
		{
			if (m_BeforeInitialBindDelegate != null)
			{
				m_BeforeInitialBindDelegate.Invoke(a);
			}
		}

		public void DataPageComplete(DSCEventInfo a)
		{
			if (m_DataPageCompleteDelegate != null)
			{
				m_DataPageCompleteDelegate.Invoke(a);
			}
		}

		/// <summary>
		/// DataError is forwarded like the rest. Nothing here inspects the argument, so if no
		/// handler is assigned, the error notification is not reported anywhere by this sink.
		/// </summary>
		public void DataError(DSCEventInfo a)
		{
			if (m_DataErrorDelegate != null)
			{
				m_DataErrorDelegate.Invoke(a);
			}
		}

		public void BeforeLastPage(DSCEventInfo a)
		{
			if (m_BeforeLastPageDelegate != null)
			{
				m_BeforeLastPageDelegate.Invoke(a);
			}
		}

		public void BeforeNextPage(DSCEventInfo a)
		{
			if (m_BeforeNextPageDelegate != null)
			{
				m_BeforeNextPageDelegate.Invoke(a);
			}
		}

		public void BeforePreviousPage(DSCEventInfo a)
		{
			if (m_BeforePreviousPageDelegate != null)
			{
				m_BeforePreviousPageDelegate.Invoke(a);
			}
		}

		public void BeforeFirstPage(DSCEventInfo a)
		{
			if (m_BeforeFirstPageDelegate != null)
			{
				m_BeforeFirstPageDelegate.Invoke(a);
			}
		}

		public void BeforeCollapse(DSCEventInfo a)
		{
			if (m_BeforeCollapseDelegate != null)
			{
				m_BeforeCollapseDelegate.Invoke(a);
			}
		}

		public void BeforeExpand(DSCEventInfo a)
		{
			if (m_BeforeExpandDelegate != null)
			{
				m_BeforeExpandDelegate.Invoke(a);
			}
		}

		/// <summary>
		/// Current is the last relay. Like the others, it is void, so anything a handler returns is
		/// discarded before it reaches the caller.
		/// </summary>
		public void Current(DSCEventInfo a)
		{
			if (m_CurrentDelegate != null)
			{
				m_CurrentDelegate.Invoke(a);
			}
		}
		
		/// <summary>
		/// The constructor is internal, so only code in this assembly creates sinks. A new sink has
		/// no handlers attached and its cookie at zero until the fields are assigned.
		/// </summary>
		internal _DataSourceControlEvent_SinkHelper() : base()
		{
			m_dwCookie = 0;
			m_FocusDelegate = null;
			m_UndoDelegate = null;
			m_RecordExitDelegate = null;
			m_DirtyDelegate = null;
			m_BeforeUpdateDelegate = null;
			m_BeforeOverwriteDelegate = null;
			m_BeforeInsertDelegate = null;
			m_BeforeDeleteDelegate = null;
			m_AfterUpdateDelegate = null;
			m_AfterInsertDelegate = null;
			m_AfterDeleteDelegate = null;
			m_RecordsetSaveProgressDelegate = null;
			m_BeforeInitialBindDelegate = null;
			m_DataPageCompleteDelegate = null;
			m_DataErrorDelegate = null;
			m_BeforeLastPageDelegate = null;
			m_BeforeNextPageDelegate = null;
			m_BeforePreviousPageDelegate = null;
			m_BeforeFirstPageDelegate = null;
			m_BeforeCollapseDelegate = null;
			m_BeforeExpandDelegate = null;
			m_CurrentDelegate = null;
		}
	}
}
