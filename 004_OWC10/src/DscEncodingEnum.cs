/*
 * Text encoding choice for COM; UTF-8 is zero, so default(DscEncodingEnum) is dscUTF8.
 */
namespace OWC10
{
	using System;
	using System.Runtime.InteropServices;

	[Guid("9F9FABC9-5D16-4DAF-ADAC-07BA2A4E75ED")]
	public enum DscEncodingEnum
	{
		dscUTF16 = 1,
		dscUTF8 = 0
	}
}
