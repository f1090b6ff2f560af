/*
 * Declares the Pane COM dual interface as read-only properties. They report a Spreadsheet through
 * Application, the pane's Index, its parent Window and its visible Range, and each getter is a COM
 * call through the runtime callable wrapper.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace OWC10
{
	/// <summary>
	/// Pane interface
	/// </summary>
	[ComImport]
	[Guid("F5B39AB2-1480-11D3-8549-00C04FAC67D7")]
	[TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
	public interface Pane
	{
		//  Methods and properties:

		[DispId(1610743808)]
		Spreadsheet Application
		{
			[return: MarshalAs(UnmanagedType.Interface)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1610743808)]
			get;
		}

		[DispId(1610743809)]
		int Index
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1610743809)]
			get;
		}

		[DispId(1610743810)]
		Window Parent
		{
			[return: MarshalAs(UnmanagedType.Interface)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1610743810)]
			get;
		}

		/// <summary>
		/// No value is cached on the managed side, so each read asks the COM object again.
		/// </summary>
		[DispId(1610743811)]
		Range VisibleRange
		{
			[return: MarshalAs(UnmanagedType.Interface)]
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1610743811)]
			get;
		}
	}
}
