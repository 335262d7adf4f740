/*
 * Bridges three COM events from a connection-point container to .NET delegates. Each add_ method
 * lazily looks up the connection point through Init, creates a fresh sink helper and advises it.
 * It then keeps the sink, with its cookie, in one shared list. Each remove_ method finds the first
 * sink holding an equal delegate, unadvises it by cookie and drops it. When the last sink of any
 * event type goes, the connection point is released and the fields are cleared, so the next add_
 * starts over with Init. All add and remove work runs under lock(this).
 */
namespace beldeTo
{
	using System;
	using System.Collections;
	using System.Runtime.InteropServices;
	using System.Runtime.InteropServices.ComTypes;

	sealed partial class _DSPSSGCtlEvents_EventProvider : _DSPSSGCtlEvents_Event, IDisposable
	{
		/// <summary>
		/// Set once by the constructor, and queried by Init each time the connection point has to
		/// be found again.
		/// </summary>
		private IConnectionPointContainer m_ConnectionPointContainer;
		/// <summary>
		/// One list holds the sinks of all three events. It is null before the first add and after
		/// the last remove, and the remove_ methods then do nothing.
		/// </summary>
		private ArrayList m_aEventSinkHelpers;
		/// <summary>
		/// Null doubles as the "not yet initialized" flag that each add_ method checks before
		/// advising.
		/// </summary>
		private IConnectionPoint m_ConnectionPoint;

