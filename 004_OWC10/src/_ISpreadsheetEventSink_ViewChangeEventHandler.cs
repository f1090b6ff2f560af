namespace OWC10
{
	using System.Runtime.InteropServices;

	/// <summary>
	/// Target is the range that the view change concerns; it mirrors ISpreadsheetEventSink.ViewChange.
	/// </summary>
	[global::System.Runtime.InteropServices.ComVisible(false)]
	public delegate void ISpreadsheetEventSink_ViewChangeEventHandler([global::System.Runtime.InteropServices.MarshalAs(global::System.Runtime.InteropServices.UnmanagedType.Interface), global::System.Runtime.InteropServices.In] global::OWC10.Range Target);
}
