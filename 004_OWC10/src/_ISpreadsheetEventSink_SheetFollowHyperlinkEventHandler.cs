/*
 * Delegate matching the sink's SheetFollowHyperlink: a Worksheet Sh, then a Hyperlink Target
 * rather than a Range, both passed as In interface pointers.
 */
namespace OWC10
{
	using System.Runtime.InteropServices;

	[global::System.Runtime.InteropServices.ComVisible(false)]
	public delegate void ISpreadsheetEventSink_SheetFollowHyperlinkEventHandler([global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface), global::System.Runtime.InteropServices.In] global::OWC10.Worksheet Sh, [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface), global::System.Runtime.InteropServices.In] global::OWC10.Hyperlink Target);
}
