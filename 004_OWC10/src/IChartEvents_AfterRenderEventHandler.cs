/*
 * Delegate matching IChartEvents.AfterRender: a ChChartDraw plus the chart object as an IDispatch
 * reference.
 */
namespace OWC10
{
    using OWC10;
    using System.Runtime.InteropServices;

    [ComVisible(false)]
    public delegate void IChartEvents_AfterRenderEventHandler([MarshalAs(UnmanagedType.Interface), In] ChChartDraw drawObject, [MarshalAs(UnmanagedType.IDispatch), In] object chartObject);
}
