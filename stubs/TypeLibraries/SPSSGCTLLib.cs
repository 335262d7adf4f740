// Stand-in for the engine's SPSSGCTLLib (graph control) type library, which no registry serves:
// the interfaces and enums that beldeTo names, with members only on the event interface that
// its sink helper implements and the engine calls (its IID is the one the event provider
// connects to).
namespace SPSSGCTLLib
{
	using System.Runtime.InteropServices;

	public interface ISPSSGraphCtrl { }
	public interface ISpssIGraphText { }
	public interface ISpssIGraphDataRegion { }
	public interface ISpssIGraphPanels { }
	public interface ISpssIGraphAxis { }
	public interface ISpssIGraphLegend { }
	public interface ISpssIGraphElement { }
	public interface ISpssIGraphElements { }
	public interface ISpssIGraphVariablesMgr { }
	public interface ISpssIGraphWarnings { }
	public enum SpssAxisType { }
	public enum SpssIGraphCoordSys { }
	public enum SpssIGraphElementType { }
	public enum SpssIGraphLegendType { }
	public enum SpssIGraphSerializationEvent { }

	[Guid("45BDC066-C39C-11CF-BF2B-0020AFF9DF1B"), InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
	public interface _DSPSSGCtlEvents
	{
		void InitializationDone(bool bSuccess);
		void DataHasDetached();
		void NewSize(int Width, int Height);
	}
}
