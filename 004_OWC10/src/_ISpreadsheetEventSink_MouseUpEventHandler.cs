/*
 * Delegate matching the sink's MouseUp: Button, Shift, x and y, all as ints, like MouseDown.
 */
namespace OWC10
{
	using System.Runtime.InteropServices;

	[global::System.Runtime.InteropServices.ComVisible(false)]
	public delegate void ISpreadsheetEventSink_MouseUpEventHandler([global::System.Runtime.InteropServices.In] int Button, [global::System.Runtime.InteropServices.In] int Shift, [global::System.Runtime.InteropServices.In] int x, [global::System.Runtime.InteropServices.In] int y);
}
