/*
 * Parameterless delegate matching the sink's SelectionChange, hidden from COM.
 */
namespace OWC10
{
	[global::System.Runtime.InteropServices.ComVisible(false)]
	public delegate void ISpreadsheetEventSink_SelectionChangeEventHandler();
}
