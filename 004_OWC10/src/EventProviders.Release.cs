/*
 * Gives five event providers a finalizer that disconnects them from the COM control they listen
 * to. Each finalizer calls ReleaseConnectionPoint, which, under a lock on the provider, unadvises
 * every sink helper in the provider's list by the cookie it was advised with, then clears both the
 * connection point and the list. The null check on the connection point makes a repeated call do
 * nothing, including after the last handler was already removed.
 */
namespace OWC10
{
    /// <summary>
    /// The finalization part of the event providers: Dispose, or the finalizer when Dispose was
    /// never called, unadvises every sink still connected and drops the connection point.
    /// </summary>
    internal sealed partial class IChartEvents_EventProvider
    {
        /// <summary>
        /// Called by the garbage collector; it is the path by which sinks still advised at
        /// collection time are unadvised.
        /// </summary>
        ~IChartEvents_EventProvider()
        {
            ReleaseConnectionPoint();
        }

        private void ReleaseConnectionPoint()
        {
            lock (this)
            {
                // A null connection point means nothing was advised or everything was already
                // released. The list is cleared together with it, so the loop below never runs
                // over a null list.
                if (m_ConnectionPoint == null)
                    return;
                // Each cookie is the one Advise returned for that helper, which is what Unadvise
                // needs to find the connection.
                foreach (IChartEvents_SinkHelper sink in m_aEventSinkHelpers)
                    m_ConnectionPoint.Unadvise(sink.m_dwCookie);
                m_ConnectionPoint = null;
                m_aEventSinkHelpers = null;
            }
        }
    }

    internal sealed partial class IPivotControlEvents_EventProvider
    {
        /// <summary>
        /// Same release steps as the chart provider above, over pivot sink helpers.
        /// </summary>
        ~IPivotControlEvents_EventProvider()
        {
            ReleaseConnectionPoint();
        }

        private void ReleaseConnectionPoint()
        {
            lock (this)
            {
                if (m_ConnectionPoint == null)
                    return;
                foreach (IPivotControlEvents_SinkHelper sink in m_aEventSinkHelpers)
                    m_ConnectionPoint.Unadvise(sink.m_dwCookie);
                m_ConnectionPoint = null;
                m_aEventSinkHelpers = null;
            }
        }
    }

    internal sealed partial class ISpreadsheetEventSink_EventProvider
    {
        ~ISpreadsheetEventSink_EventProvider()
        {
            ReleaseConnectionPoint();
        }

        private void ReleaseConnectionPoint()
        {
            lock (this)
            {
                if (m_ConnectionPoint == null)
                    return;
                foreach (ISpreadsheetEventSink_SinkHelper sink in m_aEventSinkHelpers)
                    m_ConnectionPoint.Unadvise(sink.m_dwCookie);
                m_ConnectionPoint = null;
                m_aEventSinkHelpers = null;
            }
        }
    }

    internal sealed partial class _DataSourceControlEvent_EventProvider
    {
        ~_DataSourceControlEvent_EventProvider()
        {
            ReleaseConnectionPoint();
        }

        private void ReleaseConnectionPoint()
        {
            lock (this)
            {
                if (m_ConnectionPoint == null)
                    return;
                foreach (_DataSourceControlEvent_SinkHelper sink in m_aEventSinkHelpers)
                    m_ConnectionPoint.Unadvise(sink.m_dwCookie);
                m_ConnectionPoint = null;
                m_aEventSinkHelpers = null;
            }
        }
    }

    internal sealed partial class _NavigationEvent_EventProvider
    {
        ~_NavigationEvent_EventProvider()
        {
            ReleaseConnectionPoint();
        }

        private void ReleaseConnectionPoint()
        {
            lock (this)
            {
                if (m_ConnectionPoint == null)
                    return;
                foreach (_NavigationEvent_SinkHelper sink in m_aEventSinkHelpers)
                    m_ConnectionPoint.Unadvise(sink.m_dwCookie);
                m_ConnectionPoint = null;
                m_aEventSinkHelpers = null;
            }
        }
    }
}
