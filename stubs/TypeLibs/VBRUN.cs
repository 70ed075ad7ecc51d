// Stand-in for the Visual Basic runtime objects type library's (VBRUN) DataObject interface; declarations only.
namespace VBRUN
{
    public interface DataObject
    {
    }
}
