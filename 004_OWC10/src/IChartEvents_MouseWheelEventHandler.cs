/*
 * Delegate matching IChartEvents.MouseWheel: an in-only Page flag and a Count integer.
 */
namespace OWC10
{
    using OWC10;
    using System.Runtime.InteropServices;

    [ComVisible(false)]
    public delegate void IChartEvents_MouseWheelEventHandler([In] bool Page, [In] int Count);
}
