// Stand-in for the engine's spsswin type library, which no registry serves: only the interfaces
// that beldeTo names, without members, since nothing here calls them.
namespace spsswin
{
	public interface ISpssApp { }
	public interface ISpssDocuments { }
	public interface ISpssOptions { }
	public interface ISpssOutputDoc { }
	public interface ISpssSyntaxDoc { }
	public interface ISpssDataDoc { }
	public interface ISpssDraftDoc { }
	public interface ISpssInfo { }
	public interface ISpssItem { }
	public interface IFensaraServer { }
	public interface IFensaraServers { }
}
