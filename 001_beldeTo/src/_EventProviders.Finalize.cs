/*
 * Shuts down the two event providers: under a lock on the provider, each advised sink's cookie is
 * unadvised, the connection point is released, and all three fields are cleared.
 */
namespace beldeTo
{
	using System.Runtime.InteropServices;

	// Dispose calls Finalize(): it unadvises every sink helper still advised and releases the
	// connection point; it is no destructor.
	#pragma warning disable 0465

	sealed partial class _DSPSSGCtlEvents_EventProvider
	{
		public void Finalize()
		{
			lock (this)
			{
				if (m_ConnectionPoint != null)
				{
					foreach (_DSPSSGCtlEvents_SinkHelper eventSinkHelper in m_aEventSinkHelpers)
					{
						// Unadvise runs before ReleaseComObject because it needs the connection
						// point still alive.
						m_ConnectionPoint.Unadvise(eventSinkHelper.m_dwCookie);
					}
					Marshal.ReleaseComObject(m_ConnectionPoint);
				}
				// Fields are cleared even when no connection point existed, so a second call finds
				// null and does nothing.
				m_ConnectionPoint = null;
				m_aEventSinkHelpers = null;
				m_ConnectionPointContainer = null;
			}
		}
	}

	sealed partial class _DSpsspvtEvents_EventProvider
	{
		public void Finalize()
		{
			lock (this)
			{
				if (m_ConnectionPoint != null)
				{
					foreach (_DSpsspvtEvents_SinkHelper eventSinkHelper in m_aEventSinkHelpers)
					{
						m_ConnectionPoint.Unadvise(eventSinkHelper.m_dwCookie);
					}
					Marshal.ReleaseComObject(m_ConnectionPoint);
				}
				m_ConnectionPoint = null;
				m_aEventSinkHelpers = null;
				m_ConnectionPointContainer = null;
			}
		}
	}
}
