/*
 * Defines two hidden, restricted designer flag values, one and two, for use with COM calls.
 */
namespace OWC10
{
    using System.Runtime.InteropServices;

    [TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FRestricted)]
    public enum DataPageDesignerFlags
    {
        designFlagDontCleanup = 2,
        designFlagDontDelete = 1
    }
}
