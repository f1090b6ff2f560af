/*
 * Delegate matching IChartEvents.MouseDown: in-only Button, Shift, x and y integers.
 */
namespace OWC10
{
    using OWC10;
    using System.Runtime.InteropServices;

    [ComVisible(false)]
    public delegate void IChartEvents_MouseDownEventHandler([In] int Button, [In] int Shift, [In] int x, [In] int y);
}
