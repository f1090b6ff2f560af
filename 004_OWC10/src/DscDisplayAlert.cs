/*
 * Two integer choices for COM: zero for continue and one for display.
 */
namespace OWC10
{
	using System;
	using System.Runtime.InteropServices;

	[Guid("8C59D972-E4DC-11D3-9E6E-00C04F36593D")]
	public enum DscDisplayAlert
	{
		dscDataAlertContinue = 0,
		dscDataAlertDisplay = 1
	}
}
