/*
 * Connects the single RequestGraph COM event to .NET delegates. add_RequestGraph lazily finds the
 * connection point in Init, advises a new sink per delegate and records it. remove_RequestGraph
 * unadvises the first sink whose delegate equals the one given. Removing the last sink releases
 * the connection point and nulls the list, so the next add starts again from Init. Both methods
 * run under lock(this).
 */
namespace beldeTo
{
	using System;
	using System.Collections;
	using System.Runtime.InteropServices;
	using System.Runtime.InteropServices.ComTypes;

	sealed partial class _DSpsspvtEvents_EventProvider : _DSpsspvtEvents_Event, IDisposable
	{
		private IConnectionPointContainer m_ConnectionPointContainer;
		private ArrayList m_aEventSinkHelpers;
		private IConnectionPoint m_ConnectionPoint;

		private void Init()
		{
			IConnectionPoint pConnectionPoint = null;
			// This fixed interface id picks the event interface whose connection point the sinks
			// are advised on.
			Guid tmp_guid = new Guid(new byte[] { 0xe2, 0x16, 0x59, 0x57, 0x68, 0xd0, 0xcf, 0x11, 0x99, 0xce, 0x00, 0x20, 0xaf, 0xf9, 0xde, 0xd2 });
			m_ConnectionPointContainer.FindConnectionPoint(ref tmp_guid, out pConnectionPoint);
			m_ConnectionPoint = pConnectionPoint;
			m_aEventSinkHelpers = new ArrayList();
		}
		public void add_RequestGraph(_DSpsspvtEvents_RequestGraphEventHandler eventDelegate)
        {
			lock (this)
			{
				if (m_ConnectionPoint == null)
				{
					Init();
				}
				_DSpsspvtEvents_SinkHelper eventSinkHelper = new _DSpsspvtEvents_SinkHelper();
				int cookie = 0;
				m_ConnectionPoint.Advise(eventSinkHelper, out cookie);
				eventSinkHelper.m_dwCookie = cookie;
				eventSinkHelper.m_RequestGraphDelegate = eventDelegate;
				m_aEventSinkHelpers.Add(eventSinkHelper);
			}
		}
		public void remove_RequestGraph(_DSpsspvtEvents_RequestGraphEventHandler eventDelegate)
		{
			lock (this)
			{
				if (m_aEventSinkHelpers != null)
				{
					// With only one event type here, count <= 1 below means no other RequestGraph
					// subscription remains.
					int count = m_aEventSinkHelpers.Count;
					int index = 0;
					if (0 < count)
					{
						do
						{
							_DSpsspvtEvents_SinkHelper eventSinkHelper = (_DSpsspvtEvents_SinkHelper)m_aEventSinkHelpers[index];
							if ((eventSinkHelper.m_RequestGraphDelegate != null) && eventSinkHelper.m_RequestGraphDelegate.Equals(eventDelegate))
							{
								m_aEventSinkHelpers.RemoveAt(index);
								m_ConnectionPoint.Unadvise(eventSinkHelper.m_dwCookie);
								if (count <= 1)
								{
									Marshal.ReleaseComObject(m_ConnectionPoint);
									m_ConnectionPoint = null;
									m_aEventSinkHelpers = null;
								}
								break;
							}
							index++;
						}
						while (index < count);
					}
				}
			}
		}

		public _DSpsspvtEvents_EventProvider(object connectionPointContainerObject)
		{
			// Stores the container only. The cast fails with InvalidCastException for any object
			// that is not a connection-point container.
			m_ConnectionPointContainer = (IConnectionPointContainer)connectionPointContainerObject;
		}
		public void Dispose()
		{
			Finalize();
			GC.SuppressFinalize(this);
		}
	}
}
