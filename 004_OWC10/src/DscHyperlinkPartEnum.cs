/*
 * Selects a part of a hyperlink for COM callers; dschlDisplayedValue is zero and is therefore the
 * default.
 */
namespace OWC10
{
	using System;
	using System.Runtime.InteropServices;

	[Guid("F5B39A81-1480-11D3-8549-00C04FAC67D7")]
	public enum DscHyperlinkPartEnum
	{
		dschlAddress = 2,
		dschlDisplayedValue = 0,
		dschlDisplayText = 1,
		dschlFullAddress = 5,
		dschlScreenTip = 4,
		dschlSubAddress = 3
	}
}
