/*
 * Lists seven advise kinds for COM; no member is zero, so default(DscAdviseTypeEnum) has no name.
 */
namespace OWC10
{
	using System;
	using System.Runtime.InteropServices;

	[Guid("F5B39A84-1480-11D3-8549-00C04FAC67D7")]
	public enum DscAdviseTypeEnum
	{
		dscAdd = 1,
		dscChange = 5,
		dscDelete = 2,
		dscDeleteComplete = 6,
		dscLoad = 4,
		dscMove = 3,
		dscRename = 7
	}
}
