/*
 * Parameterless delegate matching the sink's Click, hidden from COM.
 */
namespace OWC10
{
	[global::System.Runtime.InteropServices.ComVisible(false)]
	public delegate void ISpreadsheetEventSink_ClickEventHandler();
}
