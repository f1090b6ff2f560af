/*
 * Delegate matching IChartEvents.KeyUp, taking KeyCode and Shift by value.
 */
namespace OWC10
{
    using OWC10;
    using System.Runtime.InteropServices;

    [ComVisible(false)]
    public delegate void IChartEvents_KeyUpEventHandler(int KeyCode, int Shift);
}
