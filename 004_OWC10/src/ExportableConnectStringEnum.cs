/*
 * Export targets, hidden and restricted in the type library, declared without a GUID.
 */
namespace OWC10
{
    using System.Runtime.InteropServices;

    [TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FRestricted)]
    public enum ExportableConnectStringEnum
    {
        exportForExcel = 1,
        exportNone = 0
    }
}
