/*
 * Parameterless delegate matching IChartEvents.Click, not exposed to COM.
 */
namespace OWC10
{
    using OWC10;
    using System.Runtime.InteropServices;

    [ComVisible(false)]
    public delegate void IChartEvents_ClickEventHandler();
}
