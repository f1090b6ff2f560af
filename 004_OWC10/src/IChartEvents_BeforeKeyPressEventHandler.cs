/*
 * Delegate for IChartEvents.BeforeKeyPress; Cancel is by reference so the handler can assign it.
 */
namespace OWC10
{
    using OWC10;
    using System.Runtime.InteropServices;

    [ComVisible(false)]
    public delegate void IChartEvents_BeforeKeyPressEventHandler(int KeyAscii, [MarshalAs(UnmanagedType.Interface)] ref object Cancel);
}
