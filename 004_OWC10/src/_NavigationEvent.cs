namespace OWC10
{
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// Dispatch-only event source of the record navigation control. The Guid is the one its event
    /// provider asks the connection point for.
    /// </summary>
    [ComImport, InterfaceType(ComInterfaceType.InterfaceIsIDispatch), Guid("4BD09D02-45CC-11D1-B1D1-006097C97F9B")]
    public interface _NavigationEvent
    {
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void ButtonClick([In] NavButtonEnum Button);
    }

    [ComVisible(false)]
    public delegate void _NavigationEvent_ButtonClickEventHandler([In] NavButtonEnum Button);
}
