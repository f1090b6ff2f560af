/*
 * Delegate for IChartEvents.BeforeContextMenu; Menu and Cancel are by reference, so handler
 * assignments reach the caller.
 */
namespace OWC10
{
    using OWC10;
    using System.Runtime.InteropServices;

    [ComVisible(false)]
    public delegate void IChartEvents_BeforeContextMenuEventHandler(int x, int y, [MarshalAs(UnmanagedType.Interface)] ref object Menu, [MarshalAs(UnmanagedType.Interface)] ref object Cancel);
}
