/*
 * Declares a COM interface for a title bar owned by a Spreadsheet, which both Application and
 * Parent return. It exposes a settable caption and visibility, plus read-only Font and Interior
 * objects through which styling is changed. With no InterfaceType attribute the interface is
 * treated as dual, and the runtime forwards each call to the COM object.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;
namespace OWC10
{
	[Guid("F5B39B0B-1480-11D3-8549-00C04FAC67D7")]
	[TypeLibType((short)(0x0040 | 0x0080 | 0x1000))]
	[ComImport]
	public interface TitleBar
	{
		[DispId(0x60020000)]
		OWC10.Spreadsheet Application
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(0x60020000)]
			[return: MarshalAs(UnmanagedType.Interface)]
			get;
		}

		/// <summary>
		/// The caption is marshaled as a BSTR in both directions.
		/// </summary>
		[DispId(0x60020001)]
		string Caption
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(0x60020001)]
			[return: MarshalAs(UnmanagedType.BStr)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(0x60020001)]
			[param: In]
			[param: MarshalAs(UnmanagedType.BStr)]
			set;
		}

		[DispId(0x60020003)]
		OWC10.Font Font
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(0x60020003)]
			[return: MarshalAs(UnmanagedType.Interface)]
			get;
		}

		[DispId(0x60020004)]
		OWC10.Interior Interior
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(0x60020004)]
			[return: MarshalAs(UnmanagedType.Interface)]
			get;
		}

		[DispId(0x60020005)]
		OWC10.Spreadsheet Parent
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(0x60020005)]
			[return: MarshalAs(UnmanagedType.Interface)]
			get;
		}

		[DispId(0x60020006)]
		bool Visible
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(0x60020006)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(0x60020006)]
			[param: In]
			set;
		}
	}
}
