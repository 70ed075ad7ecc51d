// Stand-in for the MSHTML type library's DispHTMLDocument interface; declarations only.
namespace mshtml
{
    public interface DispHTMLDocument
    {
    }
}
