// Stand-in for the engine's spsspvt type library, which no registry serves: the interfaces and
// enums that beldeTo names, with members only on the event interface that its sink helper
// implements and the engine calls (its IID is the one the event provider connects to).
namespace spsspvt
{
	using System.Runtime.InteropServices;

	public interface ISpssPivotTable { }
	public interface IPivotData { }
	public interface ISpssDataCells { }
	public interface ISpssLabels { }
	public interface ISpssLayerLabels { }
	public interface ISpssPivotMgr { }
	public interface ISpssFootnotes { }
	public enum SpssGraphTypeInfo { }
	public enum SpssFootnoteMarkerTypes { }
	public enum SpssHAlignTypes { }
	public enum SpssVAlignTypes { }
	public enum SpssTextStyleTypes { }

	[Guid("575916E2-D068-11CF-99CE-0020AFF9DED2"), InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
	public interface _DSpsspvtEvents
	{
		void RequestGraph([MarshalAs(UnmanagedType.Interface)] IPivotData pPivotData);
	}
}
