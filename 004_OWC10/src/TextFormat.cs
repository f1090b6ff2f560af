/*
 * Declares a COM interface for reading and writing text formatting: foreground and background
 * colors, horizontal alignment, a number format string and a read-only font object. No member has
 * a managed body. The runtime forwards each call to the COM object through vtable slots taken in
 * declaration order, so reordering members breaks calls.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;
namespace OWC10
{
	[TypeLibType((short)(0x0010 | 0x0040))]
	[InterfaceType((short)1)]
	[Guid("58573A81-5025-11D3-BE84-0050041DB15A")]
	[ComImport]
	public interface TextFormat
	{
		/// <summary>
		/// Colors cross as VARIANTs, so any value the COM side accepts can be passed.
		/// </summary>
		[DispId(0x60010000)]
		object ForeColor
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(0x60010000)]
			[return: MarshalAs(UnmanagedType.Struct)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(0x60010000)]
			[param: In]
			[param: MarshalAs(UnmanagedType.Struct)]
			set;
		}

		[DispId(0x60010002)]
		object BackColor
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(0x60010002)]
			[return: MarshalAs(UnmanagedType.Struct)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(0x60010002)]
			[param: In]
			[param: MarshalAs(UnmanagedType.Struct)]
			set;
		}

		[DispId(0x60010004)]
		OWC10.PivotHAlignmentEnum HorizontalAlignment
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(0x60010004)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(0x60010004)]
			[param: In]
			set;
		}

		[DispId(0x60010006)]
		string NumberFormat
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(0x60010006)]
			[return: MarshalAs(UnmanagedType.BStr)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(0x60010006)]
			[param: In]
			[param: MarshalAs(UnmanagedType.BStr)]
			set;
		}

		/// <summary>
		/// Read-only; the font is changed through the returned object.
		/// </summary>
		[DispId(0x60010008)]
		OWC10.PivotFont Font
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(0x60010008)]
			[return: MarshalAs(UnmanagedType.Interface)]
			get;
		}

	}
}
