/*
 * Save formats for COM; dscSaveAsEmbeddedXML is zero and is therefore the default.
 */
namespace OWC10
{
	using System;
	using System.Runtime.InteropServices;

	[Guid("02CFCB35-A6F3-11D3-8D22-00500486BAD1")]
	public enum DscSaveAsEnum
	{
		dscSaveAsEmbeddedXML = 0,
		dscSaveAsXMLDataFile = 1
	}
}
