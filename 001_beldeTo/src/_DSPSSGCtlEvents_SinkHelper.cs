/*
 * Receives COM event calls for one subscription and forwards each to the matching delegate field.
 * The event provider fills that field after Advise, along with the cookie it later passes to
 * Unadvise. The provider sets only one delegate per sink, so the other two methods do nothing when
 * called.
 */
namespace beldeTo
{
	using System.Runtime.InteropServices;

	[TypeLibType(TypeLibTypeFlags.FHidden)]
	[ClassInterface(ClassInterfaceType.None)]
	sealed public class _DSPSSGCtlEvents_SinkHelper : SPSSGCTLLib._DSPSSGCtlEvents
	{
		public int m_dwCookie;
		public _DSPSSGCtlEvents_InitializationDoneEventHandler m_InitializationDoneDelegate;
		public _DSPSSGCtlEvents_DataHasDetachedEventHandler m_DataHasDetachedDelegate;
		public _DSPSSGCtlEvents_NewSizeEventHandler m_NewSizeDelegate;

		public void InitializationDone(bool a)
		{
			if (m_InitializationDoneDelegate != null)
			{
				m_InitializationDoneDelegate(a);
				return;
			}
		}
		public void DataHasDetached()
		{
			if (m_DataHasDetachedDelegate != null)
			{
				m_DataHasDetachedDelegate();
				return;
			}
		}
		public void NewSize(int a, int b)
		{
			if (m_NewSizeDelegate != null)
			{
				m_NewSizeDelegate(a, b);
				return;
			}
		}

		internal _DSPSSGCtlEvents_SinkHelper()
		{
			m_dwCookie = 0;
			m_InitializationDoneDelegate = null;
			m_DataHasDetachedDelegate = null;
			m_NewSizeDelegate = null;
		}
	}
}
