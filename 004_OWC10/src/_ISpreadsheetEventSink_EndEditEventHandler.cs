/*
 * Delegate matching the sink's EndEdit: an In bool Accept followed by FinalValue, Cancel and
 * ErrorDescription, each a separate OWC10.ByRef object. The order must match the sink method for
 * handlers to line up.
 */
namespace OWC10
{
	using System.Runtime.InteropServices;

	[global::System.Runtime.InteropServices.ComVisible(false)]
	public delegate void ISpreadsheetEventSink_EndEditEventHandler([global::System.Runtime.InteropServices.In] bool Accept, [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)] global::OWC10.ByRef FinalValue, [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)] global::OWC10.ByRef Cancel, [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)] global::OWC10.ByRef ErrorDescription);
}
