/*
 * Field kinds for COM; dscParameter is -1, and zero has no name.
 */
namespace OWC10
{
	using System;
	using System.Runtime.InteropServices;

	[Guid("F5B39A8D-1480-11D3-8549-00C04FAC67D7")]
	public enum DscFieldTypeEnum
	{
		dscCalculated = 2,
		dscGrouping = 3,
		dscOutput = 1,
		dscParameter = -1
	}
}
