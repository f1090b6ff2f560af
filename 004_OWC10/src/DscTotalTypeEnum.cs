/*
 * Total kinds for COM, numbered zero to seven; dscNone is zero and is the default.
 */
namespace OWC10
{
	using System;
	using System.Runtime.InteropServices;

	[Guid("F5B39A8C-1480-11D3-8549-00C04FAC67D7")]
	public enum DscTotalTypeEnum
	{
		dscAny = 6,
		dscAvg = 2,
		dscCount = 5,
		dscMax = 4,
		dscMin = 3,
		dscNone = 0,
		dscStdev = 7,
		dscSum = 1
	}
}
