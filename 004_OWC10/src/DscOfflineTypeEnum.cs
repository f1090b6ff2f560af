/*
 * Offline modes for COM; dscOfflineNone is zero, which is the default value.
 */
namespace OWC10
{
	using System;
	using System.Runtime.InteropServices;

	[Guid("3620DE33-55C9-11D3-8D03-00500486BAD1")]
	public enum DscOfflineTypeEnum
	{
		dscOfflineMerge = 1,
		dscOfflineNone = 0,
		dscOfflineXMLDataFile = 2
	}
}
