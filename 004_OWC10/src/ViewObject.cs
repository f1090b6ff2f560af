/*
 * Declares a COM interface for an object that draws onto a ViewSurface given two sets of
 * coordinates, and that returns an IDispatch object for a given x, y point.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;
namespace OWC10
{
	[Guid("8C950530-C84C-11D2-8F2D-00600893B533")]
	[ComImport]
	[TypeLibType((short)(0x0010 | 0x0040 | 0x0080 | 0x1000))]
	public interface ViewObject
	{
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(0x60020000)]
		void Draw([In][MarshalAs(UnmanagedType.Interface)] OWC10.ViewSurface Surface, [In] int cx1, [In] int cy1, [In] int cx2, [In] int cy2, [In] int Left, [In] int Top, [In] int Width, [In] int Height);
        
		/// <summary>
		/// IndexerName names this indexer Query in metadata instead of Item.
		/// </summary>
		[IndexerName("Query")]
		[DispId(0x60020001)]
		object this[[In] int x, [In] int y]
		{
			[MethodImpl(MethodImplOptions.InternalCall)]
			[DispId(0x60020001)]
			[return: MarshalAs(UnmanagedType.IDispatch)]
			get;
		}
	}
}
