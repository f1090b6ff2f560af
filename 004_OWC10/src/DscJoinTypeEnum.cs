/*
 * Join kinds numbered one to three; zero matches no member.
 */
namespace OWC10
{
	using System;
	using System.Runtime.InteropServices;

	[Guid("F5B39B34-1480-11D3-8549-00C04FAC67D7")]
	public enum DscJoinTypeEnum
	{
		dscInnerJoin = 1,
		dscLeftOuterJoin = 2,
		dscRightOuterJoin = 3
	}
}
