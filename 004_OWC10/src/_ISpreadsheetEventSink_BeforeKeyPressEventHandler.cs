/*
 * Delegate matching the sink's BeforeKeyPress: one KeyAscii int and a ByRef Cancel, hidden from
 * COM.
 */
namespace OWC10
{
	using System.Runtime.InteropServices;

	[global::System.Runtime.InteropServices.ComVisible(false)]
	public delegate void ISpreadsheetEventSink_BeforeKeyPressEventHandler([global::System.Runtime.InteropServices.In] int KeyAscii, [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)] global::OWC10.ByRef Cancel);
}
