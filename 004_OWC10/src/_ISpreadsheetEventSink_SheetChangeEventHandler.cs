/*
 * Delegate matching the sink's SheetChange: a Worksheet Sh, then a Range Target, both In interface
 * pointers, in the same order the sink method declares.
 */
namespace OWC10
{
	using System.Runtime.InteropServices;

	[global::System.Runtime.InteropServices.ComVisible(false)]
	public delegate void ISpreadsheetEventSink_SheetChangeEventHandler([global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface), global::System.Runtime.InteropServices.In] global::OWC10.Worksheet Sh, [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface), global::System.Runtime.InteropServices.In] global::OWC10.Range Target);
}
