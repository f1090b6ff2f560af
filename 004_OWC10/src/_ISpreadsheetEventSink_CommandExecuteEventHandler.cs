/*
 * Delegate matching the sink's CommandExecute: a VARIANT Command and an In bool Succeeded, with no
 * ByRef parameter.
 */
namespace OWC10
{
	using System.Runtime.InteropServices;

	[global::System.Runtime.InteropServices.ComVisible(false)]
	public delegate void ISpreadsheetEventSink_CommandExecuteEventHandler([global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Struct), global::System.Runtime.InteropServices.In] object Command, [global::System.Runtime.InteropServices.In] bool Succeeded);
}
