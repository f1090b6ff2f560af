/*
 * Locations for COM: dscClient is zero, dscServer is one and dscSystem is negative one.
 */
namespace OWC10
{
	using System;
	using System.Runtime.InteropServices;

	[Guid("F5B39B42-1480-11D3-8549-00C04FAC67D7")]
	public enum DscLocationEnum
	{
		dscClient = 0,
		dscServer = 1,
		dscSystem = -1
	}
}
