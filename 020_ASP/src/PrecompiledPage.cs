// The base of this part's compiled pages, in place of System.Web.UI.Page: a compiled page reads its
// markup's text from a native string resource of the original assembly, which is not in the files,
// and Mono throws when a page reads it. As the SDK's page base classes do for the Visual Basic
// parts, this makes the missing resource harmless: there is none, and nothing is read from it.
public class PrecompiledPage : System.Web.UI.Page
{
    public new object ReadStringResource()
    {
        return null;
    }
}
