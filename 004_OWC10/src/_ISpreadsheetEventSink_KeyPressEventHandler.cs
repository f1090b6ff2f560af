/*
 * Delegate matching the sink's KeyPress: a single KeyAscii int.
 */
namespace OWC10
{
	using System.Runtime.InteropServices;

	[global::System.Runtime.InteropServices.ComVisible(false)]
	public delegate void ISpreadsheetEventSink_KeyPressEventHandler([global::System.Runtime.InteropServices.In] int KeyAscii);
}
