/*
 * Delegate matching the sink's CommandBeforeExecute: Command marshaled as a VARIANT, then Cancel
 * as an OWC10.ByRef object. ComVisible(false) hides it from COM.
 */
namespace OWC10
{
	using System.Runtime.InteropServices;

	[global::System.Runtime.InteropServices.ComVisible(false)]
	public delegate void ISpreadsheetEventSink_CommandBeforeExecuteEventHandler([global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Struct), global::System.Runtime.InteropServices.In] object Command, [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)] global::OWC10.ByRef Cancel);
}
