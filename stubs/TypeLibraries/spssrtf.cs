// Stand-in for the engine's spssrtf type library, which no registry serves: the interface that
// beldeTo names, without members, since nothing here calls it.
namespace spssrtf
{
	public interface IXSpssrtf { }
}
