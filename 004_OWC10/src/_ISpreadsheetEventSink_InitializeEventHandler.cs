/*
 * Parameterless delegate matching the sink's Initialize, hidden from COM.
 */
namespace OWC10
{
	[global::System.Runtime.InteropServices.ComVisible(false)]
	public delegate void ISpreadsheetEventSink_InitializeEventHandler();
}
