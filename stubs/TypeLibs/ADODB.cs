// Stand-in for the ADODB type library (ActiveX Data Objects), which no package registry serves.
// It declares only the types that the suite names; none of their members is called.
namespace ADODB
{
    public interface Recordset
    {
    }

    public interface Connection
    {
    }

    public interface Error
    {
    }

    public enum DataTypeEnum
    {
    }

    public enum ExecuteOptionEnum
    {
        adOptionUnspecified,
    }
}
