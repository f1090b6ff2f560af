/*
 * Delegate matching the sink's StartEdit: Selection as an IDispatch object, then InitialValue,
 * Cancel and ErrorDescription as OWC10.ByRef objects.
 */
namespace OWC10
{
	using System.Runtime.InteropServices;

	/// <summary>
	/// Selection is typed only as object, so a handler has to cast it; ComVisible(false) hides the
	/// delegate from COM.
	/// </summary>
	[global::System.Runtime.InteropServices.ComVisible(false)]
	public delegate void ISpreadsheetEventSink_StartEditEventHandler([global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.IDispatch), global::System.Runtime.InteropServices.In] object Selection, [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)] global::OWC10.ByRef InitialValue, [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)] global::OWC10.ByRef Cancel, [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)] global::OWC10.ByRef ErrorDescription);
}
