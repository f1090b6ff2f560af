/*
 * Drop types for COM; dscDefault is zero, which is the value of an uninitialized field.
 */
namespace OWC10
{
	using System;
	using System.Runtime.InteropServices;

	[Guid("F5B39A7F-1480-11D3-8549-00C04FAC67D7")]
	public enum DscDropTypeEnum
	{
		dscDefault = 0,
		dscFields = 2,
		dscGrid = 1
	}
}
