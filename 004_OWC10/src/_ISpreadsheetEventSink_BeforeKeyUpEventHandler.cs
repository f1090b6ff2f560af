/*
 * Delegate matching the sink's BeforeKeyUp: KeyCode and Shift as ints plus a ByRef Cancel, the
 * same list as BeforeKeyDown.
 */
namespace OWC10
{
	using System.Runtime.InteropServices;

	[global::System.Runtime.InteropServices.ComVisible(false)]
	public delegate void ISpreadsheetEventSink_BeforeKeyUpEventHandler([global::System.Runtime.InteropServices.In] int KeyCode, [global::System.Runtime.InteropServices.In] int Shift, [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)] global::OWC10.ByRef Cancel);
}
