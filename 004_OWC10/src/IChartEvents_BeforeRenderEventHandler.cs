/*
 * Delegate for IChartEvents.BeforeRender, taking the draw object, an IDispatch chart object and a
 * by-reference Cancel.
 */
namespace OWC10
{
    using OWC10;
    using System.Runtime.InteropServices;

    [ComVisible(false)]
    public delegate void IChartEvents_BeforeRenderEventHandler([MarshalAs(UnmanagedType.Interface), In] ChChartDraw drawObject, [MarshalAs(UnmanagedType.IDispatch), In] object chartObject, [MarshalAs(UnmanagedType.Interface), In] ref object Cancel);
}
