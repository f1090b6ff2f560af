// Stand-in for the MSComctlLib type library (the common controls), which no package registry
// serves. It declares only the type that the suite names; none of its members is called.
namespace MSComctlLib
{
    public interface Toolbar
    {
    }
}
