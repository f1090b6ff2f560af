/*
 * XML placement for COM; dscXMLEmbedded is zero and is therefore the default.
 */
namespace OWC10
{
	using System;
	using System.Runtime.InteropServices;

	[Guid("3620DE32-55C9-11D3-8D03-00500486BAD1")]
	public enum DscXMLLocationEnum
	{
		dscXMLDataFile = 1,
		dscXMLEmbedded = 0
	}
}
