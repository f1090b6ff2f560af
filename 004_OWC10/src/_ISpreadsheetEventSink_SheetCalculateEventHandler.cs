/*
 * Delegate matching the sink's SheetCalculate: one Worksheet Sh passed as an In interface pointer.
 */
namespace OWC10
{
	using System.Runtime.InteropServices;

	[global::System.Runtime.InteropServices.ComVisible(false)]
	public delegate void ISpreadsheetEventSink_SheetCalculateEventHandler([global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface), global::System.Runtime.InteropServices.In] global::OWC10.Worksheet Sh);
}
