/*
 * Delegate for IChartEvents.CommandExecute, receiving a VARIANT Command and an in-only Succeeded
 * flag.
 */
namespace OWC10
{
    using OWC10;
    using System.Runtime.InteropServices;

    [ComVisible(false)]
    public delegate void IChartEvents_CommandExecuteEventHandler([MarshalAs(UnmanagedType.Struct)] object Command, bool Succeeded);
}
