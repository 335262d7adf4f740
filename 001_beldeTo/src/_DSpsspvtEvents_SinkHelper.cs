/*
 * Forwards each RequestGraph call from the COM source, with its pivot data argument, to the
 * delegate the event provider stored. With no delegate set, the call is ignored.
 */
namespace beldeTo
{
	using System.Runtime.InteropServices;

	[TypeLibType(TypeLibTypeFlags.FHidden)]
	[ClassInterface(ClassInterfaceType.None)]
	sealed public class _DSpsspvtEvents_SinkHelper : spsspvt._DSpsspvtEvents
	{
		public int m_dwCookie;
		public _DSpsspvtEvents_RequestGraphEventHandler m_RequestGraphDelegate;

		public void RequestGraph(spsspvt.IPivotData a)
		{
			if (m_RequestGraphDelegate != null)
			{
				m_RequestGraphDelegate(a);
				return;
			}
		}

		internal _DSpsspvtEvents_SinkHelper()
		{
			m_dwCookie = 0;
			m_RequestGraphDelegate = null;
		}
	}
}
