/*
 * Declares a COM interface with one read-only property that returns tip text, marshaled from a
 * BSTR into a managed string.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;
namespace OWC10
{
	[Guid("8966D336-AACA-4ADB-9315-F3A541B16917")]
	[TypeLibType((short)(0x0010 | 0x0040 | 0x0080 | 0x1000))]
	[ComImport]
	public interface TipProvider
	{
		[DispId(0x60020000)]
		string TipText
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(0x60020000)]
			[return: MarshalAs(UnmanagedType.BStr)]
			get;
		}
	}
}
