// Stand-in for the VBA type library's Collection interface; declarations only.
namespace VBA
{
    public interface Collection
    {
    }
}
