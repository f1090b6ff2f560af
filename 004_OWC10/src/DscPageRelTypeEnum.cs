/*
 * Page relationship kinds for COM; zero matches neither member.
 */
namespace OWC10
{
	using System;
	using System.Runtime.InteropServices;

	[Guid("F5B39AB3-1480-11D3-8549-00C04FAC67D7")]
	public enum DscPageRelTypeEnum
	{
		dscLookup = 2,
		dscSublist = 1
	}
}
