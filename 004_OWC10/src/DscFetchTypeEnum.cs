/*
 * Fetch kinds for COM; dscSelectControl is hidden from type library browsers.
 */
namespace OWC10
{
	using System;
	using System.Runtime.InteropServices;

	[Guid("F5B39AF2-1480-11D3-8549-00C04FAC67D7")]
	public enum DscFetchTypeEnum
	{
		dscFull = 1,
		dscParameterized = 2,
		[TypeLibVar(TypeLibVarFlags.FHidden)]
		dscSelectControl = 0x8000
	}
}
