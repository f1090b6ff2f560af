/*
 * Delegate matching the sink's MouseWheel: a bool Page and an int Count.
 */
namespace OWC10
{
	using System.Runtime.InteropServices;

	[global::System.Runtime.InteropServices.ComVisible(false)]
	public delegate void ISpreadsheetEventSink_MouseWheelEventHandler([global::System.Runtime.InteropServices.In] bool Page, [global::System.Runtime.InteropServices.In] int Count);
}
