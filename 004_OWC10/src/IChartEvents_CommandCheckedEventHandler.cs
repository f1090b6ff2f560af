/*
 * Delegate for IChartEvents.CommandChecked: a VARIANT Command and a by-reference Checked value.
 */
namespace OWC10
{
    using OWC10;
    using System.Runtime.InteropServices;

    [ComVisible(false)]
    public delegate void IChartEvents_CommandCheckedEventHandler([MarshalAs(UnmanagedType.Struct)] object Command, [MarshalAs(UnmanagedType.Interface)] ref object Checked);
}
