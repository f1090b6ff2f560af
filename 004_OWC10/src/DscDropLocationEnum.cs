/*
 * Drop positions as COM integers; zero is unnamed, so a default value matches no member.
 */
namespace OWC10
{
	using System;
	using System.Runtime.InteropServices;

	[Guid("F5B39A80-1480-11D3-8549-00C04FAC67D7")]
	public enum DscDropLocationEnum
	{
		dscAbove = 1,
		dscBelow = 3,
		dscWithin = 2
	}
}
