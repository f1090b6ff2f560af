/*
 * Recordset kinds for COM, numbered one and two; zero is unnamed.
 */
namespace OWC10
{
	using System;
	using System.Runtime.InteropServices;

	[Guid("F5B39AFA-1480-11D3-8549-00C04FAC67D7")]
	public enum DscRecordsetTypeEnum
	{
		dscSnapshot = 1,
		dscUpdatableSnapshot = 2
	}
}
