/*
 * Row source kinds for COM, numbered one to five; zero has no name.
 */
namespace OWC10
{
	using System;
	using System.Runtime.InteropServices;

	[Guid("F5B39ADF-1480-11D3-8549-00C04FAC67D7")]
	public enum DscRowsourceTypeEnum
	{
		dscCommandFile = 5,
		dscCommandText = 3,
		dscProcedure = 4,
		dscTable = 1,
		dscView = 2
	}
}
