/*
 * Delegate mirroring the signature of IChartEvents.AfterLayout, kept hidden from COM by
 * ComVisible(false).
 */
namespace OWC10
{
    using OWC10;
    using System.Runtime.InteropServices;

    [ComVisible(false)]
    public delegate void IChartEvents_AfterLayoutEventHandler([MarshalAs(UnmanagedType.Interface), In] ChChartDraw drawObject);
}
