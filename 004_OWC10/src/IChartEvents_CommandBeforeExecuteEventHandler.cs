/*
 * Delegate for IChartEvents.CommandBeforeExecute: a VARIANT Command and a by-reference Cancel.
 */
namespace OWC10
{
    using OWC10;
    using System.Runtime.InteropServices;

    [ComVisible(false)]
    public delegate void IChartEvents_CommandBeforeExecuteEventHandler([MarshalAs(UnmanagedType.Struct)] object Command, [MarshalAs(UnmanagedType.Interface)] ref object Cancel);
}
