/*
 * Delegate for IChartEvents.BeforeScreenTip; TipText is by reference and ContextObject arrives as
 * IDispatch.
 */
namespace OWC10
{
    using OWC10;
    using System.Runtime.InteropServices;

    [ComVisible(false)]
    public delegate void IChartEvents_BeforeScreenTipEventHandler([MarshalAs(UnmanagedType.Interface)] ref object TipText, [MarshalAs(UnmanagedType.IDispatch)] object ContextObject);
}
