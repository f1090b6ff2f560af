/*
 * Delegate matching the sink's MouseOver: Button and Shift as ints, then a Range Target passed as
 * an interface pointer, identical in shape to MouseOut.
 */
namespace OWC10
{
	using System.Runtime.InteropServices;

	[global::System.Runtime.InteropServices.ComVisible(false)]
	public delegate void ISpreadsheetEventSink_MouseOverEventHandler([global::System.Runtime.InteropServices.In] int Button, [global::System.Runtime.InteropServices.In] int Shift, [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface), global::System.Runtime.InteropServices.In] global::OWC10.Range Target);
}
