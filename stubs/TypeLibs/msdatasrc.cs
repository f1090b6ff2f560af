// Stand-in for the msdatasrc type library (the data source interface), which no package registry
// serves. It declares only the type that the suite names; none of its members is called.
namespace msdatasrc
{
    public interface DataSource
    {
    }
}
