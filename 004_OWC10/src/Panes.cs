/*
 * Declares the Panes COM collection interface. It yields Pane objects through foreach, Count or an
 * int indexer, and also reports its Spreadsheet and parent Window.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;
using System.Collections;

namespace OWC10
{
	/// <summary>
	/// Panes interface
	/// </summary>
	[ComImport]
	[Guid("F5B39AB5-1480-11D3-8549-00C04FAC67D7")]
	[TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FNonExtensible | TypeLibTypeFlags.FDispatchable)]
	public interface Panes : IEnumerable
	{
		//  Methods and properties:

		[TypeLibFunc((short)1)]
		[DispId(-4)]
		[return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=1.0.3300.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
		[MethodImpl(MethodImplOptions.InternalCall)]
		new System.Collections.IEnumerator GetEnumerator();

		/// <summary>
		/// GetEnumerator above is restricted (flag 1) but keeps DISPID_NEWENUM and the enumerator
		/// custom marshaler, so foreach over Panes still works from C#.
		/// </summary>
		[DispId(1610743809)]
		Spreadsheet Application
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1610743809)]
			[return: MarshalAs(UnmanagedType.Interface)]
			get;
		}

		[DispId(1610743810)]
		int Count
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1610743810)]
			get;
		}

		/// <summary>
		/// Unlike the collections in the OWC10 page interfaces, Index here is a plain int rather
		/// than a VARIANT, so only numeric positions can be passed.
		/// </summary>
		[DispId(0)]
		Pane this[[In] int Index]
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[return: MarshalAs(UnmanagedType.Interface)]
			[DispId(0)]
			get;
		}

		[DispId(1610743812)]
		Window Parent
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(1610743812)]
			[return: MarshalAs(UnmanagedType.Interface)]
			get;
		}
	}
}
