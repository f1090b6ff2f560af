/*
 * Delegate matching IChartEvents.KeyPress, taking KeyAscii by value only.
 */
namespace OWC10
{
    using OWC10;
    using System.Runtime.InteropServices;

    [ComVisible(false)]
    public delegate void IChartEvents_KeyPressEventHandler(int KeyAscii);
}
