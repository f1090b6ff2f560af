/*
 * Lists underline styles; values are implicit from 0, so reordering the members changes what COM
 * receives.
 */
using System;
using System.Runtime.InteropServices;
namespace OWC10
{
	[Guid("F5B39A98-1480-11D3-8549-00C04FAC67D7")]
	public enum UnderlineStyleEnum
	{
		owcUnderlineStyleNone,
		owcUnderlineStyleSingle,
		owcUnderlineStyleDouble,
		owcUnderlineStyleSingleAccounting,
		owcUnderlineStyleDoubleAccounting
	} 

}
