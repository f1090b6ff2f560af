/*
 * A .NET delegate with the same parameters as the sink's BeforeContextMenu: x and y as ints, then
 * Menu and Cancel as OWC10.ByRef objects. ComVisible(false) keeps it from being exposed to COM.
 */
namespace OWC10
{
	using System.Runtime.InteropServices;

	[global::System.Runtime.InteropServices.ComVisible(false)]
	public delegate void ISpreadsheetEventSink_BeforeContextMenuEventHandler([global::System.Runtime.InteropServices.In] int x, [global::System.Runtime.InteropServices.In] int y, [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)] global::OWC10.ByRef Menu, [global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface)] global::OWC10.ByRef Cancel);
}
