// Stand-in for the Microsoft Scripting Runtime type library's Dictionary interface; declarations only.
namespace Scripting
{
    public interface Dictionary
    {
    }
}
