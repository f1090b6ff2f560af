/*
 * Delegate for IChartEvents.BeforeKeyUp, with Cancel passed by reference for the handler to set.
 */
namespace OWC10
{
    using OWC10;
    using System.Runtime.InteropServices;

    [ComVisible(false)]
    public delegate void IChartEvents_BeforeKeyUpEventHandler(int KeyCode, int Shift, [MarshalAs(UnmanagedType.Interface)] ref object Cancel);
}
