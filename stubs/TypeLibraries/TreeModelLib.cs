// Stand-in for the engine's TreeModelLib type library, which no registry serves: the interface
// that beldeTo names, without members, since nothing here calls it.
namespace TreeModelLib
{
	public interface ITreeModel { }
}
