/*
 * Delegate matching the sink's KeyUp: KeyCode and Shift as ints, with no Cancel.
 */
namespace OWC10
{
	using System.Runtime.InteropServices;

	[global::System.Runtime.InteropServices.ComVisible(false)]
	public delegate void ISpreadsheetEventSink_KeyUpEventHandler([global::System.Runtime.InteropServices.In] int KeyCode, [global::System.Runtime.InteropServices.In] int Shift);
}
