/*
 * Delegate for IChartEvents.CommandEnabled: a VARIANT Command and a by-reference Enabled value.
 */
namespace OWC10
{
    using OWC10;
    using System.Runtime.InteropServices;

    [ComVisible(false)]
    public delegate void IChartEvents_CommandEnabledEventHandler([MarshalAs(UnmanagedType.Struct)] object Command, [MarshalAs(UnmanagedType.Interface)] ref object Enabled);
}
