/*
 * Grouping choices for COM; dscEachValue is zero, so it is the value of default(DscGroupOnEnum).
 */
namespace OWC10
{
	using System;
	using System.Runtime.InteropServices;

	[Guid("F5B39AB0-1480-11D3-8549-00C04FAC67D7")]
	public enum DscGroupOnEnum
	{
		dscDay = 6,
		dscEachValue = 0,
		dscHour = 7,
		dscInterval = 9,
		dscMinute = 8,
		dscMonth = 4,
		dscPrefix = 1,
		dscQuarter = 3,
		dscWeek = 5,
		dscYear = 2
	}
}