		private void Init()
		{
			IConnectionPoint pConnectionPoint = null;
			// This fixed interface id selects which of the container's connection points the sinks
			// are advised on.
			Guid tmp_guid = new Guid(new byte[] { 0x66, 0xc0, 0xbd, 0x45, 0x9c, 0xc3, 0xcf, 0x11, 0xbf, 0x2b, 0x00, 0x20, 0xaf, 0xf9, 0xdf, 0x1b });
			m_ConnectionPointContainer.FindConnectionPoint(ref tmp_guid, out pConnectionPoint);
			m_ConnectionPoint = pConnectionPoint;
			m_aEventSinkHelpers = new ArrayList();
		}
		public void add_InitializationDone(_DSPSSGCtlEvents_InitializationDoneEventHandler eventDelegate)
        {
			lock (this)
			{
				if (m_ConnectionPoint == null)
				{
					Init();
				}
				// A new sink is made per subscription. Adding the same delegate twice makes two
				// sinks and two connections, and each remove_ call takes out only one of them.
				_DSPSSGCtlEvents_SinkHelper eventSinkHelper = new _DSPSSGCtlEvents_SinkHelper();
				int cookie = 0;
				// Advise runs before the delegate is stored. An event arriving in between reaches
				// a sink whose delegate is still null, and the sink ignores it.
				m_ConnectionPoint.Advise(eventSinkHelper, out cookie);
				eventSinkHelper.m_dwCookie = cookie;
				eventSinkHelper.m_InitializationDoneDelegate = eventDelegate;
				m_aEventSinkHelpers.Add(eventSinkHelper);
			}
		}
		public void remove_InitializationDone(_DSPSSGCtlEvents_InitializationDoneEventHandler eventDelegate)
		{
			lock (this)
			{
				if (m_aEventSinkHelpers != null)
				{
					// count is taken before RemoveAt, so count <= 1 below means the removed sink
					// was the only one in the list, whatever event it served. Example: with sinks
					// for NewSize and DataHasDetached, count is 2, and removing one leaves the
					// connection point open.
					int count = m_aEventSinkHelpers.Count;
					int index = 0;
					if (0 < count)
					{
						do
						{
							_DSPSSGCtlEvents_SinkHelper eventSinkHelper = (_DSPSSGCtlEvents_SinkHelper)m_aEventSinkHelpers[index];
							// Delegate.Equals compares target and method, so a new delegate built
							// from the same object and method still matches. Sinks serving other
							// events hold null here and are skipped.
							if ((eventSinkHelper.m_InitializationDoneDelegate != null) && eventSinkHelper.m_InitializationDoneDelegate.Equals(eventDelegate))
							{
								m_aEventSinkHelpers.RemoveAt(index);
								m_ConnectionPoint.Unadvise(eventSinkHelper.m_dwCookie);
								if (count <= 1)
								{
									// Releases the wrapper's reference and nulls both fields, so
									// that a later add_ calls Init again.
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
		/// <summary>
		/// Same scheme as add_InitializationDone, except the delegate goes into the sink's
		/// DataHasDetached slot.
		/// </summary>
		public void add_DataHasDetached(_DSPSSGCtlEvents_DataHasDetachedEventHandler eventDelegate)
        {
			lock (this)
			{
				if (m_ConnectionPoint == null)
				{
					Init();
				}
				_DSPSSGCtlEvents_SinkHelper eventSinkHelper = new _DSPSSGCtlEvents_SinkHelper();
				int cookie = 0;
				m_ConnectionPoint.Advise(eventSinkHelper, out cookie);
				eventSinkHelper.m_dwCookie = cookie;
				eventSinkHelper.m_DataHasDetachedDelegate = eventDelegate;
				m_aEventSinkHelpers.Add(eventSinkHelper);
			}
		}
		public void remove_DataHasDetached(_DSPSSGCtlEvents_DataHasDetachedEventHandler eventDelegate)
		{
			lock (this)
			{
				if (m_aEventSinkHelpers != null)
				{
					int count = m_aEventSinkHelpers.Count;
					int index = 0;
					if (0 < count)
					{
						do
						{
							_DSPSSGCtlEvents_SinkHelper eventSinkHelper = (_DSPSSGCtlEvents_SinkHelper)m_aEventSinkHelpers[index];
							if ((eventSinkHelper.m_DataHasDetachedDelegate != null) && eventSinkHelper.m_DataHasDetachedDelegate.Equals(eventDelegate))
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
		/// <summary>
		/// Same scheme again, filling the sink's NewSize slot.
		/// </summary>
		public void add_NewSize(_DSPSSGCtlEvents_NewSizeEventHandler eventDelegate)
        {
			lock (this)
			{
				if (m_ConnectionPoint == null)
				{
					Init();
				}
				_DSPSSGCtlEvents_SinkHelper eventSinkHelper = new _DSPSSGCtlEvents_SinkHelper();
				int cookie = 0;
				m_ConnectionPoint.Advise(eventSinkHelper, out cookie);
				eventSinkHelper.m_dwCookie = cookie;
				eventSinkHelper.m_NewSizeDelegate = eventDelegate;
				m_aEventSinkHelpers.Add(eventSinkHelper);
			}
		}
		public void remove_NewSize(_DSPSSGCtlEvents_NewSizeEventHandler eventDelegate)
		{
			lock (this)
			{
				if (m_aEventSinkHelpers != null)
				{
					int count = m_aEventSinkHelpers.Count;
					int index = 0;
					if (0 < count)
					{
						do
						{
							_DSPSSGCtlEvents_SinkHelper eventSinkHelper = (_DSPSSGCtlEvents_SinkHelper)m_aEventSinkHelpers[index];
							if ((eventSinkHelper.m_NewSizeDelegate != null) && eventSinkHelper.m_NewSizeDelegate.Equals(eventDelegate))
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

		/// <summary>
		/// The cast throws InvalidCastException if the object is not a connection-point container.
		/// No COM call happens until the first add_.
		/// </summary>
		public _DSPSSGCtlEvents_EventProvider(object connectionPointContainerObject)
		{
			m_ConnectionPointContainer = (IConnectionPointContainer)connectionPointContainerObject;
		}
		/// <summary>
		/// Calling GC.SuppressFinalize after the explicit Finalize call keeps the garbage collector
		/// from running the finalizer a second time.
		/// </summary>
		public void Dispose()
		{
			Finalize();
			GC.SuppressFinalize(this);
		}
	}
}
