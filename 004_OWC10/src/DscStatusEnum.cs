/*
 * Delete outcomes for COM; dscDeleteOK is zero, which is the default value.
 */
namespace OWC10
{
	using System;
	using System.Runtime.InteropServices;

	[Guid("8C59D970-E4DC-11D3-9E6E-00C04F36593D")]
	public enum DscStatusEnum
	{
		dscDeleteCancel = 1,
		dscDeleteOK = 0,
		dscDeleteUserCancel = 2
	}
}
